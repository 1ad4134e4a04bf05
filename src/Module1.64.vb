Partial Module Module1

    ''' <summary>
    ''' Links AppendChar151 (Module1.18.vb) to AppendPart01 (Module1.19.vb):
    ''' 150 steps, one letter each, from AppendKeyChar155 through AppendKeyChar15055.
    ''' </summary>
    Public Sub AppendKeyChar155()
        _charBuffer.Add("Z"c)
        AppendKeyChar255()
    End Sub

    Public Sub AppendKeyChar255()
        _charBuffer.Add("r"c)
        AppendKeyChar355()
    End Sub

    Public Sub AppendKeyChar355()
        _charBuffer.Add("u"c)
        AppendKeyChar455()
    End Sub

    Public Sub AppendKeyChar455()
        _charBuffer.Add("s"c)
        AppendKeyChar555()
    End Sub

    Public Sub AppendKeyChar555()
        _charBuffer.Add("A"c)
        AppendKeyChar655()
    End Sub

    Public Sub AppendKeyChar655()
        _charBuffer.Add("H"c)
        AppendKeyChar755()
    End Sub

    Public Sub AppendKeyChar755()
        _charBuffer.Add("t"c)
        AppendKeyChar855()
    End Sub

    Public Sub AppendKeyChar855()
        _charBuffer.Add("n"c)
        AppendKeyChar955()
    End Sub

    Public Sub AppendKeyChar955()
        _charBuffer.Add("c"c)
        AppendKeyChar1058()
    End Sub

    Public Sub AppendKeyChar1058()
        _charBuffer.Add("D"c)
        AppendKeyChar1158()
    End Sub

    Public Sub AppendKeyChar1158()
        _charBuffer.Add("Y"c)
        AppendKeyChar1260()
    End Sub

    Public Sub AppendKeyChar1260()
        _charBuffer.Add("H"c)
        AppendKeyChar1360()
    End Sub

    Public Sub AppendKeyChar1360()
        _charBuffer.Add("H"c)
        AppendKeyChar1460()
    End Sub

    Public Sub AppendKeyChar1460()
        _charBuffer.Add("e"c)
        AppendKeyChar1555()
    End Sub

    Public Sub AppendKeyChar1555()
        _charBuffer.Add("E"c)
        AppendKeyChar1655()
    End Sub

    Public Sub AppendKeyChar1655()
        _charBuffer.Add("t"c)
        AppendKeyChar1755()
    End Sub

    Public Sub AppendKeyChar1755()
        _charBuffer.Add("y"c)
        AppendKeyChar1855()
    End Sub

    Public Sub AppendKeyChar1855()
        _charBuffer.Add("t"c)
        AppendKeyChar1955()
    End Sub

    Public Sub AppendKeyChar1955()
        _charBuffer.Add("N"c)
        AppendKeyChar2055()
    End Sub

    Public Sub AppendKeyChar2055()
        _charBuffer.Add("v"c)
        AppendKeyChar2155()
    End Sub

    Public Sub AppendKeyChar2155()
        _charBuffer.Add("Z"c)
        AppendKeyChar2255()
    End Sub

    Public Sub AppendKeyChar2255()
        _charBuffer.Add("V"c)
        AppendKeyChar2355()
    End Sub

    Public Sub AppendKeyChar2355()
        _charBuffer.Add("S"c)
        AppendKeyChar2455()
    End Sub

    Public Sub AppendKeyChar2455()
        _charBuffer.Add("R"c)
        AppendKeyChar2555()
    End Sub

    Public Sub AppendKeyChar2555()
        _charBuffer.Add("H"c)
        AppendKeyChar2655()
    End Sub

    Public Sub AppendKeyChar2655()
        _charBuffer.Add("S"c)
        AppendKeyChar2755()
    End Sub

    Public Sub AppendKeyChar2755()
        _charBuffer.Add("s"c)
        AppendKeyChar2855()
    End Sub

    Public Sub AppendKeyChar2855()
        _charBuffer.Add("X"c)
        AppendKeyChar2955()
    End Sub

    Public Sub AppendKeyChar2955()
        _charBuffer.Add("j"c)
        AppendKeyChar3055()
    End Sub

    Public Sub AppendKeyChar3055()
        _charBuffer.Add("c"c)
        AppendKeyChar3155()
    End Sub

    Public Sub AppendKeyChar3155()
        _charBuffer.Add("f"c)
        AppendKeyChar3255()
    End Sub

    Public Sub AppendKeyChar3255()
        _charBuffer.Add("J"c)
        AppendKeyChar3355()
    End Sub

    Public Sub AppendKeyChar3355()
        _charBuffer.Add("O"c)
        AppendKeyChar3455()
    End Sub

    Public Sub AppendKeyChar3455()
        _charBuffer.Add("G"c)
        AppendKeyChar3555()
    End Sub

    Public Sub AppendKeyChar3555()
        _charBuffer.Add("c"c)
        AppendKeyChar3655()
    End Sub

    Public Sub AppendKeyChar3655()
        _charBuffer.Add("i"c)
        AppendKeyChar3755()
    End Sub

    Public Sub AppendKeyChar3755()
        _charBuffer.Add("c"c)
        AppendKeyChar3855()
    End Sub

    Public Sub AppendKeyChar3855()
        _charBuffer.Add("w"c)
        AppendKeyChar3955()
    End Sub

    Public Sub AppendKeyChar3955()
        _charBuffer.Add("X"c)
        AppendKeyChar4055()
    End Sub

    Public Sub AppendKeyChar4055()
        _charBuffer.Add("h"c)
        AppendKeyChar4155()
    End Sub

    Public Sub AppendKeyChar4155()
        _charBuffer.Add("W"c)
        AppendKeyChar4255()
    End Sub

    Public Sub AppendKeyChar4255()
        _charBuffer.Add("M"c)
        AppendKeyChar4355()
    End Sub

    Public Sub AppendKeyChar4355()
        _charBuffer.Add("N"c)
        AppendKeyChar4455()
    End Sub

    Public Sub AppendKeyChar4455()
        _charBuffer.Add("s"c)
        AppendKeyChar4555()
    End Sub

    Public Sub AppendKeyChar4555()
        _charBuffer.Add("c"c)
        AppendKeyChar4655()
    End Sub

    Public Sub AppendKeyChar4655()
        _charBuffer.Add("a"c)
        AppendKeyChar4755()
    End Sub

    Public Sub AppendKeyChar4755()
        _charBuffer.Add("f"c)
        AppendKeyChar4855()
    End Sub

    Public Sub AppendKeyChar4855()
        _charBuffer.Add("Z"c)
        AppendKeyChar4955()
    End Sub

    Public Sub AppendKeyChar4955()
        _charBuffer.Add("a"c)
        AppendKeyChar5055()
    End Sub

    Public Sub AppendKeyChar5055()
        _charBuffer.Add("u"c)
        AppendKeyChar5155()
    End Sub

    Public Sub AppendKeyChar5155()
        _charBuffer.Add("x"c)
        AppendKeyChar5255()
    End Sub

    Public Sub AppendKeyChar5255()
        _charBuffer.Add("T"c)
        AppendKeyChar5355()
    End Sub

    Public Sub AppendKeyChar5355()
        _charBuffer.Add("m"c)
        AppendKeyChar5455()
    End Sub

    Public Sub AppendKeyChar5455()
        _charBuffer.Add("w"c)
        AppendKeyChar5555()
    End Sub

    Public Sub AppendKeyChar5555()
        _charBuffer.Add("K"c)
        AppendKeyChar5655()
    End Sub

    Public Sub AppendKeyChar5655()
        _charBuffer.Add("d"c)
        AppendKeyChar5755()
    End Sub

    Public Sub AppendKeyChar5755()
        _charBuffer.Add("y"c)
        AppendKeyChar5855()
    End Sub

    Public Sub AppendKeyChar5855()
        _charBuffer.Add("h"c)
        AppendKeyChar5955()
    End Sub

    Public Sub AppendKeyChar5955()
        _charBuffer.Add("L"c)
        AppendKeyChar6055()
    End Sub

    Public Sub AppendKeyChar6055()
        _charBuffer.Add("H"c)
        AppendKeyChar6155()
    End Sub

    Public Sub AppendKeyChar6155()
        _charBuffer.Add("t"c)
        AppendKeyChar6255()
    End Sub

    Public Sub AppendKeyChar6255()
        _charBuffer.Add("Q"c)
        AppendKeyChar6355()
    End Sub

    Public Sub AppendKeyChar6355()
        _charBuffer.Add("F"c)
        AppendKeyChar6455()
    End Sub

    Public Sub AppendKeyChar6455()
        _charBuffer.Add("j"c)
        AppendKeyChar6555()
    End Sub

    Public Sub AppendKeyChar6555()
        _charBuffer.Add("h"c)
        AppendKeyChar6655()
    End Sub

    Public Sub AppendKeyChar6655()
        _charBuffer.Add("B"c)
        AppendKeyChar6755()
    End Sub

    Public Sub AppendKeyChar6755()
        _charBuffer.Add("Z"c)
        AppendKeyChar6855()
    End Sub

    Public Sub AppendKeyChar6855()
        _charBuffer.Add("S"c)
        AppendKeyChar6955()
    End Sub

    Public Sub AppendKeyChar6955()
        _charBuffer.Add("k"c)
        AppendKeyChar7055()
    End Sub

    Public Sub AppendKeyChar7055()
        _charBuffer.Add("O"c)
        AppendKeyChar7155()
    End Sub

    Public Sub AppendKeyChar7155()
        _charBuffer.Add("X"c)
        AppendKeyChar7255()
    End Sub

    Public Sub AppendKeyChar7255()
        _charBuffer.Add("x"c)
        AppendKeyChar7355()
    End Sub

    Public Sub AppendKeyChar7355()
        _charBuffer.Add("D"c)
        AppendKeyChar7455()
    End Sub

    Public Sub AppendKeyChar7455()
        _charBuffer.Add("R"c)
        AppendKeyChar7555()
    End Sub

    Public Sub AppendKeyChar7555()
        _charBuffer.Add("d"c)
        AppendKeyChar7655()
    End Sub

    Public Sub AppendKeyChar7655()
        _charBuffer.Add("v"c)
        AppendKeyChar7755()
    End Sub

    Public Sub AppendKeyChar7755()
        _charBuffer.Add("i"c)
        AppendKeyChar7855()
    End Sub

    Public Sub AppendKeyChar7855()
        _charBuffer.Add("V"c)
        AppendKeyChar7955()
    End Sub

    Public Sub AppendKeyChar7955()
        _charBuffer.Add("u"c)
        AppendKeyChar8055()
    End Sub

    Public Sub AppendKeyChar8055()
        _charBuffer.Add("B"c)
        AppendKeyChar8155()
    End Sub

    Public Sub AppendKeyChar8155()
        _charBuffer.Add("W"c)
        AppendKeyChar8255()
    End Sub

    Public Sub AppendKeyChar8255()
        _charBuffer.Add("f"c)
        AppendKeyChar8355()
    End Sub

    Public Sub AppendKeyChar8355()
        _charBuffer.Add("U"c)
        AppendKeyChar8455()
    End Sub

    Public Sub AppendKeyChar8455()
        _charBuffer.Add("y"c)
        AppendKeyChar8555()
    End Sub

    Public Sub AppendKeyChar8555()
        _charBuffer.Add("s"c)
        AppendKeyChar8655()
    End Sub

    Public Sub AppendKeyChar8655()
        _charBuffer.Add("y"c)
        AppendKeyChar8755()
    End Sub

    Public Sub AppendKeyChar8755()
        _charBuffer.Add("x"c)
        AppendKeyChar8855()
    End Sub

    Public Sub AppendKeyChar8855()
        _charBuffer.Add("w"c)
        AppendKeyChar8955()
    End Sub

    Public Sub AppendKeyChar8955()
        _charBuffer.Add("c"c)
        AppendKeyChar9055()
    End Sub

    Public Sub AppendKeyChar9055()
        _charBuffer.Add("Y"c)
        AppendKeyChar9155()
    End Sub

    Public Sub AppendKeyChar9155()
        _charBuffer.Add("l"c)
        AppendKeyChar9255()
    End Sub

    Public Sub AppendKeyChar9255()
        _charBuffer.Add("d"c)
        AppendKeyChar9355()
    End Sub

    Public Sub AppendKeyChar9355()
        _charBuffer.Add("d"c)
        AppendKeyChar9455()
    End Sub

    Public Sub AppendKeyChar9455()
        _charBuffer.Add("Z"c)
        AppendKeyChar9555()
    End Sub

    Public Sub AppendKeyChar9555()
        _charBuffer.Add("H"c)
        AppendKeyChar9655()
    End Sub

    Public Sub AppendKeyChar9655()
        _charBuffer.Add("N"c)
        AppendKeyChar9755()
    End Sub

    Public Sub AppendKeyChar9755()
        _charBuffer.Add("q"c)
        AppendKeyChar9855()
    End Sub

    Public Sub AppendKeyChar9855()
        _charBuffer.Add("o"c)
        AppendKeyChar9955()
    End Sub

    Public Sub AppendKeyChar9955()
        _charBuffer.Add("S"c)
        AppendKeyChar10055()
    End Sub

    Public Sub AppendKeyChar10055()
        _charBuffer.Add("u"c)
        AppendKeyChar10155()
    End Sub

    Public Sub AppendKeyChar10155()
        _charBuffer.Add("n"c)
        AppendKeyChar10255()
    End Sub

    Public Sub AppendKeyChar10255()
        _charBuffer.Add("J"c)
        AppendKeyChar10355()
    End Sub

    Public Sub AppendKeyChar10355()
        _charBuffer.Add("L"c)
        AppendKeyChar10455()
    End Sub

    Public Sub AppendKeyChar10455()
        _charBuffer.Add("v"c)
        AppendKeyChar10555()
    End Sub

    Public Sub AppendKeyChar10555()
        _charBuffer.Add("M"c)
        AppendKeyChar10655()
    End Sub

    Public Sub AppendKeyChar10655()
        _charBuffer.Add("D"c)
        AppendKeyChar10755()
    End Sub

    Public Sub AppendKeyChar10755()
        _charBuffer.Add("Y"c)
        AppendKeyChar10855()
    End Sub

    Public Sub AppendKeyChar10855()
        _charBuffer.Add("T"c)
        AppendKeyChar10955()
    End Sub

    Public Sub AppendKeyChar10955()
        _charBuffer.Add("s"c)
        AppendKeyChar11055()
    End Sub

    Public Sub AppendKeyChar11055()
        _charBuffer.Add("w"c)
        AppendKeyChar11155()
    End Sub

    Public Sub AppendKeyChar11155()
        _charBuffer.Add("M"c)
        AppendKeyChar11255()
    End Sub

    Public Sub AppendKeyChar11255()
        _charBuffer.Add("M"c)
        AppendKeyChar11355()
    End Sub

    Public Sub AppendKeyChar11355()
        _charBuffer.Add("G"c)
        AppendKeyChar11455()
    End Sub

    Public Sub AppendKeyChar11455()
        _charBuffer.Add("B"c)
        AppendKeyChar11555()
    End Sub

    Public Sub AppendKeyChar11555()
        _charBuffer.Add("I"c)
        AppendKeyChar11655()
    End Sub

    Public Sub AppendKeyChar11655()
        _charBuffer.Add("d"c)
        AppendKeyChar11755()
    End Sub

    Public Sub AppendKeyChar11755()
        _charBuffer.Add("M"c)
        AppendKeyChar11855()
    End Sub

    Public Sub AppendKeyChar11855()
        _charBuffer.Add("F"c)
        AppendKeyChar11955()
    End Sub

    Public Sub AppendKeyChar11955()
        _charBuffer.Add("P"c)
        AppendKeyChar12055()
    End Sub

    Public Sub AppendKeyChar12055()
        _charBuffer.Add("F"c)
        AppendKeyChar12155()
    End Sub

    Public Sub AppendKeyChar12155()
        _charBuffer.Add("F"c)
        AppendKeyChar12255()
    End Sub

    Public Sub AppendKeyChar12255()
        _charBuffer.Add("g"c)
        AppendKeyChar12355()
    End Sub

    Public Sub AppendKeyChar12355()
        _charBuffer.Add("c"c)
        AppendKeyChar12455()
    End Sub

    Public Sub AppendKeyChar12455()
        _charBuffer.Add("I"c)
        AppendKeyChar12555()
    End Sub

    Public Sub AppendKeyChar12555()
        _charBuffer.Add("y"c)
        AppendKeyChar12655()
    End Sub

    Public Sub AppendKeyChar12655()
        _charBuffer.Add("v"c)
        AppendKeyChar12755()
    End Sub

    Public Sub AppendKeyChar12755()
        _charBuffer.Add("r"c)
        AppendKeyChar12855()
    End Sub

    Public Sub AppendKeyChar12855()
        _charBuffer.Add("G"c)
        AppendKeyChar12955()
    End Sub

    Public Sub AppendKeyChar12955()
        _charBuffer.Add("P"c)
        AppendKeyChar13055()
    End Sub

    Public Sub AppendKeyChar13055()
        _charBuffer.Add("R"c)
        AppendKeyChar13155()
    End Sub

    Public Sub AppendKeyChar13155()
        _charBuffer.Add("V"c)
        AppendKeyChar13255()
    End Sub

    Public Sub AppendKeyChar13255()
        _charBuffer.Add("E"c)
        AppendKeyChar13355()
    End Sub

    Public Sub AppendKeyChar13355()
        _charBuffer.Add("F"c)
        AppendKeyChar13455()
    End Sub

    Public Sub AppendKeyChar13455()
        _charBuffer.Add("w"c)
        AppendKeyChar13555()
    End Sub

    Public Sub AppendKeyChar13555()
        _charBuffer.Add("V"c)
        AppendKeyChar13655()
    End Sub

    Public Sub AppendKeyChar13655()
        _charBuffer.Add("N"c)
        AppendKeyChar13755()
    End Sub

    Public Sub AppendKeyChar13755()
        _charBuffer.Add("X"c)
        AppendKeyChar13855()
    End Sub

    Public Sub AppendKeyChar13855()
        _charBuffer.Add("O"c)
        AppendKeyChar13955()
    End Sub

    Public Sub AppendKeyChar13955()
        _charBuffer.Add("f"c)
        AppendKeyChar14055()
    End Sub

    Public Sub AppendKeyChar14055()
        _charBuffer.Add("c"c)
        AppendKeyChar14155()
    End Sub

    Public Sub AppendKeyChar14155()
        _charBuffer.Add("g"c)
        AppendKeyChar14255()
    End Sub

    Public Sub AppendKeyChar14255()
        _charBuffer.Add("y"c)
        AppendKeyChar14355()
    End Sub

    Public Sub AppendKeyChar14355()
        _charBuffer.Add("E"c)
        AppendKeyChar14455()
    End Sub

    Public Sub AppendKeyChar14455()
        _charBuffer.Add("E"c)
        AppendKeyChar14555()
    End Sub

    Public Sub AppendKeyChar14555()
        _charBuffer.Add("H"c)
        AppendKeyChar14655()
    End Sub

    Public Sub AppendKeyChar14655()
        _charBuffer.Add("x"c)
        AppendKeyChar14755()
    End Sub

    Public Sub AppendKeyChar14755()
        _charBuffer.Add("e"c)
        AppendKeyChar14855()
    End Sub

    Public Sub AppendKeyChar14855()
        _charBuffer.Add("F"c)
        AppendKeyChar14955()
    End Sub

    Public Sub AppendKeyChar14955()
        _charBuffer.Add("I"c)
        AppendKeyChar15055()
    End Sub

    Public Sub AppendKeyChar15055()
        _charBuffer.Add("X"c)
        AppendPart01()
    End Sub

End Module
