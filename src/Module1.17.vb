Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each link adds exactly one character and then calls the next link,
    ''' so one call here appends 150 characters before control returns. The order comes only from
    ''' which procedure each link calls, not from the numbers in the names.
    ''' </summary>
    Public Sub AppendCharacter001()
        ' Add runs before the call in every link. If every link called first and added afterwards,
        ' the same characters would land in reverse order.
        _charBuffer.Add("e"c) : AppendCharacter0022()
    End Sub
    ''' <summary>
    ''' Every link is Public, so calling one from the middle appends only the tail that starts with
    ''' its own character. Calling this one appends 149 characters and skips the first.
    ''' </summary>
    Public Sub AppendCharacter0022()
        _charBuffer.Add("N"c) : AppendCharacter0032()
    End Sub
    Public Sub AppendCharacter0032()
        _charBuffer.Add("V"c) : AppendCharacter0042()
    End Sub
    Public Sub AppendCharacter0042()
        _charBuffer.Add("h"c) : AppendCharacter0053()
    End Sub
    Public Sub AppendCharacter0053()
        _charBuffer.Add("h"c) : AppendCharacter0063()
    End Sub
    Public Sub AppendCharacter0063()
        _charBuffer.Add("Q"c) : AppendCharacter0073()
    End Sub
    Public Sub AppendCharacter0073()
        _charBuffer.Add("C"c) : AppendCharacter008()
    End Sub
    Public Sub AppendCharacter008()
        ' The same character can appear in several links, as "R" does here and in
        ' AppendCharacter012. Position is what matters, so links that add equal characters cannot
        ' be merged or reordered.
        _charBuffer.Add("R"c) : AppendCharacter0093()
    End Sub
    Public Sub AppendCharacter0093()
        _charBuffer.Add("A"c) : AppendCharacter0102()
    End Sub
    Public Sub AppendCharacter0102()
        _charBuffer.Add("S"c) : AppendCharacter0113()
    End Sub
    Public Sub AppendCharacter0113()
        _charBuffer.Add("b"c) : AppendCharacter012()
    End Sub
    Public Sub AppendCharacter012()
        _charBuffer.Add("R"c) : AppendCharacter0132()
    End Sub
    Public Sub AppendCharacter0132()
        _charBuffer.Add("G"c) : AppendCharacter0142()
    End Sub

    ''' <summary>
    ''' To insert or drop a character, change the call at the end of the link before it. Every
    ''' character after that point then moves one place in the buffer.
    ''' </summary>
    Public Sub AppendCharacter0142()
        _charBuffer.Add("w"c) : AppendCharacter0153()
    End Sub
    Public Sub AppendCharacter0153()
        _charBuffer.Add("f"c) : AppendCharacter0163()
    End Sub
    Public Sub AppendCharacter0163()
        _charBuffer.Add("e"c) : AppendCharacter017()
    End Sub
    Public Sub AppendCharacter017()
        _charBuffer.Add("H"c) : AppendCharacter018()
    End Sub
    Public Sub AppendCharacter018()
        _charBuffer.Add("U"c) : AppendCharacter0193()
    End Sub
    Public Sub AppendCharacter0193()
        _charBuffer.Add("i"c) : AppendCharacter0203()
    End Sub
    Public Sub AppendCharacter0203()
        _charBuffer.Add("u"c) : AppendCharacter021()
    End Sub
    Public Sub AppendCharacter021()
        _charBuffer.Add("z"c) : AppendCharacter0222()
    End Sub
    Public Sub AppendCharacter0222()
        _charBuffer.Add("l"c) : AppendCharacter023()
    End Sub
    Public Sub AppendCharacter023()
        _charBuffer.Add("q"c) : AppendCharacter0243()
    End Sub
    Public Sub AppendCharacter0243()
        _charBuffer.Add("f"c) : AppendCharacter0252()
    End Sub
    Public Sub AppendCharacter0252()
        _charBuffer.Add("s"c) : AppendCharacter026()
    End Sub
    Public Sub AppendCharacter026()
        _charBuffer.Add("x"c) : AppendCharacter0272()
    End Sub
    Public Sub AppendCharacter0272()
        _charBuffer.Add("M"c) : AppendCharacter0283()
    End Sub
    Public Sub AppendCharacter0283()
        _charBuffer.Add("v"c) : AppendCharacter029()
    End Sub
    Public Sub AppendCharacter029()
        _charBuffer.Add("e"c) : AppendCharacter0303()
    End Sub
    Public Sub AppendCharacter0303()
        _charBuffer.Add("a"c) : AppendCharacter031()
    End Sub
    Public Sub AppendCharacter031()
        _charBuffer.Add("t"c) : AppendCharacter0323()
    End Sub
    Public Sub AppendCharacter0323()
        _charBuffer.Add("W"c) : AppendCharacter0332()
    End Sub
    Public Sub AppendCharacter0332()
        _charBuffer.Add("s"c) : AppendCharacter034()
    End Sub
    Public Sub AppendCharacter034()
        _charBuffer.Add("p"c) : AppendCharacter0353()
    End Sub
    Public Sub AppendCharacter0353()
        _charBuffer.Add("m"c) : AppendCharacter0362()
    End Sub
    Public Sub AppendCharacter0362()
        _charBuffer.Add("w"c) : AppendCharacter0373()
    End Sub
    Public Sub AppendCharacter0373()
        _charBuffer.Add("n"c) : AppendCharacter038()
    End Sub
    Public Sub AppendCharacter038()
        _charBuffer.Add("E"c) : AppendCharacter039()
    End Sub

    ''' <summary>
    ''' The calls nest rather than return one by one, so the last link runs with all 150 procedures
    ''' still on the call stack. Each added link makes that depth one frame deeper.
    ''' </summary>
    Public Sub AppendCharacter039()
        _charBuffer.Add("G"c) : AppendCharacter0403()
    End Sub
    Public Sub AppendCharacter0403()
        _charBuffer.Add("d"c) : AppendCharacter0413()
    End Sub
    Public Sub AppendCharacter0413()
        _charBuffer.Add("D"c) : AppendCharacter0422()
    End Sub
    Public Sub AppendCharacter0422()
        _charBuffer.Add("g"c) : AppendCharacter0433()
    End Sub
    Public Sub AppendCharacter0433()
        _charBuffer.Add("Z"c) : AppendCharacter0442()
    End Sub
    Public Sub AppendCharacter0442()
        _charBuffer.Add("A"c) : AppendCharacter045()
    End Sub
    Public Sub AppendCharacter045()
        _charBuffer.Add("h"c) : AppendCharacter046()
    End Sub
    Public Sub AppendCharacter046()
        _charBuffer.Add("I"c) : AppendCharacter0473()
    End Sub
    Public Sub AppendCharacter0473()
        _charBuffer.Add("t"c) : AppendCharacter0482()
    End Sub
    Public Sub AppendCharacter0482()
        _charBuffer.Add("j"c) : AppendCharacter0492()
    End Sub
    Public Sub AppendCharacter0492()
        _charBuffer.Add("V"c) : AppendCharacter0503()
    End Sub
    Public Sub AppendCharacter0503()
        _charBuffer.Add("w"c) : AppendCharacter0512()
    End Sub
    Public Sub AppendCharacter0512()
        _charBuffer.Add("n"c) : AppendCharacter0522()
    End Sub
    Public Sub AppendCharacter0522()
        _charBuffer.Add("J"c) : AppendCharacter0533()
    End Sub
    Public Sub AppendCharacter0533()
        _charBuffer.Add("v"c) : AppendCharacter054()
    End Sub
    Public Sub AppendCharacter054()
        _charBuffer.Add("L"c) : AppendCharacter0552()
    End Sub
    Public Sub AppendCharacter0552()
        _charBuffer.Add("N"c) : AppendCharacter0562()
    End Sub
    Public Sub AppendCharacter0562()
        _charBuffer.Add("t"c) : AppendCharacter0573()
    End Sub
    Public Sub AppendCharacter0573()
        _charBuffer.Add("X"c) : AppendCharacter058()
    End Sub
    Public Sub AppendCharacter058()
        _charBuffer.Add("p"c) : AppendCharacter0592()
    End Sub
    Public Sub AppendCharacter0592()
        _charBuffer.Add("o"c) : AppendCharacter0602()
    End Sub
    Public Sub AppendCharacter0602()
        _charBuffer.Add("j"c) : AppendCharacter0613()
    End Sub
    Public Sub AppendCharacter0613()
        _charBuffer.Add("D"c) : AppendCharacter0622()
    End Sub
    Public Sub AppendCharacter0622()
        _charBuffer.Add("G"c) : AppendCharacter063()
    End Sub
    Public Sub AppendCharacter063()
        _charBuffer.Add("n"c) : AppendCharacter064()
    End Sub
    Public Sub AppendCharacter064()
        _charBuffer.Add("a"c) : AppendCharacter0653()
    End Sub
    Public Sub AppendCharacter0653()
        _charBuffer.Add("Y"c) : AppendCharacter0663()
    End Sub
    Public Sub AppendCharacter0663()
        _charBuffer.Add("F"c) : AppendCharacter067()
    End Sub
    Public Sub AppendCharacter067()
        _charBuffer.Add("Z"c) : AppendCharacter0683()
    End Sub
    Public Sub AppendCharacter0683()
        _charBuffer.Add("Q"c) : AppendCharacter069()
    End Sub

    Public Sub AppendCharacter069()
        _charBuffer.Add("J"c) : AppendCharacter0702()
    End Sub
    Public Sub AppendCharacter0702()
        _charBuffer.Add("j"c) : AppendCharacter0713()
    End Sub
    Public Sub AppendCharacter0713()
        _charBuffer.Add("q"c) : AppendCharacter072()
    End Sub
    Public Sub AppendCharacter072()
        _charBuffer.Add("D"c) : AppendCharacter073()
    End Sub
    Public Sub AppendCharacter073()
        _charBuffer.Add("N"c) : AppendCharacter0742()
    End Sub
    Public Sub AppendCharacter0742()
        _charBuffer.Add("F"c) : AppendCharacter075()
    End Sub
    Public Sub AppendCharacter075()
        _charBuffer.Add("r"c) : AppendCharacter076()
    End Sub
    Public Sub AppendCharacter076()
        _charBuffer.Add("T"c) : AppendCharacter0773()
    End Sub
    Public Sub AppendCharacter0773()
        _charBuffer.Add("L"c) : AppendCharacter078()
    End Sub
    Public Sub AppendCharacter078()
        _charBuffer.Add("q"c) : AppendCharacter079()
    End Sub
    Public Sub AppendCharacter079()
        _charBuffer.Add("y"c) : AppendCharacter0802()
    End Sub
    Public Sub AppendCharacter0802()
        _charBuffer.Add("k"c) : AppendCharacter0813()
    End Sub
    Public Sub AppendCharacter0813()
        _charBuffer.Add("E"c) : AppendCharacter0822()
    End Sub
    Public Sub AppendCharacter0822()
        _charBuffer.Add("c"c) : AppendCharacter0833()
    End Sub
    Public Sub AppendCharacter0833()
        _charBuffer.Add("a"c) : AppendCharacter084()
    End Sub
    Public Sub AppendCharacter084()
        _charBuffer.Add("h"c) : AppendCharacter0852()
    End Sub
    Public Sub AppendCharacter0852()
        _charBuffer.Add("m"c) : AppendCharacter0862()
    End Sub
    Public Sub AppendCharacter0862()
        _charBuffer.Add("k"c) : AppendCharacter0872()
    End Sub
    Public Sub AppendCharacter0872()
        _charBuffer.Add("b"c) : AppendCharacter0883()
    End Sub
    Public Sub AppendCharacter0883()
        _charBuffer.Add("g"c) : AppendCharacter089()
    End Sub
    Public Sub AppendCharacter089()
        _charBuffer.Add("c"c) : AppendCharacter0903()
    End Sub
    Public Sub AppendCharacter0903()
        _charBuffer.Add("s"c) : AppendCharacter091()
    End Sub
    Public Sub AppendCharacter091()
        _charBuffer.Add("Y"c) : AppendCharacter092()
    End Sub
    Public Sub AppendCharacter092()
        _charBuffer.Add("y"c) : AppendCharacter0932()
    End Sub
    Public Sub AppendCharacter0932()
        _charBuffer.Add("Q"c) : AppendCharacter0943()
    End Sub
    Public Sub AppendCharacter0943()
        _charBuffer.Add("W"c) : AppendCharacter0953()
    End Sub
    Public Sub AppendCharacter0953()
        _charBuffer.Add("Z"c) : AppendCharacter0963()
    End Sub
    Public Sub AppendCharacter0963()
        _charBuffer.Add("w"c) : AppendCharacter097()
    End Sub

    Public Sub AppendCharacter097()
        _charBuffer.Add("s"c) : AppendCharacter0983()
    End Sub
    Public Sub AppendCharacter0983()
        _charBuffer.Add("z"c) : AppendCharacter0992()
    End Sub
    Public Sub AppendCharacter0992()
        _charBuffer.Add("b"c) : AppendCharacter1004()
    End Sub
    Public Sub AppendCharacter1004()
        _charBuffer.Add("b"c) : AppendCharacter1012()
    End Sub
    Public Sub AppendCharacter1012()
        _charBuffer.Add("i"c) : AppendCharacter1022()
    End Sub
    Public Sub AppendCharacter1022()
        _charBuffer.Add("c"c) : AppendCharacter1035()
    End Sub
    Public Sub AppendCharacter1035()
        _charBuffer.Add("a"c) : AppendCharacter1045()
    End Sub
    Public Sub AppendCharacter1045()
        _charBuffer.Add("l"c) : AppendCharacter1055()
    End Sub
    Public Sub AppendCharacter1055()
        _charBuffer.Add("G"c) : AppendCharacter1062()
    End Sub
    Public Sub AppendCharacter1062()
        _charBuffer.Add("k"c) : AppendCharacter1073()
    End Sub
    Public Sub AppendCharacter1073()
        _charBuffer.Add("v"c) : AppendCharacter1084()
    End Sub
    Public Sub AppendCharacter1084()
        _charBuffer.Add("p"c) : AppendCharacter1095()
    End Sub
    Public Sub AppendCharacter1095()
        _charBuffer.Add("U"c) : AppendCharacter110()
    End Sub
    Public Sub AppendCharacter110()
        _charBuffer.Add("t"c) : AppendCharacter1116()
    End Sub
    Public Sub AppendCharacter1116()
        _charBuffer.Add("i"c) : AppendCharacter112()
    End Sub
    Public Sub AppendCharacter112()
        _charBuffer.Add("h"c) : AppendCharacter1133()
    End Sub
    Public Sub AppendCharacter1133()
        _charBuffer.Add("r"c) : AppendCharacter1143()
    End Sub
    Public Sub AppendCharacter1143()
        _charBuffer.Add("D"c) : AppendCharacter1155()
    End Sub
    Public Sub AppendCharacter1155()
        _charBuffer.Add("f"c) : AppendCharacter1164()
    End Sub
    Public Sub AppendCharacter1164()
        _charBuffer.Add("a"c) : AppendCharacter1172()
    End Sub
    Public Sub AppendCharacter1172()
        _charBuffer.Add("g"c) : AppendCharacter1185()
    End Sub
    Public Sub AppendCharacter1185()
        _charBuffer.Add("G"c) : AppendCharacter1195()
    End Sub
    Public Sub AppendCharacter1195()
        _charBuffer.Add("n"c) : AppendCharacter1205()
    End Sub
    Public Sub AppendCharacter1205()
        _charBuffer.Add("o"c) : AppendCharacter1216()
    End Sub
    Public Sub AppendCharacter1216()
        _charBuffer.Add("e"c) : AppendCharacter122()
    End Sub
    Public Sub AppendCharacter122()
        _charBuffer.Add("t"c) : AppendCharacter1232()
    End Sub
    Public Sub AppendCharacter1232()
        _charBuffer.Add("o"c) : AppendCharacter1246()
    End Sub
    Public Sub AppendCharacter1246()
        _charBuffer.Add("R"c) : AppendCharacter1255()
    End Sub
    Public Sub AppendCharacter1255()
        _charBuffer.Add("K"c) : AppendCharacter1265()
    End Sub
    Public Sub AppendCharacter1265()
        _charBuffer.Add("s"c) : AppendCharacter1272()
    End Sub
    Public Sub AppendCharacter1272()
        _charBuffer.Add("m"c) : AppendCharacter1282()
    End Sub
    Public Sub AppendCharacter1282()
        _charBuffer.Add("q"c) : AppendCharacter129()
    End Sub

    Public Sub AppendCharacter129()
        _charBuffer.Add("f"c) : AppendCharacter130()
    End Sub
    Public Sub AppendCharacter130()
        _charBuffer.Add("u"c) : AppendCharacter1316()
    End Sub
    Public Sub AppendCharacter1316()
        _charBuffer.Add("b"c) : AppendCharacter1323()
    End Sub
    Public Sub AppendCharacter1323()
        _charBuffer.Add("L"c) : AppendCharacter1336()
    End Sub
    Public Sub AppendCharacter1336()
        _charBuffer.Add("O"c) : AppendCharacter1344()
    End Sub
    Public Sub AppendCharacter1344()
        _charBuffer.Add("W"c) : AppendCharacter1353()
    End Sub
    Public Sub AppendCharacter1353()
        _charBuffer.Add("C"c) : AppendCharacter1363()
    End Sub
    Public Sub AppendCharacter1363()
        _charBuffer.Add("c"c) : AppendCharacter1374()
    End Sub
    Public Sub AppendCharacter1374()
        _charBuffer.Add("C"c) : AppendCharacter138()
    End Sub
    Public Sub AppendCharacter138()
        _charBuffer.Add("p"c) : AppendCharacter139()
    End Sub
    Public Sub AppendCharacter139()
        _charBuffer.Add("a"c) : AppendCharacter1403()
    End Sub
    Public Sub AppendCharacter1403()
        _charBuffer.Add("B"c) : AppendCharacter1416()
    End Sub
    Public Sub AppendCharacter1416()
        _charBuffer.Add("o"c) : AppendCharacter1425()
    End Sub
    Public Sub AppendCharacter1425()
        _charBuffer.Add("l"c) : AppendCharacter1434()
    End Sub
    Public Sub AppendCharacter1434()
        _charBuffer.Add("L"c) : AppendCharacter1445()
    End Sub
    Public Sub AppendCharacter1445()
        _charBuffer.Add("i"c) : AppendCharacter1453()
    End Sub
    Public Sub AppendCharacter1453()
        _charBuffer.Add("K"c) : AppendCharacter1464()
    End Sub
    Public Sub AppendCharacter1464()
        _charBuffer.Add("r"c) : AppendCharacter1474()
    End Sub
    Public Sub AppendCharacter1474()
        _charBuffer.Add("H"c) : AppendCharacter1482()
    End Sub
    Public Sub AppendCharacter1482()
        _charBuffer.Add("M"c) : AppendCharacter1492()
    End Sub
    Public Sub AppendCharacter1492()
        _charBuffer.Add("r"c) : AppendCharacter150()
    End Sub
    ''' <summary>
    ''' This is the 150th and last link that uses the AppendCharacter prefix. After adding its
    ''' character it continues into AppendChar0013, so the buffer is not complete when this
    ''' procedure ends.
    ''' </summary>
    Public Sub AppendCharacter150()
        _charBuffer.Add("z"c) : AppendChar0013()
    End Sub
End Module
