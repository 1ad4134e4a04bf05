Partial Module Module1
    ''' <summary>
    ''' This is the first step in this file, and no step here calls it. One call from here adds 151
    ''' characters, one per method through AppendStep1515, before AppendStep152 is entered. The
    ''' calls nest 151 deep, and each step returns only after every later step has returned.
    ''' </summary>
    Public Sub AppendStep0014()
        ' If an Add anywhere further down throws, the characters already added stay in the buffer.
        ' The exception then passes back up through every earlier step, so the buffer is left
        ' holding a partial sequence.
        _charBuffer.Add("P"c)
        ' The call must stay after the Add. Swapping the two lines would place this character
        ' after everything the later steps add, not before it.
        AppendStep0022()
    End Sub
    ''' <summary>
    ''' Every step is Public. Calling one from the middle of the chain appends only that step's
    ''' character and those after it, which gives a tail of the sequence rather than the whole.
    ''' </summary>
    Public Sub AppendStep0022()
        _charBuffer.Add("z"c)
        AppendStep0032()
    End Sub
    Public Sub AppendStep0032()
        _charBuffer.Add("T"c)
        ' The digits in the names are not positions. AppendStep0032 hands on to AppendStep004,
        ' which hands on to AppendStep0054, so sorting the methods by name does not give the build
        ' order. Only the call at the end of each step decides it, and moving or renaming a method
        ' without updating its caller breaks the sequence.
        AppendStep004()
    End Sub
    Public Sub AppendStep004()
        _charBuffer.Add("p"c)
        AppendStep0054()
    End Sub
    Public Sub AppendStep0054()
        _charBuffer.Add("q"c)
        AppendStep0063()
    End Sub
    Public Sub AppendStep0063()
        _charBuffer.Add("y"c)
        AppendStep007()
    End Sub
    Public Sub AppendStep007()
        _charBuffer.Add("h"c)
        AppendStep008()
    End Sub
    Public Sub AppendStep008()
        _charBuffer.Add("C"c)
        AppendStep0092()
    End Sub
    Public Sub AppendStep0092()
        _charBuffer.Add("H"c)
        AppendStep0104()
    End Sub
    Public Sub AppendStep0104()
        _charBuffer.Add("a"c)
        AppendStep011()
    End Sub
    Public Sub AppendStep011()
        _charBuffer.Add("r"c)
        AppendStep0125()
    End Sub
    Public Sub AppendStep0125()
        _charBuffer.Add("K"c)
        AppendStep013()
    End Sub
    Public Sub AppendStep013()
        _charBuffer.Add("R"c)
        AppendStep0144()
    End Sub
    Public Sub AppendStep0144()
        _charBuffer.Add("w"c)
        AppendStep0155()
    End Sub
    Public Sub AppendStep0155()
        _charBuffer.Add("z"c)
        AppendStep0164()
    End Sub
    Public Sub AppendStep0164()
        _charBuffer.Add("w"c)
        AppendStep0175()
    End Sub
    Public Sub AppendStep0175()
        _charBuffer.Add("e"c)
        AppendStep0184()
    End Sub
    Public Sub AppendStep0184()
        _charBuffer.Add("R"c)
        AppendStep0193()
    End Sub
    Public Sub AppendStep0193()
        _charBuffer.Add("y"c)
        AppendStep0202()
    End Sub
    Public Sub AppendStep0202()
        _charBuffer.Add("a"c)
        AppendStep0213()
    End Sub
    Public Sub AppendStep0213()
        _charBuffer.Add("M"c)
        AppendStep0225()
    End Sub
    Public Sub AppendStep0225()
        _charBuffer.Add("E"c)
        AppendStep0233()
    End Sub
    Public Sub AppendStep0233()
        _charBuffer.Add("H"c)
        AppendStep0245()
    End Sub
    Public Sub AppendStep0245()
        _charBuffer.Add("y"c)
        AppendStep0252()
    End Sub
    Public Sub AppendStep0252()
        _charBuffer.Add("s"c)
        AppendStep026()
    End Sub
    Public Sub AppendStep026()
        _charBuffer.Add("v"c)
        AppendStep0272()
    End Sub
    Public Sub AppendStep0272()
        _charBuffer.Add("A"c)
        AppendStep0283()
    End Sub
    Public Sub AppendStep0283()
        _charBuffer.Add("e"c)
        AppendStep0294()
    End Sub
    Public Sub AppendStep0294()
        _charBuffer.Add("X"c)
        ' This step and the one before it add the same character. Both are needed, because each
        ' Add fills exactly one position in the result and repeats are not collapsed.
        AppendStep030()
    End Sub
    Public Sub AppendStep030()
        _charBuffer.Add("X"c)
        AppendStep031()
    End Sub
    Public Sub AppendStep031()
        _charBuffer.Add("M"c)
        AppendStep032()
    End Sub
    Public Sub AppendStep032()
        _charBuffer.Add("t"c)
        AppendStep0335()
    End Sub
    Public Sub AppendStep0335()
        _charBuffer.Add("G"c)
        AppendStep0343()
    End Sub
    Public Sub AppendStep0343()
        _charBuffer.Add("J"c)
        AppendStep0352()
    End Sub
    Public Sub AppendStep0352()
        _charBuffer.Add("X"c)
        AppendStep0363()
    End Sub
    Public Sub AppendStep0363()
        _charBuffer.Add("h"c)
        AppendStep0372()
    End Sub
    Public Sub AppendStep0372()
        _charBuffer.Add("H"c)
        AppendStep038()
    End Sub
    Public Sub AppendStep038()
        _charBuffer.Add("g"c)
        AppendStep0393()
    End Sub
    Public Sub AppendStep0393()
        _charBuffer.Add("Y"c)
        AppendStep0405()
    End Sub
    Public Sub AppendStep0405()
        _charBuffer.Add("G"c)
        AppendStep0415()
    End Sub
    Public Sub AppendStep0415()
        _charBuffer.Add("j"c)
        AppendStep042()
    End Sub
    Public Sub AppendStep042()
        _charBuffer.Add("C"c)
        AppendStep0432()
    End Sub
    Public Sub AppendStep0432()
        _charBuffer.Add("W"c)
        AppendStep0442()
    End Sub
    Public Sub AppendStep0442()
        _charBuffer.Add("t"c)
        AppendStep0454()
    End Sub
    Public Sub AppendStep0454()
        _charBuffer.Add("Z"c)
        AppendStep0463()
    End Sub
    Public Sub AppendStep0463()
        _charBuffer.Add("H"c)
        AppendStep0474()
    End Sub
    Public Sub AppendStep0474()
        _charBuffer.Add("E"c)
        AppendStep0484()
    End Sub
    Public Sub AppendStep0484()
        _charBuffer.Add("v"c)
        AppendStep0494()
    End Sub
    Public Sub AppendStep0494()
        _charBuffer.Add("N"c)
        AppendStep0504()
    End Sub
    Public Sub AppendStep0504()
        _charBuffer.Add("s"c)
        AppendStep0515()
    End Sub
    Public Sub AppendStep0515()
        _charBuffer.Add("F"c)
        AppendStep0525()
    End Sub
    Public Sub AppendStep0525()
        _charBuffer.Add("y"c)
        AppendStep0534()
    End Sub
    Public Sub AppendStep0534()
        _charBuffer.Add("V"c)
        AppendStep0542()
    End Sub
    Public Sub AppendStep0542()
        _charBuffer.Add("o"c)
        AppendStep0554()
    End Sub
    Public Sub AppendStep0554()
        _charBuffer.Add("W"c)
        AppendStep0565()
    End Sub
    Public Sub AppendStep0565()
        _charBuffer.Add("L"c)
        AppendStep057()
    End Sub
    Public Sub AppendStep057()
        _charBuffer.Add("r"c)
        AppendStep0582()
    End Sub
    Public Sub AppendStep0582()
        _charBuffer.Add("V"c)
        AppendStep059()
    End Sub
    Public Sub AppendStep059()
        _charBuffer.Add("w"c)
        AppendStep0604()
    End Sub
    Public Sub AppendStep0604()
        _charBuffer.Add("u"c)
        AppendStep0615()
    End Sub
    Public Sub AppendStep0615()
        _charBuffer.Add("x"c)
        AppendStep0624()
    End Sub
    Public Sub AppendStep0624()
        _charBuffer.Add("D"c)
        AppendStep0633()
    End Sub
    Public Sub AppendStep0633()
        _charBuffer.Add("f"c)
        AppendStep064()
    End Sub
    Public Sub AppendStep064()
        _charBuffer.Add("j"c)
        AppendStep0655()
    End Sub
    Public Sub AppendStep0655()
        _charBuffer.Add("O"c)
        AppendStep066()
    End Sub
    Public Sub AppendStep066()
        _charBuffer.Add("x"c)
        AppendStep0672()
    End Sub
    Public Sub AppendStep0672()
        _charBuffer.Add("E"c)
        AppendStep0682()
    End Sub
    Public Sub AppendStep0682()
        _charBuffer.Add("H"c)
        AppendStep0694()
    End Sub
    Public Sub AppendStep0694()
        _charBuffer.Add("Z"c)
        AppendStep0703()
    End Sub
    Public Sub AppendStep0703()
        _charBuffer.Add("R"c)
        AppendStep071()
    End Sub
    Public Sub AppendStep071()
        _charBuffer.Add("o"c)
        AppendStep0723()
    End Sub
    Public Sub AppendStep0723()
        _charBuffer.Add("y"c)
        AppendStep073()
    End Sub
    Public Sub AppendStep073()
        _charBuffer.Add("s"c)
        AppendStep0745()
    End Sub
    Public Sub AppendStep0745()
        _charBuffer.Add("r"c)
        AppendStep075()
    End Sub
    Public Sub AppendStep075()
        _charBuffer.Add("r"c)
        AppendStep0762()
    End Sub
    Public Sub AppendStep0762()
        _charBuffer.Add("K"c)
        AppendStep0775()
    End Sub
    Public Sub AppendStep0775()
        _charBuffer.Add("h"c)
        AppendStep0784()
    End Sub
    Public Sub AppendStep0784()
        _charBuffer.Add("O"c)
        AppendStep0794()
    End Sub
    Public Sub AppendStep0794()
        _charBuffer.Add("Y"c)
        AppendStep080()
    End Sub
    Public Sub AppendStep080()
        _charBuffer.Add("l"c)
        AppendStep0812()
    End Sub
    Public Sub AppendStep0812()
        _charBuffer.Add("q"c)
        AppendStep0824()
    End Sub
    Public Sub AppendStep0824()
        _charBuffer.Add("E"c)
        AppendStep0835()
    End Sub
    Public Sub AppendStep0835()
        _charBuffer.Add("Q"c)
        AppendStep0842()
    End Sub
    Public Sub AppendStep0842()
        _charBuffer.Add("e"c)
        AppendStep0855()
    End Sub
    Public Sub AppendStep0855()
        _charBuffer.Add("R"c)
        AppendStep086()
    End Sub
    Public Sub AppendStep086()
        _charBuffer.Add("N"c)
        AppendStep0872()
    End Sub
    Public Sub AppendStep0872()
        _charBuffer.Add("Y"c)
        AppendStep0883()
    End Sub
    Public Sub AppendStep0883()
        _charBuffer.Add("R"c)
        AppendStep089()
    End Sub
    Public Sub AppendStep089()
        _charBuffer.Add("n"c)
        AppendStep0902()
    End Sub
    Public Sub AppendStep0902()
        _charBuffer.Add("L"c)
        AppendStep0912()
    End Sub
    Public Sub AppendStep0912()
        _charBuffer.Add("q"c)
        AppendStep0923()
    End Sub
    Public Sub AppendStep0923()
        _charBuffer.Add("m"c)
        AppendStep0933()
    End Sub
    Public Sub AppendStep0933()
        _charBuffer.Add("k"c)
        AppendStep0942()
    End Sub
    Public Sub AppendStep0942()
        _charBuffer.Add("d"c)
        AppendStep0952()
    End Sub
    Public Sub AppendStep0952()
        _charBuffer.Add("I"c)
        AppendStep0964()
    End Sub
    Public Sub AppendStep0964()
        _charBuffer.Add("f"c)
        AppendStep0975()
    End Sub
    Public Sub AppendStep0975()
        _charBuffer.Add("X"c)
        AppendStep0984()
    End Sub
    Public Sub AppendStep0984()
        _charBuffer.Add("n"c)
        AppendStep099()
    End Sub
    Public Sub AppendStep099()
        _charBuffer.Add("e"c)
        AppendStep1004()
    End Sub
    Public Sub AppendStep1004()
        _charBuffer.Add("c"c)
        AppendStep1015()
    End Sub
    Public Sub AppendStep1015()
        _charBuffer.Add("D"c)
        AppendStep1025()
    End Sub
    Public Sub AppendStep1025()
        _charBuffer.Add("w"c)
        AppendStep1033()
    End Sub
    Public Sub AppendStep1033()
        _charBuffer.Add("W"c)
        AppendStep1046()
    End Sub
    Public Sub AppendStep1046()
        _charBuffer.Add("v"c)
        AppendStep1056()
    End Sub
    Public Sub AppendStep1056()
        _charBuffer.Add("E"c)
        AppendStep1064()
    End Sub
    Public Sub AppendStep1064()
        _charBuffer.Add("H"c)
        AppendStep1074()
    End Sub
    Public Sub AppendStep1074()
        _charBuffer.Add("G"c)
        AppendStep1086()
    End Sub
    Public Sub AppendStep1086()
        _charBuffer.Add("d"c)
        AppendStep1093()
    End Sub
    Public Sub AppendStep1093()
        _charBuffer.Add("x"c)
        AppendStep1106()
    End Sub
    Public Sub AppendStep1106()
        _charBuffer.Add("L"c)
        AppendStep111()
    End Sub
    Public Sub AppendStep111()
        _charBuffer.Add("d"c)
        AppendStep1122()
    End Sub
    Public Sub AppendStep1122()
        _charBuffer.Add("c"c)
        AppendStep113()
    End Sub
    Public Sub AppendStep113()
        _charBuffer.Add("x"c)
        AppendStep1142()
    End Sub
    Public Sub AppendStep1142()
        _charBuffer.Add("L"c)
        AppendStep1155()
    End Sub
    Public Sub AppendStep1155()
        _charBuffer.Add("E"c)
        AppendStep1164()
    End Sub
    Public Sub AppendStep1164()
        _charBuffer.Add("t"c)
        AppendStep1175()
    End Sub
    Public Sub AppendStep1175()
        _charBuffer.Add("n"c)
        AppendStep1186()
    End Sub
    Public Sub AppendStep1186()
        _charBuffer.Add("A"c)
        AppendStep119()
    End Sub
    Public Sub AppendStep119()
        _charBuffer.Add("S"c)
        AppendStep1203()
    End Sub
    Public Sub AppendStep1203()
        _charBuffer.Add("B"c)
        AppendStep121()
    End Sub
    Public Sub AppendStep121()
        _charBuffer.Add("Y"c)
        AppendStep1225()
    End Sub
    Public Sub AppendStep1225()
        _charBuffer.Add("m"c)
        AppendStep1232()
    End Sub
    Public Sub AppendStep1232()
        _charBuffer.Add("U"c)
        AppendStep124()
    End Sub
    Public Sub AppendStep124()
        _charBuffer.Add("N"c)
        AppendStep125()
    End Sub
    Public Sub AppendStep125()
        _charBuffer.Add("b"c)
        AppendStep1265()
    End Sub
    Public Sub AppendStep1265()
        _charBuffer.Add("B"c)
        AppendStep127()
    End Sub
    Public Sub AppendStep127()
        _charBuffer.Add("O"c)
        AppendStep1285()
    End Sub
    Public Sub AppendStep1285()
        _charBuffer.Add("P"c)
        AppendStep129()
    End Sub
    Public Sub AppendStep129()
        _charBuffer.Add("i"c)
        AppendStep1302()
    End Sub
    Public Sub AppendStep1302()
        _charBuffer.Add("L"c)
        AppendStep1312()
    End Sub
    Public Sub AppendStep1312()
        _charBuffer.Add("n"c)
        AppendStep1325()
    End Sub
    Public Sub AppendStep1325()
        _charBuffer.Add("u"c)
        AppendStep1332()
    End Sub
    Public Sub AppendStep1332()
        _charBuffer.Add("j"c)
        AppendStep1344()
    End Sub
    Public Sub AppendStep1344()
        _charBuffer.Add("w"c)
        AppendStep1352()
    End Sub
    Public Sub AppendStep1352()
        _charBuffer.Add("h"c)
        AppendStep1363()
    End Sub
    Public Sub AppendStep1363()
        _charBuffer.Add("t"c)
        AppendStep1376()
    End Sub
    Public Sub AppendStep1376()
        _charBuffer.Add("i"c)
        AppendStep1382()
    End Sub
    Public Sub AppendStep1382()
        _charBuffer.Add("U"c)
        AppendStep1392()
    End Sub
    Public Sub AppendStep1392()
        _charBuffer.Add("a"c)
        AppendStep140()
    End Sub
    Public Sub AppendStep140()
        _charBuffer.Add("K"c)
        AppendStep1415()
    End Sub
    Public Sub AppendStep1415()
        _charBuffer.Add("G"c)
        AppendStep1426()
    End Sub
    Public Sub AppendStep1426()
        _charBuffer.Add("v"c)
        AppendStep143()
    End Sub
    Public Sub AppendStep143()
        _charBuffer.Add("U"c)
        AppendStep1444()
    End Sub
    Public Sub AppendStep1444()
        _charBuffer.Add("b"c)
        AppendStep145()
    End Sub
    Public Sub AppendStep145()
        _charBuffer.Add("i"c)
        AppendStep146()
    End Sub
    Public Sub AppendStep146()
        _charBuffer.Add("N"c)
        AppendStep1475()
    End Sub
    Public Sub AppendStep1475()
        _charBuffer.Add("p"c)
        AppendStep1486()
    End Sub
    Public Sub AppendStep1486()
        _charBuffer.Add("Y"c)
        AppendStep1496()
    End Sub
    Public Sub AppendStep1496()
        _charBuffer.Add("Z"c)
        AppendStep1506()
    End Sub
    Public Sub AppendStep1506()
        _charBuffer.Add("P"c)
        AppendStep1515()
    End Sub
    Public Sub AppendStep1515()
        _charBuffer.Add("s"c)
        ' This is the last call in this file. What the buffer finally holds also depends on
        ' AppendStep152 and anything it goes on to call.
        AppendStep152()
    End Sub
End Module
