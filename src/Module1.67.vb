Partial Module Module1

    ''' <summary>
    ''' Links AppendCharStep15021 (Module1.59.vb) to StartCollecting (Module1.60.vb):
    ''' 151 steps, one letter each, from AppendKeyChar0015 through AppendKeyChar1515.
    ''' </summary>
    Public Sub AppendKeyChar0015()
        _charBuffer.Add("C"c)
        AppendKeyChar0028()
    End Sub

    Public Sub AppendKeyChar0028()
        _charBuffer.Add("X"c)
        AppendKeyChar0035()
    End Sub

    Public Sub AppendKeyChar0035()
        _charBuffer.Add("g"c)
        AppendKeyChar0049()
    End Sub

    Public Sub AppendKeyChar0049()
        _charBuffer.Add("q"c)
        AppendKeyChar0058()
    End Sub

    Public Sub AppendKeyChar0058()
        _charBuffer.Add("f"c)
        AppendKeyChar0068()
    End Sub

    Public Sub AppendKeyChar0068()
        _charBuffer.Add("P"c)
        AppendKeyChar0079()
    End Sub

    Public Sub AppendKeyChar0079()
        _charBuffer.Add("w"c)
        AppendKeyChar0087()
    End Sub

    Public Sub AppendKeyChar0087()
        _charBuffer.Add("P"c)
        AppendKeyChar0099()
    End Sub

    Public Sub AppendKeyChar0099()
        _charBuffer.Add("F"c)
        AppendKeyChar0106()
    End Sub

    Public Sub AppendKeyChar0106()
        _charBuffer.Add("H"c)
        AppendKeyChar0117()
    End Sub

    Public Sub AppendKeyChar0117()
        _charBuffer.Add("n"c)
        AppendKeyChar0127()
    End Sub

    Public Sub AppendKeyChar0127()
        _charBuffer.Add("u"c)
        AppendKeyChar0137()
    End Sub

    Public Sub AppendKeyChar0137()
        _charBuffer.Add("p"c)
        AppendKeyChar0149()
    End Sub

    Public Sub AppendKeyChar0149()
        _charBuffer.Add("f"c)
        AppendKeyChar0159()
    End Sub

    Public Sub AppendKeyChar0159()
        _charBuffer.Add("a"c)
        AppendKeyChar0169()
    End Sub

    Public Sub AppendKeyChar0169()
        _charBuffer.Add("A"c)
        AppendKeyChar0176()
    End Sub

    Public Sub AppendKeyChar0176()
        _charBuffer.Add("E"c)
        AppendKeyChar0188()
    End Sub

    Public Sub AppendKeyChar0188()
        _charBuffer.Add("D"c)
        AppendKeyChar0196()
    End Sub

    Public Sub AppendKeyChar0196()
        _charBuffer.Add("e"c)
        AppendKeyChar0207()
    End Sub

    Public Sub AppendKeyChar0207()
        _charBuffer.Add("P"c)
        AppendKeyChar0219()
    End Sub

    Public Sub AppendKeyChar0219()
        _charBuffer.Add("P"c)
        AppendKeyChar0227()
    End Sub

    Public Sub AppendKeyChar0227()
        _charBuffer.Add("O"c)
        AppendKeyChar0239()
    End Sub

    Public Sub AppendKeyChar0239()
        _charBuffer.Add("y"c)
        AppendKeyChar0246()
    End Sub

    Public Sub AppendKeyChar0246()
        _charBuffer.Add("j"c)
        AppendKeyChar0257()
    End Sub

    Public Sub AppendKeyChar0257()
        _charBuffer.Add("r"c)
        AppendKeyChar0267()
    End Sub

    Public Sub AppendKeyChar0267()
        _charBuffer.Add("Q"c)
        AppendKeyChar0279()
    End Sub

    Public Sub AppendKeyChar0279()
        _charBuffer.Add("w"c)
        AppendKeyChar0288()
    End Sub

    Public Sub AppendKeyChar0288()
        _charBuffer.Add("h"c)
        AppendKeyChar0298()
    End Sub

    Public Sub AppendKeyChar0298()
        _charBuffer.Add("F"c)
        AppendKeyChar0309()
    End Sub

    Public Sub AppendKeyChar0309()
        _charBuffer.Add("j"c)
        AppendKeyChar0316()
    End Sub

    Public Sub AppendKeyChar0316()
        _charBuffer.Add("o"c)
        AppendKeyChar0328()
    End Sub

    Public Sub AppendKeyChar0328()
        _charBuffer.Add("G"c)
        AppendKeyChar0338()
    End Sub

    Public Sub AppendKeyChar0338()
        _charBuffer.Add("G"c)
        AppendKeyChar0345()
    End Sub

    Public Sub AppendKeyChar0345()
        _charBuffer.Add("x"c)
        AppendKeyChar0359()
    End Sub

    Public Sub AppendKeyChar0359()
        _charBuffer.Add("G"c)
        AppendKeyChar0365()
    End Sub

    Public Sub AppendKeyChar0365()
        _charBuffer.Add("K"c)
        AppendKeyChar0375()
    End Sub

    Public Sub AppendKeyChar0375()
        _charBuffer.Add("p"c)
        AppendKeyChar0386()
    End Sub

    Public Sub AppendKeyChar0386()
        _charBuffer.Add("o"c)
        AppendKeyChar0399()
    End Sub

    Public Sub AppendKeyChar0399()
        _charBuffer.Add("U"c)
        AppendKeyChar0406()
    End Sub

    Public Sub AppendKeyChar0406()
        _charBuffer.Add("g"c)
        AppendKeyChar0417()
    End Sub

    Public Sub AppendKeyChar0417()
        _charBuffer.Add("D"c)
        AppendKeyChar0429()
    End Sub

    Public Sub AppendKeyChar0429()
        _charBuffer.Add("F"c)
        AppendKeyChar0438()
    End Sub

    Public Sub AppendKeyChar0438()
        _charBuffer.Add("R"c)
        AppendKeyChar0449()
    End Sub

    Public Sub AppendKeyChar0449()
        _charBuffer.Add("g"c)
        AppendKeyChar0455()
    End Sub

    Public Sub AppendKeyChar0455()
        _charBuffer.Add("t"c)
        AppendKeyChar0465()
    End Sub

    Public Sub AppendKeyChar0465()
        _charBuffer.Add("C"c)
        AppendKeyChar0479()
    End Sub

    Public Sub AppendKeyChar0479()
        _charBuffer.Add("o"c)
        AppendKeyChar0489()
    End Sub

    Public Sub AppendKeyChar0489()
        _charBuffer.Add("D"c)
        AppendKeyChar0498()
    End Sub

    Public Sub AppendKeyChar0498()
        _charBuffer.Add("x"c)
        AppendKeyChar0508()
    End Sub

    Public Sub AppendKeyChar0508()
        _charBuffer.Add("u"c)
        AppendKeyChar0519()
    End Sub

    Public Sub AppendKeyChar0519()
        _charBuffer.Add("t"c)
        AppendKeyChar0526()
    End Sub

    Public Sub AppendKeyChar0526()
        _charBuffer.Add("b"c)
        AppendKeyChar0539()
    End Sub

    Public Sub AppendKeyChar0539()
        _charBuffer.Add("q"c)
        AppendKeyChar0545()
    End Sub

    Public Sub AppendKeyChar0545()
        _charBuffer.Add("o"c)
        AppendKeyChar0558()
    End Sub

    Public Sub AppendKeyChar0558()
        _charBuffer.Add("k"c)
        AppendKeyChar0568()
    End Sub

    Public Sub AppendKeyChar0568()
        _charBuffer.Add("L"c)
        AppendKeyChar0579()
    End Sub

    Public Sub AppendKeyChar0579()
        _charBuffer.Add("G"c)
        AppendKeyChar0589()
    End Sub

    Public Sub AppendKeyChar0589()
        _charBuffer.Add("U"c)
        AppendKeyChar0597()
    End Sub

    Public Sub AppendKeyChar0597()
        _charBuffer.Add("F"c)
        AppendKeyChar0609()
    End Sub

    Public Sub AppendKeyChar0609()
        _charBuffer.Add("j"c)
        AppendKeyChar0618()
    End Sub

    Public Sub AppendKeyChar0618()
        _charBuffer.Add("X"c)
        AppendKeyChar0626()
    End Sub

    Public Sub AppendKeyChar0626()
        _charBuffer.Add("T"c)
        AppendKeyChar0639()
    End Sub

    Public Sub AppendKeyChar0639()
        _charBuffer.Add("Z"c)
        AppendKeyChar0645()
    End Sub

    Public Sub AppendKeyChar0645()
        _charBuffer.Add("M"c)
        AppendKeyChar0656()
    End Sub

    Public Sub AppendKeyChar0656()
        _charBuffer.Add("X"c)
        AppendKeyChar0668()
    End Sub

    Public Sub AppendKeyChar0668()
        _charBuffer.Add("F"c)
        AppendKeyChar0679()
    End Sub

    Public Sub AppendKeyChar0679()
        _charBuffer.Add("y"c)
        AppendKeyChar0685()
    End Sub

    Public Sub AppendKeyChar0685()
        _charBuffer.Add("Z"c)
        AppendKeyChar0697()
    End Sub

    Public Sub AppendKeyChar0697()
        _charBuffer.Add("e"c)
        AppendKeyChar0709()
    End Sub

    Public Sub AppendKeyChar0709()
        _charBuffer.Add("E"c)
        AppendKeyChar0718()
    End Sub

    Public Sub AppendKeyChar0718()
        _charBuffer.Add("Q"c)
        AppendKeyChar0726()
    End Sub

    Public Sub AppendKeyChar0726()
        _charBuffer.Add("s"c)
        AppendKeyChar0739()
    End Sub

    Public Sub AppendKeyChar0739()
        _charBuffer.Add("g"c)
        AppendKeyChar0745()
    End Sub

    Public Sub AppendKeyChar0745()
        _charBuffer.Add("j"c)
        AppendKeyChar0756()
    End Sub

    Public Sub AppendKeyChar0756()
        _charBuffer.Add("I"c)
        AppendKeyChar0768()
    End Sub

    Public Sub AppendKeyChar0768()
        _charBuffer.Add("c"c)
        AppendKeyChar0778()
    End Sub

    Public Sub AppendKeyChar0778()
        _charBuffer.Add("Q"c)
        AppendKeyChar0785()
    End Sub

    Public Sub AppendKeyChar0785()
        _charBuffer.Add("Y"c)
        AppendKeyChar0799()
    End Sub

    Public Sub AppendKeyChar0799()
        _charBuffer.Add("I"c)
        AppendKeyChar0807()
    End Sub

    Public Sub AppendKeyChar0807()
        _charBuffer.Add("i"c)
        AppendKeyChar0819()
    End Sub

    Public Sub AppendKeyChar0819()
        _charBuffer.Add("J"c)
        AppendKeyChar0829()
    End Sub

    Public Sub AppendKeyChar0829()
        _charBuffer.Add("h"c)
        AppendKeyChar0835()
    End Sub

    Public Sub AppendKeyChar0835()
        _charBuffer.Add("z"c)
        AppendKeyChar0849()
    End Sub

    Public Sub AppendKeyChar0849()
        _charBuffer.Add("t"c)
        AppendKeyChar0859()
    End Sub

    Public Sub AppendKeyChar0859()
        _charBuffer.Add("n"c)
        AppendKeyChar0869()
    End Sub

    Public Sub AppendKeyChar0869()
        _charBuffer.Add("V"c)
        AppendKeyChar0876()
    End Sub

    Public Sub AppendKeyChar0876()
        _charBuffer.Add("q"c)
        AppendKeyChar0889()
    End Sub

    Public Sub AppendKeyChar0889()
        _charBuffer.Add("h"c)
        AppendKeyChar0899()
    End Sub

    Public Sub AppendKeyChar0899()
        _charBuffer.Add("h"c)
        AppendKeyChar0908()
    End Sub

    Public Sub AppendKeyChar0908()
        _charBuffer.Add("J"c)
        AppendKeyChar0919()
    End Sub

    Public Sub AppendKeyChar0919()
        _charBuffer.Add("i"c)
        AppendKeyChar0928()
    End Sub

    Public Sub AppendKeyChar0928()
        _charBuffer.Add("b"c)
        AppendKeyChar0939()
    End Sub

    Public Sub AppendKeyChar0939()
        _charBuffer.Add("D"c)
        AppendKeyChar0948()
    End Sub

    Public Sub AppendKeyChar0948()
        _charBuffer.Add("W"c)
        AppendKeyChar0957()
    End Sub

    Public Sub AppendKeyChar0957()
        _charBuffer.Add("i"c)
        AppendKeyChar0969()
    End Sub

    Public Sub AppendKeyChar0969()
        _charBuffer.Add("E"c)
        AppendKeyChar0979()
    End Sub

    Public Sub AppendKeyChar0979()
        _charBuffer.Add("y"c)
        AppendKeyChar0989()
    End Sub

    Public Sub AppendKeyChar0989()
        _charBuffer.Add("T"c)
        AppendKeyChar0996()
    End Sub

    Public Sub AppendKeyChar0996()
        _charBuffer.Add("k"c)
        AppendKeyChar10012()
    End Sub

    Public Sub AppendKeyChar10012()
        _charBuffer.Add("Q"c)
        AppendKeyChar10113()
    End Sub

    Public Sub AppendKeyChar10113()
        _charBuffer.Add("I"c)
        AppendKeyChar10212()
    End Sub

    Public Sub AppendKeyChar10212()
        _charBuffer.Add("h"c)
        AppendKeyChar10313()
    End Sub

    Public Sub AppendKeyChar10313()
        _charBuffer.Add("f"c)
        AppendKeyChar1049()
    End Sub

    Public Sub AppendKeyChar1049()
        _charBuffer.Add("N"c)
        AppendKeyChar10513()
    End Sub

    Public Sub AppendKeyChar10513()
        _charBuffer.Add("P"c)
        AppendKeyChar10611()
    End Sub

    Public Sub AppendKeyChar10611()
        _charBuffer.Add("T"c)
        AppendKeyChar10712()
    End Sub

    Public Sub AppendKeyChar10712()
        _charBuffer.Add("F"c)
        AppendKeyChar1089()
    End Sub

    Public Sub AppendKeyChar1089()
        _charBuffer.Add("G"c)
        AppendKeyChar1096()
    End Sub

    Public Sub AppendKeyChar1096()
        _charBuffer.Add("L"c)
        AppendKeyChar11012()
    End Sub

    Public Sub AppendKeyChar11012()
        _charBuffer.Add("q"c)
        AppendKeyChar1119()
    End Sub

    Public Sub AppendKeyChar1119()
        _charBuffer.Add("K"c)
        AppendKeyChar11213()
    End Sub

    Public Sub AppendKeyChar11213()
        _charBuffer.Add("r"c)
        AppendKeyChar1136()
    End Sub

    Public Sub AppendKeyChar1136()
        _charBuffer.Add("C"c)
        AppendKeyChar1147()
    End Sub

    Public Sub AppendKeyChar1147()
        _charBuffer.Add("E"c)
        AppendKeyChar11513()
    End Sub

    Public Sub AppendKeyChar11513()
        _charBuffer.Add("w"c)
        AppendKeyChar1167()
    End Sub

    Public Sub AppendKeyChar1167()
        _charBuffer.Add("i"c)
        AppendKeyChar1177()
    End Sub

    Public Sub AppendKeyChar1177()
        _charBuffer.Add("s"c)
        AppendKeyChar1188()
    End Sub

    Public Sub AppendKeyChar1188()
        _charBuffer.Add("R"c)
        AppendKeyChar1199()
    End Sub

    Public Sub AppendKeyChar1199()
        _charBuffer.Add("n"c)
        AppendKeyChar12012()
    End Sub

    Public Sub AppendKeyChar12012()
        _charBuffer.Add("I"c)
        AppendKeyChar12110()
    End Sub

    Public Sub AppendKeyChar12110()
        _charBuffer.Add("y"c)
        AppendKeyChar12213()
    End Sub

    Public Sub AppendKeyChar12213()
        _charBuffer.Add("B"c)
        AppendKeyChar1238()
    End Sub

    Public Sub AppendKeyChar1238()
        _charBuffer.Add("P"c)
        AppendKeyChar1248()
    End Sub

    Public Sub AppendKeyChar1248()
        _charBuffer.Add("W"c)
        AppendKeyChar12513()
    End Sub

    Public Sub AppendKeyChar12513()
        _charBuffer.Add("c"c)
        AppendKeyChar1268()
    End Sub

    Public Sub AppendKeyChar1268()
        _charBuffer.Add("r"c)
        AppendKeyChar12712()
    End Sub

    Public Sub AppendKeyChar12712()
        _charBuffer.Add("l"c)
        AppendKeyChar12811()
    End Sub

    Public Sub AppendKeyChar12811()
        _charBuffer.Add("b"c)
        AppendKeyChar12911()
    End Sub

    Public Sub AppendKeyChar12911()
        _charBuffer.Add("e"c)
        AppendKeyChar1308()
    End Sub

    Public Sub AppendKeyChar1308()
        _charBuffer.Add("t"c)
        AppendKeyChar13110()
    End Sub

    Public Sub AppendKeyChar13110()
        _charBuffer.Add("Y"c)
        AppendKeyChar1327()
    End Sub

    Public Sub AppendKeyChar1327()
        _charBuffer.Add("P"c)
        AppendKeyChar1338()
    End Sub

    Public Sub AppendKeyChar1338()
        _charBuffer.Add("q"c)
        AppendKeyChar13410()
    End Sub

    Public Sub AppendKeyChar13410()
        _charBuffer.Add("n"c)
        AppendKeyChar13511()
    End Sub

    Public Sub AppendKeyChar13511()
        _charBuffer.Add("H"c)
        AppendKeyChar1368()
    End Sub

    Public Sub AppendKeyChar1368()
        _charBuffer.Add("a"c)
        AppendKeyChar13711()
    End Sub

    Public Sub AppendKeyChar13711()
        _charBuffer.Add("b"c)
        AppendKeyChar13810()
    End Sub

    Public Sub AppendKeyChar13810()
        _charBuffer.Add("D"c)
        AppendKeyChar1399()
    End Sub

    Public Sub AppendKeyChar1399()
        _charBuffer.Add("O"c)
        AppendKeyChar14011()
    End Sub

    Public Sub AppendKeyChar14011()
        _charBuffer.Add("W"c)
        AppendKeyChar1417()
    End Sub

    Public Sub AppendKeyChar1417()
        _charBuffer.Add("D"c)
        AppendKeyChar1429()
    End Sub

    Public Sub AppendKeyChar1429()
        _charBuffer.Add("Z"c)
        AppendKeyChar14310()
    End Sub

    Public Sub AppendKeyChar14310()
        _charBuffer.Add("W"c)
        AppendKeyChar1447()
    End Sub

    Public Sub AppendKeyChar1447()
        _charBuffer.Add("B"c)
        AppendKeyChar14510()
    End Sub

    Public Sub AppendKeyChar14510()
        _charBuffer.Add("D"c)
        AppendKeyChar1468()
    End Sub

    Public Sub AppendKeyChar1468()
        _charBuffer.Add("R"c)
        AppendKeyChar1476()
    End Sub

    Public Sub AppendKeyChar1476()
        _charBuffer.Add("l"c)
        AppendKeyChar1489()
    End Sub

    Public Sub AppendKeyChar1489()
        _charBuffer.Add("j"c)
        AppendKeyChar1499()
    End Sub

    Public Sub AppendKeyChar1499()
        _charBuffer.Add("s"c)
        AppendKeyChar1509()
    End Sub

    Public Sub AppendKeyChar1509()
        _charBuffer.Add("f"c)
        AppendKeyChar1515()
    End Sub

    Public Sub AppendKeyChar1515()
        _charBuffer.Add("E"c)
        StartCollecting()
    End Sub

End Module
