Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each routine appends exactly one character and then calls the
    ''' next, so one call here appends 150 characters in a fixed order. The buffer is never cleared
    ''' here. Starting with an empty list, the character from this routine lands at index 0 and the
    ''' one from AppendChar15011 at index 149. With n items already present, both shift up to n and
    ''' n + 149.
    ''' </summary>
    Public Sub AppendChar0012()
        ' The c suffix makes this a Char literal, as List(Of Char).Add expects. Without it the
        ' literal is a String, which Option Strict On rejects at compile time.
        _charBuffer.Add("t"c)
        ' The call comes after the Add, so each character is placed before everything appended
        ' further down the chain. Swapping these two lines in any routine would move its character
        ' behind the rest of the tail.
        AppendChar0025()
    End Sub

    Public Sub AppendChar0025()
        _charBuffer.Add("g"c)
        AppendChar0038()
    End Sub

    Public Sub AppendChar0038()
        _charBuffer.Add("E"c)
        AppendChar004()
    End Sub

    ''' <summary>
    ''' Buffer order follows only the call chain, not the digits in the routine names. The names run
    ''' in and out of numeric order, so sorting or renumbering them says nothing about where a
    ''' character lands.
    ''' </summary>
    Public Sub AppendChar004()
        _charBuffer.Add("h"c)
        AppendChar0056()
    End Sub

    Public Sub AppendChar0056()
        _charBuffer.Add("N"c)
        AppendChar0063()
    End Sub

    Public Sub AppendChar0063()
        _charBuffer.Add("Q"c)
        AppendChar007()
    End Sub

    Public Sub AppendChar007()
        _charBuffer.Add("O"c)
        AppendChar0086()
    End Sub

    Public Sub AppendChar0086()
        _charBuffer.Add("u"c)
        AppendChar0096()
    End Sub

    ''' <summary>
    ''' Every routine is Public, so any of them can be called directly. Entering mid-chain appends
    ''' only the remaining tail of characters, and the leading ones are missing from the buffer.
    ''' </summary>
    Public Sub AppendChar0096()
        _charBuffer.Add("Y"c)
        AppendChar0107()
    End Sub

    Public Sub AppendChar0107()
        _charBuffer.Add("P"c)
        AppendChar0113()
    End Sub

    Public Sub AppendChar0113()
        _charBuffer.Add("v"c)
        AppendChar0122()
    End Sub

    Public Sub AppendChar0122()
        _charBuffer.Add("f"c)
        AppendChar0134()
    End Sub

    Public Sub AppendChar0134()
        _charBuffer.Add("g"c)
        AppendChar0144()
    End Sub

    Public Sub AppendChar0144()
        _charBuffer.Add("S"c)
        AppendChar01511()
    End Sub

    Public Sub AppendChar01511()
        _charBuffer.Add("x"c)
        AppendChar0166()
    End Sub

    Public Sub AppendChar0166()
        _charBuffer.Add("y"c)
        AppendChar0179()
    End Sub

    Public Sub AppendChar0179()
        _charBuffer.Add("P"c)
        AppendChar0183()
    End Sub

    Public Sub AppendChar0183()
        _charBuffer.Add("g"c)
        AppendChar0196()
    End Sub

    ''' <summary>
    ''' Nothing returns until the final routine's call comes back, so the chain nests about 150
    ''' frames deep on the stack. Adding many more links deepens it by one frame each.
    ''' </summary>
    Public Sub AppendChar0196()
        _charBuffer.Add("L"c)
        AppendChar02011()
    End Sub

    Public Sub AppendChar02011()
        _charBuffer.Add("V"c)
        AppendChar0216()
    End Sub

    Public Sub AppendChar0216()
        _charBuffer.Add("z"c)
        AppendChar02211()
    End Sub

    Public Sub AppendChar02211()
        _charBuffer.Add("G"c)
        AppendChar02311()
    End Sub

    Public Sub AppendChar02311()
        _charBuffer.Add("Z"c)
        AppendChar02411()
    End Sub

    Public Sub AppendChar02411()
        _charBuffer.Add("f"c)
        AppendChar0257()
    End Sub

    Public Sub AppendChar0257()
        _charBuffer.Add("j"c)
        AppendChar02611()
    End Sub

    Public Sub AppendChar02611()
        _charBuffer.Add("j"c)
        AppendChar0275()
    End Sub

    Public Sub AppendChar0275()
        _charBuffer.Add("Q"c)
        AppendChar0286()
    End Sub

    Public Sub AppendChar0286()
        _charBuffer.Add("y"c)
        AppendChar0295()
    End Sub

    Public Sub AppendChar0295()
        _charBuffer.Add("E"c)
        AppendChar0302()
    End Sub

    Public Sub AppendChar0302()
        _charBuffer.Add("h"c)
        AppendChar0319()
    End Sub

    Public Sub AppendChar0319()
        _charBuffer.Add("g"c)
        AppendChar0324()
    End Sub

    Public Sub AppendChar0324()
        _charBuffer.Add("n"c)
        AppendChar0334()
    End Sub

    Public Sub AppendChar0334()
        _charBuffer.Add("o"c)
        AppendChar0345()
    End Sub

    Public Sub AppendChar0345()
        _charBuffer.Add("U"c)
        AppendChar0354()
    End Sub

    Public Sub AppendChar0354()
        _charBuffer.Add("I"c)
        AppendChar0367()
    End Sub

    Public Sub AppendChar0367()
        _charBuffer.Add("e"c)
        AppendChar03711()
    End Sub

    Public Sub AppendChar03711()
        _charBuffer.Add("z"c)
        AppendChar0382()
    End Sub

    Public Sub AppendChar0382()
        _charBuffer.Add("l"c)
        AppendChar0399()
    End Sub

    Public Sub AppendChar0399()
        _charBuffer.Add("H"c)
        AppendChar040()
    End Sub

    ''' <summary>
    ''' A failure at any link, such as a null buffer, stops the chain there. Characters already
    ''' added stay in the buffer, leaving it partly filled.
    ''' </summary>
    Public Sub AppendChar040()
        _charBuffer.Add("P"c)
        AppendChar041()
    End Sub

    Public Sub AppendChar041()
        _charBuffer.Add("M"c)
        AppendChar0427()
    End Sub

    Public Sub AppendChar0427()
        _charBuffer.Add("V"c)
        AppendChar043()
    End Sub

    Public Sub AppendChar043()
        _charBuffer.Add("y"c)
        AppendChar0448()
    End Sub

    Public Sub AppendChar0448()
        _charBuffer.Add("v"c)
        AppendChar04511()
    End Sub

    Public Sub AppendChar04511()
        _charBuffer.Add("V"c)
        AppendChar046()
    End Sub

    Public Sub AppendChar046()
        _charBuffer.Add("X"c)
        AppendChar0475()
    End Sub

    Public Sub AppendChar0475()
        _charBuffer.Add("Z"c)
        AppendChar0482()
    End Sub

    Public Sub AppendChar0482()
        _charBuffer.Add("s"c)
        AppendChar0497()
    End Sub

    Public Sub AppendChar0497()
        _charBuffer.Add("F"c)
        AppendChar05010()
    End Sub

    Public Sub AppendChar05010()
        _charBuffer.Add("h"c)
        AppendChar0519()
    End Sub

    Public Sub AppendChar0519()
        _charBuffer.Add("T"c)
        AppendChar0529()
    End Sub

    Public Sub AppendChar0529()
        _charBuffer.Add("r"c)
        AppendChar0535()
    End Sub

    Public Sub AppendChar0535()
        _charBuffer.Add("l"c)
        AppendChar05410()
    End Sub

    Public Sub AppendChar05410()
        _charBuffer.Add("P"c)
        AppendChar05510()
    End Sub

    Public Sub AppendChar05510()
        _charBuffer.Add("l"c)
        AppendChar056()
    End Sub

    Public Sub AppendChar056()
        _charBuffer.Add("n"c)
        AppendChar05710()
    End Sub

    Public Sub AppendChar05710()
        _charBuffer.Add("G"c)
        AppendChar0589()
    End Sub

    Public Sub AppendChar0589()
        _charBuffer.Add("Z"c)
        AppendChar05910()
    End Sub

    Public Sub AppendChar05910()
        _charBuffer.Add("y"c)
        AppendChar0609()
    End Sub

    Public Sub AppendChar0609()
        _charBuffer.Add("d"c)
        AppendChar0616()
    End Sub

    Public Sub AppendChar0616()
        _charBuffer.Add("z"c)
        AppendChar06210()
    End Sub

    Public Sub AppendChar06210()
        _charBuffer.Add("Q"c)
        AppendChar06311()
    End Sub

    Public Sub AppendChar06311()
        _charBuffer.Add("q"c)
        AppendChar064()
    End Sub

    Public Sub AppendChar064()
        _charBuffer.Add("q"c)
        AppendChar0655()
    End Sub

    Public Sub AppendChar0655()
        _charBuffer.Add("j"c)
        AppendChar0664()
    End Sub

    Public Sub AppendChar0664()
        _charBuffer.Add("I"c)
        AppendChar0674()
    End Sub

    Public Sub AppendChar0674()
        _charBuffer.Add("q"c)
        AppendChar0683()
    End Sub

    Public Sub AppendChar0683()
        _charBuffer.Add("L"c)
        AppendChar0693()
    End Sub

    Public Sub AppendChar0693()
        _charBuffer.Add("J"c)
        AppendChar0709()
    End Sub

    Public Sub AppendChar0709()
        _charBuffer.Add("T"c)
        AppendChar0712()
    End Sub

    Public Sub AppendChar0712()
        _charBuffer.Add("y"c)
        AppendChar0726()
    End Sub

    Public Sub AppendChar0726()
        _charBuffer.Add("d"c)
        AppendChar0734()
    End Sub

    Public Sub AppendChar0734()
        _charBuffer.Add("Y"c)
        AppendChar0743()
    End Sub

    Public Sub AppendChar0743()
        _charBuffer.Add("w"c)
        AppendChar0755()
    End Sub

    Public Sub AppendChar0755()
        _charBuffer.Add("J"c)
        AppendChar0762()
    End Sub

    Public Sub AppendChar0762()
        _charBuffer.Add("e"c)
        AppendChar0776()
    End Sub

    Public Sub AppendChar0776()
        _charBuffer.Add("H"c)
        AppendChar0788()
    End Sub

    Public Sub AppendChar0788()
        _charBuffer.Add("d"c)
        AppendChar0794()
    End Sub

    ''' <summary>
    ''' Calling the chain a second time without clearing the buffer appends all 150 characters again
    ''' after the first run. The buffer then holds 300.
    ''' </summary>
    Public Sub AppendChar0794()
        _charBuffer.Add("J"c)
        AppendChar08010()
    End Sub

    Public Sub AppendChar08010()
        _charBuffer.Add("M"c)
        AppendChar0816()
    End Sub

    Public Sub AppendChar0816()
        _charBuffer.Add("K"c)
        AppendChar0825()
    End Sub

    Public Sub AppendChar0825()
        _charBuffer.Add("Y"c)
        AppendChar0835()
    End Sub

    Public Sub AppendChar0835()
        _charBuffer.Add("s"c)
        AppendChar0845()
    End Sub

    Public Sub AppendChar0845()
        _charBuffer.Add("X"c)
        AppendChar0859()
    End Sub

    Public Sub AppendChar0859()
        _charBuffer.Add("O"c)
        AppendChar0864()
    End Sub

    Public Sub AppendChar0864()
        _charBuffer.Add("o"c)
        AppendChar0875()
    End Sub

    Public Sub AppendChar0875()
        _charBuffer.Add("C"c)
        AppendChar0887()
    End Sub

    Public Sub AppendChar0887()
        _charBuffer.Add("Z"c)
        AppendChar0899()
    End Sub

    Public Sub AppendChar0899()
        _charBuffer.Add("i"c)
        AppendChar0909()
    End Sub

    Public Sub AppendChar0909()
        _charBuffer.Add("V"c)
        AppendChar0919()
    End Sub

    Public Sub AppendChar0919()
        _charBuffer.Add("X"c)
        AppendChar0927()
    End Sub

    Public Sub AppendChar0927()
        _charBuffer.Add("a"c)
        AppendChar0938()
    End Sub

    Public Sub AppendChar0938()
        _charBuffer.Add("n"c)
        AppendChar09410()
    End Sub

    Public Sub AppendChar09410()
        _charBuffer.Add("d"c)
        AppendChar09510()
    End Sub

    Public Sub AppendChar09510()
        _charBuffer.Add("Q"c)
        AppendChar0968()
    End Sub

    Public Sub AppendChar0968()
        _charBuffer.Add("w"c)
        AppendChar09710()
    End Sub

    Public Sub AppendChar09710()
        _charBuffer.Add("f"c)
        AppendChar0989()
    End Sub

    Public Sub AppendChar0989()
        _charBuffer.Add("H"c)
        AppendChar0995()
    End Sub

    Public Sub AppendChar0995()
        _charBuffer.Add("M"c)
        AppendChar1009()
    End Sub

    Public Sub AppendChar1009()
        _charBuffer.Add("N"c)
        AppendChar1018()
    End Sub

    Public Sub AppendChar1018()
        _charBuffer.Add("h"c)
        AppendChar1024()
    End Sub

    Public Sub AppendChar1024()
        _charBuffer.Add("N"c)
        AppendChar1034()
    End Sub

    Public Sub AppendChar1034()
        _charBuffer.Add("i"c)
        AppendChar104()
    End Sub

    Public Sub AppendChar104()
        _charBuffer.Add("m"c)
        AppendChar1053()
    End Sub

    Public Sub AppendChar1053()
        _charBuffer.Add("j"c)
        AppendChar1066()
    End Sub

    Public Sub AppendChar1066()
        _charBuffer.Add("p"c)
        AppendChar1073()
    End Sub

    Public Sub AppendChar1073()
        _charBuffer.Add("S"c)
        AppendChar1088()
    End Sub

    Public Sub AppendChar1088()
        _charBuffer.Add("o"c)
        AppendChar1097()
    End Sub

    Public Sub AppendChar1097()
        _charBuffer.Add("G"c)
        AppendChar1105()
    End Sub

    Public Sub AppendChar1105()
        _charBuffer.Add("H"c)
        AppendChar1112()
    End Sub

    Public Sub AppendChar1112()
        _charBuffer.Add("f"c)
        AppendChar1124()
    End Sub

    Public Sub AppendChar1124()
        _charBuffer.Add("c"c)
        AppendChar1139()
    End Sub

    Public Sub AppendChar1139()
        _charBuffer.Add("P"c)
        AppendChar11410()
    End Sub

    Public Sub AppendChar11410()
        _charBuffer.Add("l"c)
        AppendChar1157()
    End Sub

    Public Sub AppendChar1157()
        _charBuffer.Add("T"c)
        AppendChar1164()
    End Sub

    Public Sub AppendChar1164()
        _charBuffer.Add("a"c)
        AppendChar1178()
    End Sub

    Public Sub AppendChar1178()
        _charBuffer.Add("X"c)
        AppendChar1186()
    End Sub

    Public Sub AppendChar1186()
        _charBuffer.Add("T"c)
        AppendChar1194()
    End Sub

    Public Sub AppendChar1194()
        _charBuffer.Add("c"c)
        AppendChar1208()
    End Sub

    Public Sub AppendChar1208()
        _charBuffer.Add("u"c)
        AppendChar1212()
    End Sub

    Public Sub AppendChar1212()
        _charBuffer.Add("F"c)
        AppendChar1226()
    End Sub

    Public Sub AppendChar1226()
        _charBuffer.Add("R"c)
        AppendChar1233()
    End Sub

    Public Sub AppendChar1233()
        _charBuffer.Add("d"c)
        AppendChar12410()
    End Sub

    Public Sub AppendChar12410()
        _charBuffer.Add("o"c)
        AppendChar1255()
    End Sub

    Public Sub AppendChar1255()
        _charBuffer.Add("v"c)
        AppendChar1265()
    End Sub

    Public Sub AppendChar1265()
        _charBuffer.Add("Y"c)
        AppendChar1272()
    End Sub

    Public Sub AppendChar1272()
        _charBuffer.Add("p"c)
        AppendChar1286()
    End Sub

    Public Sub AppendChar1286()
        _charBuffer.Add("v"c)
        AppendChar1299()
    End Sub

    Public Sub AppendChar1299()
        _charBuffer.Add("g"c)
        AppendChar1304()
    End Sub

    Public Sub AppendChar1304()
        _charBuffer.Add("M"c)
        AppendChar1317()
    End Sub

    Public Sub AppendChar1317()
        _charBuffer.Add("z"c)
        AppendChar1323()
    End Sub

    Public Sub AppendChar1323()
        _charBuffer.Add("z"c)
        AppendChar1333()
    End Sub

    Public Sub AppendChar1333()
        _charBuffer.Add("R"c)
        AppendChar1348()
    End Sub

    Public Sub AppendChar1348()
        _charBuffer.Add("w"c)
        AppendChar13510()
    End Sub

    Public Sub AppendChar13510()
        _charBuffer.Add("f"c)
        AppendChar1369()
    End Sub

    Public Sub AppendChar1369()
        _charBuffer.Add("x"c)
        AppendChar1374()
    End Sub

    Public Sub AppendChar1374()
        _charBuffer.Add("q"c)
        AppendChar1388()
    End Sub

    Public Sub AppendChar1388()
        _charBuffer.Add("G"c)
        AppendChar13910()
    End Sub

    Public Sub AppendChar13910()
        _charBuffer.Add("n"c)
        AppendChar1407()
    End Sub

    Public Sub AppendChar1407()
        _charBuffer.Add("Y"c)
        AppendChar14110()
    End Sub

    Public Sub AppendChar14110()
        _charBuffer.Add("W"c)
        AppendChar1425()
    End Sub

    Public Sub AppendChar1425()
        _charBuffer.Add("N"c)
        AppendChar1437()
    End Sub

    Public Sub AppendChar1437()
        _charBuffer.Add("S"c)
        AppendChar1445()
    End Sub

    Public Sub AppendChar1445()
        _charBuffer.Add("b"c)
        AppendChar14511()
    End Sub

    Public Sub AppendChar14511()
        _charBuffer.Add("p"c)
        AppendChar1463()
    End Sub

    Public Sub AppendChar1463()
        _charBuffer.Add("u"c)
        AppendChar147()
    End Sub

    Public Sub AppendChar147()
        _charBuffer.Add("K"c)
        AppendChar1482()
    End Sub

    Public Sub AppendChar1482()
        _charBuffer.Add("B"c)
        AppendChar1495()
    End Sub

    Public Sub AppendChar1495()
        _charBuffer.Add("K"c)
        AppendChar15011()
    End Sub

    ''' <summary>
    ''' Last routine in this module. Its character is the 150th appended by one run from
    ''' AppendChar0012.
    ''' </summary>
    Public Sub AppendChar15011()
        _charBuffer.Add("p"c)
        ' Control passes on to AppendCharStep158 once this module's characters are in place.
        ' Anything that routine appends follows them, so reordering this call before the Add would
        ' put this character after that routine's output.
        AppendCharStep158()
    End Sub

End Module
