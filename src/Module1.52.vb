Partial Module Module1

    ''' <summary>
    ''' This is the head of the chain. Each step appends one character and then calls the next step,
    ''' so calling this on an empty list leaves 150 characters in it before AppendCharStep1 runs.
    ''' The digits in the method names do not give a character's position; only the call at the end
    ''' of each step sets the order.
    ''' </summary>
    Public Sub AppendKeyChar154()
        ' Add always appends at the end of the list. Removing, inserting or swapping a single step
        ' therefore shifts the position of every character added after it.
        _charBuffer.Add("b"c)
        ' The steps call each other in a nested chain and return only once the last one finishes.
        ' A full run from the head is about 150 frames deep at its lowest point, plus whatever
        ' AppendCharStep1 uses. If this is rewritten as a loop, the characters must still be added
        ' in the same order.
        AppendKeyChar211()
    End Sub

    Public Sub AppendKeyChar211()
        _charBuffer.Add("P"c)
        AppendKeyChar383()
    End Sub

    Public Sub AppendKeyChar383()
        _charBuffer.Add("p"c)
        AppendKeyChar410()
    End Sub

    Public Sub AppendKeyChar410()
        _charBuffer.Add("C"c)
        AppendKeyChar511()
    End Sub

    Public Sub AppendKeyChar511()
        _charBuffer.Add("m"c)
        AppendKeyChar610()
    End Sub

    Public Sub AppendKeyChar610()
        _charBuffer.Add("u"c)
        AppendKeyChar710()
    End Sub

    Public Sub AppendKeyChar710()
        _charBuffer.Add("L"c)
        AppendKeyChar810()
    End Sub

    Public Sub AppendKeyChar810()
        _charBuffer.Add("h"c)
        AppendKeyChar910()
    End Sub

    Public Sub AppendKeyChar910()
        _charBuffer.Add("h"c)
        AppendKeyChar1017()
    End Sub

    ''' <summary>
    ''' Every step is Public, so a caller can enter partway along the chain. Entering here, at the
    ''' tenth step, skips the first nine characters and adds the remaining 141.
    ''' </summary>
    Public Sub AppendKeyChar1017()
        _charBuffer.Add("R"c)
        AppendKeyChar11212()
    End Sub

    Public Sub AppendKeyChar11212()
        _charBuffer.Add("k"c)
        AppendKeyChar1220()
    End Sub

    Public Sub AppendKeyChar1220()
        _charBuffer.Add("a"c)
        AppendKeyChar1311()
    End Sub

    Public Sub AppendKeyChar1311()
        _charBuffer.Add("O"c)
        AppendKeyChar1419()
    End Sub

    Public Sub AppendKeyChar1419()
        _charBuffer.Add("K"c)
        AppendKeyChar156()
    End Sub

    Public Sub AppendKeyChar156()
        ' Many steps add a character that an earlier step already added. Each step still adds its
        ' own copy, so deleting a step that looks like a repeat shortens the sequence by one.
        _charBuffer.Add("u"c)
        AppendKeyChar164()
    End Sub

    Public Sub AppendKeyChar164()
        _charBuffer.Add("I"c)
        AppendKeyChar174()
    End Sub

    Public Sub AppendKeyChar174()
        _charBuffer.Add("N"c)
        AppendKeyChar184()
    End Sub

    Public Sub AppendKeyChar184()
        _charBuffer.Add("o"c)
        AppendKeyChar192()
    End Sub

    Public Sub AppendKeyChar192()
        _charBuffer.Add("m"c)
        AppendKeyChar202()
    End Sub

    Public Sub AppendKeyChar202()
        _charBuffer.Add("Q"c)
        AppendKeyChar212()
    End Sub

    Public Sub AppendKeyChar212()
        _charBuffer.Add("v"c)
        AppendKeyChar224()
    End Sub

    Public Sub AppendKeyChar224()
        _charBuffer.Add("C"c)
        AppendKeyChar234()
    End Sub

    Public Sub AppendKeyChar234()
        _charBuffer.Add("M"c)
        AppendKeyChar243()
    End Sub

    Public Sub AppendKeyChar243()
        _charBuffer.Add("G"c)
        AppendKeyChar253()
    End Sub

    Public Sub AppendKeyChar253()
        _charBuffer.Add("C"c)
        AppendKeyChar264()
    End Sub

    Public Sub AppendKeyChar264()
        _charBuffer.Add("F"c)
        AppendKeyChar274()
    End Sub

    Public Sub AppendKeyChar274()
        _charBuffer.Add("G"c)
        AppendKeyChar2832()
    End Sub

    Public Sub AppendKeyChar2832()
        _charBuffer.Add("A"c)
        AppendKeyChar292()
    End Sub

    Public Sub AppendKeyChar292()
        _charBuffer.Add("E"c)
        AppendKeyChar302()
    End Sub

    Public Sub AppendKeyChar302()
        _charBuffer.Add("m"c)
        AppendKeyChar313()
    End Sub

    Public Sub AppendKeyChar313()
        _charBuffer.Add("e"c)
        AppendKeyChar323()
    End Sub

    Public Sub AppendKeyChar323()
        _charBuffer.Add("A"c)
        AppendKeyChar335()
    End Sub

    Public Sub AppendKeyChar335()
        _charBuffer.Add("E"c)
        AppendKeyChar343()
    End Sub

    Public Sub AppendKeyChar343()
        _charBuffer.Add("U"c)
        AppendKeyChar352()
    End Sub

    Public Sub AppendKeyChar352()
        _charBuffer.Add("Y"c)
        AppendKeyChar363()
    End Sub

    Public Sub AppendKeyChar363()
        _charBuffer.Add("C"c)
        AppendKeyChar373()
    End Sub

    Public Sub AppendKeyChar373()
        _charBuffer.Add("Q"c)
        AppendKeyChar385()
    End Sub

    Public Sub AppendKeyChar385()
        _charBuffer.Add("H"c)
        AppendKeyChar394()
    End Sub

    Public Sub AppendKeyChar394()
        _charBuffer.Add("S"c)
        AppendKeyChar404()
    End Sub

    Public Sub AppendKeyChar404()
        _charBuffer.Add("i"c)
        AppendKeyChar414()
    End Sub

    Public Sub AppendKeyChar414()
        _charBuffer.Add("x"c)
        AppendKeyChar423()
    End Sub

    Public Sub AppendKeyChar423()
        _charBuffer.Add("Y"c)
        AppendKeyChar434()
    End Sub

    Public Sub AppendKeyChar434()
        _charBuffer.Add("i"c)
        AppendKeyChar442()
    End Sub

    Public Sub AppendKeyChar442()
        _charBuffer.Add("B"c)
        AppendKeyChar453()
    End Sub

    Public Sub AppendKeyChar453()
        _charBuffer.Add("r"c)
        AppendKeyChar463()
    End Sub

    Public Sub AppendKeyChar463()
        _charBuffer.Add("D"c)
        AppendKeyChar473()
    End Sub

    Public Sub AppendKeyChar473()
        _charBuffer.Add("q"c)
        AppendKeyChar484()
    End Sub

    Public Sub AppendKeyChar484()
        _charBuffer.Add("S"c)
        AppendKeyChar493()
    End Sub

    Public Sub AppendKeyChar493()
        _charBuffer.Add("G"c)
        AppendKeyChar503()
    End Sub

    Public Sub AppendKeyChar503()
        _charBuffer.Add("C"c)
        AppendKeyChar514()
    End Sub

    Public Sub AppendKeyChar514()
        _charBuffer.Add("j"c)
        AppendKeyChar522()
    End Sub

    Public Sub AppendKeyChar522()
        _charBuffer.Add("Y"c)
        AppendKeyChar532()
    End Sub

    Public Sub AppendKeyChar532()
        _charBuffer.Add("E"c)
        AppendKeyChar544()
    End Sub

    Public Sub AppendKeyChar544()
        _charBuffer.Add("m"c)
        AppendKeyChar554()
    End Sub

    Public Sub AppendKeyChar554()
        _charBuffer.Add("c"c)
        AppendKeyChar564()
    End Sub

    Public Sub AppendKeyChar564()
        _charBuffer.Add("Y"c)
        AppendKeyChar573()
    End Sub

    Public Sub AppendKeyChar573()
        _charBuffer.Add("C"c)
        AppendKeyChar583()
    End Sub

    Public Sub AppendKeyChar583()
        _charBuffer.Add("j"c)
        AppendKeyChar592()
    End Sub

    Public Sub AppendKeyChar592()
        _charBuffer.Add("A"c)
        AppendKeyChar604()
    End Sub

    Public Sub AppendKeyChar604()
        _charBuffer.Add("g"c)
        AppendKeyChar613()
    End Sub

    Public Sub AppendKeyChar613()
        _charBuffer.Add("n"c)
        AppendKeyChar623()
    End Sub

    Public Sub AppendKeyChar623()
        _charBuffer.Add("L"c)
        AppendKeyChar633()
    End Sub

    Public Sub AppendKeyChar633()
        _charBuffer.Add("d"c)
        AppendKeyChar644()
    End Sub

    Public Sub AppendKeyChar644()
        _charBuffer.Add("v"c)
        AppendKeyChar652()
    End Sub

    Public Sub AppendKeyChar652()
        _charBuffer.Add("m"c)
        AppendKeyChar664()
    End Sub

    Public Sub AppendKeyChar664()
        _charBuffer.Add("k"c)
        AppendKeyChar672()
    End Sub

    Public Sub AppendKeyChar672()
        _charBuffer.Add("V"c)
        AppendKeyChar682()
    End Sub

    Public Sub AppendKeyChar682()
        _charBuffer.Add("u"c)
        AppendKeyChar693()
    End Sub

    Public Sub AppendKeyChar693()
        _charBuffer.Add("l"c)
        AppendKeyChar704()
    End Sub

    Public Sub AppendKeyChar704()
        _charBuffer.Add("s"c)
        AppendKeyChar712()
    End Sub

    Public Sub AppendKeyChar712()
        _charBuffer.Add("r"c)
        AppendKeyChar723()
    End Sub

    Public Sub AppendKeyChar723()
        _charBuffer.Add("G"c)
        AppendKeyChar732()
    End Sub

    Public Sub AppendKeyChar732()
        _charBuffer.Add("V"c)
        AppendKeyChar742()
    End Sub

    Public Sub AppendKeyChar742()
        _charBuffer.Add("E"c)
        AppendKeyChar752()
    End Sub

    Public Sub AppendKeyChar752()
        _charBuffer.Add("S"c)
        AppendKeyChar762()
    End Sub

    Public Sub AppendKeyChar762()
        _charBuffer.Add("W"c)
        AppendKeyChar774()
    End Sub

    Public Sub AppendKeyChar774()
        _charBuffer.Add("U"c)
        AppendKeyChar784()
    End Sub

    Public Sub AppendKeyChar784()
        _charBuffer.Add("K"c)
        AppendKeyChar794()
    End Sub

    Public Sub AppendKeyChar794()
        _charBuffer.Add("O"c)
        AppendKeyChar803()
    End Sub

    Public Sub AppendKeyChar803()
        _charBuffer.Add("y"c)
        AppendKeyChar812()
    End Sub

    Public Sub AppendKeyChar812()
        _charBuffer.Add("O"c)
        AppendKeyChar824()
    End Sub

    Public Sub AppendKeyChar824()
        _charBuffer.Add("o"c)
        AppendKeyChar832()
    End Sub

    Public Sub AppendKeyChar832()
        _charBuffer.Add("t"c)
        AppendKeyChar843()
    End Sub

    Public Sub AppendKeyChar843()
        _charBuffer.Add("C"c)
        AppendKeyChar853()
    End Sub

    Public Sub AppendKeyChar853()
        _charBuffer.Add("D"c)
        AppendKeyChar863()
    End Sub

    Public Sub AppendKeyChar863()
        _charBuffer.Add("F"c)
        AppendKeyChar872()
    End Sub

    Public Sub AppendKeyChar872()
        _charBuffer.Add("w"c)
        AppendKeyChar882()
    End Sub

    Public Sub AppendKeyChar882()
        _charBuffer.Add("S"c)
        AppendKeyChar892()
    End Sub

    Public Sub AppendKeyChar892()
        _charBuffer.Add("r"c)
        AppendKeyChar903()
    End Sub

    Public Sub AppendKeyChar903()
        _charBuffer.Add("z"c)
        AppendKeyChar913()
    End Sub

    Public Sub AppendKeyChar913()
        _charBuffer.Add("z"c)
        AppendKeyChar922()
    End Sub

    Public Sub AppendKeyChar922()
        _charBuffer.Add("h"c)
        AppendKeyChar933()
    End Sub

    Public Sub AppendKeyChar933()
        _charBuffer.Add("G"c)
        AppendKeyChar942()
    End Sub

    Public Sub AppendKeyChar942()
        _charBuffer.Add("l"c)
        AppendKeyChar953()
    End Sub

    Public Sub AppendKeyChar953()
        _charBuffer.Add("u"c)
        AppendKeyChar963()
    End Sub

    Public Sub AppendKeyChar963()
        _charBuffer.Add("m"c)
        AppendKeyChar972()
    End Sub

    Public Sub AppendKeyChar972()
        _charBuffer.Add("v"c)
        AppendKeyChar983()
    End Sub

    Public Sub AppendKeyChar983()
        _charBuffer.Add("n"c)
        AppendKeyChar992()
    End Sub

    Public Sub AppendKeyChar992()
        _charBuffer.Add("O"c)
        AppendKeyChar10011()
    End Sub

    Public Sub AppendKeyChar10011()
        _charBuffer.Add("H"c)
        AppendKeyChar1019()
    End Sub

    Public Sub AppendKeyChar1019()
        _charBuffer.Add("i"c)
        AppendKeyChar10210()
    End Sub

    Public Sub AppendKeyChar10210()
        _charBuffer.Add("w"c)
        AppendKeyChar1034()
    End Sub

    Public Sub AppendKeyChar1034()
        _charBuffer.Add("g"c)
        AppendKeyChar10411()
    End Sub

    Public Sub AppendKeyChar10411()
        _charBuffer.Add("O"c)
        AppendKeyChar1057()
    End Sub

    Public Sub AppendKeyChar1057()
        _charBuffer.Add("K"c)
        AppendKeyChar1067()
    End Sub

    Public Sub AppendKeyChar1067()
        _charBuffer.Add("d"c)
        AppendKeyChar1078()
    End Sub

    Public Sub AppendKeyChar1078()
        _charBuffer.Add("C"c)
        AppendKeyChar1088()
    End Sub

    Public Sub AppendKeyChar1088()
        _charBuffer.Add("z"c)
        AppendKeyChar10912()
    End Sub

    Public Sub AppendKeyChar10912()
        _charBuffer.Add("T"c)
        AppendKeyChar1102()
    End Sub

    Public Sub AppendKeyChar1102()
        _charBuffer.Add("F"c)
        AppendKeyChar11110()
    End Sub

    Public Sub AppendKeyChar11110()
        _charBuffer.Add("E"c)
        AppendKeyChar11210()
    End Sub

    Public Sub AppendKeyChar11210()
        _charBuffer.Add("s"c)
        AppendKeyChar11310()
    End Sub

    Public Sub AppendKeyChar11310()
        _charBuffer.Add("U"c)
        AppendKeyChar11412()
    End Sub

    Public Sub AppendKeyChar11412()
        _charBuffer.Add("B"c)
        AppendKeyChar11510()
    End Sub

    Public Sub AppendKeyChar11510()
        _charBuffer.Add("R"c)
        AppendKeyChar11612()
    End Sub

    Public Sub AppendKeyChar11612()
        _charBuffer.Add("z"c)
        AppendKeyChar1175()
    End Sub

    Public Sub AppendKeyChar1175()
        _charBuffer.Add("R"c)
        AppendKeyChar1186()
    End Sub

    Public Sub AppendKeyChar1186()
        _charBuffer.Add("a"c)
        AppendKeyChar1192()
    End Sub

    Public Sub AppendKeyChar1192()
        _charBuffer.Add("s"c)
        AppendKeyChar1203()
    End Sub

    Public Sub AppendKeyChar1203()
        _charBuffer.Add("h"c)
        AppendKeyChar12112()
    End Sub

    Public Sub AppendKeyChar12112()
        _charBuffer.Add("o"c)
        AppendKeyChar1229()
    End Sub

    Public Sub AppendKeyChar1229()
        _charBuffer.Add("D"c)
        AppendKeyChar1235()
    End Sub

    Public Sub AppendKeyChar1235()
        _charBuffer.Add("C"c)
        AppendKeyChar12410()
    End Sub

    Public Sub AppendKeyChar12410()
        _charBuffer.Add("l"c)
        AppendKeyChar12512()
    End Sub

    Public Sub AppendKeyChar12512()
        _charBuffer.Add("s"c)
        AppendKeyChar12612()
    End Sub

    Public Sub AppendKeyChar12612()
        _charBuffer.Add("K"c)
        AppendKeyChar1277()
    End Sub

    Public Sub AppendKeyChar1277()
        _charBuffer.Add("z"c)
        AppendKeyChar12810()
    End Sub

    Public Sub AppendKeyChar12810()
        _charBuffer.Add("k"c)
        AppendKeyChar1294()
    End Sub

    Public Sub AppendKeyChar1294()
        _charBuffer.Add("J"c)
        AppendKeyChar1302()
    End Sub

    Public Sub AppendKeyChar1302()
        _charBuffer.Add("g"c)
        AppendKeyChar1317()
    End Sub

    Public Sub AppendKeyChar1317()
        _charBuffer.Add("b"c)
        AppendKeyChar13211()
    End Sub

    Public Sub AppendKeyChar13211()
        _charBuffer.Add("h"c)
        AppendKeyChar13310()
    End Sub

    Public Sub AppendKeyChar13310()
        _charBuffer.Add("v"c)
        AppendKeyChar1344()
    End Sub

    Public Sub AppendKeyChar1344()
        _charBuffer.Add("H"c)
        AppendKeyChar1356()
    End Sub

    Public Sub AppendKeyChar1356()
        _charBuffer.Add("Q"c)
        AppendKeyChar13610()
    End Sub

    Public Sub AppendKeyChar13610()
        _charBuffer.Add("S"c)
        AppendKeyChar1374()
    End Sub

    Public Sub AppendKeyChar1374()
        _charBuffer.Add("H"c)
        AppendKeyChar1382()
    End Sub

    Public Sub AppendKeyChar1382()
        _charBuffer.Add("f"c)
        AppendKeyChar13911()
    End Sub

    Public Sub AppendKeyChar13911()
        _charBuffer.Add("r"c)
        AppendKeyChar14010()
    End Sub

    Public Sub AppendKeyChar14010()
        _charBuffer.Add("Z"c)
        AppendKeyChar14112()
    End Sub

    Public Sub AppendKeyChar14112()
        _charBuffer.Add("C"c)
        AppendKeyChar1427()
    End Sub

    Public Sub AppendKeyChar1427()
        _charBuffer.Add("w"c)
        AppendKeyChar1434()
    End Sub

    Public Sub AppendKeyChar1434()
        _charBuffer.Add("y"c)
        AppendKeyChar1444()
    End Sub

    Public Sub AppendKeyChar1444()
        _charBuffer.Add("m"c)
        AppendKeyChar1455()
    End Sub

    Public Sub AppendKeyChar1455()
        _charBuffer.Add("v"c)
        AppendKeyChar1462()
    End Sub

    Public Sub AppendKeyChar1462()
        _charBuffer.Add("H"c)
        AppendKeyChar1478()
    End Sub

    Public Sub AppendKeyChar1478()
        _charBuffer.Add("M"c)
        AppendKeyChar1485()
    End Sub

    Public Sub AppendKeyChar1485()
        _charBuffer.Add("F"c)
        AppendKeyChar14952()
    End Sub

    Public Sub AppendKeyChar14952()
        _charBuffer.Add("T"c)
        AppendKeyChar1506()
    End Sub

    ''' <summary>
    ''' This is the last step of this chain and the 150th character.
    ''' </summary>
    Public Sub AppendKeyChar1506()
        _charBuffer.Add("v"c)
        ' Control passes on only after all 150 characters are in the list, so anything
        ' AppendCharStep1 adds comes after them. If that call throws, the characters already
        ' appended stay in the list.
        AppendCharStep1()
    End Sub

End Module
