Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. A full run from here makes 151 nested calls and adds exactly 151
    ''' characters, in call order, then passes control to AppendCharacterStep1.
    ''' </summary>
    Public Sub AppendStep0015()
        ' Each step adds its character before calling the next, so the buffer ends up in chain
        ' order. Swapping these two lines in any step would reverse that order.
        _charBuffer.Add("Q"c)
        ' The chain is one nested call per character, so the deepest frame sits 151 calls down the
        ' stack. A much longer chain in this style would risk a stack overflow.
        AppendStep002()
    End Sub

    ''' <summary>
    ''' Every step is Public, so a caller can start anywhere in the chain. Starting here instead of
    ''' at AppendStep0015 leaves out the first character and yields only the rest of the sequence.
    ''' </summary>
    Public Sub AppendStep002()
        _charBuffer.Add("n"c)
        AppendStep0033()
    End Sub

    ''' <summary>
    ''' The digits in the step names are not consecutive or evenly spaced. Only the call at the end
    ''' of each step fixes the order, so a new step must be wired into its predecessor's call.
    ''' </summary>
    Public Sub AppendStep0033()
        _charBuffer.Add("S"c)
        AppendStep0044()
    End Sub

    Public Sub AppendStep0044()
        _charBuffer.Add("Y"c)
        AppendStep005()
    End Sub

    Public Sub AppendStep005()
        _charBuffer.Add("Q"c)
        AppendStep006()
    End Sub

    Public Sub AppendStep006()
        _charBuffer.Add("O"c)
        AppendStep0073()
    End Sub

    Public Sub AppendStep0073()
        _charBuffer.Add("P"c)
        AppendStep0085()
    End Sub

    ''' <summary>
    ''' The characters are compared by value, so case matters. "b" here and a "B" elsewhere are
    ''' different entries, and changing the case of any one alters the result.
    ''' </summary>
    Public Sub AppendStep0085()
        _charBuffer.Add("b"c)
        AppendStep0095()
    End Sub

    Public Sub AppendStep0095()
        _charBuffer.Add("z"c)
        AppendStep010()
    End Sub

    Public Sub AppendStep010()
        _charBuffer.Add("M"c)
        AppendStep0113()
    End Sub

    Public Sub AppendStep0113()
        _charBuffer.Add("e"c)
        AppendStep0122()
    End Sub

    Public Sub AppendStep0122()
        _charBuffer.Add("R"c)
        AppendStep0133()
    End Sub

    Public Sub AppendStep0133()
        _charBuffer.Add("s"c)
        AppendStep014()
    End Sub

    Public Sub AppendStep014()
        _charBuffer.Add("O"c)
        AppendStep015()
    End Sub

    Public Sub AppendStep015()
        _charBuffer.Add("C"c)
        AppendStep0162()
    End Sub

    Public Sub AppendStep0162()
        _charBuffer.Add("r"c)
        AppendStep017()
    End Sub

    Public Sub AppendStep017()
        _charBuffer.Add("m"c)
        AppendStep0185()
    End Sub

    Public Sub AppendStep0185()
        _charBuffer.Add("N"c)
        AppendStep0195()
    End Sub

    Public Sub AppendStep0195()
        _charBuffer.Add("X"c)
        AppendStep020()
    End Sub

    Public Sub AppendStep020()
        _charBuffer.Add("i"c)
        AppendStep0214()
    End Sub

    Public Sub AppendStep0214()
        _charBuffer.Add("g"c)
        AppendStep0224()
    End Sub

    Public Sub AppendStep0224()
        _charBuffer.Add("n"c)
        AppendStep0234()
    End Sub

    Public Sub AppendStep0234()
        _charBuffer.Add("Z"c)
        AppendStep024()
    End Sub

    Public Sub AppendStep024()
        _charBuffer.Add("i"c)
        AppendStep0253()
    End Sub

    Public Sub AppendStep0253()
        _charBuffer.Add("a"c)
        AppendStep0264()
    End Sub

    Public Sub AppendStep0264()
        _charBuffer.Add("Z"c)
        AppendStep0274()
    End Sub

    Public Sub AppendStep0274()
        _charBuffer.Add("P"c)
        AppendStep028()
    End Sub

    Public Sub AppendStep028()
        _charBuffer.Add("x"c)
        AppendStep0292()
    End Sub

    Public Sub AppendStep0292()
        _charBuffer.Add("i"c)
        AppendStep0304()
    End Sub

    Public Sub AppendStep0304()
        _charBuffer.Add("o"c)
        AppendStep0313()
    End Sub

    Public Sub AppendStep0313()
        _charBuffer.Add("S"c)
        AppendStep0324()
    End Sub

    Public Sub AppendStep0324()
        _charBuffer.Add("l"c)
        AppendStep033()
    End Sub

    Public Sub AppendStep033()
        _charBuffer.Add("A"c)
        AppendStep034()
    End Sub

    Public Sub AppendStep034()
        _charBuffer.Add("j"c)
        AppendStep0355()
    End Sub

    Public Sub AppendStep0355()
        _charBuffer.Add("s"c)
        AppendStep0365()
    End Sub

    Public Sub AppendStep0365()
        _charBuffer.Add("y"c)
        AppendStep0374()
    End Sub

    Public Sub AppendStep0374()
        _charBuffer.Add("Z"c)
        AppendStep0382()
    End Sub

    Public Sub AppendStep0382()
        _charBuffer.Add("l"c)
        AppendStep0392()
    End Sub

    Public Sub AppendStep0392()
        _charBuffer.Add("i"c)
        AppendStep040()
    End Sub

    Public Sub AppendStep040()
        _charBuffer.Add("C"c)
        AppendStep0412()
    End Sub

    ''' <summary>
    ''' This step and the next both add "f". They are two separate entries, and dropping either one
    ''' makes the sequence one character shorter.
    ''' </summary>
    Public Sub AppendStep0412()
        _charBuffer.Add("f"c)
        AppendStep0424()
    End Sub

    Public Sub AppendStep0424()
        _charBuffer.Add("f"c)
        AppendStep0433()
    End Sub

    Public Sub AppendStep0433()
        _charBuffer.Add("T"c)
        AppendStep0445()
    End Sub

    Public Sub AppendStep0445()
        _charBuffer.Add("N"c)
        AppendStep0452()
    End Sub

    Public Sub AppendStep0452()
        _charBuffer.Add("W"c)
        AppendStep0464()
    End Sub

    Public Sub AppendStep0464()
        _charBuffer.Add("F"c)
        AppendStep0472()
    End Sub

    Public Sub AppendStep0472()
        _charBuffer.Add("e"c)
        AppendStep0482()
    End Sub

    Public Sub AppendStep0482()
        _charBuffer.Add("K"c)
        AppendStep0492()
    End Sub

    Public Sub AppendStep0492()
        _charBuffer.Add("R"c)
        AppendStep0505()
    End Sub

    Public Sub AppendStep0505()
        _charBuffer.Add("j"c)
        AppendStep0512()
    End Sub

    Public Sub AppendStep0512()
        _charBuffer.Add("i"c)
        AppendStep052()
    End Sub

    Public Sub AppendStep052()
        _charBuffer.Add("G"c)
        AppendStep0535()
    End Sub

    Public Sub AppendStep0535()
        _charBuffer.Add("o"c)
        AppendStep054()
    End Sub

    Public Sub AppendStep054()
        _charBuffer.Add("N"c)
        AppendStep0555()
    End Sub

    Public Sub AppendStep0555()
        _charBuffer.Add("P"c)
        AppendStep0563()
    End Sub

    Public Sub AppendStep0563()
        _charBuffer.Add("d"c)
        AppendStep0574()
    End Sub

    Public Sub AppendStep0574()
        _charBuffer.Add("N"c)
        AppendStep0584()
    End Sub

    Public Sub AppendStep0584()
        _charBuffer.Add("k"c)
        AppendStep0594()
    End Sub

    Public Sub AppendStep0594()
        _charBuffer.Add("x"c)
        AppendStep060()
    End Sub

    Public Sub AppendStep060()
        _charBuffer.Add("q"c)
        AppendStep0613()
    End Sub

    Public Sub AppendStep0613()
        _charBuffer.Add("z"c)
        AppendStep0622()
    End Sub

    Public Sub AppendStep0622()
        _charBuffer.Add("S"c)
        AppendStep063()
    End Sub

    Public Sub AppendStep063()
        _charBuffer.Add("t"c)
        AppendStep0642()
    End Sub

    Public Sub AppendStep0642()
        _charBuffer.Add("L"c)
        AppendStep0654()
    End Sub

    ''' <summary>
    ''' This step and the next both add "t". Each counts as its own position in the buffer.
    ''' </summary>
    Public Sub AppendStep0654()
        _charBuffer.Add("t"c)
        AppendStep0664()
    End Sub

    Public Sub AppendStep0664()
        _charBuffer.Add("t"c)
        AppendStep067()
    End Sub

    Public Sub AppendStep067()
        _charBuffer.Add("R"c)
        AppendStep0683()
    End Sub

    Public Sub AppendStep0683()
        _charBuffer.Add("J"c)
        AppendStep0693()
    End Sub

    Public Sub AppendStep0693()
        _charBuffer.Add("V"c)
        AppendStep0705()
    End Sub

    Public Sub AppendStep0705()
        _charBuffer.Add("E"c)
        AppendStep0714()
    End Sub

    Public Sub AppendStep0714()
        _charBuffer.Add("R"c)
        AppendStep072()
    End Sub

    Public Sub AppendStep072()
        _charBuffer.Add("B"c)
        AppendStep0735()
    End Sub

    Public Sub AppendStep0735()
        _charBuffer.Add("f"c)
        AppendStep074()
    End Sub

    Public Sub AppendStep074()
        _charBuffer.Add("V"c)
        AppendStep0753()
    End Sub

    Public Sub AppendStep0753()
        _charBuffer.Add("C"c)
        AppendStep0765()
    End Sub

    Public Sub AppendStep0765()
        _charBuffer.Add("A"c)
        AppendStep0773()
    End Sub

    Public Sub AppendStep0773()
        _charBuffer.Add("T"c)
        AppendStep0785()
    End Sub

    ''' <summary>
    ''' This step and AppendStep079 both add "L". Removing either shifts every later character one
    ''' place earlier.
    ''' </summary>
    Public Sub AppendStep0785()
        _charBuffer.Add("L"c)
        AppendStep079()
    End Sub

    Public Sub AppendStep079()
        _charBuffer.Add("L"c)
        AppendStep0803()
    End Sub

    Public Sub AppendStep0803()
        _charBuffer.Add("U"c)
        AppendStep081()
    End Sub

    Public Sub AppendStep081()
        _charBuffer.Add("u"c)
        AppendStep082()
    End Sub

    Public Sub AppendStep082()
        _charBuffer.Add("E"c)
        AppendStep083()
    End Sub

    Public Sub AppendStep083()
        _charBuffer.Add("f"c)
        AppendStep0843()
    End Sub

    Public Sub AppendStep0843()
        _charBuffer.Add("y"c)
        AppendStep085()
    End Sub

    Public Sub AppendStep085()
        _charBuffer.Add("F"c)
        AppendStep0865()
    End Sub

    Public Sub AppendStep0865()
        _charBuffer.Add("L"c)
        AppendStep0874()
    End Sub

    Public Sub AppendStep0874()
        _charBuffer.Add("x"c)
        AppendStep0885()
    End Sub

    Public Sub AppendStep0885()
        _charBuffer.Add("n"c)
        AppendStep0893()
    End Sub

    Public Sub AppendStep0893()
        _charBuffer.Add("T"c)
        AppendStep0903()
    End Sub

    Public Sub AppendStep0903()
        _charBuffer.Add("O"c)
        AppendStep0914()
    End Sub

    Public Sub AppendStep0914()
        _charBuffer.Add("k"c)
        AppendStep092()
    End Sub

    Public Sub AppendStep092()
        _charBuffer.Add("p"c)
        AppendStep0935()
    End Sub

    Public Sub AppendStep0935()
        _charBuffer.Add("n"c)
        AppendStep0943()
    End Sub

    Public Sub AppendStep0943()
        _charBuffer.Add("r"c)
        AppendStep095()
    End Sub

    Public Sub AppendStep095()
        _charBuffer.Add("C"c)
        AppendStep0962()
    End Sub

    Public Sub AppendStep0962()
        _charBuffer.Add("N"c)
        AppendStep0974()
    End Sub

    Public Sub AppendStep0974()
        _charBuffer.Add("m"c)
        AppendStep098()
    End Sub

    Public Sub AppendStep098()
        _charBuffer.Add("I"c)
        AppendStep0993()
    End Sub

    Public Sub AppendStep0993()
        _charBuffer.Add("T"c)
        AppendStep100()
    End Sub

    Public Sub AppendStep100()
        _charBuffer.Add("d"c)
        AppendStep1012()
    End Sub

    Public Sub AppendStep1012()
        _charBuffer.Add("n"c)
        AppendStep102()
    End Sub

    Public Sub AppendStep102()
        _charBuffer.Add("V"c)
        AppendStep1035()
    End Sub

    Public Sub AppendStep1035()
        _charBuffer.Add("o"c)
        AppendStep1044()
    End Sub

    Public Sub AppendStep1044()
        _charBuffer.Add("M"c)
        AppendStep105()
    End Sub

    Public Sub AppendStep105()
        _charBuffer.Add("R"c)
        AppendStep1065()
    End Sub

    Public Sub AppendStep1065()
        _charBuffer.Add("h"c)
        AppendStep1075()
    End Sub

    Public Sub AppendStep1075()
        _charBuffer.Add("b"c)
        AppendStep1085()
    End Sub

    Public Sub AppendStep1085()
        _charBuffer.Add("T"c)
        AppendStep1096()
    End Sub

    Public Sub AppendStep1096()
        _charBuffer.Add("K"c)
        AppendStep1105()
    End Sub

    Public Sub AppendStep1105()
        _charBuffer.Add("P"c)
        AppendStep1112()
    End Sub

    Public Sub AppendStep1112()
        _charBuffer.Add("K"c)
        AppendStep112()
    End Sub

    Public Sub AppendStep112()
        _charBuffer.Add("C"c)
        AppendStep1132()
    End Sub

    Public Sub AppendStep1132()
        _charBuffer.Add("Y"c)
        AppendStep114()
    End Sub

    Public Sub AppendStep114()
        _charBuffer.Add("d"c)
        AppendStep1156()
    End Sub

    Public Sub AppendStep1156()
        _charBuffer.Add("w"c)
        AppendStep116()
    End Sub

    Public Sub AppendStep116()
        _charBuffer.Add("v"c)
        AppendStep1174()
    End Sub

    Public Sub AppendStep1174()
        _charBuffer.Add("m"c)
        AppendStep118()
    End Sub

    Public Sub AppendStep118()
        _charBuffer.Add("v"c)
        AppendStep1195()
    End Sub

    Public Sub AppendStep1195()
        _charBuffer.Add("F"c)
        AppendStep1202()
    End Sub

    Public Sub AppendStep1202()
        _charBuffer.Add("h"c)
        AppendStep1215()
    End Sub

    Public Sub AppendStep1215()
        _charBuffer.Add("w"c)
        AppendStep1223()
    End Sub

    Public Sub AppendStep1223()
        _charBuffer.Add("e"c)
        AppendStep1234()
    End Sub

    Public Sub AppendStep1234()
        _charBuffer.Add("p"c)
        AppendStep1242()
    End Sub

    Public Sub AppendStep1242()
        _charBuffer.Add("H"c)
        AppendStep1253()
    End Sub

    Public Sub AppendStep1253()
        _charBuffer.Add("T"c)
        AppendStep1263()
    End Sub

    Public Sub AppendStep1263()
        _charBuffer.Add("c"c)
        AppendStep1272()
    End Sub

    Public Sub AppendStep1272()
        _charBuffer.Add("N"c)
        AppendStep1283()
    End Sub

    Public Sub AppendStep1283()
        _charBuffer.Add("n"c)
        AppendStep1294()
    End Sub

    Public Sub AppendStep1294()
        _charBuffer.Add("S"c)
        AppendStep1303()
    End Sub

    Public Sub AppendStep1303()
        _charBuffer.Add("p"c)
        AppendStep1315()
    End Sub

    Public Sub AppendStep1315()
        _charBuffer.Add("N"c)
        AppendStep1326()
    End Sub

    Public Sub AppendStep1326()
        _charBuffer.Add("L"c)
        AppendStep1336()
    End Sub

    Public Sub AppendStep1336()
        _charBuffer.Add("r"c)
        AppendStep1342()
    End Sub

    Public Sub AppendStep1342()
        _charBuffer.Add("i"c)
        AppendStep1355()
    End Sub

    Public Sub AppendStep1355()
        _charBuffer.Add("g"c)
        AppendStep1366()
    End Sub

    Public Sub AppendStep1366()
        _charBuffer.Add("Y"c)
        AppendStep1372()
    End Sub

    Public Sub AppendStep1372()
        _charBuffer.Add("Q"c)
        AppendStep1386()
    End Sub

    Public Sub AppendStep1386()
        _charBuffer.Add("S"c)
        AppendStep139()
    End Sub

    Public Sub AppendStep139()
        _charBuffer.Add("g"c)
        AppendStep1406()
    End Sub

    Public Sub AppendStep1406()
        _charBuffer.Add("X"c)
        AppendStep1412()
    End Sub

    Public Sub AppendStep1412()
        _charBuffer.Add("k"c)
        AppendStep1425()
    End Sub

    ''' <summary>
    ''' This step and the next both add "d". They are not merged.
    ''' </summary>
    Public Sub AppendStep1425()
        _charBuffer.Add("d"c)
        AppendStep1434()
    End Sub

    Public Sub AppendStep1434()
        _charBuffer.Add("d"c)
        AppendStep1446()
    End Sub

    ''' <summary>
    ''' This step and the next both add "E". Both are kept.
    ''' </summary>
    Public Sub AppendStep1446()
        _charBuffer.Add("E"c)
        AppendStep1452()
    End Sub

    Public Sub AppendStep1452()
        _charBuffer.Add("E"c)
        AppendStep1465()
    End Sub

    Public Sub AppendStep1465()
        _charBuffer.Add("i"c)
        AppendStep1476()
    End Sub

    Public Sub AppendStep1476()
        _charBuffer.Add("Q"c)
        AppendStep1483()
    End Sub

    Public Sub AppendStep1483()
        _charBuffer.Add("J"c)
        AppendStep1495()
    End Sub

    Public Sub AppendStep1495()
        _charBuffer.Add("v"c)
        AppendStep1505()
    End Sub

    Public Sub AppendStep1505()
        _charBuffer.Add("H"c)
        AppendStep1512()
    End Sub

    ''' <summary>
    ''' Last step of this run, the 151st character when the chain starts at AppendStep0015.
    ''' </summary>
    Public Sub AppendStep1512()
        _charBuffer.Add("a"c)
        ' Control passes on without clearing or trimming the buffer. A second run through the
        ' chain appends another copy after the first rather than replacing it, so the buffer must
        ' be emptied between runs if a single sequence is expected.
        AppendCharacterStep1()
    End Sub

End Module
