Partial Module Module1

    ''' <summary>
    ''' This is the entry point of the chain. Each step adds exactly one character and then calls
    ''' the next step, so starting here appends 150 characters, in call order, before control passes
    ''' to AppendCharacter0012. Nothing clears the list first, so running this twice on the same
    ''' list appends the whole sequence a second time after the first.
    ''' </summary>
    Public Sub AppendCharStep00111()

        ' Each step does its Add before its call. Swapping the two in any step would put that
        ' step's character after every character appended by the steps that follow it.
        _charBuffer.Add("u"c)

        ' The order of the result depends only on which method each step calls, not on the digits
        ' in its name. To insert, remove or move a character, change the call in the preceding
        ' step. A step that nothing calls drops out of the result, and a step that calls an
        ' earlier one loops until the stack overflows.
        AppendCharStep00215()

    End Sub

    ''' <summary>
    ''' If any Add throws partway through, the characters already appended stay in the list and the
    ''' later steps do not run. A caller that catches the exception and retries without clearing the
    ''' list gets that partial prefix followed by a fresh full run.
    ''' </summary>
    Public Sub AppendCharStep00215()

        _charBuffer.Add("d"c)

        AppendCharStep00310()

    End Sub

    Public Sub AppendCharStep00310()

        _charBuffer.Add("W"c)

        AppendCharStep0045()

    End Sub

    Public Sub AppendCharStep0045()

        _charBuffer.Add("w"c)

        AppendCharStep00510()

    End Sub

    Public Sub AppendCharStep00510()

        _charBuffer.Add("d"c)

        AppendCharStep00612()

    End Sub

    ''' <summary>
    ''' Adjacent equal characters, such as this one and the one added by the step before, are
    ''' separate entries. Merging the two steps shortens the result by one and shifts every later
    ''' character one place to the left.
    ''' </summary>
    Public Sub AppendCharStep00612()

        _charBuffer.Add("d"c)

        AppendCharStep0078()

    End Sub

    Public Sub AppendCharStep0078()

        _charBuffer.Add("H"c)

        AppendCharStep0083()

    End Sub

    Public Sub AppendCharStep0083()

        _charBuffer.Add("G"c)

        AppendCharStep0093()

    End Sub

    Public Sub AppendCharStep0093()

        _charBuffer.Add("G"c)

        AppendCharStep0104()

    End Sub

    ''' <summary>
    ''' A chain started at AppendCharStep00111 has appended 10 characters once this step finishes.
    ''' This step's character therefore sits at offset 9 from wherever the chain began in the list.
    ''' </summary>
    Public Sub AppendCharStep0104()

        _charBuffer.Add("H"c)

        AppendCharStep0117()

    End Sub

    Public Sub AppendCharStep0117()

        _charBuffer.Add("x"c)

        AppendCharStep01213()

    End Sub

    Public Sub AppendCharStep01213()

        _charBuffer.Add("N"c)

        AppendCharStep0138()

    End Sub

    Public Sub AppendCharStep0138()

        _charBuffer.Add("r"c)

        AppendCharStep014()

    End Sub

    Public Sub AppendCharStep014()

        _charBuffer.Add("A"c)

        AppendCharStep0158()

    End Sub

    Public Sub AppendCharStep0158()

        _charBuffer.Add("L"c)

        AppendCharStep0163()

    End Sub

    Public Sub AppendCharStep0163()

        _charBuffer.Add("j"c)

        AppendCharStep01715()

    End Sub

    Public Sub AppendCharStep01715()

        _charBuffer.Add("V"c)

        AppendCharStep0189()

    End Sub

    Public Sub AppendCharStep0189()

        _charBuffer.Add("r"c)

        AppendCharStep0198()

    End Sub

    Public Sub AppendCharStep0198()

        _charBuffer.Add("T"c)

        AppendCharStep02016()

    End Sub

    Public Sub AppendCharStep02016()

        _charBuffer.Add("x"c)

        AppendCharStep021()

    End Sub

    Public Sub AppendCharStep021()

        _charBuffer.Add("P"c)

        AppendCharStep0224()

    End Sub

    Public Sub AppendCharStep0224()

        _charBuffer.Add("d"c)

        AppendCharStep02315()

    End Sub

    Public Sub AppendCharStep02315()

        _charBuffer.Add("s"c)

        AppendCharStep02416()

    End Sub

    Public Sub AppendCharStep02416()

        _charBuffer.Add("c"c)

        AppendCharStep02510()

    End Sub

    Public Sub AppendCharStep02510()

        _charBuffer.Add("t"c)

        AppendCharStep0264()

    End Sub

    Public Sub AppendCharStep0264()

        _charBuffer.Add("b"c)

        AppendCharStep0273()

    End Sub

    Public Sub AppendCharStep0273()

        _charBuffer.Add("p"c)

        AppendCharStep02814()

    End Sub

    Public Sub AppendCharStep02814()

        _charBuffer.Add("L"c)

        AppendCharStep0297()

    End Sub

    Public Sub AppendCharStep0297()

        _charBuffer.Add("o"c)

        AppendCharStep03013()

    End Sub

    Public Sub AppendCharStep03013()

        _charBuffer.Add("s"c)

        AppendCharStep03110()

    End Sub

    Public Sub AppendCharStep03110()

        _charBuffer.Add("g"c)

        AppendCharStep0324()

    End Sub

    Public Sub AppendCharStep0324()

        _charBuffer.Add("e"c)

        AppendCharStep0334()

    End Sub

    Public Sub AppendCharStep0334()

        _charBuffer.Add("W"c)

        AppendCharStep0342()

    End Sub

    Public Sub AppendCharStep0342()

        _charBuffer.Add("f"c)

        AppendCharStep0352()

    End Sub

    Public Sub AppendCharStep0352()

        _charBuffer.Add("R"c)

        AppendCharStep03612()

    End Sub

    Public Sub AppendCharStep03612()

        _charBuffer.Add("K"c)

        AppendCharStep03714()

    End Sub

    Public Sub AppendCharStep03714()

        _charBuffer.Add("Z"c)

        AppendCharStep0386()

    End Sub

    Public Sub AppendCharStep0386()

        _charBuffer.Add("a"c)

        AppendCharStep0392()

    End Sub

    Public Sub AppendCharStep0392()

        _charBuffer.Add("D"c)

        AppendCharStep04017()

    End Sub

    Public Sub AppendCharStep04017()

        _charBuffer.Add("B"c)

        AppendCharStep04114()

    End Sub

    Public Sub AppendCharStep04114()

        _charBuffer.Add("e"c)

        AppendCharStep042()

    End Sub

    Public Sub AppendCharStep042()

        _charBuffer.Add("T"c)

        AppendCharStep04315()

    End Sub

    Public Sub AppendCharStep04315()

        _charBuffer.Add("A"c)

        AppendCharStep0443()

    End Sub

    Public Sub AppendCharStep0443()

        _charBuffer.Add("B"c)

        AppendCharStep04511()

    End Sub

    Public Sub AppendCharStep04511()

        _charBuffer.Add("w"c)

        AppendCharStep04612()

    End Sub

    Public Sub AppendCharStep04612()

        _charBuffer.Add("o"c)

        AppendCharStep04713()

    End Sub

    Public Sub AppendCharStep04713()

        _charBuffer.Add("h"c)

        AppendCharStep0488()

    End Sub

    Public Sub AppendCharStep0488()

        _charBuffer.Add("V"c)

        AppendCharStep04912()

    End Sub

    Public Sub AppendCharStep04912()

        _charBuffer.Add("u"c)

        AppendCharStep0503()

    End Sub

    Public Sub AppendCharStep0503()

        _charBuffer.Add("X"c)

        AppendCharStep0516()

    End Sub

    Public Sub AppendCharStep0516()

        _charBuffer.Add("t"c)

        AppendCharStep0524()

    End Sub

    Public Sub AppendCharStep0524()

        _charBuffer.Add("Q"c)

        AppendCharStep0538()

    End Sub

    Public Sub AppendCharStep0538()

        _charBuffer.Add("J"c)

        AppendCharStep05414()

    End Sub

    Public Sub AppendCharStep05414()

        _charBuffer.Add("w"c)

        AppendCharStep0556()

    End Sub

    Public Sub AppendCharStep0556()

        _charBuffer.Add("k"c)

        AppendCharStep05615()

    End Sub

    Public Sub AppendCharStep05615()

        _charBuffer.Add("Q"c)

        AppendCharStep05710()

    End Sub

    Public Sub AppendCharStep05710()

        _charBuffer.Add("k"c)

        AppendCharStep0589()

    End Sub

    Public Sub AppendCharStep0589()

        _charBuffer.Add("u"c)

        AppendCharStep0595()

    End Sub

    Public Sub AppendCharStep0595()

        _charBuffer.Add("C"c)

        AppendCharStep0604()

    End Sub

    Public Sub AppendCharStep0604()

        _charBuffer.Add("C"c)

        AppendCharStep0612()

    End Sub

    Public Sub AppendCharStep0612()

        _charBuffer.Add("o"c)

        AppendCharStep0627()

    End Sub

    Public Sub AppendCharStep0627()

        _charBuffer.Add("v"c)

        AppendCharStep06313()

    End Sub

    Public Sub AppendCharStep06313()

        _charBuffer.Add("S"c)

        AppendCharStep06416()

    End Sub

    Public Sub AppendCharStep06416()

        _charBuffer.Add("N"c)

        AppendCharStep0658()

    End Sub

    Public Sub AppendCharStep0658()

        _charBuffer.Add("b"c)

        AppendCharStep06610()

    End Sub

    Public Sub AppendCharStep06610()

        _charBuffer.Add("T"c)

        AppendCharStep06716()

    End Sub

    Public Sub AppendCharStep06716()

        _charBuffer.Add("r"c)

        AppendCharStep068()

    End Sub

    Public Sub AppendCharStep068()

        _charBuffer.Add("M"c)

        AppendCharStep0694()

    End Sub

    Public Sub AppendCharStep0694()

        _charBuffer.Add("i"c)

        AppendCharStep07011()

    End Sub

    Public Sub AppendCharStep07011()

        _charBuffer.Add("A"c)

        AppendCharStep07112()

    End Sub

    Public Sub AppendCharStep07112()

        _charBuffer.Add("J"c)

        AppendCharStep0724()

    End Sub

    Public Sub AppendCharStep0724()

        _charBuffer.Add("v"c)

        AppendCharStep07317()

    End Sub

    Public Sub AppendCharStep07317()

        _charBuffer.Add("o"c)

        AppendCharStep0747()

    End Sub

    Public Sub AppendCharStep0747()

        _charBuffer.Add("S"c)

        AppendCharStep0753()

    End Sub

    Public Sub AppendCharStep0753()

        _charBuffer.Add("S"c)

        AppendCharStep07616()

    End Sub

    Public Sub AppendCharStep07616()

        _charBuffer.Add("v"c)

        AppendCharStep0776()

    End Sub

    Public Sub AppendCharStep0776()

        _charBuffer.Add("c"c)

        AppendCharStep07816()

    End Sub

    Public Sub AppendCharStep07816()

        _charBuffer.Add("r"c)

        AppendCharStep07914()

    End Sub

    Public Sub AppendCharStep07914()

        _charBuffer.Add("f"c)

        AppendCharStep08013()

    End Sub

    Public Sub AppendCharStep08013()

        _charBuffer.Add("F"c)

        AppendCharStep0814()

    End Sub

    Public Sub AppendCharStep0814()

        _charBuffer.Add("t"c)

        AppendCharStep082()

    End Sub

    Public Sub AppendCharStep082()

        _charBuffer.Add("T"c)

        AppendCharStep0832()

    End Sub

    Public Sub AppendCharStep0832()

        _charBuffer.Add("Q"c)

        AppendCharStep08411()

    End Sub

    Public Sub AppendCharStep08411()

        _charBuffer.Add("Q"c)

        AppendCharStep0857()

    End Sub

    Public Sub AppendCharStep0857()

        _charBuffer.Add("y"c)

        AppendCharStep0863()

    End Sub

    Public Sub AppendCharStep0863()

        _charBuffer.Add("Q"c)

        AppendCharStep087()

    End Sub

    Public Sub AppendCharStep087()

        _charBuffer.Add("V"c)

        AppendCharStep0889()

    End Sub

    Public Sub AppendCharStep0889()

        _charBuffer.Add("Z"c)

        AppendCharStep08915()

    End Sub

    Public Sub AppendCharStep08915()

        _charBuffer.Add("u"c)

        AppendCharStep09016()

    End Sub

    Public Sub AppendCharStep09016()

        _charBuffer.Add("A"c)

        AppendCharStep09117()

    End Sub

    Public Sub AppendCharStep09117()

        _charBuffer.Add("a"c)

        AppendCharStep0923()

    End Sub

    Public Sub AppendCharStep0923()

        _charBuffer.Add("f"c)

        AppendCharStep09310()

    End Sub

    Public Sub AppendCharStep09310()

        _charBuffer.Add("X"c)

        AppendCharStep09416()

    End Sub

    Public Sub AppendCharStep09416()

        _charBuffer.Add("A"c)

        AppendCharStep0957()

    End Sub

    Public Sub AppendCharStep0957()

        _charBuffer.Add("N"c)

        AppendCharStep09611()

    End Sub

    Public Sub AppendCharStep09611()

        _charBuffer.Add("i"c)

        AppendCharStep097()

    End Sub

    Public Sub AppendCharStep097()

        _charBuffer.Add("A"c)

        AppendCharStep09815()

    End Sub

    Public Sub AppendCharStep09815()

        _charBuffer.Add("m"c)

        AppendCharStep09914()

    End Sub

    Public Sub AppendCharStep09914()

        _charBuffer.Add("a"c)

        AppendCharStep10012()

    End Sub

    Public Sub AppendCharStep10012()

        _charBuffer.Add("d"c)

        AppendCharStep10113()

    End Sub

    Public Sub AppendCharStep10113()

        _charBuffer.Add("x"c)

        AppendCharStep10217()

    End Sub

    Public Sub AppendCharStep10217()

        _charBuffer.Add("V"c)

        AppendCharStep10324()

    End Sub

    Public Sub AppendCharStep10324()

        _charBuffer.Add("n"c)

        AppendCharStep10424()

    End Sub

    Public Sub AppendCharStep10424()

        _charBuffer.Add("u"c)

        AppendCharStep10525()

    End Sub

    Public Sub AppendCharStep10525()

        _charBuffer.Add("N"c)

        AppendCharStep1067()

    End Sub

    Public Sub AppendCharStep1067()

        _charBuffer.Add("y"c)

        AppendCharStep1079()

    End Sub

    Public Sub AppendCharStep1079()

        _charBuffer.Add("c"c)

        AppendCharStep10811()

    End Sub

    Public Sub AppendCharStep10811()

        _charBuffer.Add("q"c)

        AppendCharStep10923()

    End Sub

    Public Sub AppendCharStep10923()

        _charBuffer.Add("d"c)

        AppendCharStep1108()

    End Sub

    Public Sub AppendCharStep1108()

        _charBuffer.Add("o"c)

        AppendCharStep11125()

    End Sub

    Public Sub AppendCharStep11125()

        _charBuffer.Add("n"c)

        AppendCharStep11221()

    End Sub

    Public Sub AppendCharStep11221()

        _charBuffer.Add("t"c)

        AppendCharStep11315()

    End Sub

    Public Sub AppendCharStep11315()

        _charBuffer.Add("O"c)

        AppendCharStep11415()

    End Sub

    Public Sub AppendCharStep11415()

        _charBuffer.Add("x"c)

        AppendCharStep1155()

    End Sub

    Public Sub AppendCharStep1155()

        _charBuffer.Add("I"c)

        AppendCharStep116()

    End Sub

    Public Sub AppendCharStep116()

        _charBuffer.Add("U"c)

        AppendCharStep1179()

    End Sub

    Public Sub AppendCharStep1179()

        _charBuffer.Add("e"c)

        AppendCharStep11819()

    End Sub

    Public Sub AppendCharStep11819()

        _charBuffer.Add("C"c)

        AppendCharStep11918()

    End Sub

    Public Sub AppendCharStep11918()

        _charBuffer.Add("P"c)

        AppendCharStep12019()

    End Sub

    Public Sub AppendCharStep12019()

        _charBuffer.Add("K"c)

        AppendCharStep12123()

    End Sub

    Public Sub AppendCharStep12123()

        _charBuffer.Add("x"c)

        AppendCharStep12215()

    End Sub

    Public Sub AppendCharStep12215()

        _charBuffer.Add("S"c)

        AppendCharStep1239()

    End Sub

    Public Sub AppendCharStep1239()

        _charBuffer.Add("R"c)

        AppendCharStep12418()

    End Sub

    Public Sub AppendCharStep12418()

        _charBuffer.Add("i"c)

        AppendCharStep12520()

    End Sub

    Public Sub AppendCharStep12520()

        _charBuffer.Add("a"c)

        AppendCharStep126()

    End Sub

    Public Sub AppendCharStep126()

        _charBuffer.Add("e"c)

        AppendCharStep12716()

    End Sub

    Public Sub AppendCharStep12716()

        _charBuffer.Add("X"c)

        AppendCharStep1283()

    End Sub

    Public Sub AppendCharStep1283()

        _charBuffer.Add("n"c)

        AppendCharStep12915()

    End Sub

    Public Sub AppendCharStep12915()

        _charBuffer.Add("E"c)

        AppendCharStep1304()

    End Sub

    Public Sub AppendCharStep1304()

        _charBuffer.Add("k"c)

        AppendCharStep13116()

    End Sub

    Public Sub AppendCharStep13116()

        _charBuffer.Add("v"c)

        AppendCharStep13212()

    End Sub

    Public Sub AppendCharStep13212()

        _charBuffer.Add("p"c)

        AppendCharStep13317()

    End Sub

    Public Sub AppendCharStep13317()

        _charBuffer.Add("Q"c)

        AppendCharStep13416()

    End Sub

    Public Sub AppendCharStep13416()

        _charBuffer.Add("C"c)

        AppendCharStep13521()

    End Sub

    Public Sub AppendCharStep13521()

        _charBuffer.Add("H"c)

        AppendCharStep13623()

    End Sub

    Public Sub AppendCharStep13623()

        _charBuffer.Add("Y"c)

        AppendCharStep13719()

    End Sub

    Public Sub AppendCharStep13719()

        _charBuffer.Add("g"c)

        AppendCharStep13819()

    End Sub

    Public Sub AppendCharStep13819()

        _charBuffer.Add("W"c)

        AppendCharStep13913()

    End Sub

    Public Sub AppendCharStep13913()

        _charBuffer.Add("C"c)

        AppendCharStep14013()

    End Sub

    Public Sub AppendCharStep14013()

        _charBuffer.Add("A"c)

        AppendCharStep14113()

    End Sub

    Public Sub AppendCharStep14113()

        _charBuffer.Add("o"c)

        AppendCharStep1423()

    End Sub

    Public Sub AppendCharStep1423()

        _charBuffer.Add("e"c)

        AppendCharStep1439()

    End Sub

    Public Sub AppendCharStep1439()

        _charBuffer.Add("v"c)

        AppendCharStep1445()

    End Sub

    Public Sub AppendCharStep1445()

        _charBuffer.Add("G"c)

        AppendCharStep14514()

    End Sub

    Public Sub AppendCharStep14514()

        _charBuffer.Add("M"c)

        AppendCharStep14625()

    End Sub

    Public Sub AppendCharStep14625()

        _charBuffer.Add("g"c)

        AppendCharStep14713()

    End Sub

    Public Sub AppendCharStep14713()

        _charBuffer.Add("Q"c)

        AppendCharStep14822()

    End Sub

    ''' <summary>
    ''' Every step is Public, so a caller may start partway through the chain. Starting here appends
    ''' only this character and the two after it, 3 in total, before the handoff.
    ''' </summary>
    Public Sub AppendCharStep14822()

        _charBuffer.Add("a"c)

        AppendCharStep14924()

    End Sub

    Public Sub AppendCharStep14924()

        _charBuffer.Add("s"c)

        AppendCharStep15020()

    End Sub

    ''' <summary>
    ''' This is the last step in this file. It appends the 150th character counted from
    ''' AppendCharStep00111. The calls nest rather than return one by one, so a full run keeps 150
    ''' frames of this chain on the stack at once, plus whatever the handoff adds.
    ''' </summary>
    Public Sub AppendCharStep15020()

        _charBuffer.Add("t"c)

        ' This call leaves the chain in this file. Anything AppendCharacter0012 adds lands after
        ' these 150 characters. This step returns only after that call returns.
        AppendCharacter0012()

    End Sub

End Module
