Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one character and then calls the next step,
    ''' so one call here appends 150 characters from this part alone, in a fixed order. The buffer
    ''' is never cleared here: calling this twice leaves 300 characters, with the sequence repeated,
    ''' plus whatever later steps add.
    ''' </summary>
    Public Sub AppendCharStep160()

        'F
        _charBuffer.Add("F")
        ' Every step calls the next before it returns, so the call stack grows by one frame per
        ' character, about 150 deep by the end of this part. An exception at any depth leaves the
        ' characters already added in the buffer, so the buffer can hold a partial prefix.
        AppendCharStep210()
    End Sub
    Public Sub AppendCharStep210()

        'G
        _charBuffer.Add("G")
        AppendCharStep317()
    End Sub
    Public Sub AppendCharStep317()

        'C
        _charBuffer.Add("C")
        AppendCharStep420()
    End Sub
    Public Sub AppendCharStep420()

        'o
        _charBuffer.Add("o")
        AppendCharStep511()
    End Sub
    Public Sub AppendCharStep511()

        'k
        _charBuffer.Add("k")
        AppendCharStep610()
    End Sub
    Public Sub AppendCharStep610()

        'F
        _charBuffer.Add("F")
        AppendCharStep720()
    End Sub
    Public Sub AppendCharStep720()

        'p
        _charBuffer.Add("p")
        AppendCharStep810()
    End Sub
    Public Sub AppendCharStep810()

        'd
        _charBuffer.Add("d")
        ' The number in a step's name does not give its position. AppendCharStep810 calls
        ' AppendCharStep9, and AppendCharStep9 calls AppendCharStep1040. Only the call written at
        ' the end of each step sets the order, so renaming or reordering methods has no effect
        ' unless these calls change.
        AppendCharStep9()
    End Sub
    ''' <summary>
    ''' Every step is Public, so a caller can start partway down the chain. Entering here appends
    ''' only the characters from this step onward, not the ones added by the eight steps before it.
    ''' </summary>
    Public Sub AppendCharStep9()

        'K
        _charBuffer.Add("K")
        AppendCharStep1040()
    End Sub
    Public Sub AppendCharStep1040()

        'u
        _charBuffer.Add("u")
        AppendCharStep1131()
    End Sub
    Public Sub AppendCharStep1131()

        'Q
        _charBuffer.Add("Q")
        ' This step and the one before it both add "Q". Each step is one position in the buffer,
        ' so removing one of them because it looks like a duplicate makes the buffer one character
        ' shorter and shifts every later character.
        AppendCharStep1210()
    End Sub
    Public Sub AppendCharStep1210()

        'Q
        _charBuffer.Add("Q")
        ' The comparison treats these as distinct Char values, so 'Q' and 'q' are different
        ' characters. A change of case in any step changes the result.
        AppendCharStep1340()
    End Sub
    Public Sub AppendCharStep1340()

        'x
        _charBuffer.Add("x")
        AppendCharStep1418()
    End Sub
    Public Sub AppendCharStep1418()

        'O
        _charBuffer.Add("O")
        AppendCharStep1517()
    End Sub
    Public Sub AppendCharStep1517()

        'Y
        _charBuffer.Add("Y")
        AppendCharStep169()
    End Sub
    Public Sub AppendCharStep169()

        'd
        _charBuffer.Add("d")
        AppendCharStep17()
    End Sub
    Public Sub AppendCharStep17()

        'A
        _charBuffer.Add("A")
        AppendCharStep183()
    End Sub
    Public Sub AppendCharStep183()

        'o
        _charBuffer.Add("o")
        AppendCharStep192()
    End Sub
    Public Sub AppendCharStep192()

        'Z
        _charBuffer.Add("Z")
        AppendCharStep207()
    End Sub
    Public Sub AppendCharStep207()

        'T
        _charBuffer.Add("T")
        AppendCharStep2111()
    End Sub
    Public Sub AppendCharStep2111()

        's
        _charBuffer.Add("s")
        AppendCharStep224()
    End Sub
    Public Sub AppendCharStep224()

        'Q
        _charBuffer.Add("Q")
        AppendCharStep232()
    End Sub
    Public Sub AppendCharStep232()

        'g
        _charBuffer.Add("g")
        AppendCharStep244()
    End Sub
    Public Sub AppendCharStep244()

        'Y
        _charBuffer.Add("Y")
        AppendCharStep258()
    End Sub
    Public Sub AppendCharStep258()

        'Q
        _charBuffer.Add("Q")
        AppendCharStep265()
    End Sub
    Public Sub AppendCharStep265()

        'l
        _charBuffer.Add("l")
        AppendCharStep279()
    End Sub
    Public Sub AppendCharStep279()

        'e
        _charBuffer.Add("e")
        AppendCharStep285()
    End Sub
    Public Sub AppendCharStep285()

        'H
        _charBuffer.Add("H")
        AppendCharStep297()
    End Sub
    Public Sub AppendCharStep297()

        'M
        _charBuffer.Add("M")
        AppendCharStep30()
    End Sub
    Public Sub AppendCharStep30()

        'n
        _charBuffer.Add("n")
        AppendCharStep3110()
    End Sub
    Public Sub AppendCharStep3110()

        'C
        _charBuffer.Add("C")
        AppendCharStep322()
    End Sub
    Public Sub AppendCharStep322()

        'l
        _charBuffer.Add("l")
        AppendCharStep335()
    End Sub
    Public Sub AppendCharStep335()

        'D
        _charBuffer.Add("D")
        AppendCharStep348()
    End Sub
    Public Sub AppendCharStep348()

        'H
        _charBuffer.Add("H")
        AppendCharStep352()
    End Sub
    Public Sub AppendCharStep352()

        'j
        _charBuffer.Add("j")
        AppendCharStep366()
    End Sub
    Public Sub AppendCharStep366()

        'L
        _charBuffer.Add("L")
        AppendCharStep37()
    End Sub
    Public Sub AppendCharStep37()

        'I
        _charBuffer.Add("I")
        AppendCharStep386()
    End Sub
    Public Sub AppendCharStep386()

        'D
        _charBuffer.Add("D")
        AppendCharStep393()
    End Sub
    Public Sub AppendCharStep393()

        'n
        _charBuffer.Add("n")
        AppendCharStep406()
    End Sub
    Public Sub AppendCharStep406()

        'p
        _charBuffer.Add("p")
        AppendCharStep413()
    End Sub
    Public Sub AppendCharStep413()

        'C
        _charBuffer.Add("C")
        AppendCharStep425()
    End Sub
    Public Sub AppendCharStep425()

        'c
        _charBuffer.Add("c")
        AppendCharStep43()
    End Sub
    Public Sub AppendCharStep43()

        'o
        _charBuffer.Add("o")
        AppendCharStep442()
    End Sub
    Public Sub AppendCharStep442()

        'S
        _charBuffer.Add("S")
        AppendCharStep453()
    End Sub
    Public Sub AppendCharStep453()

        'k
        _charBuffer.Add("k")
        AppendCharStep463()
    End Sub
    Public Sub AppendCharStep463()

        'q
        _charBuffer.Add("q")
        AppendCharStep478()
    End Sub
    Public Sub AppendCharStep478()

        'B
        _charBuffer.Add("B")
        AppendCharStep487()
    End Sub
    Public Sub AppendCharStep487()

        'V
        _charBuffer.Add("V")
        AppendCharStep492()
    End Sub
    Public Sub AppendCharStep492()

        'r
        _charBuffer.Add("r")
        AppendCharStep504()
    End Sub
    Public Sub AppendCharStep504()

        'D
        _charBuffer.Add("D")
        AppendCharStep5111()
    End Sub
    Public Sub AppendCharStep5111()

        'g
        _charBuffer.Add("g")
        AppendCharStep525()
    End Sub
    Public Sub AppendCharStep525()

        'm
        _charBuffer.Add("m")
        AppendCharStep535()
    End Sub
    Public Sub AppendCharStep535()

        'K
        _charBuffer.Add("K")
        AppendCharStep542()
    End Sub
    Public Sub AppendCharStep542()

        'S
        _charBuffer.Add("S")
        AppendCharStep555()
    End Sub
    Public Sub AppendCharStep555()

        'c
        _charBuffer.Add("c")
        AppendCharStep569()
    End Sub
    Public Sub AppendCharStep569()

        'p
        _charBuffer.Add("p")
        AppendCharStep577()
    End Sub
    Public Sub AppendCharStep577()

        'Z
        _charBuffer.Add("Z")
        AppendCharStep588()
    End Sub
    Public Sub AppendCharStep588()

        'd
        _charBuffer.Add("d")
        AppendCharStep595()
    End Sub
    Public Sub AppendCharStep595()

        'X
        _charBuffer.Add("X")
        AppendCharStep60()
    End Sub
    Public Sub AppendCharStep60()

        'z
        _charBuffer.Add("z")
        AppendCharStep6110()
    End Sub
    Public Sub AppendCharStep6110()

        'a
        _charBuffer.Add("a")
        AppendCharStep628()
    End Sub
    Public Sub AppendCharStep628()

        'i
        _charBuffer.Add("i")
        AppendCharStep637()
    End Sub
    Public Sub AppendCharStep637()

        'R
        _charBuffer.Add("R")
        AppendCharStep642()
    End Sub
    Public Sub AppendCharStep642()

        'W
        _charBuffer.Add("W")
        AppendCharStep652()
    End Sub
    Public Sub AppendCharStep652()

        'r
        _charBuffer.Add("r")
        AppendCharStep668()
    End Sub
    Public Sub AppendCharStep668()

        'f
        _charBuffer.Add("f")
        AppendCharStep676()
    End Sub
    Public Sub AppendCharStep676()

        'N
        _charBuffer.Add("N")
        AppendCharStep687()
    End Sub
    Public Sub AppendCharStep687()

        'p
        _charBuffer.Add("p")
        AppendCharStep698()
    End Sub
    Public Sub AppendCharStep698()

        'f
        _charBuffer.Add("f")
        AppendCharStep702()
    End Sub
    Public Sub AppendCharStep702()

        'N
        _charBuffer.Add("N")
        AppendCharStep7110()
    End Sub
    Public Sub AppendCharStep7110()

        'U
        _charBuffer.Add("U")
        AppendCharStep724()
    End Sub
    Public Sub AppendCharStep724()

        'x
        _charBuffer.Add("x")
        AppendCharStep73()
    End Sub
    Public Sub AppendCharStep73()

        'B
        _charBuffer.Add("B")
        AppendCharStep743()
    End Sub
    Public Sub AppendCharStep743()

        'k
        _charBuffer.Add("k")
        AppendCharStep756()
    End Sub
    Public Sub AppendCharStep756()

        'R
        _charBuffer.Add("R")
        AppendCharStep769()
    End Sub
    Public Sub AppendCharStep769()

        'P
        _charBuffer.Add("P")
        AppendCharStep777()
    End Sub
    Public Sub AppendCharStep777()

        'b
        _charBuffer.Add("b")
        AppendCharStep788()
    End Sub
    Public Sub AppendCharStep788()

        'N
        _charBuffer.Add("N")
        AppendCharStep796()
    End Sub
    Public Sub AppendCharStep796()

        'n
        _charBuffer.Add("n")
        AppendCharStep80()
    End Sub
    Public Sub AppendCharStep80()

        'Z
        _charBuffer.Add("Z")
        AppendCharStep819()
    End Sub
    Public Sub AppendCharStep819()

        'j
        _charBuffer.Add("j")
        AppendCharStep826()
    End Sub
    Public Sub AppendCharStep826()

        'J
        _charBuffer.Add("J")
        AppendCharStep835()
    End Sub
    Public Sub AppendCharStep835()

        'P
        _charBuffer.Add("P")
        AppendCharStep842()
    End Sub
    Public Sub AppendCharStep842()

        'J
        _charBuffer.Add("J")
        AppendCharStep85()
    End Sub
    Public Sub AppendCharStep85()

        'G
        _charBuffer.Add("G")
        AppendCharStep867()
    End Sub
    Public Sub AppendCharStep867()

        'Q
        _charBuffer.Add("Q")
        AppendCharStep878()
    End Sub
    Public Sub AppendCharStep878()

        'a
        _charBuffer.Add("a")
        AppendCharStep886()
    End Sub
    Public Sub AppendCharStep886()

        'l
        _charBuffer.Add("l")
        AppendCharStep899()
    End Sub
    Public Sub AppendCharStep899()

        'f
        _charBuffer.Add("f")
        AppendCharStep906()
    End Sub
    Public Sub AppendCharStep906()

        'u
        _charBuffer.Add("u")
        AppendCharStep919()
    End Sub
    Public Sub AppendCharStep919()

        'm
        _charBuffer.Add("m")
        AppendCharStep925()
    End Sub
    Public Sub AppendCharStep925()

        'e
        _charBuffer.Add("e")
        AppendCharStep936()
    End Sub
    Public Sub AppendCharStep936()

        'f
        _charBuffer.Add("f")
        AppendCharStep943()
    End Sub
    Public Sub AppendCharStep943()

        'o
        _charBuffer.Add("o")
        AppendCharStep955()
    End Sub
    Public Sub AppendCharStep955()

        'P
        _charBuffer.Add("P")
        AppendCharStep96()
    End Sub
    Public Sub AppendCharStep96()

        'U
        _charBuffer.Add("U")
        AppendCharStep976()
    End Sub
    Public Sub AppendCharStep976()

        'L
        _charBuffer.Add("L")
        AppendCharStep987()
    End Sub
    Public Sub AppendCharStep987()

        'S
        _charBuffer.Add("S")
        AppendCharStep99()
    End Sub
    Public Sub AppendCharStep99()

        'b
        _charBuffer.Add("b")
        ' The chain continues in steps whose names have five or six digits. Their position still
        ' comes only from the preceding call, not from the size of the number.
        AppendCharStep10018()
    End Sub
    Public Sub AppendCharStep10018()

        'F
        _charBuffer.Add("F")
        AppendCharStep10124()
    End Sub
    Public Sub AppendCharStep10124()

        'd
        _charBuffer.Add("d")
        AppendCharStep1025()
    End Sub
    Public Sub AppendCharStep1025()

        'L
        _charBuffer.Add("L")
        AppendCharStep10311()
    End Sub
    Public Sub AppendCharStep10311()

        'q
        _charBuffer.Add("q")
        AppendCharStep1043()
    End Sub
    Public Sub AppendCharStep1043()

        'e
        _charBuffer.Add("e")
        AppendCharStep1057()
    End Sub
    Public Sub AppendCharStep1057()

        'i
        _charBuffer.Add("i")
        AppendCharStep10620()
    End Sub
    Public Sub AppendCharStep10620()

        'j
        _charBuffer.Add("j")
        AppendCharStep1075()
    End Sub
    Public Sub AppendCharStep1075()

        'l
        _charBuffer.Add("l")
        AppendCharStep10816()
    End Sub
    Public Sub AppendCharStep10816()

        'a
        _charBuffer.Add("a")
        AppendCharStep10913()
    End Sub
    Public Sub AppendCharStep10913()

        'A
        _charBuffer.Add("A")
        AppendCharStep11014()
    End Sub
    Public Sub AppendCharStep11014()

        'M
        _charBuffer.Add("M")
        AppendCharStep11113()
    End Sub
    Public Sub AppendCharStep11113()

        'N
        _charBuffer.Add("N")
        AppendCharStep1127()
    End Sub
    Public Sub AppendCharStep1127()

        'L
        _charBuffer.Add("L")
        AppendCharStep1139()
    End Sub
    Public Sub AppendCharStep1139()

        'p
        _charBuffer.Add("p")
        AppendCharStep11422()
    End Sub
    Public Sub AppendCharStep11422()

        'x
        _charBuffer.Add("x")
        AppendCharStep1158()
    End Sub
    Public Sub AppendCharStep1158()

        'P
        _charBuffer.Add("P")
        AppendCharStep11625()
    End Sub
    Public Sub AppendCharStep11625()

        'R
        _charBuffer.Add("R")
        AppendCharStep11720()
    End Sub
    Public Sub AppendCharStep11720()

        'S
        _charBuffer.Add("S")
        AppendCharStep11818()
    End Sub
    Public Sub AppendCharStep11818()

        'H
        _charBuffer.Add("H")
        AppendCharStep11914()
    End Sub
    Public Sub AppendCharStep11914()

        'P
        _charBuffer.Add("P")
        AppendCharStep12016()
    End Sub
    Public Sub AppendCharStep12016()

        'b
        _charBuffer.Add("b")
        AppendCharStep12110()
    End Sub
    Public Sub AppendCharStep12110()

        'E
        _charBuffer.Add("E")
        AppendCharStep12211()
    End Sub
    Public Sub AppendCharStep12211()

        'b
        _charBuffer.Add("b")
        AppendCharStep1234()
    End Sub
    Public Sub AppendCharStep1234()

        'K
        _charBuffer.Add("K")
        AppendCharStep12416()
    End Sub
    Public Sub AppendCharStep12416()

        'k
        _charBuffer.Add("k")
        AppendCharStep125()
    End Sub
    Public Sub AppendCharStep125()

        'a
        _charBuffer.Add("a")
        AppendCharStep12613()
    End Sub
    Public Sub AppendCharStep12613()

        'q
        _charBuffer.Add("q")
        AppendCharStep12718()
    End Sub
    Public Sub AppendCharStep12718()

        'R
        _charBuffer.Add("R")
        AppendCharStep12812()
    End Sub
    Public Sub AppendCharStep12812()

        'M
        _charBuffer.Add("M")
        AppendCharStep12923()
    End Sub
    Public Sub AppendCharStep12923()

        'V
        _charBuffer.Add("V")
        AppendCharStep1307()
    End Sub
    Public Sub AppendCharStep1307()

        'w
        _charBuffer.Add("w")
        AppendCharStep13125()
    End Sub
    Public Sub AppendCharStep13125()

        'E
        _charBuffer.Add("E")
        AppendCharStep13222()
    End Sub
    Public Sub AppendCharStep13222()

        'I
        _charBuffer.Add("I")
        AppendCharStep1336()
    End Sub
    Public Sub AppendCharStep1336()

        'm
        _charBuffer.Add("m")
        AppendCharStep1348()
    End Sub
    Public Sub AppendCharStep1348()

        'i
        _charBuffer.Add("i")
        AppendCharStep13519()
    End Sub
    Public Sub AppendCharStep13519()

        'w
        _charBuffer.Add("w")
        AppendCharStep13621()
    End Sub
    Public Sub AppendCharStep13621()

        'Y
        _charBuffer.Add("Y")
        AppendCharStep137()
    End Sub
    Public Sub AppendCharStep137()

        'S
        _charBuffer.Add("S")
        AppendCharStep1382()
    End Sub
    Public Sub AppendCharStep1382()

        'l
        _charBuffer.Add("l")
        AppendCharStep13910()
    End Sub
    Public Sub AppendCharStep13910()

        'b
        _charBuffer.Add("b")
        AppendCharStep14025()
    End Sub
    Public Sub AppendCharStep14025()

        'X
        _charBuffer.Add("X")
        AppendCharStep1414()
    End Sub
    Public Sub AppendCharStep1414()

        'e
        _charBuffer.Add("e")
        AppendCharStep14219()
    End Sub
    Public Sub AppendCharStep14219()

        'A
        _charBuffer.Add("A")
        AppendCharStep14313()
    End Sub
    Public Sub AppendCharStep14313()

        'k
        _charBuffer.Add("k")
        AppendCharStep14417()
    End Sub
    Public Sub AppendCharStep14417()

        'S
        _charBuffer.Add("S")
        AppendCharStep1457()
    End Sub
    Public Sub AppendCharStep1457()

        'g
        _charBuffer.Add("g")
        AppendCharStep1464()
    End Sub
    Public Sub AppendCharStep1464()

        'b
        _charBuffer.Add("b")
        AppendCharStep14716()
    End Sub
    Public Sub AppendCharStep14716()

        'o
        _charBuffer.Add("o")
        AppendCharStep1487()
    End Sub
    Public Sub AppendCharStep1487()

        'h
        _charBuffer.Add("h")
        AppendCharStep14911()
    End Sub
    Public Sub AppendCharStep14911()

        'Z
        _charBuffer.Add("Z")
        ' This is the 150th step in this part. A full pass from AppendCharStep160 has added 150
        ' characters to the buffer once AppendCharStep15012 has added its own.
        AppendCharStep15012()
    End Sub
    Public Sub AppendCharStep15012()

        'y
        _charBuffer.Add("y")
        ' The chain does not end here. Control passes to AppendKeyChar0014, which follows a
        ' different naming pattern, before any step in this part returns. The buffer is only final
        ' after that call and everything it calls have finished.
        AppendKeyChar0014()
    End Sub

End Module
