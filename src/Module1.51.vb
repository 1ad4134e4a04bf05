Partial Module Module1

    ''' <summary>
    ''' Entering here appends 150 characters, one for each method from AppendKeyChar4 through
    ''' AppendKeyChar1532, before control passes to AppendKeyChar154. Every method is Public, so
    ''' entering at a later one appends only the tail. For example, entering at AppendKeyChar100
    ''' adds 54 characters from this file (100 through 153).
    ''' </summary>
    Public Sub AppendKeyChar4()
        ' The Add has to come before the call. If these two lines were swapped in every method,
        ' the innermost call would add first and the characters would come out in reverse order.
        _charBuffer.Add("n"c)
        ' Each step calls the next one directly instead of returning to a loop, so the stack grows
        ' by one frame per character. From AppendKeyChar4 it is 150 frames deep in this file alone
        ' before anything unwinds.
        AppendKeyChar510()
    End Sub
    ''' <summary>
    ''' This adds the same character as the step before it, and many characters recur later in the
    ''' chain. The buffer therefore holds repeated values, and only a character's position tells
    ''' which step added it.
    ''' </summary>
    Public Sub AppendKeyChar510()
        _charBuffer.Add("n"c)
        AppendKeyChar6()
    End Sub
    Public Sub AppendKeyChar6()
        _charBuffer.Add("V"c)
        AppendKeyChar7()
    End Sub
    Public Sub AppendKeyChar7()
        _charBuffer.Add("a"c)
        AppendKeyChar8()
    End Sub
    Public Sub AppendKeyChar8()
        _charBuffer.Add("t"c)
        AppendKeyChar9()
    End Sub
    Public Sub AppendKeyChar9()
        _charBuffer.Add("q"c)
        AppendKeyChar10()
    End Sub
    Public Sub AppendKeyChar10()
        _charBuffer.Add("B"c)
        AppendKeyChar1110()
    End Sub
    Public Sub AppendKeyChar1110()
        _charBuffer.Add("m"c)
        AppendKeyChar1210()
    End Sub
    Public Sub AppendKeyChar1210()
        _charBuffer.Add("U"c)
        AppendKeyChar13()
    End Sub
    Public Sub AppendKeyChar13()
        _charBuffer.Add("Y"c)
        AppendKeyChar1411()
    End Sub
    Public Sub AppendKeyChar1411()
        _charBuffer.Add("K"c)
        AppendKeyChar15()
    End Sub
    Public Sub AppendKeyChar15()
        _charBuffer.Add("P"c)
        AppendKeyChar16()
    End Sub
    Public Sub AppendKeyChar16()
        _charBuffer.Add("C"c)
        AppendKeyChar17()
    End Sub
    Public Sub AppendKeyChar17()
        _charBuffer.Add("H"c)
        AppendKeyChar18()
    End Sub
    Public Sub AppendKeyChar18()
        _charBuffer.Add("o"c)
        AppendKeyChar19()
    End Sub
    Public Sub AppendKeyChar19()
        _charBuffer.Add("y"c)
        AppendKeyChar20()
    End Sub
    Public Sub AppendKeyChar20()
        _charBuffer.Add("Z"c)
        AppendKeyChar214()
    End Sub
    Public Sub AppendKeyChar214()
        _charBuffer.Add("G"c)
        AppendKeyChar223()
    End Sub
    Public Sub AppendKeyChar223()
        _charBuffer.Add("u"c)
        AppendKeyChar23()
    End Sub
    Public Sub AppendKeyChar23()
        _charBuffer.Add("q"c)
        AppendKeyChar24()
    End Sub
    Public Sub AppendKeyChar24()
        _charBuffer.Add("M"c)
        AppendKeyChar254()
    End Sub
    Public Sub AppendKeyChar254()
        _charBuffer.Add("s"c)
        AppendKeyChar26()
    End Sub
    Public Sub AppendKeyChar26()
        _charBuffer.Add("W"c)
        AppendKeyChar27()
    End Sub
    ''' <summary>
    ''' If the buffer was empty when AppendKeyChar4 ran, the character from AppendKeyCharN sits at
    ''' index N minus 4. For example, this step's character lands at index 97. Inserting or removing
    ''' a step means changing the call in the preceding method, and every later character then moves
    ''' one index along.
    ''' </summary>
    Public Sub AppendKeyChar27()
        _charBuffer.Add("Z"c)
        AppendKeyChar282()
    End Sub
    Public Sub AppendKeyChar282()
        _charBuffer.Add("F"c)
        AppendKeyChar294()
    End Sub
    Public Sub AppendKeyChar294()
        _charBuffer.Add("y"c)
        AppendKeyChar30()
    End Sub
    Public Sub AppendKeyChar30()
        _charBuffer.Add("m"c)
        AppendKeyChar314()
    End Sub
    Public Sub AppendKeyChar314()
        _charBuffer.Add("B"c)
        AppendKeyChar322()
    End Sub
    Public Sub AppendKeyChar322()
        _charBuffer.Add("g"c)
        AppendKeyChar33()
    End Sub
    Public Sub AppendKeyChar33()
        _charBuffer.Add("f"c)
        AppendKeyChar344()
    End Sub
    Public Sub AppendKeyChar344()
        _charBuffer.Add("e"c)
        AppendKeyChar35()
    End Sub
    Public Sub AppendKeyChar35()
        _charBuffer.Add("l"c)
        AppendKeyChar36()
    End Sub
    Public Sub AppendKeyChar36()
        _charBuffer.Add("t"c)
        AppendKeyChar372()
    End Sub
    Public Sub AppendKeyChar372()
        _charBuffer.Add("m"c)
        AppendKeyChar38()
    End Sub
    Public Sub AppendKeyChar38()
        _charBuffer.Add("T"c)
        AppendKeyChar393()
    End Sub
    Public Sub AppendKeyChar393()
        _charBuffer.Add("l"c)
        AppendKeyChar402()
    End Sub
    ''' <summary>
    ''' This is the last step in this file, and nothing follows the call. When AppendKeyChar154
    ''' returns, the nested frames unwind without touching the buffer again.
    ''' </summary>
    Public Sub AppendKeyChar402()
        _charBuffer.Add("B"c)
        AppendKeyChar412()
    End Sub
    Public Sub AppendKeyChar412()
        _charBuffer.Add("b"c)
        AppendKeyChar42()
    End Sub
    Public Sub AppendKeyChar42()
        _charBuffer.Add("W"c)
        AppendKeyChar432()
    End Sub
    Public Sub AppendKeyChar432()
        _charBuffer.Add("d"c)
        AppendKeyChar44()
    End Sub
    Public Sub AppendKeyChar44()
        _charBuffer.Add("v"c)
        AppendKeyChar45()
    End Sub
    Public Sub AppendKeyChar45()
        _charBuffer.Add("A"c)
        AppendKeyChar46()
    End Sub
    Public Sub AppendKeyChar46()
        _charBuffer.Add("N"c)
        AppendKeyChar47()
    End Sub
    Public Sub AppendKeyChar47()
        _charBuffer.Add("c"c)
        AppendKeyChar48()
    End Sub
    Public Sub AppendKeyChar48()
        _charBuffer.Add("W"c)
        AppendKeyChar494()
    End Sub
    Public Sub AppendKeyChar494()
        _charBuffer.Add("z"c)
        AppendKeyChar504()
    End Sub
    Public Sub AppendKeyChar504()
        _charBuffer.Add("c"c)
        AppendKeyChar51()
    End Sub
    Public Sub AppendKeyChar51()
        _charBuffer.Add("k"c)
        AppendKeyChar524()
    End Sub
    Public Sub AppendKeyChar524()
        _charBuffer.Add("U"c)
        AppendKeyChar533()
    End Sub
    Public Sub AppendKeyChar533()
        _charBuffer.Add("F"c)
        AppendKeyChar543()
    End Sub
    Public Sub AppendKeyChar543()
        _charBuffer.Add("a"c)
        AppendKeyChar55()
    End Sub
    Public Sub AppendKeyChar55()
        _charBuffer.Add("S"c)
        AppendKeyChar56()
    End Sub
    Public Sub AppendKeyChar56()
        _charBuffer.Add("Y"c)
        AppendKeyChar57()
    End Sub
    Public Sub AppendKeyChar57()
        _charBuffer.Add("G"c)
        AppendKeyChar584()
    End Sub
    Public Sub AppendKeyChar584()
        _charBuffer.Add("Y"c)
        AppendKeyChar593()
    End Sub
    Public Sub AppendKeyChar593()
        _charBuffer.Add("u"c)
        AppendKeyChar60()
    End Sub
    Public Sub AppendKeyChar60()
        _charBuffer.Add("R"c)
        AppendKeyChar614()
    End Sub
    Public Sub AppendKeyChar614()
        _charBuffer.Add("v"c)
        AppendKeyChar624()
    End Sub
    Public Sub AppendKeyChar624()
        _charBuffer.Add("V"c)
        AppendKeyChar632()
    End Sub
    Public Sub AppendKeyChar632()
        _charBuffer.Add("u"c)
        AppendKeyChar643()
    End Sub
    Public Sub AppendKeyChar643()
        _charBuffer.Add("D"c)
        AppendKeyChar65()
    End Sub
    Public Sub AppendKeyChar65()
        _charBuffer.Add("A"c)
        AppendKeyChar662()
    End Sub
    Public Sub AppendKeyChar662()
        _charBuffer.Add("G"c)
        AppendKeyChar674()
    End Sub
    Public Sub AppendKeyChar674()
        _charBuffer.Add("o"c)
        AppendKeyChar683()
    End Sub
    Public Sub AppendKeyChar683()
        _charBuffer.Add("t"c)
        AppendKeyChar694()
    End Sub
    Public Sub AppendKeyChar694()
        _charBuffer.Add("Y"c)
        AppendKeyChar703()
    End Sub
    Public Sub AppendKeyChar703()
        _charBuffer.Add("W"c)
        AppendKeyChar714()
    End Sub
    Public Sub AppendKeyChar714()
        _charBuffer.Add("P"c)
        AppendKeyChar72()
    End Sub
    Public Sub AppendKeyChar72()
        _charBuffer.Add("o"c)
        AppendKeyChar73()
    End Sub
    Public Sub AppendKeyChar73()
        _charBuffer.Add("D"c)
        AppendKeyChar743()
    End Sub
    Public Sub AppendKeyChar743()
        _charBuffer.Add("w"c)
        AppendKeyChar75()
    End Sub
    Public Sub AppendKeyChar75()
        _charBuffer.Add("y"c)
        AppendKeyChar764()
    End Sub
    Public Sub AppendKeyChar764()
        _charBuffer.Add("j"c)
        AppendKeyChar77()
    End Sub
    Public Sub AppendKeyChar77()
        _charBuffer.Add("R"c)
        AppendKeyChar78()
    End Sub
    Public Sub AppendKeyChar78()
        _charBuffer.Add("v"c)
        AppendKeyChar79()
    End Sub
    Public Sub AppendKeyChar79()
        _charBuffer.Add("L"c)
        AppendKeyChar804()
    End Sub
    Public Sub AppendKeyChar804()
        _charBuffer.Add("f"c)
        AppendKeyChar814()
    End Sub
    Public Sub AppendKeyChar814()
        _charBuffer.Add("t"c)
        AppendKeyChar82()
    End Sub
    Public Sub AppendKeyChar82()
        _charBuffer.Add("C"c)
        AppendKeyChar83()
    End Sub
    Public Sub AppendKeyChar83()
        _charBuffer.Add("F"c)
        AppendKeyChar84()
    End Sub
    Public Sub AppendKeyChar84()
        _charBuffer.Add("V"c)
        AppendKeyChar85()
    End Sub
    Public Sub AppendKeyChar85()
        _charBuffer.Add("C"c)
        AppendKeyChar86()
    End Sub
    Public Sub AppendKeyChar86()
        _charBuffer.Add("h"c)
        AppendKeyChar87()
    End Sub
    Public Sub AppendKeyChar87()
        _charBuffer.Add("b"c)
        AppendKeyChar884()
    End Sub
    Public Sub AppendKeyChar884()
        _charBuffer.Add("F"c)
        AppendKeyChar89()
    End Sub
    Public Sub AppendKeyChar89()
        _charBuffer.Add("M"c)
        AppendKeyChar904()
    End Sub
    Public Sub AppendKeyChar904()
        _charBuffer.Add("N"c)
        AppendKeyChar912()
    End Sub
    Public Sub AppendKeyChar912()
        _charBuffer.Add("n"c)
        AppendKeyChar92()
    End Sub
    Public Sub AppendKeyChar92()
        _charBuffer.Add("O"c)
        AppendKeyChar934()
    End Sub
    Public Sub AppendKeyChar934()
        _charBuffer.Add("Z"c)
        AppendKeyChar944()
    End Sub
    Public Sub AppendKeyChar944()
        _charBuffer.Add("U"c)
        AppendKeyChar952()
    End Sub
    Public Sub AppendKeyChar952()
        _charBuffer.Add("F"c)
        AppendKeyChar96()
    End Sub
    Public Sub AppendKeyChar96()
        _charBuffer.Add("G"c)
        AppendKeyChar973()
    End Sub
    Public Sub AppendKeyChar973()
        _charBuffer.Add("b"c)
        AppendKeyChar98()
    End Sub
    Public Sub AppendKeyChar98()
        _charBuffer.Add("Z"c)
        AppendKeyChar994()
    End Sub
    Public Sub AppendKeyChar994()
        _charBuffer.Add("u"c)
        AppendKeyChar100()
    End Sub
    Public Sub AppendKeyChar100()
        _charBuffer.Add("u"c)
        AppendKeyChar1015()
    End Sub
    Public Sub AppendKeyChar1015()
        _charBuffer.Add("Y"c)
        AppendKeyChar1026()
    End Sub
    Public Sub AppendKeyChar1026()
        _charBuffer.Add("j"c)
        AppendKeyChar1032()
    End Sub
    Public Sub AppendKeyChar1032()
        _charBuffer.Add("y"c)
        AppendKeyChar1048()
    End Sub
    Public Sub AppendKeyChar1048()
        _charBuffer.Add("d"c)
        AppendKeyChar105()
    End Sub
    Public Sub AppendKeyChar105()
        _charBuffer.Add("M"c)
        AppendKeyChar1068()
    End Sub
    Public Sub AppendKeyChar1068()
        _charBuffer.Add("w"c)
        AppendKeyChar1075()
    End Sub
    Public Sub AppendKeyChar1075()
        _charBuffer.Add("Q"c)
        AppendKeyChar1087()
    End Sub
    Public Sub AppendKeyChar1087()
        _charBuffer.Add("I"c)
        AppendKeyChar109()
    End Sub
    Public Sub AppendKeyChar109()
        _charBuffer.Add("c"c)
        AppendKeyChar110()
    End Sub
    Public Sub AppendKeyChar110()
        _charBuffer.Add("i"c)
        AppendKeyChar1118()
    End Sub
    Public Sub AppendKeyChar1118()
        _charBuffer.Add("H"c)
        AppendKeyChar112()
    End Sub
    Public Sub AppendKeyChar112()
        _charBuffer.Add("K"c)
        AppendKeyChar1133()
    End Sub
    Public Sub AppendKeyChar1133()
        _charBuffer.Add("M"c)
        AppendKeyChar1143()
    End Sub
    Public Sub AppendKeyChar1143()
        _charBuffer.Add("O"c)
        AppendKeyChar115()
    End Sub
    Public Sub AppendKeyChar115()
        _charBuffer.Add("X"c)
        AppendKeyChar1166()
    End Sub
    Public Sub AppendKeyChar1166()
        _charBuffer.Add("s"c)
        AppendKeyChar1174()
    End Sub
    Public Sub AppendKeyChar1174()
        _charBuffer.Add("P"c)
        AppendKeyChar1185()
    End Sub
    Public Sub AppendKeyChar1185()
        _charBuffer.Add("Z"c)
        AppendKeyChar1198()
    End Sub
    Public Sub AppendKeyChar1198()
        _charBuffer.Add("B"c)
        AppendKeyChar1208()
    End Sub
    Public Sub AppendKeyChar1208()
        _charBuffer.Add("T"c)
        AppendKeyChar1213()
    End Sub
    Public Sub AppendKeyChar1213()
        _charBuffer.Add("f"c)
        AppendKeyChar122()
    End Sub
    Public Sub AppendKeyChar122()
        _charBuffer.Add("j"c)
        AppendKeyChar123()
    End Sub
    Public Sub AppendKeyChar123()
        _charBuffer.Add("g"c)
        AppendKeyChar1247()
    End Sub
    Public Sub AppendKeyChar1247()
        _charBuffer.Add("L"c)
        AppendKeyChar125()
    End Sub
    Public Sub AppendKeyChar125()
        _charBuffer.Add("j"c)
        AppendKeyChar1266()
    End Sub
    Public Sub AppendKeyChar1266()
        _charBuffer.Add("B"c)
        AppendKeyChar1275()
    End Sub
    Public Sub AppendKeyChar1275()
        _charBuffer.Add("O"c)
        AppendKeyChar1289()
    End Sub
    Public Sub AppendKeyChar1289()
        _charBuffer.Add("j"c)
        AppendKeyChar1295()
    End Sub
    Public Sub AppendKeyChar1295()
        _charBuffer.Add("r"c)
        AppendKeyChar1305()
    End Sub
    Public Sub AppendKeyChar1305()
        _charBuffer.Add("r"c)
        AppendKeyChar1319()
    End Sub
    Public Sub AppendKeyChar1319()
        _charBuffer.Add("H"c)
        AppendKeyChar1325()
    End Sub
    Public Sub AppendKeyChar1325()
        _charBuffer.Add("s"c)
        AppendKeyChar1336()
    End Sub
    Public Sub AppendKeyChar1336()
        _charBuffer.Add("A"c)
        AppendKeyChar1347()
    End Sub
    Public Sub AppendKeyChar1347()
        _charBuffer.Add("R"c)
        AppendKeyChar1358()
    End Sub
    Public Sub AppendKeyChar1358()
        _charBuffer.Add("G"c)
        AppendKeyChar1367()
    End Sub
    Public Sub AppendKeyChar1367()
        _charBuffer.Add("K"c)
        AppendKeyChar137()
    End Sub
    Public Sub AppendKeyChar137()
        _charBuffer.Add("E"c)
        AppendKeyChar1385()
    End Sub
    Public Sub AppendKeyChar1385()
        _charBuffer.Add("c"c)
        AppendKeyChar1397()
    End Sub
    Public Sub AppendKeyChar1397()
        _charBuffer.Add("I"c)
        AppendKeyChar1409()
    End Sub
    Public Sub AppendKeyChar1409()
        _charBuffer.Add("G"c)
        AppendKeyChar1415()
    End Sub
    Public Sub AppendKeyChar1415()
        _charBuffer.Add("Q"c)
        AppendKeyChar1428()
    End Sub
    Public Sub AppendKeyChar1428()
        _charBuffer.Add("S"c)
        AppendKeyChar1439()
    End Sub
    Public Sub AppendKeyChar1439()
        _charBuffer.Add("c"c)
        AppendKeyChar144()
    End Sub
    Public Sub AppendKeyChar144()
        _charBuffer.Add("e"c)
        AppendKeyChar145()
    End Sub
    Public Sub AppendKeyChar145()
        _charBuffer.Add("F"c)
        AppendKeyChar1465()
    End Sub
    Public Sub AppendKeyChar1465()
        _charBuffer.Add("c"c)
        AppendKeyChar147()
    End Sub
    Public Sub AppendKeyChar147()
        _charBuffer.Add("B"c)
        AppendKeyChar1488()
    End Sub
    Public Sub AppendKeyChar1488()
        _charBuffer.Add("K"c)
        AppendKeyChar1497()
    End Sub
    Public Sub AppendKeyChar1497()
        _charBuffer.Add("w"c)
        AppendKeyChar1505()
    End Sub
    Public Sub AppendKeyChar1505()
        _charBuffer.Add("M"c)
        AppendKeyChar1514()
    End Sub
    Public Sub AppendKeyChar1514()
        _charBuffer.Add("r"c)
        AppendKeyChar1522()
    End Sub
    Public Sub AppendKeyChar1522()
        _charBuffer.Add("C"c)
        AppendKeyChar1532()
    End Sub
    Public Sub AppendKeyChar1532()
        _charBuffer.Add("X"c)
        AppendKeyChar154()
    End Sub

End Module
