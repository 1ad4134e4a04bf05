Partial Module Module1
    ''' <summary>
    ''' Entry point of the chain. Starting on an empty list, a full run adds 150 characters at
    ''' indexes 0 through 149, and this method writes index 0. Running it again without clearing
    ''' adds another 150, making 300. Each method adds exactly one character and then calls the next
    ''' one. A character's position depends only on where its method sits in this chain, not on the
    ''' digits in the method name.
    ''' </summary>
    Public Sub AppendKeyChar1()
        ' The "c suffix makes this a Char literal, so the list gets one Char, not a one-character
        ' String.
        _charBuffer.Add("L"c)
        ' This call comes after the Add, so this method's character always lands before every
        ' character added further down the chain. Swapping the two lines in any method would
        ' reverse the order from that point on.
        AppendKeyChar210()
    End Sub
    ''' <summary>
    ''' Every method is Public, so a caller can start partway along. Starting here on an empty list
    ''' adds only the last 149 characters, and the first ends up at index 0 instead of index 1.
    ''' </summary>
    Public Sub AppendKeyChar210()
        _charBuffer.Add("Q"c)
        ' The calls nest instead of returning in turn. About 150 frames are live at the deepest
        ' point, and each one returns only after every later step has finished. An exception in
        ' any later step therefore passes back through all of these methods, and the characters
        ' added so far stay in the list.
        AppendKeyChar3()
    End Sub
    Public Sub AppendKeyChar3()
        _charBuffer.Add("a"c)
        AppendKeyChar411()
    End Sub
    Public Sub AppendKeyChar411()
        _charBuffer.Add("N"c)
        AppendKeyChar5()
    End Sub
    Public Sub AppendKeyChar5()
        _charBuffer.Add("Z"c)
        AppendKeyChar64()
    End Sub
    Public Sub AppendKeyChar64()
        _charBuffer.Add("m"c)
        AppendKeyChar711()
    End Sub
    Public Sub AppendKeyChar711()
        _charBuffer.Add("D"c)
        AppendKeyChar811()
    End Sub
    Public Sub AppendKeyChar811()
        _charBuffer.Add("W"c)
        AppendKeyChar911()
    End Sub
    Public Sub AppendKeyChar911()
        _charBuffer.Add("P"c)
        AppendKeyChar1010()
    End Sub
    ''' <summary>
    ''' Adding, removing or moving one step here shifts the index of every later character by one.
    ''' With 150 steps, inserting one here would move the character now at index 149 to index 150.
    ''' </summary>
    Public Sub AppendKeyChar1010()
        _charBuffer.Add("e"c)
        AppendKeyChar11()
    End Sub
    Public Sub AppendKeyChar11()
        _charBuffer.Add("E"c)
        AppendKeyChar1211()
    End Sub
    Public Sub AppendKeyChar1211()
        _charBuffer.Add("r"c)
        AppendKeyChar1310()
    End Sub
    Public Sub AppendKeyChar1310()
        _charBuffer.Add("b"c)
        AppendKeyChar1410()
    End Sub
    Public Sub AppendKeyChar1410()
        _charBuffer.Add("C"c)
        AppendKeyChar153()
    End Sub
    Public Sub AppendKeyChar153()
        ' Characters repeat at different positions, such as "v" here and later in the chain. The
        ' list keeps every one of them in order, with no removal of duplicates.
        _charBuffer.Add("v"c)
        AppendKeyChar162()
    End Sub
    Public Sub AppendKeyChar162()
        _charBuffer.Add("A"c)
        AppendKeyChar173()
    End Sub
    Public Sub AppendKeyChar173()
        _charBuffer.Add("L"c)
        AppendKeyChar183()
    End Sub
    Public Sub AppendKeyChar183()
        _charBuffer.Add("D"c)
        AppendKeyChar193()
    End Sub
    Public Sub AppendKeyChar193()
        _charBuffer.Add("h"c)
        AppendKeyChar204()
    End Sub
    Public Sub AppendKeyChar204()
        _charBuffer.Add("e"c)
        AppendKeyChar21()
    End Sub
    Public Sub AppendKeyChar21()
        _charBuffer.Add("H"c)
        AppendKeyChar222()
    End Sub
    Public Sub AppendKeyChar222()
        _charBuffer.Add("l"c)
        AppendKeyChar232()
    End Sub
    Public Sub AppendKeyChar232()
        _charBuffer.Add("D"c)
        AppendKeyChar242()
    End Sub
    Public Sub AppendKeyChar242()
        _charBuffer.Add("W"c)
        AppendKeyChar252()
    End Sub
    Public Sub AppendKeyChar252()
        _charBuffer.Add("Q"c)
        AppendKeyChar262()
    End Sub
    Public Sub AppendKeyChar262()
        _charBuffer.Add("G"c)
        AppendKeyChar272()
    End Sub
    Public Sub AppendKeyChar272()
        _charBuffer.Add("Z"c)
        AppendKeyChar283()
    End Sub
    Public Sub AppendKeyChar283()
        _charBuffer.Add("n"c)
        AppendKeyChar29()
    End Sub
    Public Sub AppendKeyChar29()
        _charBuffer.Add("K"c)
        AppendKeyChar304()
    End Sub
    Public Sub AppendKeyChar304()
        _charBuffer.Add("v"c)
        AppendKeyChar31()
    End Sub
    Public Sub AppendKeyChar31()
        _charBuffer.Add("h"c)
        AppendKeyChar324()
    End Sub
    Public Sub AppendKeyChar324()
        _charBuffer.Add("M"c)
        AppendKeyChar334()
    End Sub
    Public Sub AppendKeyChar334()
        _charBuffer.Add("m"c)
        AppendKeyChar34()
    End Sub
    Public Sub AppendKeyChar34()
        _charBuffer.Add("s"c)
        AppendKeyChar353()
    End Sub
    Public Sub AppendKeyChar353()
        _charBuffer.Add("E"c)
        AppendKeyChar362()
    End Sub
    Public Sub AppendKeyChar362()
        _charBuffer.Add("D"c)
        AppendKeyChar374()
    End Sub
    Public Sub AppendKeyChar374()
        _charBuffer.Add("W"c)
        AppendKeyChar382()
    End Sub
    Public Sub AppendKeyChar382()
        _charBuffer.Add("Z"c)
        AppendKeyChar39()
    End Sub
    Public Sub AppendKeyChar39()
        _charBuffer.Add("A"c)
        AppendKeyChar403()
    End Sub
    Public Sub AppendKeyChar403()
        _charBuffer.Add("p"c)
        AppendKeyChar41()
    End Sub
    Public Sub AppendKeyChar41()
        _charBuffer.Add("k"c)
        AppendKeyChar424()
    End Sub
    Public Sub AppendKeyChar424()
        _charBuffer.Add("S"c)
        AppendKeyChar433()
    End Sub
    Public Sub AppendKeyChar433()
        _charBuffer.Add("U"c)
        AppendKeyChar443()
    End Sub
    Public Sub AppendKeyChar443()
        _charBuffer.Add("K"c)
        AppendKeyChar454()
    End Sub
    Public Sub AppendKeyChar454()
        _charBuffer.Add("C"c)
        AppendKeyChar462()
    End Sub
    Public Sub AppendKeyChar462()
        _charBuffer.Add("E"c)
        AppendKeyChar472()
    End Sub
    Public Sub AppendKeyChar472()
        _charBuffer.Add("H"c)
        AppendKeyChar483()
    End Sub
    Public Sub AppendKeyChar483()
        _charBuffer.Add("U"c)
        AppendKeyChar492()
    End Sub
    Public Sub AppendKeyChar492()
        _charBuffer.Add("i"c)
        AppendKeyChar50()
    End Sub
    Public Sub AppendKeyChar50()
        _charBuffer.Add("w"c)
        AppendKeyChar513()
    End Sub
    Public Sub AppendKeyChar513()
        _charBuffer.Add("u"c)
        AppendKeyChar52()
    End Sub
    Public Sub AppendKeyChar52()
        _charBuffer.Add("T"c)
        AppendKeyChar534()
    End Sub
    Public Sub AppendKeyChar534()
        _charBuffer.Add("s"c)
        AppendKeyChar54()
    End Sub
    Public Sub AppendKeyChar54()
        _charBuffer.Add("g"c)
        AppendKeyChar553()
    End Sub
    Public Sub AppendKeyChar553()
        _charBuffer.Add("v"c)
        AppendKeyChar562()
    End Sub
    Public Sub AppendKeyChar562()
        _charBuffer.Add("Z"c)
        AppendKeyChar574()
    End Sub
    Public Sub AppendKeyChar574()
        _charBuffer.Add("N"c)
        AppendKeyChar582()
    End Sub
    Public Sub AppendKeyChar582()
        _charBuffer.Add("D"c)
        AppendKeyChar59()
    End Sub
    Public Sub AppendKeyChar59()
        _charBuffer.Add("x"c)
        AppendKeyChar602()
    End Sub
    Public Sub AppendKeyChar602()
        _charBuffer.Add("T"c)
        AppendKeyChar612()
    End Sub
    Public Sub AppendKeyChar612()
        _charBuffer.Add("N"c)
        AppendKeyChar62()
    End Sub
    Public Sub AppendKeyChar62()
        _charBuffer.Add("P"c)
        AppendKeyChar63()
    End Sub
    Public Sub AppendKeyChar63()
        _charBuffer.Add("M"c)
        AppendKeyChar645()
    End Sub
    Public Sub AppendKeyChar645()
        _charBuffer.Add("T"c)
        AppendKeyChar654()
    End Sub
    Public Sub AppendKeyChar654()
        _charBuffer.Add("x"c)
        AppendKeyChar66()
    End Sub
    Public Sub AppendKeyChar66()
        _charBuffer.Add("r"c)
        AppendKeyChar67()
    End Sub
    Public Sub AppendKeyChar67()
        _charBuffer.Add("E"c)
        AppendKeyChar68()
    End Sub
    Public Sub AppendKeyChar68()
        _charBuffer.Add("i"c)
        AppendKeyChar692()
    End Sub
    Public Sub AppendKeyChar692()
        _charBuffer.Add("y"c)
        AppendKeyChar70()
    End Sub
    Public Sub AppendKeyChar70()
        _charBuffer.Add("s"c)
        AppendKeyChar71()
    End Sub
    Public Sub AppendKeyChar71()
        _charBuffer.Add("d"c)
        AppendKeyChar722()
    End Sub
    Public Sub AppendKeyChar722()
        _charBuffer.Add("l"c)
        AppendKeyChar734()
    End Sub
    Public Sub AppendKeyChar734()
        _charBuffer.Add("C"c)
        AppendKeyChar744()
    End Sub
    Public Sub AppendKeyChar744()
        _charBuffer.Add("r"c)
        AppendKeyChar753()
    End Sub
    Public Sub AppendKeyChar753()
        _charBuffer.Add("u"c)
        AppendKeyChar763()
    End Sub
    Public Sub AppendKeyChar763()
        _charBuffer.Add("o"c)
        AppendKeyChar772()
    End Sub
    Public Sub AppendKeyChar772()
        _charBuffer.Add("R"c)
        AppendKeyChar783()
    End Sub
    Public Sub AppendKeyChar783()
        _charBuffer.Add("s"c)
        AppendKeyChar792()
    End Sub
    Public Sub AppendKeyChar792()
        _charBuffer.Add("U"c)
        AppendKeyChar80()
    End Sub
    Public Sub AppendKeyChar80()
        _charBuffer.Add("L"c)
        AppendKeyChar813()
    End Sub
    Public Sub AppendKeyChar813()
        _charBuffer.Add("z"c)
        AppendKeyChar823()
    End Sub
    Public Sub AppendKeyChar823()
        _charBuffer.Add("F"c)
        AppendKeyChar833()
    End Sub
    Public Sub AppendKeyChar833()
        _charBuffer.Add("F"c)
        AppendKeyChar844()
    End Sub
    Public Sub AppendKeyChar844()
        _charBuffer.Add("O"c)
        AppendKeyChar854()
    End Sub
    Public Sub AppendKeyChar854()
        _charBuffer.Add("B"c)
        AppendKeyChar862()
    End Sub
    Public Sub AppendKeyChar862()
        _charBuffer.Add("O"c)
        AppendKeyChar874()
    End Sub
    Public Sub AppendKeyChar874()
        _charBuffer.Add("U"c)
        AppendKeyChar883()
    End Sub
    Public Sub AppendKeyChar883()
        _charBuffer.Add("F"c)
        AppendKeyChar894()
    End Sub
    Public Sub AppendKeyChar894()
        _charBuffer.Add("w"c)
        AppendKeyChar902()
    End Sub
    Public Sub AppendKeyChar902()
        _charBuffer.Add("e"c)
        AppendKeyChar914()
    End Sub
    Public Sub AppendKeyChar914()
        _charBuffer.Add("q"c)
        AppendKeyChar923()
    End Sub
    Public Sub AppendKeyChar923()
        _charBuffer.Add("T"c)
        AppendKeyChar93()
    End Sub
    Public Sub AppendKeyChar93()
        _charBuffer.Add("b"c)
        AppendKeyChar94()
    End Sub
    Public Sub AppendKeyChar94()
        _charBuffer.Add("h"c)
        AppendKeyChar95()
    End Sub
    Public Sub AppendKeyChar95()
        _charBuffer.Add("c"c)
        AppendKeyChar964()
    End Sub
    Public Sub AppendKeyChar964()
        _charBuffer.Add("U"c)
        AppendKeyChar974()
    End Sub
    Public Sub AppendKeyChar974()
        _charBuffer.Add("F"c)
        AppendKeyChar982()
    End Sub
    Public Sub AppendKeyChar982()
        _charBuffer.Add("A"c)
        AppendKeyChar993()
    End Sub
    Public Sub AppendKeyChar993()
        _charBuffer.Add("N"c)
        AppendKeyChar1005()
    End Sub
    Public Sub AppendKeyChar1005()
        _charBuffer.Add("K"c)
        AppendKeyChar1014()
    End Sub
    Public Sub AppendKeyChar1014()
        _charBuffer.Add("z"c)
        AppendKeyChar1029()
    End Sub
    Public Sub AppendKeyChar1029()
        _charBuffer.Add("Y"c)
        AppendKeyChar1037()
    End Sub
    Public Sub AppendKeyChar1037()
        _charBuffer.Add("V"c)
        AppendKeyChar1042()
    End Sub
    Public Sub AppendKeyChar1042()
        _charBuffer.Add("q"c)
        AppendKeyChar10510()
    End Sub
    Public Sub AppendKeyChar10510()
        _charBuffer.Add("S"c)
        AppendKeyChar1062()
    End Sub
    Public Sub AppendKeyChar1062()
        _charBuffer.Add("I"c)
        AppendKeyChar1073()
    End Sub
    Public Sub AppendKeyChar1073()
        _charBuffer.Add("Q"c)
        AppendKeyChar1082()
    End Sub
    Public Sub AppendKeyChar1082()
        _charBuffer.Add("A"c)
        AppendKeyChar10911()
    End Sub
    Public Sub AppendKeyChar10911()
        _charBuffer.Add("m"c)
        AppendKeyChar11011()
    End Sub
    Public Sub AppendKeyChar11011()
        _charBuffer.Add("H"c)
        AppendKeyChar111()
    End Sub
    Public Sub AppendKeyChar111()
        _charBuffer.Add("I"c)
        AppendKeyChar1128()
    End Sub
    Public Sub AppendKeyChar1128()
        _charBuffer.Add("U"c)
        AppendKeyChar1137()
    End Sub
    Public Sub AppendKeyChar1137()
        _charBuffer.Add("i"c)
        AppendKeyChar11411()
    End Sub
    Public Sub AppendKeyChar11411()
        _charBuffer.Add("m"c)
        AppendKeyChar1157()
    End Sub
    Public Sub AppendKeyChar1157()
        _charBuffer.Add("T"c)
        AppendKeyChar1164()
    End Sub
    Public Sub AppendKeyChar1164()
        _charBuffer.Add("H"c)
        AppendKeyChar11712()
    End Sub
    Public Sub AppendKeyChar11712()
        _charBuffer.Add("K"c)
        AppendKeyChar1187()
    End Sub
    Public Sub AppendKeyChar1187()
        _charBuffer.Add("y"c)
        AppendKeyChar11911()
    End Sub
    Public Sub AppendKeyChar11911()
        _charBuffer.Add("S"c)
        AppendKeyChar1205()
    End Sub
    Public Sub AppendKeyChar1205()
        _charBuffer.Add("i"c)
        AppendKeyChar1215()
    End Sub
    Public Sub AppendKeyChar1215()
        _charBuffer.Add("X"c)
        AppendKeyChar12211()
    End Sub
    Public Sub AppendKeyChar12211()
        _charBuffer.Add("z"c)
        AppendKeyChar1234()
    End Sub
    Public Sub AppendKeyChar1234()
        _charBuffer.Add("m"c)
        AppendKeyChar12412()
    End Sub
    Public Sub AppendKeyChar12412()
        _charBuffer.Add("T"c)
        AppendKeyChar12511()
    End Sub
    Public Sub AppendKeyChar12511()
        _charBuffer.Add("C"c)
        AppendKeyChar1269()
    End Sub
    Public Sub AppendKeyChar1269()
        _charBuffer.Add("K"c)
        AppendKeyChar12711()
    End Sub
    Public Sub AppendKeyChar12711()
        _charBuffer.Add("K"c)
        AppendKeyChar128()
    End Sub
    Public Sub AppendKeyChar128()
        _charBuffer.Add("V"c)
        AppendKeyChar1296()
    End Sub
    Public Sub AppendKeyChar1296()
        _charBuffer.Add("O"c)
        AppendKeyChar1303()
    End Sub
    Public Sub AppendKeyChar1303()
        _charBuffer.Add("a"c)
        AppendKeyChar1314()
    End Sub
    Public Sub AppendKeyChar1314()
        _charBuffer.Add("j"c)
        AppendKeyChar13210()
    End Sub
    Public Sub AppendKeyChar13210()
        _charBuffer.Add("Q"c)
        AppendKeyChar1335()
    End Sub
    Public Sub AppendKeyChar1335()
        _charBuffer.Add("f"c)
        AppendKeyChar1342()
    End Sub
    Public Sub AppendKeyChar1342()
        _charBuffer.Add("K"c)
        AppendKeyChar1357()
    End Sub
    Public Sub AppendKeyChar1357()
        _charBuffer.Add("L"c)
        AppendKeyChar1366()
    End Sub
    Public Sub AppendKeyChar1366()
        _charBuffer.Add("a"c)
        AppendKeyChar1377()
    End Sub
    Public Sub AppendKeyChar1377()
        _charBuffer.Add("j"c)
        AppendKeyChar1387()
    End Sub
    Public Sub AppendKeyChar1387()
        _charBuffer.Add("O"c)
        AppendKeyChar139()
    End Sub
    Public Sub AppendKeyChar139()
        _charBuffer.Add("v"c)
        AppendKeyChar1405()
    End Sub
    Public Sub AppendKeyChar1405()
        _charBuffer.Add("s"c)
        AppendKeyChar14111()
    End Sub
    Public Sub AppendKeyChar14111()
        _charBuffer.Add("x"c)
        AppendKeyChar14211()
    End Sub
    Public Sub AppendKeyChar14211()
        _charBuffer.Add("T"c)
        AppendKeyChar1436()
    End Sub
    Public Sub AppendKeyChar1436()
        _charBuffer.Add("T"c)
        AppendKeyChar1448()
    End Sub
    Public Sub AppendKeyChar1448()
        _charBuffer.Add("p"c)
        AppendKeyChar1457()
    End Sub
    Public Sub AppendKeyChar1457()
        _charBuffer.Add("V"c)
        AppendKeyChar14610()
    End Sub
    Public Sub AppendKeyChar14610()
        _charBuffer.Add("V"c)
        AppendKeyChar1477()
    End Sub
    Public Sub AppendKeyChar1477()
        _charBuffer.Add("k"c)
        AppendKeyChar14811()
    End Sub
    Public Sub AppendKeyChar14811()
        _charBuffer.Add("p"c)
        AppendKeyChar1493()
    End Sub
    Public Sub AppendKeyChar1493()
        _charBuffer.Add("N"c)
        AppendKeyChar1503()
    End Sub
    ''' <summary>
    ''' This is the last step that adds to _charBuffer. When it runs on a list that started empty,
    ''' the list already holds 149 characters, and this Add brings it to the full 150.
    ''' </summary>
    Public Sub AppendKeyChar1503()
        _charBuffer.Add("V"c)
        ' AppendStep001 runs only after all 150 characters are in place, and it runs while every
        ' earlier method in the chain is still on the call stack. This makes it the first point
        ' where the complete sequence can be read.
        AppendStep001()
    End Sub
End Module
