Partial Module Module1

    ''' <summary>
    ''' Links AppendChar15010 (Module1.26.vb) to AppendKeyChar0016 (Module1.27.vb):
    ''' 151 steps, one letter each, from AppendStep0012 through AppendStep1513.
    ''' </summary>
    Public Sub AppendStep0012()
        _charBuffer.Add("w"c)
        AppendStep0024()
    End Sub

    Public Sub AppendStep0024()
        _charBuffer.Add("U"c)
        AppendStep0036()
    End Sub

    Public Sub AppendStep0036()
        _charBuffer.Add("C"c)
        AppendStep0042()
    End Sub

    Public Sub AppendStep0042()
        _charBuffer.Add("J"c)
        AppendStep0055()
    End Sub

    Public Sub AppendStep0055()
        _charBuffer.Add("K"c)
        AppendStep0062()
    End Sub

    Public Sub AppendStep0062()
        _charBuffer.Add("t"c)
        AppendStep0074()
    End Sub

    Public Sub AppendStep0074()
        _charBuffer.Add("I"c)
        AppendStep0083()
    End Sub

    Public Sub AppendStep0083()
        _charBuffer.Add("L"c)
        AppendStep0093()
    End Sub

    Public Sub AppendStep0093()
        _charBuffer.Add("o"c)
        AppendStep0105()
    End Sub

    Public Sub AppendStep0105()
        _charBuffer.Add("x"c)
        AppendStep0115()
    End Sub

    Public Sub AppendStep0115()
        _charBuffer.Add("q"c)
        AppendStep0123()
    End Sub

    Public Sub AppendStep0123()
        _charBuffer.Add("U"c)
        AppendStep0134()
    End Sub

    Public Sub AppendStep0134()
        _charBuffer.Add("a"c)
        AppendStep0142()
    End Sub

    Public Sub AppendStep0142()
        _charBuffer.Add("F"c)
        AppendStep0153()
    End Sub

    Public Sub AppendStep0153()
        _charBuffer.Add("W"c)
        AppendStep0165()
    End Sub

    Public Sub AppendStep0165()
        _charBuffer.Add("G"c)
        AppendStep0172()
    End Sub

    Public Sub AppendStep0172()
        _charBuffer.Add("Y"c)
        AppendStep0186()
    End Sub

    Public Sub AppendStep0186()
        _charBuffer.Add("h"c)
        AppendStep0194()
    End Sub

    Public Sub AppendStep0194()
        _charBuffer.Add("O"c)
        AppendStep0205()
    End Sub

    Public Sub AppendStep0205()
        _charBuffer.Add("w"c)
        AppendStep0216()
    End Sub

    Public Sub AppendStep0216()
        _charBuffer.Add("J"c)
        AppendStep0223()
    End Sub

    Public Sub AppendStep0223()
        _charBuffer.Add("p"c)
        AppendStep0232()
    End Sub

    Public Sub AppendStep0232()
        _charBuffer.Add("A"c)
        AppendStep0242()
    End Sub

    Public Sub AppendStep0242()
        _charBuffer.Add("X"c)
        AppendStep0255()
    End Sub

    Public Sub AppendStep0255()
        _charBuffer.Add("q"c)
        AppendStep0265()
    End Sub

    Public Sub AppendStep0265()
        _charBuffer.Add("h"c)
        AppendStep0273()
    End Sub

    Public Sub AppendStep0273()
        _charBuffer.Add("C"c)
        AppendStep0284()
    End Sub

    Public Sub AppendStep0284()
        _charBuffer.Add("y"c)
        AppendStep0295()
    End Sub

    Public Sub AppendStep0295()
        _charBuffer.Add("A"c)
        AppendStep0305()
    End Sub

    Public Sub AppendStep0305()
        _charBuffer.Add("j"c)
        AppendStep0314()
    End Sub

    Public Sub AppendStep0314()
        _charBuffer.Add("J"c)
        AppendStep0322()
    End Sub

    Public Sub AppendStep0322()
        _charBuffer.Add("I"c)
        AppendStep0332()
    End Sub

    Public Sub AppendStep0332()
        _charBuffer.Add("n"c)
        AppendStep0344()
    End Sub

    Public Sub AppendStep0344()
        _charBuffer.Add("i"c)
        AppendStep0353()
    End Sub

    Public Sub AppendStep0353()
        _charBuffer.Add("W"c)
        AppendStep0364()
    End Sub

    Public Sub AppendStep0364()
        _charBuffer.Add("C"c)
        AppendStep0373()
    End Sub

    Public Sub AppendStep0373()
        _charBuffer.Add("n"c)
        AppendStep0385()
    End Sub

    Public Sub AppendStep0385()
        _charBuffer.Add("O"c)
        AppendStep0394()
    End Sub

    Public Sub AppendStep0394()
        _charBuffer.Add("M"c)
        AppendStep0403()
    End Sub

    Public Sub AppendStep0403()
        _charBuffer.Add("U"c)
        AppendStep0414()
    End Sub

    Public Sub AppendStep0414()
        _charBuffer.Add("X"c)
        AppendStep0422()
    End Sub

    Public Sub AppendStep0422()
        _charBuffer.Add("i"c)
        AppendStep0436()
    End Sub

    Public Sub AppendStep0436()
        _charBuffer.Add("u"c)
        AppendStep0443()
    End Sub

    Public Sub AppendStep0443()
        _charBuffer.Add("Y"c)
        AppendStep0453()
    End Sub

    Public Sub AppendStep0453()
        _charBuffer.Add("m"c)
        AppendStep0465()
    End Sub

    Public Sub AppendStep0465()
        _charBuffer.Add("G"c)
        AppendStep0476()
    End Sub

    Public Sub AppendStep0476()
        _charBuffer.Add("E"c)
        AppendStep0485()
    End Sub

    Public Sub AppendStep0485()
        _charBuffer.Add("M"c)
        AppendStep0496()
    End Sub

    Public Sub AppendStep0496()
        _charBuffer.Add("f"c)
        AppendStep0503()
    End Sub

    Public Sub AppendStep0503()
        _charBuffer.Add("t"c)
        AppendStep0516()
    End Sub

    Public Sub AppendStep0516()
        _charBuffer.Add("q"c)
        AppendStep0522()
    End Sub

    Public Sub AppendStep0522()
        _charBuffer.Add("n"c)
        AppendStep0533()
    End Sub

    Public Sub AppendStep0533()
        _charBuffer.Add("Z"c)
        AppendStep0545()
    End Sub

    Public Sub AppendStep0545()
        _charBuffer.Add("F"c)
        AppendStep0553()
    End Sub

    Public Sub AppendStep0553()
        _charBuffer.Add("O"c)
        AppendStep0564()
    End Sub

    Public Sub AppendStep0564()
        _charBuffer.Add("T"c)
        AppendStep0575()
    End Sub

    Public Sub AppendStep0575()
        _charBuffer.Add("T"c)
        AppendStep0586()
    End Sub

    Public Sub AppendStep0586()
        _charBuffer.Add("T"c)
        AppendStep0595()
    End Sub

    Public Sub AppendStep0595()
        _charBuffer.Add("j"c)
        AppendStep0603()
    End Sub

    Public Sub AppendStep0603()
        _charBuffer.Add("Z"c)
        AppendStep0612()
    End Sub

    Public Sub AppendStep0612()
        _charBuffer.Add("d"c)
        AppendStep0625()
    End Sub

    Public Sub AppendStep0625()
        _charBuffer.Add("s"c)
        AppendStep0634()
    End Sub

    Public Sub AppendStep0634()
        _charBuffer.Add("Z"c)
        AppendStep0645()
    End Sub

    Public Sub AppendStep0645()
        _charBuffer.Add("v"c)
        AppendStep0656()
    End Sub

    Public Sub AppendStep0656()
        _charBuffer.Add("F"c)
        AppendStep0662()
    End Sub

    Public Sub AppendStep0662()
        _charBuffer.Add("q"c)
        AppendStep0675()
    End Sub

    Public Sub AppendStep0675()
        _charBuffer.Add("Q"c)
        AppendStep0685()
    End Sub

    Public Sub AppendStep0685()
        _charBuffer.Add("a"c)
        AppendStep0695()
    End Sub

    Public Sub AppendStep0695()
        _charBuffer.Add("p"c)
        AppendStep0704()
    End Sub

    Public Sub AppendStep0704()
        _charBuffer.Add("x"c)
        AppendStep0715()
    End Sub

    Public Sub AppendStep0715()
        _charBuffer.Add("Y"c)
        AppendStep0724()
    End Sub

    Public Sub AppendStep0724()
        _charBuffer.Add("y"c)
        AppendStep0732()
    End Sub

    Public Sub AppendStep0732()
        _charBuffer.Add("o"c)
        AppendStep0743()
    End Sub

    Public Sub AppendStep0743()
        _charBuffer.Add("t"c)
        AppendStep0755()
    End Sub

    Public Sub AppendStep0755()
        _charBuffer.Add("X"c)
        AppendStep0763()
    End Sub

    Public Sub AppendStep0763()
        _charBuffer.Add("R"c)
        AppendStep0776()
    End Sub

    Public Sub AppendStep0776()
        _charBuffer.Add("I"c)
        AppendStep0786()
    End Sub

    Public Sub AppendStep0786()
        _charBuffer.Add("O"c)
        AppendStep0792()
    End Sub

    Public Sub AppendStep0792()
        _charBuffer.Add("D"c)
        AppendStep0802()
    End Sub

    Public Sub AppendStep0802()
        _charBuffer.Add("i"c)
        AppendStep0814()
    End Sub

    Public Sub AppendStep0814()
        _charBuffer.Add("L"c)
        AppendStep0822()
    End Sub

    Public Sub AppendStep0822()
        _charBuffer.Add("y"c)
        AppendStep0832()
    End Sub

    Public Sub AppendStep0832()
        _charBuffer.Add("T"c)
        AppendStep0844()
    End Sub

    Public Sub AppendStep0844()
        _charBuffer.Add("R"c)
        AppendStep0852()
    End Sub

    Public Sub AppendStep0852()
        _charBuffer.Add("n"c)
        AppendStep0864()
    End Sub

    Public Sub AppendStep0864()
        _charBuffer.Add("t"c)
        AppendStep0873()
    End Sub

    Public Sub AppendStep0873()
        _charBuffer.Add("b"c)
        AppendStep0886()
    End Sub

    Public Sub AppendStep0886()
        _charBuffer.Add("K"c)
        AppendStep0895()
    End Sub

    Public Sub AppendStep0895()
        _charBuffer.Add("n"c)
        AppendStep0906()
    End Sub

    Public Sub AppendStep0906()
        _charBuffer.Add("b"c)
        AppendStep0915()
    End Sub

    Public Sub AppendStep0915()
        _charBuffer.Add("r"c)
        AppendStep0925()
    End Sub

    Public Sub AppendStep0925()
        _charBuffer.Add("g"c)
        AppendStep0936()
    End Sub

    Public Sub AppendStep0936()
        _charBuffer.Add("h"c)
        AppendStep0946()
    End Sub

    Public Sub AppendStep0946()
        _charBuffer.Add("x"c)
        AppendStep0954()
    End Sub

    Public Sub AppendStep0954()
        _charBuffer.Add("E"c)
        AppendStep0963()
    End Sub

    Public Sub AppendStep0963()
        _charBuffer.Add("q"c)
        AppendStep0972()
    End Sub

    Public Sub AppendStep0972()
        _charBuffer.Add("P"c)
        AppendStep0983()
    End Sub

    Public Sub AppendStep0983()
        _charBuffer.Add("c"c)
        AppendStep0994()
    End Sub

    Public Sub AppendStep0994()
        _charBuffer.Add("V"c)
        AppendStep1006()
    End Sub

    Public Sub AppendStep1006()
        _charBuffer.Add("E"c)
        AppendStep1013()
    End Sub

    Public Sub AppendStep1013()
        _charBuffer.Add("j"c)
        AppendStep1026()
    End Sub

    Public Sub AppendStep1026()
        _charBuffer.Add("y"c)
        AppendStep1037()
    End Sub

    Public Sub AppendStep1037()
        _charBuffer.Add("b"c)
        AppendStep1043()
    End Sub

    Public Sub AppendStep1043()
        _charBuffer.Add("Y"c)
        AppendStep1055()
    End Sub

    Public Sub AppendStep1055()
        _charBuffer.Add("M"c)
        AppendStep1066()
    End Sub

    Public Sub AppendStep1066()
        _charBuffer.Add("D"c)
        AppendStep1077()
    End Sub

    Public Sub AppendStep1077()
        _charBuffer.Add("W"c)
        AppendStep1082()
    End Sub

    Public Sub AppendStep1082()
        _charBuffer.Add("T"c)
        AppendStep1092()
    End Sub

    Public Sub AppendStep1092()
        _charBuffer.Add("Q"c)
        AppendStep1103()
    End Sub

    Public Sub AppendStep1103()
        _charBuffer.Add("f"c)
        AppendStep1116()
    End Sub

    Public Sub AppendStep1116()
        _charBuffer.Add("R"c)
        AppendStep1124()
    End Sub

    Public Sub AppendStep1124()
        _charBuffer.Add("B"c)
        AppendStep1134()
    End Sub

    Public Sub AppendStep1134()
        _charBuffer.Add("S"c)
        AppendStep1145()
    End Sub

    Public Sub AppendStep1145()
        _charBuffer.Add("u"c)
        AppendStep1157()
    End Sub

    Public Sub AppendStep1157()
        _charBuffer.Add("e"c)
        AppendStep1163()
    End Sub

    Public Sub AppendStep1163()
        _charBuffer.Add("d"c)
        AppendStep1172()
    End Sub

    Public Sub AppendStep1172()
        _charBuffer.Add("r"c)
        AppendStep1185()
    End Sub

    Public Sub AppendStep1185()
        _charBuffer.Add("l"c)
        AppendStep1193()
    End Sub

    Public Sub AppendStep1193()
        _charBuffer.Add("c"c)
        AppendStep1207()
    End Sub

    Public Sub AppendStep1207()
        _charBuffer.Add("L"c)
        AppendStep1213()
    End Sub

    Public Sub AppendStep1213()
        _charBuffer.Add("L"c)
        AppendStep1222()
    End Sub

    Public Sub AppendStep1222()
        _charBuffer.Add("Z"c)
        AppendStep1237()
    End Sub

    Public Sub AppendStep1237()
        _charBuffer.Add("m"c)
        AppendStep1245()
    End Sub

    Public Sub AppendStep1245()
        _charBuffer.Add("N"c)
        AppendStep1255()
    End Sub

    Public Sub AppendStep1255()
        _charBuffer.Add("j"c)
        AppendStep1266()
    End Sub

    Public Sub AppendStep1266()
        _charBuffer.Add("Y"c)
        AppendStep1275()
    End Sub

    Public Sub AppendStep1275()
        _charBuffer.Add("n"c)
        AppendStep1286()
    End Sub

    Public Sub AppendStep1286()
        _charBuffer.Add("g"c)
        AppendStep1293()
    End Sub

    Public Sub AppendStep1293()
        _charBuffer.Add("f"c)
        AppendStep1304()
    End Sub

    Public Sub AppendStep1304()
        _charBuffer.Add("j"c)
        AppendStep1313()
    End Sub

    Public Sub AppendStep1313()
        _charBuffer.Add("k"c)
        AppendStep1324()
    End Sub

    Public Sub AppendStep1324()
        _charBuffer.Add("F"c)
        AppendStep1334()
    End Sub

    Public Sub AppendStep1334()
        _charBuffer.Add("v"c)
        AppendStep1343()
    End Sub

    Public Sub AppendStep1343()
        _charBuffer.Add("K"c)
        AppendStep1353()
    End Sub

    Public Sub AppendStep1353()
        _charBuffer.Add("w"c)
        AppendStep1364()
    End Sub

    Public Sub AppendStep1364()
        _charBuffer.Add("B"c)
        AppendStep1377()
    End Sub

    Public Sub AppendStep1377()
        _charBuffer.Add("H"c)
        AppendStep1383()
    End Sub

    Public Sub AppendStep1383()
        _charBuffer.Add("R"c)
        AppendStep1396()
    End Sub

    Public Sub AppendStep1396()
        _charBuffer.Add("M"c)
        AppendStep1405()
    End Sub

    Public Sub AppendStep1405()
        _charBuffer.Add("v"c)
        AppendStep1414()
    End Sub

    Public Sub AppendStep1414()
        _charBuffer.Add("x"c)
        AppendStep1424()
    End Sub

    Public Sub AppendStep1424()
        _charBuffer.Add("H"c)
        AppendStep1435()
    End Sub

    Public Sub AppendStep1435()
        _charBuffer.Add("t"c)
        AppendStep1442()
    End Sub

    Public Sub AppendStep1442()
        _charBuffer.Add("e"c)
        AppendStep1454()
    End Sub

    Public Sub AppendStep1454()
        _charBuffer.Add("G"c)
        AppendStep1464()
    End Sub

    Public Sub AppendStep1464()
        _charBuffer.Add("F"c)
        AppendStep1477()
    End Sub

    Public Sub AppendStep1477()
        _charBuffer.Add("U"c)
        AppendStep1487()
    End Sub

    Public Sub AppendStep1487()
        _charBuffer.Add("b"c)
        AppendStep1494()
    End Sub

    Public Sub AppendStep1494()
        _charBuffer.Add("q"c)
        AppendStep1507()
    End Sub

    Public Sub AppendStep1507()
        _charBuffer.Add("I"c)
        AppendStep1513()
    End Sub

    Public Sub AppendStep1513()
        _charBuffer.Add("q"c)
        AppendKeyChar0016()
    End Sub

End Module
