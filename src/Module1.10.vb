Partial Module Module1

    ''' <summary>
    ''' This is the first step of the chain as shown. Each step adds exactly one Char and then calls
    ''' the next one, so the buffer order follows the call order, not the order or digits of the
    ''' method names. Starting here, 150 characters are added before AppendCharStep00114 is called.
    ''' Starting at any later step yields only the tail, for example 149 characters from
    ''' AppendChar00210.
    ''' </summary>
    Public Sub AppendChar0017()
        ' The c suffix makes this a Char literal to match List(Of Char), and each step adds
        ' exactly one element. Moving, removing or duplicating one Add, or one call to the next
        ' step, shifts every later character by one position.
        _charBuffer.Add("F"c)
        ' This call nests rather than returning first. No step returns until every step after it
        ' has run, so the stack holds one frame per step, 150 frames deep by the time
        ' AppendCharStep00114 is reached. Every step added to the chain costs one more frame.
        AppendChar00210()
    End Sub
    Public Sub AppendChar00210()
        _charBuffer.Add("N"c)
        ' Method names such as AppendChar003 and AppendChar0044 do not sort into call order. Only
        ' this call decides which step follows, so renaming a step means updating the one call
        ' that reaches it.
        AppendChar003()
    End Sub
    Public Sub AppendChar003()
        _charBuffer.Add("u"c)
        AppendChar0044()
    End Sub
    Public Sub AppendChar0044()
        _charBuffer.Add("E"c)
        AppendChar00511()
    End Sub
    Public Sub AppendChar00511()
        _charBuffer.Add("q"c)
        AppendChar0067()
    End Sub
    Public Sub AppendChar0067()
        _charBuffer.Add("h"c)
        AppendChar0077()
    End Sub
    Public Sub AppendChar0077()
        _charBuffer.Add("Z"c)
        AppendChar008()
    End Sub
    Public Sub AppendChar008()
        _charBuffer.Add("s"c)
        AppendChar0093()
    End Sub
    Public Sub AppendChar0093()
        _charBuffer.Add("h"c)
        ' Several steps add the same character, as this one and AppendChar0067 both do. Two steps
        ' that look interchangeable still hold fixed positions in the buffer.
        AppendChar01010()
    End Sub
    Public Sub AppendChar01010()
        _charBuffer.Add("D"c)
        ' This is the tenth step, so the buffer holds 10 characters after this Add when the chain
        ' starts at AppendChar0017.
        AppendChar0114()
    End Sub
    Public Sub AppendChar0114()
        _charBuffer.Add("l"c)
        AppendChar0123()
    End Sub
    Public Sub AppendChar0123()
        _charBuffer.Add("U"c)
        AppendChar0136()
    End Sub
    Public Sub AppendChar0136()
        _charBuffer.Add("P"c)
        AppendChar014()
    End Sub
    Public Sub AppendChar014()
        _charBuffer.Add("m"c)
        AppendChar0156()
    End Sub
    Public Sub AppendChar0156()
        _charBuffer.Add("r"c)
        AppendChar0162()
    End Sub
    Public Sub AppendChar0162()
        _charBuffer.Add("e"c)
        AppendChar01710()
    End Sub
    Public Sub AppendChar01710()
        _charBuffer.Add("D"c)
        AppendChar0184()
    End Sub
    Public Sub AppendChar0184()
        _charBuffer.Add("F"c)
        AppendChar0199()
    End Sub
    Public Sub AppendChar0199()
        _charBuffer.Add("I"c)
        AppendChar0208()
    End Sub
    Public Sub AppendChar0208()
        _charBuffer.Add("g"c)
        AppendChar0214()
    End Sub
    Public Sub AppendChar0214()
        _charBuffer.Add("j"c)
        AppendChar0222()
    End Sub
    Public Sub AppendChar0222()
        _charBuffer.Add("s"c)
        AppendChar0235()
    End Sub
    Public Sub AppendChar0235()
        _charBuffer.Add("q"c)
        AppendChar02410()
    End Sub
    Public Sub AppendChar02410()
        _charBuffer.Add("V"c)
        AppendChar0255()
    End Sub
    Public Sub AppendChar0255()
        _charBuffer.Add("Q"c)
        AppendChar0263()
    End Sub
    Public Sub AppendChar0263()
        _charBuffer.Add("F"c)
        AppendChar0272()
    End Sub
    Public Sub AppendChar0272()
        _charBuffer.Add("U"c)
        AppendChar0289()
    End Sub
    Public Sub AppendChar0289()
        _charBuffer.Add("B"c)
        AppendChar0296()
    End Sub
    Public Sub AppendChar0296()
        _charBuffer.Add("j"c)
        AppendChar0305()
    End Sub
    Public Sub AppendChar0305()
        _charBuffer.Add("i"c)
        AppendChar0316()
    End Sub
    Public Sub AppendChar0316()
        _charBuffer.Add("B"c)
        AppendChar03210()
    End Sub
    Public Sub AppendChar03210()
        _charBuffer.Add("O"c)
        AppendChar0335()
    End Sub
    Public Sub AppendChar0335()
        _charBuffer.Add("y"c)
        AppendChar0343()
    End Sub
    Public Sub AppendChar0343()
        _charBuffer.Add("r"c)
        AppendChar03511()
    End Sub
    Public Sub AppendChar03511()
        _charBuffer.Add("U"c)
        AppendChar0369()
    End Sub
    Public Sub AppendChar0369()
        _charBuffer.Add("b"c)
        AppendChar0378()
    End Sub
    Public Sub AppendChar0378()
        _charBuffer.Add("L"c)
        AppendChar03811()
    End Sub
    Public Sub AppendChar03811()
        _charBuffer.Add("Z"c)
        AppendChar0394()
    End Sub
    Public Sub AppendChar0394()
        _charBuffer.Add("x"c)
        AppendChar04011()
    End Sub
    Public Sub AppendChar04011()
        _charBuffer.Add("k"c)
        AppendChar04111()
    End Sub
    Public Sub AppendChar04111()
        _charBuffer.Add("B"c)
        AppendChar04211()
    End Sub
    Public Sub AppendChar04211()
        _charBuffer.Add("C"c)
        AppendChar0439()
    End Sub
    Public Sub AppendChar0439()
        _charBuffer.Add("g"c)
        AppendChar044()
    End Sub
    Public Sub AppendChar044()
        _charBuffer.Add("i"c)
        AppendChar04510()
    End Sub
    Public Sub AppendChar04510()
        _charBuffer.Add("g"c)
        AppendChar0467()
    End Sub
    Public Sub AppendChar0467()
        _charBuffer.Add("P"c)
        AppendChar0479()
    End Sub
    Public Sub AppendChar0479()
        _charBuffer.Add("r"c)
        AppendChar0489()
    End Sub
    Public Sub AppendChar0489()
        _charBuffer.Add("v"c)
        AppendChar04911()
    End Sub
    Public Sub AppendChar04911()
        _charBuffer.Add("Z"c)
        AppendChar0503()
    End Sub
    Public Sub AppendChar0503()
        _charBuffer.Add("Y"c)
        ' This is the fiftieth step, so the buffer holds 50 characters after this Add when started
        ' from AppendChar0017. That gives a checkpoint for confirming the order has not shifted.
        AppendChar0517()
    End Sub
    Public Sub AppendChar0517()
        _charBuffer.Add("b"c)
        AppendChar0528()
    End Sub
    Public Sub AppendChar0528()
        _charBuffer.Add("s"c)
        AppendChar0533()
    End Sub
    Public Sub AppendChar0533()
        _charBuffer.Add("b"c)
        AppendChar0546()
    End Sub
    Public Sub AppendChar0546()
        _charBuffer.Add("S"c)
        AppendChar0554()
    End Sub
    Public Sub AppendChar0554()
        _charBuffer.Add("q"c)
        AppendChar0566()
    End Sub
    Public Sub AppendChar0566()
        _charBuffer.Add("N"c)
        AppendChar0576()
    End Sub
    Public Sub AppendChar0576()
        _charBuffer.Add("X"c)
        AppendChar05811()
    End Sub
    Public Sub AppendChar05811()
        _charBuffer.Add("Z"c)
        AppendChar0595()
    End Sub
    Public Sub AppendChar0595()
        _charBuffer.Add("n"c)
        AppendChar0602()
    End Sub
    Public Sub AppendChar0602()
        _charBuffer.Add("l"c)
        AppendChar0613()
    End Sub
    Public Sub AppendChar0613()
        _charBuffer.Add("N"c)
        AppendChar0627()
    End Sub
    Public Sub AppendChar0627()
        _charBuffer.Add("X"c)
        AppendChar0637()
    End Sub
    Public Sub AppendChar0637()
        _charBuffer.Add("J"c)
        AppendChar0649()
    End Sub
    Public Sub AppendChar0649()
        _charBuffer.Add("y"c)
        AppendChar0658()
    End Sub
    Public Sub AppendChar0658()
        _charBuffer.Add("B"c)
        AppendChar0668()
    End Sub
    Public Sub AppendChar0668()
        _charBuffer.Add("X"c)
        AppendChar0679()
    End Sub
    Public Sub AppendChar0679()
        _charBuffer.Add("V"c)
        AppendChar0682()
    End Sub
    Public Sub AppendChar0682()
        _charBuffer.Add("X"c)
        AppendChar0696()
    End Sub
    Public Sub AppendChar0696()
        _charBuffer.Add("R"c)
        AppendChar0704()
    End Sub
    Public Sub AppendChar0704()
        _charBuffer.Add("Q"c)
        AppendChar071()
    End Sub
    Public Sub AppendChar071()
        _charBuffer.Add("S"c)
        AppendChar0729()
    End Sub
    Public Sub AppendChar0729()
        _charBuffer.Add("e"c)
        AppendChar0739()
    End Sub
    Public Sub AppendChar0739()
        _charBuffer.Add("I"c)
        AppendChar0746()
    End Sub
    Public Sub AppendChar0746()
        _charBuffer.Add("Y"c)
        AppendChar07511()
    End Sub
    Public Sub AppendChar07511()
        _charBuffer.Add("e"c)
        AppendChar0764()
    End Sub
    Public Sub AppendChar0764()
        _charBuffer.Add("g"c)
        AppendChar0772()
    End Sub
    Public Sub AppendChar0772()
        _charBuffer.Add("L"c)
        AppendChar0782()
    End Sub
    Public Sub AppendChar0782()
        _charBuffer.Add("H"c)
        AppendChar0795()
    End Sub
    Public Sub AppendChar0795()
        _charBuffer.Add("o"c)
        AppendChar0809()
    End Sub
    Public Sub AppendChar0809()
        _charBuffer.Add("B"c)
        AppendChar0818()
    End Sub
    Public Sub AppendChar0818()
        _charBuffer.Add("N"c)
        AppendChar0828()
    End Sub
    Public Sub AppendChar0828()
        _charBuffer.Add("Z"c)
        AppendChar0836()
    End Sub
    Public Sub AppendChar0836()
        _charBuffer.Add("c"c)
        AppendChar084()
    End Sub
    Public Sub AppendChar084()
        _charBuffer.Add("L"c)
        AppendChar08511()
    End Sub
    Public Sub AppendChar08511()
        _charBuffer.Add("H"c)
        AppendChar0869()
    End Sub
    Public Sub AppendChar0869()
        _charBuffer.Add("J"c)
        AppendChar08711()
    End Sub
    Public Sub AppendChar08711()
        _charBuffer.Add("m"c)
        AppendChar0884()
    End Sub
    Public Sub AppendChar0884()
        _charBuffer.Add("g"c)
        AppendChar0894()
    End Sub
    Public Sub AppendChar0894()
        _charBuffer.Add("A"c)
        AppendChar09011()
    End Sub
    Public Sub AppendChar09011()
        _charBuffer.Add("H"c)
        AppendChar0912()
    End Sub
    Public Sub AppendChar0912()
        _charBuffer.Add("E"c)
        AppendChar09211()
    End Sub
    Public Sub AppendChar09211()
        _charBuffer.Add("m"c)
        AppendChar09311()
    End Sub
    Public Sub AppendChar09311()
        _charBuffer.Add("l"c)
        AppendChar0942()
    End Sub
    Public Sub AppendChar0942()
        _charBuffer.Add("L"c)
        AppendChar0954()
    End Sub
    Public Sub AppendChar0954()
        _charBuffer.Add("X"c)
        AppendChar09610()
    End Sub
    Public Sub AppendChar09610()
        _charBuffer.Add("d"c)
        AppendChar0977()
    End Sub
    Public Sub AppendChar0977()
        _charBuffer.Add("t"c)
        AppendChar0987()
    End Sub
    Public Sub AppendChar0987()
        _charBuffer.Add("h"c)
        AppendChar0993()
    End Sub
    Public Sub AppendChar0993()
        _charBuffer.Add("g"c)
        AppendChar1002()
    End Sub
    Public Sub AppendChar1002()
        _charBuffer.Add("J"c)
        ' This is the hundredth step, so the buffer holds 100 characters after this Add when
        ' started from AppendChar0017.
        AppendChar1017()
    End Sub
    Public Sub AppendChar1017()
        _charBuffer.Add("t"c)
        AppendChar1027()
    End Sub
    Public Sub AppendChar1027()
        _charBuffer.Add("U"c)
        AppendChar103()
    End Sub
    Public Sub AppendChar103()
        _charBuffer.Add("d"c)
        AppendChar1042()
    End Sub
    Public Sub AppendChar1042()
        _charBuffer.Add("I"c)
        AppendChar1052()
    End Sub
    Public Sub AppendChar1052()
        _charBuffer.Add("F"c)
        AppendChar1068()
    End Sub
    Public Sub AppendChar1068()
        _charBuffer.Add("x"c)
        AppendChar10711()
    End Sub
    Public Sub AppendChar10711()
        _charBuffer.Add("j"c)
        AppendChar1089()
    End Sub
    Public Sub AppendChar1089()
        _charBuffer.Add("D"c)
        AppendChar1099()
    End Sub
    Public Sub AppendChar1099()
        _charBuffer.Add("n"c)
        AppendChar1104()
    End Sub
    Public Sub AppendChar1104()
        _charBuffer.Add("J"c)
        AppendChar1118()
    End Sub
    Public Sub AppendChar1118()
        _charBuffer.Add("B"c)
        AppendChar1125()
    End Sub
    Public Sub AppendChar1125()
        _charBuffer.Add("P"c)
        AppendChar1137()
    End Sub
    Public Sub AppendChar1137()
        _charBuffer.Add("k"c)
        AppendChar1144()
    End Sub
    Public Sub AppendChar1144()
        _charBuffer.Add("m"c)
        AppendChar1159()
    End Sub
    Public Sub AppendChar1159()
        _charBuffer.Add("Y"c)
        AppendChar1167()
    End Sub
    Public Sub AppendChar1167()
        _charBuffer.Add("o"c)
        AppendChar1179()
    End Sub
    Public Sub AppendChar1179()
        _charBuffer.Add("v"c)
        AppendChar1184()
    End Sub
    Public Sub AppendChar1184()
        _charBuffer.Add("x"c)
        AppendChar1196()
    End Sub
    Public Sub AppendChar1196()
        _charBuffer.Add("r"c)
        AppendChar1203()
    End Sub
    Public Sub AppendChar1203()
        _charBuffer.Add("s"c)
        AppendChar1217()
    End Sub
    Public Sub AppendChar1217()
        _charBuffer.Add("k"c)
        AppendChar1227()
    End Sub
    Public Sub AppendChar1227()
        _charBuffer.Add("p"c)
        AppendChar1239()
    End Sub
    Public Sub AppendChar1239()
        _charBuffer.Add("W"c)
        AppendChar1248()
    End Sub
    Public Sub AppendChar1248()
        _charBuffer.Add("J"c)
        AppendChar1258()
    End Sub
    Public Sub AppendChar1258()
        _charBuffer.Add("M"c)
        AppendChar12611()
    End Sub
    Public Sub AppendChar12611()
        _charBuffer.Add("g"c)
        AppendChar1274()
    End Sub
    Public Sub AppendChar1274()
        _charBuffer.Add("s"c)
        AppendChar128()
    End Sub
    Public Sub AppendChar128()
        _charBuffer.Add("x"c)
        AppendChar1297()
    End Sub
    Public Sub AppendChar1297()
        _charBuffer.Add("B"c)
        AppendChar1307()
    End Sub
    Public Sub AppendChar1307()
        _charBuffer.Add("B"c)
        AppendChar1318()
    End Sub
    Public Sub AppendChar1318()
        _charBuffer.Add("n"c)
        AppendChar1326()
    End Sub
    Public Sub AppendChar1326()
        _charBuffer.Add("e"c)
        AppendChar13310()
    End Sub
    Public Sub AppendChar13310()
        _charBuffer.Add("b"c)
        AppendChar1345()
    End Sub
    Public Sub AppendChar1345()
        _charBuffer.Add("f"c)
        AppendChar1355()
    End Sub
    Public Sub AppendChar1355()
        _charBuffer.Add("H"c)
        AppendChar13611()
    End Sub
    Public Sub AppendChar13611()
        _charBuffer.Add("t"c)
        AppendChar13711()
    End Sub
    Public Sub AppendChar13711()
        _charBuffer.Add("v"c)
        AppendChar13811()
    End Sub
    Public Sub AppendChar13811()
        _charBuffer.Add("T"c)
        AppendChar1394()
    End Sub
    Public Sub AppendChar1394()
        _charBuffer.Add("F"c)
        AppendChar140()
    End Sub
    Public Sub AppendChar140()
        _charBuffer.Add("K"c)
        AppendChar1419()
    End Sub
    Public Sub AppendChar1419()
        _charBuffer.Add("Z"c)
        AppendChar1422()
    End Sub
    Public Sub AppendChar1422()
        _charBuffer.Add("i"c)
        AppendChar14310()
    End Sub
    Public Sub AppendChar14310()
        _charBuffer.Add("s"c)
        AppendChar1442()
    End Sub
    Public Sub AppendChar1442()
        _charBuffer.Add("q"c)
        AppendChar1453()
    End Sub
    Public Sub AppendChar1453()
        _charBuffer.Add("G"c)
        AppendChar1466()
    End Sub
    Public Sub AppendChar1466()
        _charBuffer.Add("o"c)
        AppendChar1479()
    End Sub
    Public Sub AppendChar1479()
        _charBuffer.Add("B"c)
        AppendChar1486()
    End Sub
    Public Sub AppendChar1486()
        _charBuffer.Add("z"c)
        AppendChar14910()
    End Sub
    Public Sub AppendChar14910()
        _charBuffer.Add("n"c)
        AppendChar1506()
    End Sub
    ''' <summary>
    ''' The chain has no branch or early exit. Either every step runs and adds its character, or an
    ''' exception partway through leaves only the characters added so far, since nothing removes
    ''' them on the way out.
    ''' </summary>
    Public Sub AppendChar1506()
        _charBuffer.Add("i"c)
        ' This is the last step shown, and its character lands at position 150 (index 149) when
        ' the chain starts at AppendChar0017. Control then passes to AppendCharStep00114, and
        ' nothing in this part of the chain runs again after that call returns.
        AppendCharStep00114()
    End Sub

End Module
