Partial Module Module1

    ''' <summary>
    ''' First step of a 150-step chain running from here to AppendChar1509. Each step appends
    ''' exactly one character and then calls the next, so one run from here adds 150 characters, in
    ''' the order the calls are made.
    ''' </summary>
    Sub AppendChar00110()
        ' The append comes before the call to the next step. Swapping the two lines in any step
        ' would reverse where its character lands compared with the characters of the steps after
        ' it.
        _charBuffer.Add("m"c)
        ' Each step is a nested call, not a loop, so every frame stays on the stack until the last
        ' step returns. One run here is 150 frames deep, plus whatever AppendCharacter1 goes on to
        ' call. Adding many more steps raises the risk of a StackOverflowException, which cannot
        ' be caught.
        AppendChar0029()
    End Sub

    Sub AppendChar0029()
        _charBuffer.Add("r"c)
        AppendChar0032()
    End Sub

    Sub AppendChar0032()
        _charBuffer.Add("L"c)
        AppendChar0046()
    End Sub

    Sub AppendChar0046()
        _charBuffer.Add("i"c)
        AppendChar005()
    End Sub

    Sub AppendChar005()
        _charBuffer.Add("t"c)
        AppendChar006()
    End Sub

    Sub AppendChar006()
        _charBuffer.Add("O"c)
        AppendChar0079()
    End Sub

    Sub AppendChar0079()
        _charBuffer.Add("r"c)
        AppendChar0088()
    End Sub

    Sub AppendChar0088()
        _charBuffer.Add("R"c)
        AppendChar0095()
    End Sub

    Sub AppendChar0095()
        _charBuffer.Add("y"c)
        AppendChar0103()
    End Sub

    Sub AppendChar0103()
        _charBuffer.Add("m"c)
        AppendChar0117()
    End Sub

    Sub AppendChar0117()
        _charBuffer.Add("J"c)
        AppendChar0129()
    End Sub

    Sub AppendChar0129()
        _charBuffer.Add("z"c)
        AppendChar013()
    End Sub

    Sub AppendChar013()
        _charBuffer.Add("d"c)
        AppendChar0142()
    End Sub

    Sub AppendChar0142()
        _charBuffer.Add("J"c)
        AppendChar0153()
    End Sub

    Sub AppendChar0153()
        _charBuffer.Add("u"c)
        AppendChar0167()
    End Sub

    Sub AppendChar0167()
        _charBuffer.Add("r"c)
        AppendChar017()
    End Sub

    Sub AppendChar017()
        _charBuffer.Add("d"c)
        AppendChar01810()
    End Sub

    Sub AppendChar01810()
        _charBuffer.Add("R"c)
        AppendChar0197()
    End Sub

    Sub AppendChar0197()
        _charBuffer.Add("q"c)
        AppendChar0209()
    End Sub

    Sub AppendChar0209()
        _charBuffer.Add("b"c)
        AppendChar0212()
    End Sub

    Sub AppendChar0212()
        _charBuffer.Add("f"c)
        AppendChar0223()
    End Sub

    Sub AppendChar0223()
        _charBuffer.Add("E"c)
        AppendChar0234()
    End Sub

    Sub AppendChar0234()
        _charBuffer.Add("n"c)
        AppendChar024()
    End Sub

    Sub AppendChar024()
        _charBuffer.Add("y"c)
        AppendChar0253()
    End Sub

    Sub AppendChar0253()
        _charBuffer.Add("T"c)
        AppendChar0264()
    End Sub

    Sub AppendChar0264()
        _charBuffer.Add("S"c)
        AppendChar027()
    End Sub

    Sub AppendChar027()
        _charBuffer.Add("d"c)
        AppendChar0284()
    End Sub

    Sub AppendChar0284()
        _charBuffer.Add("I"c)
        AppendChar0294()
    End Sub

    Sub AppendChar0294()
        _charBuffer.Add("k"c)
        AppendChar0306()
    End Sub

    Sub AppendChar0306()
        _charBuffer.Add("o"c)
        AppendChar0318()
    End Sub

    Sub AppendChar0318()
        _charBuffer.Add("n"c)
        AppendChar0327()
    End Sub

    Sub AppendChar0327()
        _charBuffer.Add("l"c)
        AppendChar0339()
    End Sub

    Sub AppendChar0339()
        _charBuffer.Add("f"c)
        AppendChar0346()
    End Sub

    Sub AppendChar0346()
        _charBuffer.Add("Z"c)
        AppendChar0356()
    End Sub

    Sub AppendChar0356()
        _charBuffer.Add("U"c)
        AppendChar036()
    End Sub

    Sub AppendChar036()
        _charBuffer.Add("V"c)
        AppendChar0373()
    End Sub

    Sub AppendChar0373()
        _charBuffer.Add("p"c)
        AppendChar038()
    End Sub

    Sub AppendChar038()
        _charBuffer.Add("c"c)
        AppendChar03911()
    End Sub

    Sub AppendChar03911()
        _charBuffer.Add("T"c)
        AppendChar0405()
    End Sub

    Sub AppendChar0405()
        _charBuffer.Add("G"c)
        AppendChar0414()
    End Sub

    Sub AppendChar0414()
        _charBuffer.Add("r"c)
        AppendChar042()
    End Sub

    Sub AppendChar042()
        _charBuffer.Add("x"c)
        AppendChar0437()
    End Sub

    Sub AppendChar0437()
        _charBuffer.Add("I"c)
        AppendChar0445()
    End Sub

    Sub AppendChar0445()
        _charBuffer.Add("K"c)
        AppendChar0458()
    End Sub

    Sub AppendChar0458()
        _charBuffer.Add("z"c)
        AppendChar0465()
    End Sub

    Sub AppendChar0465()
        _charBuffer.Add("C"c)
        AppendChar0477()
    End Sub

    Sub AppendChar0477()
        _charBuffer.Add("b"c)
        AppendChar0486()
    End Sub

    Sub AppendChar0486()
        _charBuffer.Add("O"c)
        AppendChar04910()
    End Sub

    Sub AppendChar04910()
        _charBuffer.Add("u"c)
        AppendChar0505()
    End Sub

    ''' <summary>
    ''' Any step can be entered on its own. It then appends only its own character and those after
    ''' it. For example, entering here at the 50th step adds 150 − 49 = 101 characters, not 150.
    ''' </summary>
    Sub AppendChar0505()
        _charBuffer.Add("R"c)
        AppendChar0515()
    End Sub

    Sub AppendChar0515()
        _charBuffer.Add("G"c)
        AppendChar05210()
    End Sub

    Sub AppendChar05210()
        _charBuffer.Add("d"c)
        AppendChar05311()
    End Sub

    Sub AppendChar05311()
        _charBuffer.Add("G"c)
        AppendChar0549()
    End Sub

    Sub AppendChar0549()
        _charBuffer.Add("E"c)
        AppendChar0556()
    End Sub

    Sub AppendChar0556()
        _charBuffer.Add("R"c)
        AppendChar0565()
    End Sub

    Sub AppendChar0565()
        _charBuffer.Add("h"c)
        AppendChar05711()
    End Sub

    Sub AppendChar05711()
        _charBuffer.Add("D"c)
        AppendChar0583()
    End Sub

    Sub AppendChar0583()
        _charBuffer.Add("N"c)
        AppendChar0598()
    End Sub

    Sub AppendChar0598()
        _charBuffer.Add("P"c)
        AppendChar0605()
    End Sub

    Sub AppendChar0605()
        _charBuffer.Add("a"c)
        AppendChar061()
    End Sub

    Sub AppendChar061()
        _charBuffer.Add("k"c)
        AppendChar0626()
    End Sub

    Sub AppendChar0626()
        _charBuffer.Add("j"c)
        AppendChar0636()
    End Sub

    Sub AppendChar0636()
        _charBuffer.Add("g"c)
        AppendChar0646()
    End Sub

    Sub AppendChar0646()
        _charBuffer.Add("K"c)
        AppendChar065()
    End Sub

    Sub AppendChar065()
        _charBuffer.Add("y"c)
        AppendChar066()
    End Sub

    Sub AppendChar066()
        _charBuffer.Add("X"c)
        AppendChar06711()
    End Sub

    Sub AppendChar06711()
        _charBuffer.Add("T"c)
        AppendChar0686()
    End Sub

    Sub AppendChar0686()
        _charBuffer.Add("E"c)
        AppendChar069()
    End Sub

    Sub AppendChar069()
        _charBuffer.Add("o"c)
        AppendChar0705()
    End Sub

    Sub AppendChar0705()
        _charBuffer.Add("Y"c)
        AppendChar0719()
    End Sub

    Sub AppendChar0719()
        _charBuffer.Add("C"c)
        AppendChar0722()
    End Sub

    Sub AppendChar0722()
        _charBuffer.Add("A"c)
        AppendChar0738()
    End Sub

    Sub AppendChar0738()
        _charBuffer.Add("x"c)
        AppendChar0742()
    End Sub

    Sub AppendChar0742()
        _charBuffer.Add("k"c)
        AppendChar0758()
    End Sub

    Sub AppendChar0758()
        _charBuffer.Add("j"c)
        AppendChar0769()
    End Sub

    Sub AppendChar0769()
        _charBuffer.Add("h"c)
        AppendChar0773()
    End Sub

    Sub AppendChar0773()
        _charBuffer.Add("v"c)
        AppendChar0789()
    End Sub

    Sub AppendChar0789()
        _charBuffer.Add("c"c)
        AppendChar07910()
    End Sub

    Sub AppendChar07910()
        _charBuffer.Add("z"c)
        AppendChar0802()
    End Sub

    Sub AppendChar0802()
        _charBuffer.Add("Q"c)
        AppendChar0813()
    End Sub

    Sub AppendChar0813()
        _charBuffer.Add("r"c)
        AppendChar0822()
    End Sub

    Sub AppendChar0822()
        _charBuffer.Add("P"c)
        AppendChar08311()
    End Sub

    Sub AppendChar08311()
        _charBuffer.Add("N"c)
        AppendChar0844()
    End Sub

    Sub AppendChar0844()
        _charBuffer.Add("T"c)
        AppendChar0853()
    End Sub

    Sub AppendChar0853()
        _charBuffer.Add("h"c)
        AppendChar08610()
    End Sub

    Sub AppendChar08610()
        _charBuffer.Add("K"c)
        AppendChar0872()
    End Sub

    Sub AppendChar0872()
        _charBuffer.Add("e"c)
        AppendChar08811()
    End Sub

    Sub AppendChar08811()
        _charBuffer.Add("b"c)
        AppendChar0897()
    End Sub

    Sub AppendChar0897()
        _charBuffer.Add("H"c)
        AppendChar0904()
    End Sub

    Sub AppendChar0904()
        _charBuffer.Add("m"c)
        AppendChar0917()
    End Sub

    Sub AppendChar0917()
        _charBuffer.Add("S"c)
        AppendChar0928()
    End Sub

    Sub AppendChar0928()
        _charBuffer.Add("c"c)
        AppendChar0939()
    End Sub

    Sub AppendChar0939()
        _charBuffer.Add("M"c)
        AppendChar0946()
    End Sub

    Sub AppendChar0946()
        _charBuffer.Add("s"c)
        AppendChar0953()
    End Sub

    Sub AppendChar0953()
        _charBuffer.Add("V"c)
        AppendChar0966()
    End Sub

    Sub AppendChar0966()
        _charBuffer.Add("I"c)
        AppendChar0972()
    End Sub

    Sub AppendChar0972()
        _charBuffer.Add("R"c)
        AppendChar0988()
    End Sub

    Sub AppendChar0988()
        _charBuffer.Add("y"c)
        AppendChar0994()
    End Sub

    Sub AppendChar0994()
        _charBuffer.Add("M"c)
        AppendChar1007()
    End Sub

    Sub AppendChar1007()
        _charBuffer.Add("b"c)
        AppendChar1014()
    End Sub

    Sub AppendChar1014()
        _charBuffer.Add("i"c)
        AppendChar102()
    End Sub

    Sub AppendChar102()
        _charBuffer.Add("X"c)
        AppendChar1036()
    End Sub

    Sub AppendChar1036()
        _charBuffer.Add("Z"c)
        AppendChar10411()
    End Sub

    Sub AppendChar10411()
        _charBuffer.Add("W"c)
        AppendChar10511()
    End Sub

    Sub AppendChar10511()
        _charBuffer.Add("O"c)
        AppendChar1069()
    End Sub

    Sub AppendChar1069()
        _charBuffer.Add("F"c)
        AppendChar10710()
    End Sub

    Sub AppendChar10710()
        _charBuffer.Add("f"c)
        AppendChar10810()
    End Sub

    Sub AppendChar10810()
        _charBuffer.Add("W"c)
        AppendChar1095()
    End Sub

    Sub AppendChar1095()
        _charBuffer.Add("V"c)
        AppendChar1109()
    End Sub

    Sub AppendChar1109()
        _charBuffer.Add("k"c)
        AppendChar1115()
    End Sub

    Sub AppendChar1115()
        _charBuffer.Add("m"c)
        AppendChar1123()
    End Sub

    Sub AppendChar1123()
        _charBuffer.Add("a"c)
        AppendChar1138()
    End Sub

    Sub AppendChar1138()
        _charBuffer.Add("N"c)
        AppendChar1143()
    End Sub

    Sub AppendChar1143()
        _charBuffer.Add("z"c)
        AppendChar1153()
    End Sub

    Sub AppendChar1153()
        _charBuffer.Add("j"c)
        AppendChar1169()
    End Sub

    Sub AppendChar1169()
        _charBuffer.Add("V"c)
        AppendChar1177()
    End Sub

    Sub AppendChar1177()
        _charBuffer.Add("V"c)
        AppendChar1189()
    End Sub

    Sub AppendChar1189()
        _charBuffer.Add("M"c)
        AppendChar1195()
    End Sub

    Sub AppendChar1195()
        _charBuffer.Add("c"c)
        AppendChar1205()
    End Sub

    Sub AppendChar1205()
        _charBuffer.Add("o"c)
        AppendChar1215()
    End Sub

    ''' <summary>
    ''' The next two steps both append the same character. Both calls are needed to keep the count
    ''' and positions of everything after them.
    ''' </summary>
    Sub AppendChar1215()
        _charBuffer.Add("s"c)
        AppendChar12210()
    End Sub

    Sub AppendChar12210()
        _charBuffer.Add("s"c)
        AppendChar1232()
    End Sub

    Sub AppendChar1232()
        _charBuffer.Add("w"c)
        AppendChar12482()
    End Sub

    Sub AppendChar12482()
        _charBuffer.Add("C"c)
        AppendChar1252()
    End Sub

    Sub AppendChar1252()
        _charBuffer.Add("F"c)
        AppendChar126()
    End Sub

    Sub AppendChar126()
        _charBuffer.Add("a"c)
        AppendChar1273()
    End Sub

    Sub AppendChar1273()
        _charBuffer.Add("n"c)
        AppendChar1284()
    End Sub

    Sub AppendChar1284()
        _charBuffer.Add("E"c)
        AppendChar12910()
    End Sub

    Sub AppendChar12910()
        _charBuffer.Add("O"c)
        AppendChar1302()
    End Sub

    Sub AppendChar1302()
        _charBuffer.Add("a"c)
        AppendChar131()
    End Sub

    Sub AppendChar131()
        _charBuffer.Add("Q"c)
        AppendChar13210()
    End Sub

    Sub AppendChar13210()
        _charBuffer.Add("x"c)
        AppendChar1339()
    End Sub

    Sub AppendChar1339()
        _charBuffer.Add("Q"c)
        AppendChar1344()
    End Sub

    Sub AppendChar1344()
        _charBuffer.Add("X"c)
        AppendChar1359()
    End Sub

    Sub AppendChar1359()
        _charBuffer.Add("h"c)
        AppendChar1363()
    End Sub

    Sub AppendChar1363()
        _charBuffer.Add("T"c)
        AppendChar13710()
    End Sub

    Sub AppendChar13710()
        _charBuffer.Add("q"c)
        AppendChar1384()
    End Sub

    Sub AppendChar1384()
        _charBuffer.Add("r"c)
        AppendChar139()
    End Sub

    Sub AppendChar139()
        _charBuffer.Add("E"c)
        AppendChar1404()
    End Sub

    Sub AppendChar1404()
        _charBuffer.Add("c"c)
        AppendChar141()
    End Sub

    Sub AppendChar141()
        _charBuffer.Add("e"c)
        AppendChar14210()
    End Sub

    Sub AppendChar14210()
        _charBuffer.Add("I"c)
        AppendChar1433()
    End Sub

    Sub AppendChar1433()
        _charBuffer.Add("G"c)
        AppendChar1449()
    End Sub

    Sub AppendChar1449()
        _charBuffer.Add("X"c)
        AppendChar1455()
    End Sub

    Sub AppendChar1455()
        _charBuffer.Add("A"c)
        AppendChar1469()
    End Sub

    Sub AppendChar1469()
        _charBuffer.Add("r"c)
        AppendChar1474()
    End Sub

    Sub AppendChar1474()
        _charBuffer.Add("O"c)
        AppendChar1483()
    End Sub

    Sub AppendChar1483()
        _charBuffer.Add("N"c)
        AppendChar1496()
    End Sub

    Sub AppendChar1496()
        _charBuffer.Add("J"c)
        AppendChar1509()
    End Sub

    ''' <summary>
    ''' Last of the 150 steps. The buffer has grown by 150 characters from a full run before control
    ''' leaves this chain.
    ''' </summary>
    Sub AppendChar1509()
        _charBuffer.Add("z"c)
        ' AppendCharacter1 runs with the whole sequence already in the buffer. If it or any Add
        ' throws, the exception unwinds through all the nested frames, and the characters added so
        ' far stay in the buffer.
        AppendCharacter1()
    End Sub

End Module
