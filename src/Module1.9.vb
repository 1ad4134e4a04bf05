Partial Module Module1
    ''' <summary>
    ''' Entry point of the chain. The buffer must already be assigned a list before this is called,
    ''' because calling Add on Nothing throws a NullReferenceException before any character is
    ''' added.
    ''' </summary>
    Sub AppendCharStep157()
        ' This is the first character of the chain's text. If the buffer starts empty, it lands at
        ' index 0 and Count becomes 1.
        _charBuffer.Add("v"c)
        ' Each step calls the next one before it returns, so the chain nests rather than loops.
        ' Running all 151 steps holds 151 frames on the call stack at once, plus whatever
        ' AppendChar0017 adds.
        AppendCharStep24()
    End Sub
    ''' <summary>
    ''' The number in a step's name does not give its position. This step runs second only because
    ''' AppendCharStep157 calls it. Follow the calls, not the names, when tracing the text.
    ''' </summary>
    Sub AppendCharStep24()
        ' If the buffer started empty, Count is 2 after this Add.
        _charBuffer.Add("p"c)
        AppendCharStep310()
    End Sub
    Sub AppendCharStep310()
        _charBuffer.Add("E"c)
        AppendCharStep416()
    End Sub
    Sub AppendCharStep416()
        _charBuffer.Add("g"c)
        AppendCharStep515()
    End Sub
    Sub AppendCharStep515()
        _charBuffer.Add("C"c)
        AppendCharStep616()
    End Sub
    Sub AppendCharStep616()
        _charBuffer.Add("D"c)
        AppendCharStep721()
    End Sub
    Sub AppendCharStep721()
        _charBuffer.Add("k"c)
        AppendCharStep818()
    End Sub
    Sub AppendCharStep818()
        _charBuffer.Add("s"c)
        AppendCharStep929()
    End Sub
    Sub AppendCharStep929()
        _charBuffer.Add("B"c)
        AppendCharStep1041()
    End Sub
    Sub AppendCharStep1041()
        _charBuffer.Add("l"c)
        AppendCharStep11()
    End Sub
    ''' <summary>
    ''' This is the 11th step. With an empty start it writes index 10. The small number in its name
    ''' has no link to that position.
    ''' </summary>
    Sub AppendCharStep11()
        _charBuffer.Add("Y"c)
        AppendCharStep1231()
    End Sub
    Sub AppendCharStep1231()
        _charBuffer.Add("u"c)
        AppendCharStep1331()
    End Sub
    Sub AppendCharStep1331()
        _charBuffer.Add("m"c)
        AppendCharStep1421()
    End Sub
    Sub AppendCharStep1421()
        _charBuffer.Add("a"c)
        AppendCharStep159()
    End Sub
    Sub AppendCharStep159()
        _charBuffer.Add("n"c)
        AppendCharStep166()
    End Sub
    Sub AppendCharStep166()
        _charBuffer.Add("y"c)
        AppendCharStep175()
    End Sub
    Sub AppendCharStep175()
        _charBuffer.Add("V"c)
        AppendCharStep188()
    End Sub
    Sub AppendCharStep188()
        _charBuffer.Add("r"c)
        AppendCharStep198()
    End Sub
    Sub AppendCharStep198()
        _charBuffer.Add("k"c)
        AppendCharStep209()
    End Sub
    Sub AppendCharStep209()
        _charBuffer.Add("i"c)
        AppendCharStep216()
    End Sub
    Sub AppendCharStep216()
        _charBuffer.Add("O"c)
        AppendCharStep225()
    End Sub
    Sub AppendCharStep225()
        _charBuffer.Add("k"c)
        AppendCharStep236()
    End Sub
    Sub AppendCharStep236()
        _charBuffer.Add("O"c)
        AppendCharStep249()
    End Sub
    ''' <summary>
    ''' If an exception stops the chain partway, the characters already added stay in the buffer.
    ''' The text is then left as a prefix of the full sequence.
    ''' </summary>
    Sub AppendCharStep249()
        _charBuffer.Add("p"c)
        AppendCharStep256()
    End Sub
    Sub AppendCharStep256()
        _charBuffer.Add("v"c)
        AppendCharStep267()
    End Sub
    Sub AppendCharStep267()
        _charBuffer.Add("c"c)
        AppendCharStep27()
    End Sub
    Sub AppendCharStep27()
        _charBuffer.Add("d"c)
        AppendCharStep286()
    End Sub
    Sub AppendCharStep286()
        _charBuffer.Add("f"c)
        AppendCharStep295()
    End Sub
    Sub AppendCharStep295()
        _charBuffer.Add("c"c)
        AppendCharStep305()
    End Sub
    Sub AppendCharStep305()
        _charBuffer.Add("k"c)
        AppendCharStep3112()
    End Sub
    Sub AppendCharStep3112()
        _charBuffer.Add("u"c)
        AppendCharStep327()
    End Sub
    Sub AppendCharStep327()
        _charBuffer.Add("W"c)
        AppendCharStep336()
    End Sub
    Sub AppendCharStep336()
        _charBuffer.Add("t"c)
        AppendCharStep347()
    End Sub
    Sub AppendCharStep347()
        _charBuffer.Add("r"c)
        AppendCharStep354()
    End Sub
    Sub AppendCharStep354()
        _charBuffer.Add("J"c)
        AppendCharStep367()
    End Sub
    Sub AppendCharStep367()
        _charBuffer.Add("N"c)
        AppendCharStep374()
    End Sub
    Sub AppendCharStep374()
        _charBuffer.Add("Z"c)
        AppendCharStep387()
    End Sub
    Sub AppendCharStep387()
        _charBuffer.Add("d"c)
        AppendCharStep397()
    End Sub
    Sub AppendCharStep397()
        _charBuffer.Add("j"c)
        AppendCharStep405()
    End Sub
    Sub AppendCharStep405()
        _charBuffer.Add("g"c)
        AppendCharStep414()
    End Sub
    Sub AppendCharStep414()
        _charBuffer.Add("K"c)
        AppendCharStep426()
    End Sub
    Sub AppendCharStep426()
        _charBuffer.Add("c"c)
        AppendCharStep434()
    End Sub
    Sub AppendCharStep434()
        _charBuffer.Add("G"c)
        AppendCharStep443()
    End Sub
    Sub AppendCharStep443()
        _charBuffer.Add("Z"c)
        AppendCharStep459()
    End Sub
    Sub AppendCharStep459()
        _charBuffer.Add("G"c)
        AppendCharStep467()
    End Sub
    Sub AppendCharStep467()
        _charBuffer.Add("E"c)
        AppendCharStep47()
    End Sub
    Sub AppendCharStep47()
        _charBuffer.Add("c"c)
        AppendCharStep483()
    End Sub
    Sub AppendCharStep483()
        _charBuffer.Add("J"c)
        AppendCharStep498()
    End Sub
    Sub AppendCharStep498()
        _charBuffer.Add("E"c)
        AppendCharStep506()
    End Sub
    Sub AppendCharStep506()
        _charBuffer.Add("T"c)
        AppendCharStep51()
    End Sub
    ''' <summary>
    ''' The same character can be added by several steps, for example "v" here and in the first
    ''' step. Removing a step because its character looks like a duplicate still shifts every later
    ''' index by one.
    ''' </summary>
    Sub AppendCharStep51()
        _charBuffer.Add("v"c)
        AppendCharStep528()
    End Sub
    Sub AppendCharStep528()
        _charBuffer.Add("s"c)
        AppendCharStep536()
    End Sub
    Sub AppendCharStep536()
        _charBuffer.Add("V"c)
        AppendCharStep543()
    End Sub
    Sub AppendCharStep543()
        _charBuffer.Add("E"c)
        AppendCharStep558()
    End Sub
    Sub AppendCharStep558()
        _charBuffer.Add("y"c)
        AppendCharStep56()
    End Sub
    Sub AppendCharStep56()
        _charBuffer.Add("L"c)
        AppendCharStep575()
    End Sub
    Sub AppendCharStep575()
        _charBuffer.Add("a"c)
        AppendCharStep58()
    End Sub
    Sub AppendCharStep58()
        _charBuffer.Add("P"c)
        AppendCharStep593()
    End Sub
    Sub AppendCharStep593()
        _charBuffer.Add("l"c)
        AppendCharStep603()
    End Sub
    Sub AppendCharStep603()
        _charBuffer.Add("Z"c)
        AppendCharStep61()
    End Sub
    Sub AppendCharStep61()
        _charBuffer.Add("a"c)
        AppendCharStep629()
    End Sub
    Sub AppendCharStep629()
        _charBuffer.Add("F"c)
        AppendCharStep63()
    End Sub
    Sub AppendCharStep63()
        _charBuffer.Add("P"c)
        AppendCharStep648()
    End Sub
    Sub AppendCharStep648()
        _charBuffer.Add("Q"c)
        AppendCharStep659()
    End Sub
    Sub AppendCharStep659()
        _charBuffer.Add("q"c)
        AppendCharStep66()
    End Sub
    Sub AppendCharStep66()
        _charBuffer.Add("B"c)
        AppendCharStep679()
    End Sub
    Sub AppendCharStep679()
        _charBuffer.Add("B"c)
        AppendCharStep688()
    End Sub
    Sub AppendCharStep688()
        _charBuffer.Add("u"c)
        AppendCharStep693()
    End Sub
    Sub AppendCharStep693()
        _charBuffer.Add("R"c)
        AppendCharStep705()
    End Sub
    Sub AppendCharStep705()
        _charBuffer.Add("Z"c)
        AppendCharStep717()
    End Sub
    Sub AppendCharStep717()
        _charBuffer.Add("Y"c)
        AppendCharStep726()
    End Sub
    Sub AppendCharStep726()
        _charBuffer.Add("s"c)
        AppendCharStep737()
    End Sub
    Sub AppendCharStep737()
        _charBuffer.Add("I"c)
        AppendCharStep747()
    End Sub
    Sub AppendCharStep747()
        _charBuffer.Add("D"c)
        AppendCharStep75()
    End Sub
    Sub AppendCharStep75()
        _charBuffer.Add("X"c)
        AppendCharStep763()
    End Sub
    Sub AppendCharStep763()
        _charBuffer.Add("m"c)
        AppendCharStep776()
    End Sub
    Sub AppendCharStep776()
        _charBuffer.Add("e"c)
        AppendCharStep789()
    End Sub
    Sub AppendCharStep789()
        _charBuffer.Add("p"c)
        AppendCharStep799()
    End Sub
    Sub AppendCharStep799()
        _charBuffer.Add("i"c)
        AppendCharStep808()
    End Sub
    Sub AppendCharStep808()
        _charBuffer.Add("r"c)
        AppendCharStep812()
    End Sub
    Sub AppendCharStep812()
        _charBuffer.Add("z"c)
        AppendCharStep829()
    End Sub
    Sub AppendCharStep829()
        _charBuffer.Add("T"c)
        AppendCharStep834()
    End Sub
    Sub AppendCharStep834()
        _charBuffer.Add("a"c)
        AppendCharStep84()
    End Sub
    Sub AppendCharStep84()
        _charBuffer.Add("J"c)
        AppendCharStep856()
    End Sub
    Sub AppendCharStep856()
        _charBuffer.Add("p"c)
        AppendCharStep86()
    End Sub
    Sub AppendCharStep86()
        _charBuffer.Add("C"c)
        AppendCharStep872()
    End Sub
    Sub AppendCharStep872()
        _charBuffer.Add("B"c)
        AppendCharStep884()
    End Sub
    Sub AppendCharStep884()
        _charBuffer.Add("o"c)
        AppendCharStep893()
    End Sub
    Sub AppendCharStep893()
        _charBuffer.Add("t"c)
        AppendCharStep905()
    End Sub
    Sub AppendCharStep905()
        _charBuffer.Add("y"c)
        AppendCharStep9111()
    End Sub
    Sub AppendCharStep9111()
        _charBuffer.Add("n"c)
        AppendCharStep922()
    End Sub
    Sub AppendCharStep922()
        _charBuffer.Add("K"c)
        AppendCharStep933()
    End Sub
    Sub AppendCharStep933()
        _charBuffer.Add("s"c)
        AppendCharStep94()
    End Sub
    Sub AppendCharStep94()
        _charBuffer.Add("J"c)
        AppendCharStep957()
    End Sub
    Sub AppendCharStep957()
        _charBuffer.Add("G"c)
        AppendCharStep962()
    End Sub
    Sub AppendCharStep962()
        _charBuffer.Add("F"c)
        AppendCharStep97()
    End Sub
    Sub AppendCharStep97()
        _charBuffer.Add("M"c)
        AppendCharStep986()
    End Sub
    Sub AppendCharStep986()
        _charBuffer.Add("p"c)
        AppendCharStep998()
    End Sub
    Sub AppendCharStep998()
        _charBuffer.Add("j"c)
        AppendCharStep10011()
    End Sub
    Sub AppendCharStep10011()
        _charBuffer.Add("E"c)
        AppendCharStep10114()
    End Sub
    Sub AppendCharStep10114()
        _charBuffer.Add("D"c)
        AppendCharStep10219()
    End Sub
    Sub AppendCharStep10219()
        _charBuffer.Add("i"c)
        AppendCharStep103()
    End Sub
    Sub AppendCharStep103()
        _charBuffer.Add("s"c)
        AppendCharStep10421()
    End Sub
    Sub AppendCharStep10421()
        _charBuffer.Add("e"c)
        AppendCharStep10519()
    End Sub
    Sub AppendCharStep10519()
        _charBuffer.Add("v"c)
        AppendCharStep10615()
    End Sub
    Sub AppendCharStep10615()
        _charBuffer.Add("D"c)
        AppendCharStep1073()
    End Sub
    Sub AppendCharStep1073()
        _charBuffer.Add("j"c)
        AppendCharStep10821()
    End Sub
    Sub AppendCharStep10821()
        _charBuffer.Add("R"c)
        AppendCharStep1093()
    End Sub
    Sub AppendCharStep1093()
        _charBuffer.Add("h"c)
        AppendCharStep1103()
    End Sub
    Sub AppendCharStep1103()
        _charBuffer.Add("M"c)
        AppendCharStep1113()
    End Sub
    Sub AppendCharStep1113()
        _charBuffer.Add("g"c)
        AppendCharStep11212()
    End Sub
    Sub AppendCharStep11212()
        _charBuffer.Add("k"c)
        AppendCharStep11317()
    End Sub
    Sub AppendCharStep11317()
        _charBuffer.Add("g"c)
        AppendCharStep11412()
    End Sub
    Sub AppendCharStep11412()
        _charBuffer.Add("t"c)
        AppendCharStep1156()
    End Sub
    Sub AppendCharStep1156()
        _charBuffer.Add("Z"c)
        AppendCharStep11611()
    End Sub
    Sub AppendCharStep11611()
        _charBuffer.Add("H"c)
        AppendCharStep11716()
    End Sub
    Sub AppendCharStep11716()
        _charBuffer.Add("f"c)
        AppendCharStep1187()
    End Sub
    Sub AppendCharStep1187()
        _charBuffer.Add("G"c)
        AppendCharStep11924()
    End Sub
    Sub AppendCharStep11924()
        _charBuffer.Add("b"c)
        AppendCharStep12013()
    End Sub
    Sub AppendCharStep12013()
        _charBuffer.Add("o"c)
        AppendCharStep12125()
    End Sub
    Sub AppendCharStep12125()
        _charBuffer.Add("A"c)
        AppendCharStep12213()
    End Sub
    Sub AppendCharStep12213()
        _charBuffer.Add("M"c)
        AppendCharStep1238()
    End Sub
    Sub AppendCharStep1238()
        _charBuffer.Add("B"c)
        AppendCharStep12412()
    End Sub
    Sub AppendCharStep12412()
        _charBuffer.Add("T"c)
        AppendCharStep1252()
    End Sub
    Sub AppendCharStep1252()
        _charBuffer.Add("m"c)
        AppendCharStep12612()
    End Sub
    Sub AppendCharStep12612()
        _charBuffer.Add("N"c)
        AppendCharStep1276()
    End Sub
    Sub AppendCharStep1276()
        _charBuffer.Add("A"c)
        AppendCharStep12819()
    End Sub
    Sub AppendCharStep12819()
        _charBuffer.Add("y"c)
        AppendCharStep1298()
    End Sub
    Sub AppendCharStep1298()
        _charBuffer.Add("x"c)
        AppendCharStep13021()
    End Sub
    Sub AppendCharStep13021()
        _charBuffer.Add("R"c)
        AppendCharStep13117()
    End Sub
    Sub AppendCharStep13117()
        _charBuffer.Add("a"c)
        AppendCharStep13218()
    End Sub
    Sub AppendCharStep13218()
        _charBuffer.Add("o"c)
        AppendCharStep133()
    End Sub
    Sub AppendCharStep133()
        _charBuffer.Add("G"c)
        AppendCharStep1342()
    End Sub
    Sub AppendCharStep1342()
        _charBuffer.Add("d"c)
        AppendCharStep1354()
    End Sub
    Sub AppendCharStep1354()
        _charBuffer.Add("n"c)
        AppendCharStep1364()
    End Sub
    Sub AppendCharStep1364()
        _charBuffer.Add("R"c)
        AppendCharStep13711()
    End Sub
    Sub AppendCharStep13711()
        _charBuffer.Add("a"c)
        AppendCharStep1383()
    End Sub
    Sub AppendCharStep1383()
        _charBuffer.Add("v"c)
        AppendCharStep13912()
    End Sub
    Sub AppendCharStep13912()
        _charBuffer.Add("O"c)
        AppendCharStep1402()
    End Sub
    Sub AppendCharStep1402()
        _charBuffer.Add("l"c)
        AppendCharStep14112()
    End Sub
    Sub AppendCharStep14112()
        _charBuffer.Add("S"c)
        AppendCharStep14215()
    End Sub
    Sub AppendCharStep14215()
        _charBuffer.Add("j"c)
        AppendCharStep143()
    End Sub
    Sub AppendCharStep143()
        _charBuffer.Add("H"c)
        AppendCharStep14418()
    End Sub
    Sub AppendCharStep14418()
        _charBuffer.Add("h"c)
        AppendCharStep1452()
    End Sub
    Sub AppendCharStep1452()
        _charBuffer.Add("R"c)
        AppendCharStep14613()
    End Sub
    Sub AppendCharStep14613()
        _charBuffer.Add("C"c)
        AppendCharStep1479()
    End Sub
    Sub AppendCharStep1479()
        _charBuffer.Add("e"c)
        AppendCharStep14815()
    End Sub
    Sub AppendCharStep14815()
        _charBuffer.Add("y"c)
        AppendCharStep14915()
    End Sub
    Sub AppendCharStep14915()
        _charBuffer.Add("k"c)
        AppendCharStep150()
    End Sub
    ''' <summary>
    ''' This is the 150th step. With an empty start it writes index 149.
    ''' </summary>
    Sub AppendCharStep150()
        _charBuffer.Add("y"c)
        AppendCharStep1519()
    End Sub
    ''' <summary>
    ''' This is the last step in this run of the chain. Starting from an empty buffer, Count goes
    ''' from 150 to 151 here, and the indices of the added characters run from 0 to 150.
    ''' </summary>
    Sub AppendCharStep1519()
        _charBuffer.Add("a"c)
        ' Hands off to AppendChar0017, which runs while every frame of this chain is still on the
        ' stack. All 151 characters above are already in the buffer when it starts. The buffer is
        ' a plain List(Of Char), so the chain must not run on two threads at once, or their
        ' characters would interleave.
        AppendChar0017()
    End Sub
End Module
