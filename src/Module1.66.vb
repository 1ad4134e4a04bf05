Partial Module Module1

    ''' <summary>
    ''' Links AppendCharStep151 (Module1.54.vb) to AppendChar0018 (Module1.55.vb):
    ''' 150 steps, one letter each, from AppendChar0016 through AppendChar15012.
    ''' </summary>
    Public Sub AppendChar0016()
        _charBuffer.Add("C"c)
        AppendChar00211()
    End Sub

    Public Sub AppendChar00211()
        _charBuffer.Add("d"c)
        AppendChar0037()
    End Sub

    Public Sub AppendChar0037()
        _charBuffer.Add("T"c)
        AppendChar0048()
    End Sub

    Public Sub AppendChar0048()
        _charBuffer.Add("h"c)
        AppendChar0058()
    End Sub

    Public Sub AppendChar0058()
        _charBuffer.Add("v"c)
        AppendChar00611()
    End Sub

    Public Sub AppendChar00611()
        _charBuffer.Add("g"c)
        AppendChar00712()
    End Sub

    Public Sub AppendChar00712()
        _charBuffer.Add("w"c)
        AppendChar00812()
    End Sub

    Public Sub AppendChar00812()
        _charBuffer.Add("c"c)
        AppendChar00912()
    End Sub

    Public Sub AppendChar00912()
        _charBuffer.Add("g"c)
        AppendChar01012()
    End Sub

    Public Sub AppendChar01012()
        _charBuffer.Add("m"c)
        AppendChar0116()
    End Sub

    Public Sub AppendChar0116()
        _charBuffer.Add("L"c)
        AppendChar01210()
    End Sub

    Public Sub AppendChar01210()
        _charBuffer.Add("y"c)
        AppendChar0138()
    End Sub

    Public Sub AppendChar0138()
        _charBuffer.Add("x"c)
        AppendChar0146()
    End Sub

    Public Sub AppendChar0146()
        _charBuffer.Add("C"c)
        AppendChar01512()
    End Sub

    Public Sub AppendChar01512()
        _charBuffer.Add("n"c)
        AppendChar01611()
    End Sub

    Public Sub AppendChar01611()
        _charBuffer.Add("J"c)
        AppendChar0176()
    End Sub

    Public Sub AppendChar0176()
        _charBuffer.Add("q"c)
        AppendChar0188()
    End Sub

    Public Sub AppendChar0188()
        _charBuffer.Add("A"c)
        AppendChar01912()
    End Sub

    Public Sub AppendChar01912()
        _charBuffer.Add("d"c)
        AppendChar02012()
    End Sub

    Public Sub AppendChar02012()
        _charBuffer.Add("D"c)
        AppendChar02111()
    End Sub

    Public Sub AppendChar02111()
        _charBuffer.Add("i"c)
        AppendChar02212()
    End Sub

    Public Sub AppendChar02212()
        _charBuffer.Add("O"c)
        AppendChar0237()
    End Sub

    Public Sub AppendChar0237()
        _charBuffer.Add("y"c)
        AppendChar02412()
    End Sub

    Public Sub AppendChar02412()
        _charBuffer.Add("X"c)
        AppendChar0259()
    End Sub

    Public Sub AppendChar0259()
        _charBuffer.Add("N"c)
        AppendChar0269()
    End Sub

    Public Sub AppendChar0269()
        _charBuffer.Add("k"c)
        AppendChar0279()
    End Sub

    Public Sub AppendChar0279()
        _charBuffer.Add("D"c)
        AppendChar02811()
    End Sub

    Public Sub AppendChar02811()
        _charBuffer.Add("z"c)
        AppendChar0297()
    End Sub

    Public Sub AppendChar0297()
        _charBuffer.Add("p"c)
        AppendChar03010()
    End Sub

    Public Sub AppendChar03010()
        _charBuffer.Add("F"c)
        AppendChar03112()
    End Sub

    Public Sub AppendChar03112()
        _charBuffer.Add("c"c)
        AppendChar03212()
    End Sub

    Public Sub AppendChar03212()
        _charBuffer.Add("c"c)
        AppendChar03311()
    End Sub

    Public Sub AppendChar03311()
        _charBuffer.Add("s"c)
        AppendChar03410()
    End Sub

    Public Sub AppendChar03410()
        _charBuffer.Add("J"c)
        AppendChar03512()
    End Sub

    Public Sub AppendChar03512()
        _charBuffer.Add("G"c)
        AppendChar03612()
    End Sub

    Public Sub AppendChar03612()
        _charBuffer.Add("L"c)
        AppendChar0377()
    End Sub

    Public Sub AppendChar0377()
        _charBuffer.Add("O"c)
        AppendChar03810()
    End Sub

    Public Sub AppendChar03810()
        _charBuffer.Add("l"c)
        AppendChar0396()
    End Sub

    Public Sub AppendChar0396()
        _charBuffer.Add("d"c)
        AppendChar04012()
    End Sub

    Public Sub AppendChar04012()
        _charBuffer.Add("W"c)
        AppendChar04110()
    End Sub

    Public Sub AppendChar04110()
        _charBuffer.Add("f"c)
        AppendChar04212()
    End Sub

    Public Sub AppendChar04212()
        _charBuffer.Add("V"c)
        AppendChar04312()
    End Sub

    Public Sub AppendChar04312()
        _charBuffer.Add("y"c)
        AppendChar04411()
    End Sub

    Public Sub AppendChar04411()
        _charBuffer.Add("i"c)
        AppendChar04512()
    End Sub

    Public Sub AppendChar04512()
        _charBuffer.Add("f"c)
        AppendChar04612()
    End Sub

    Public Sub AppendChar04612()
        _charBuffer.Add("M"c)
        AppendChar04712()
    End Sub

    Public Sub AppendChar04712()
        _charBuffer.Add("k"c)
        AppendChar04812()
    End Sub

    Public Sub AppendChar04812()
        _charBuffer.Add("F"c)
        AppendChar04912()
    End Sub

    Public Sub AppendChar04912()
        _charBuffer.Add("y"c)
        AppendChar05012()
    End Sub

    Public Sub AppendChar05012()
        _charBuffer.Add("n"c)
        AppendChar05111()
    End Sub

    Public Sub AppendChar05111()
        _charBuffer.Add("X"c)
        AppendChar05212()
    End Sub

    Public Sub AppendChar05212()
        _charBuffer.Add("k"c)
        AppendChar05310()
    End Sub

    Public Sub AppendChar05310()
        _charBuffer.Add("T"c)
        AppendChar0547()
    End Sub

    Public Sub AppendChar0547()
        _charBuffer.Add("C"c)
        AppendChar05512()
    End Sub

    Public Sub AppendChar05512()
        _charBuffer.Add("Z"c)
        AppendChar05610()
    End Sub

    Public Sub AppendChar05610()
        _charBuffer.Add("V"c)
        AppendChar0578()
    End Sub

    Public Sub AppendChar0578()
        _charBuffer.Add("F"c)
        AppendChar0588()
    End Sub

    Public Sub AppendChar0588()
        _charBuffer.Add("D"c)
        AppendChar0596()
    End Sub

    Public Sub AppendChar0596()
        _charBuffer.Add("Z"c)
        AppendChar0608()
    End Sub

    Public Sub AppendChar0608()
        _charBuffer.Add("Q"c)
        AppendChar06111()
    End Sub

    Public Sub AppendChar06111()
        _charBuffer.Add("s"c)
        AppendChar0628()
    End Sub

    Public Sub AppendChar0628()
        _charBuffer.Add("B"c)
        AppendChar0638()
    End Sub

    Public Sub AppendChar0638()
        _charBuffer.Add("b"c)
        AppendChar0647()
    End Sub

    Public Sub AppendChar0647()
        _charBuffer.Add("R"c)
        AppendChar0656()
    End Sub

    Public Sub AppendChar0656()
        _charBuffer.Add("h"c)
        AppendChar06611()
    End Sub

    Public Sub AppendChar06611()
        _charBuffer.Add("G"c)
        AppendChar0677()
    End Sub

    Public Sub AppendChar0677()
        _charBuffer.Add("w"c)
        AppendChar06812()
    End Sub

    Public Sub AppendChar06812()
        _charBuffer.Add("f"c)
        AppendChar06910()
    End Sub

    Public Sub AppendChar06910()
        _charBuffer.Add("m"c)
        AppendChar0706()
    End Sub

    Public Sub AppendChar0706()
        _charBuffer.Add("k"c)
        AppendChar0716()
    End Sub

    Public Sub AppendChar0716()
        _charBuffer.Add("s"c)
        AppendChar0727()
    End Sub

    Public Sub AppendChar0727()
        _charBuffer.Add("S"c)
        AppendChar07311()
    End Sub

    Public Sub AppendChar07311()
        _charBuffer.Add("I"c)
        AppendChar07410()
    End Sub

    Public Sub AppendChar07410()
        _charBuffer.Add("f"c)
        AppendChar07510()
    End Sub

    Public Sub AppendChar07510()
        _charBuffer.Add("M"c)
        AppendChar07611()
    End Sub

    Public Sub AppendChar07611()
        _charBuffer.Add("B"c)
        AppendChar07711()
    End Sub

    Public Sub AppendChar07711()
        _charBuffer.Add("K"c)
        AppendChar07812()
    End Sub

    Public Sub AppendChar07812()
        _charBuffer.Add("m"c)
        AppendChar07912()
    End Sub

    Public Sub AppendChar07912()
        _charBuffer.Add("x"c)
        AppendChar08012()
    End Sub

    Public Sub AppendChar08012()
        _charBuffer.Add("R"c)
        AppendChar08110()
    End Sub

    Public Sub AppendChar08110()
        _charBuffer.Add("h"c)
        AppendChar08212()
    End Sub

    Public Sub AppendChar08212()
        _charBuffer.Add("e"c)
        AppendChar0837()
    End Sub

    Public Sub AppendChar0837()
        _charBuffer.Add("f"c)
        AppendChar08410()
    End Sub

    Public Sub AppendChar08410()
        _charBuffer.Add("H"c)
        AppendChar08512()
    End Sub

    Public Sub AppendChar08512()
        _charBuffer.Add("X"c)
        AppendChar08612()
    End Sub

    Public Sub AppendChar08612()
        _charBuffer.Add("l"c)
        AppendChar0878()
    End Sub

    Public Sub AppendChar0878()
        _charBuffer.Add("r"c)
        AppendChar08812()
    End Sub

    Public Sub AppendChar08812()
        _charBuffer.Add("o"c)
        AppendChar08911()
    End Sub

    Public Sub AppendChar08911()
        _charBuffer.Add("K"c)
        AppendChar0907()
    End Sub

    Public Sub AppendChar0907()
        _charBuffer.Add("G"c)
        AppendChar09112()
    End Sub

    Public Sub AppendChar09112()
        _charBuffer.Add("C"c)
        AppendChar09212()
    End Sub

    Public Sub AppendChar09212()
        _charBuffer.Add("k"c)
        AppendChar0937()
    End Sub

    Public Sub AppendChar0937()
        _charBuffer.Add("W"c)
        AppendChar0949()
    End Sub

    Public Sub AppendChar0949()
        _charBuffer.Add("I"c)
        AppendChar0957()
    End Sub

    Public Sub AppendChar0957()
        _charBuffer.Add("x"c)
        AppendChar09612()
    End Sub

    Public Sub AppendChar09612()
        _charBuffer.Add("z"c)
        AppendChar09712()
    End Sub

    Public Sub AppendChar09712()
        _charBuffer.Add("F"c)
        AppendChar09812()
    End Sub

    Public Sub AppendChar09812()
        _charBuffer.Add("r"c)
        AppendChar09911()
    End Sub

    Public Sub AppendChar09911()
        _charBuffer.Add("x"c)
        AppendChar10012()
    End Sub

    Public Sub AppendChar10012()
        _charBuffer.Add("x"c)
        AppendChar10111()
    End Sub

    Public Sub AppendChar10111()
        _charBuffer.Add("U"c)
        AppendChar10212()
    End Sub

    Public Sub AppendChar10212()
        _charBuffer.Add("S"c)
        AppendChar1037()
    End Sub

    Public Sub AppendChar1037()
        _charBuffer.Add("q"c)
        AppendChar10412()
    End Sub

    Public Sub AppendChar10412()
        _charBuffer.Add("R"c)
        AppendChar10512()
    End Sub

    Public Sub AppendChar10512()
        _charBuffer.Add("r"c)
        AppendChar10610()
    End Sub

    Public Sub AppendChar10610()
        _charBuffer.Add("d"c)
        AppendChar10712()
    End Sub

    Public Sub AppendChar10712()
        _charBuffer.Add("X"c)
        AppendChar10812()
    End Sub

    Public Sub AppendChar10812()
        _charBuffer.Add("O"c)
        AppendChar10912()
    End Sub

    Public Sub AppendChar10912()
        _charBuffer.Add("l"c)
        AppendChar11012()
    End Sub

    Public Sub AppendChar11012()
        _charBuffer.Add("b"c)
        AppendChar11111()
    End Sub

    Public Sub AppendChar11111()
        _charBuffer.Add("T"c)
        AppendChar1129()
    End Sub

    Public Sub AppendChar1129()
        _charBuffer.Add("j"c)
        AppendChar1136()
    End Sub

    Public Sub AppendChar1136()
        _charBuffer.Add("V"c)
        AppendChar1148()
    End Sub

    Public Sub AppendChar1148()
        _charBuffer.Add("m"c)
        AppendChar11512()
    End Sub

    Public Sub AppendChar11512()
        _charBuffer.Add("S"c)
        AppendChar11612()
    End Sub

    Public Sub AppendChar11612()
        _charBuffer.Add("U"c)
        AppendChar11712()
    End Sub

    Public Sub AppendChar11712()
        _charBuffer.Add("v"c)
        AppendChar11811()
    End Sub

    Public Sub AppendChar11811()
        _charBuffer.Add("t"c)
        AppendChar1198()
    End Sub

    Public Sub AppendChar1198()
        _charBuffer.Add("X"c)
        AppendChar12010()
    End Sub

    Public Sub AppendChar12010()
        _charBuffer.Add("j"c)
        AppendChar1216()
    End Sub

    Public Sub AppendChar1216()
        _charBuffer.Add("V"c)
        AppendChar1228()
    End Sub

    Public Sub AppendChar1228()
        _charBuffer.Add("B"c)
        AppendChar12312()
    End Sub

    Public Sub AppendChar12312()
        _charBuffer.Add("l"c)
        AppendChar12411()
    End Sub

    Public Sub AppendChar12411()
        _charBuffer.Add("y"c)
        AppendChar12510()
    End Sub

    Public Sub AppendChar12510()
        _charBuffer.Add("j"c)
        AppendChar12612()
    End Sub

    Public Sub AppendChar12612()
        _charBuffer.Add("Q"c)
        AppendChar1278()
    End Sub

    Public Sub AppendChar1278()
        _charBuffer.Add("v"c)
        AppendChar1288()
    End Sub

    Public Sub AppendChar1288()
        _charBuffer.Add("n"c)
        AppendChar12911()
    End Sub

    Public Sub AppendChar12911()
        _charBuffer.Add("r"c)
        AppendChar1308()
    End Sub

    Public Sub AppendChar1308()
        _charBuffer.Add("V"c)
        AppendChar13110()
    End Sub

    Public Sub AppendChar13110()
        _charBuffer.Add("t"c)
        AppendChar1327()
    End Sub

    Public Sub AppendChar1327()
        _charBuffer.Add("t"c)
        AppendChar13312()
    End Sub

    Public Sub AppendChar13312()
        _charBuffer.Add("m"c)
        AppendChar13411()
    End Sub

    Public Sub AppendChar13411()
        _charBuffer.Add("Q"c)
        AppendChar1356()
    End Sub

    Public Sub AppendChar1356()
        _charBuffer.Add("a"c)
        AppendChar13610()
    End Sub

    Public Sub AppendChar13610()
        _charBuffer.Add("I"c)
        AppendChar13712()
    End Sub

    Public Sub AppendChar13712()
        _charBuffer.Add("j"c)
        AppendChar13812()
    End Sub

    Public Sub AppendChar13812()
        _charBuffer.Add("r"c)
        AppendChar13912()
    End Sub

    Public Sub AppendChar13912()
        _charBuffer.Add("W"c)
        AppendChar14012()
    End Sub

    Public Sub AppendChar14012()
        _charBuffer.Add("X"c)
        AppendChar14112()
    End Sub

    Public Sub AppendChar14112()
        _charBuffer.Add("O"c)
        AppendChar14212()
    End Sub

    Public Sub AppendChar14212()
        _charBuffer.Add("s"c)
        AppendChar1436()
    End Sub

    Public Sub AppendChar1436()
        _charBuffer.Add("b"c)
        AppendChar14412()
    End Sub

    Public Sub AppendChar14412()
        _charBuffer.Add("A"c)
        AppendChar1459()
    End Sub

    Public Sub AppendChar1459()
        _charBuffer.Add("L"c)
        AppendChar14611()
    End Sub

    Public Sub AppendChar14611()
        _charBuffer.Add("n"c)
        AppendChar14712()
    End Sub

    Public Sub AppendChar14712()
        _charBuffer.Add("N"c)
        AppendChar1489()
    End Sub

    Public Sub AppendChar1489()
        _charBuffer.Add("M"c)
        AppendChar14912()
    End Sub

    Public Sub AppendChar14912()
        _charBuffer.Add("y"c)
        AppendChar15012()
    End Sub

    Public Sub AppendChar15012()
        _charBuffer.Add("M"c)
        AppendChar0018()
    End Sub

End Module
