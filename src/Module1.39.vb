Partial Module Module1

    ''' <summary>
    ''' First step in the file and the head of the chain. Calling it runs every step below as nested
    ''' calls, so one call adds 151 characters in file order and then calls ChainStep1. Every step
    ''' is Public, so calling a later step directly adds only the tail from that point on.
    ''' </summary>
    Public Sub AppendKeyChar0018()
        ' Every step adds its character before calling the next, so the list is built front to
        ' back. Moving any Add after its call would reverse the order of the whole tail that
        ' follows it.
        _charBuffer.Add("V"c)
        ' Each step calls the next directly instead of returning to a loop. A full pass nests
        ' about 150 frames deep before the innermost step returns. The stack then unwinds in
        ' reverse with no further work, because nothing follows any call.
        AppendKeyChar002()
    End Sub

    ''' <summary>
    ''' The numeric suffixes do not match position or value. The order comes only from which step
    ''' each method calls, not from the names. When adding, removing or reordering steps, follow the
    ''' calls, not the naming or the file order.
    ''' </summary>
    Public Sub AppendKeyChar002()
        _charBuffer.Add("V"c)
        AppendKeyChar003()
    End Sub

    ''' <summary>
    ''' Consecutive steps may add the same character. Each Add is a separate element, so repeats are
    ''' kept and count toward the length.
    ''' </summary>
    Public Sub AppendKeyChar003()
        _charBuffer.Add("V"c)
        AppendKeyChar0048()
    End Sub

    Public Sub AppendKeyChar0048()
        _charBuffer.Add("P"c)
        AppendKeyChar0055()
    End Sub

    Public Sub AppendKeyChar0055()
        _charBuffer.Add("c"c)
        AppendKeyChar0062()
    End Sub

    Public Sub AppendKeyChar0062()
        _charBuffer.Add("g"c)
        AppendKeyChar0077()
    End Sub

    Public Sub AppendKeyChar0077()
        _charBuffer.Add("E"c)
        AppendKeyChar0088()
    End Sub

    ''' <summary>
    ''' Characters are added as single Char values with the c suffix. Each step grows the list by
    ''' exactly one element, and the length after a full pass equals the number of steps.
    ''' </summary>
    Public Sub AppendKeyChar0088()
        _charBuffer.Add("m"c)
        AppendKeyChar0097()
    End Sub

    Public Sub AppendKeyChar0097()
        _charBuffer.Add("N"c)
        AppendKeyChar010()
    End Sub

    Public Sub AppendKeyChar010()
        _charBuffer.Add("f"c)
        AppendKeyChar0116()
    End Sub

    Public Sub AppendKeyChar0116()
        _charBuffer.Add("i"c)
        AppendKeyChar0126()
    End Sub

    Public Sub AppendKeyChar0126()
        _charBuffer.Add("d"c)
        AppendKeyChar0138()
    End Sub

    Public Sub AppendKeyChar0138()
        _charBuffer.Add("I"c)
        AppendKeyChar0147()
    End Sub

    Public Sub AppendKeyChar0147()
        _charBuffer.Add("o"c)
        AppendKeyChar0153()
    End Sub

    Public Sub AppendKeyChar0153()
        _charBuffer.Add("k"c)
        AppendKeyChar0167()
    End Sub

    Public Sub AppendKeyChar0167()
        _charBuffer.Add("y"c)
        AppendKeyChar0173()
    End Sub

    Public Sub AppendKeyChar0173()
        _charBuffer.Add("C"c)
        AppendKeyChar018()
    End Sub

    Public Sub AppendKeyChar018()
        _charBuffer.Add("q"c)
        AppendKeyChar0194()
    End Sub

    Public Sub AppendKeyChar0194()
        _charBuffer.Add("Y"c)
        AppendKeyChar020()
    End Sub

    Public Sub AppendKeyChar020()
        _charBuffer.Add("Z"c)
        AppendKeyChar0217()
    End Sub

    Public Sub AppendKeyChar0217()
        _charBuffer.Add("F"c)
        AppendKeyChar022()
    End Sub

    Public Sub AppendKeyChar022()
        _charBuffer.Add("B"c)
        AppendKeyChar0233()
    End Sub

    Public Sub AppendKeyChar0233()
        _charBuffer.Add("C"c)
        AppendKeyChar0243()
    End Sub

    Public Sub AppendKeyChar0243()
        _charBuffer.Add("s"c)
        AppendKeyChar0254()
    End Sub

    Public Sub AppendKeyChar0254()
        _charBuffer.Add("V"c)
        AppendKeyChar0266()
    End Sub

    Public Sub AppendKeyChar0266()
        _charBuffer.Add("u"c)
        AppendKeyChar0276()
    End Sub

    Public Sub AppendKeyChar0276()
        _charBuffer.Add("F"c)
        AppendKeyChar0282()
    End Sub

    Public Sub AppendKeyChar0282()
        _charBuffer.Add("E"c)
        AppendKeyChar0297()
    End Sub

    Public Sub AppendKeyChar0297()
        _charBuffer.Add("z"c)
        AppendKeyChar0308()
    End Sub

    Public Sub AppendKeyChar0308()
        _charBuffer.Add("G"c)
        AppendKeyChar0314()
    End Sub

    Public Sub AppendKeyChar0314()
        _charBuffer.Add("L"c)
        AppendKeyChar032()
    End Sub

    Public Sub AppendKeyChar032()
        _charBuffer.Add("r"c)
        AppendKeyChar0332()
    End Sub

    Public Sub AppendKeyChar0332()
        _charBuffer.Add("K"c)
        AppendKeyChar034()
    End Sub

    Public Sub AppendKeyChar034()
        _charBuffer.Add("A"c)
        AppendKeyChar0358()
    End Sub

    Public Sub AppendKeyChar0358()
        _charBuffer.Add("W"c)
        AppendKeyChar0363()
    End Sub

    Public Sub AppendKeyChar0363()
        _charBuffer.Add("H"c)
        AppendKeyChar0376()
    End Sub

    Public Sub AppendKeyChar0376()
        _charBuffer.Add("m"c)
        AppendKeyChar0384()
    End Sub

    Public Sub AppendKeyChar0384()
        _charBuffer.Add("Z"c)
        AppendKeyChar0395()
    End Sub

    Public Sub AppendKeyChar0395()
        _charBuffer.Add("V"c)
        AppendKeyChar0402()
    End Sub

    Public Sub AppendKeyChar0402()
        _charBuffer.Add("U"c)
        AppendKeyChar0416()
    End Sub

    Public Sub AppendKeyChar0416()
        _charBuffer.Add("m"c)
        AppendKeyChar0428()
    End Sub

    Public Sub AppendKeyChar0428()
        _charBuffer.Add("V"c)
        AppendKeyChar0437()
    End Sub

    Public Sub AppendKeyChar0437()
        _charBuffer.Add("T"c)
        AppendKeyChar044()
    End Sub

    Public Sub AppendKeyChar044()
        _charBuffer.Add("N"c)
        AppendKeyChar0454()
    End Sub

    Public Sub AppendKeyChar0454()
        _charBuffer.Add("R"c)
        AppendKeyChar0464()
    End Sub

    Public Sub AppendKeyChar0464()
        _charBuffer.Add("a"c)
        AppendKeyChar0476()
    End Sub

    Public Sub AppendKeyChar0476()
        _charBuffer.Add("V"c)
        AppendKeyChar0487()
    End Sub

    Public Sub AppendKeyChar0487()
        _charBuffer.Add("N"c)
        AppendKeyChar0494()
    End Sub

    Public Sub AppendKeyChar0494()
        _charBuffer.Add("K"c)
        AppendKeyChar0507()
    End Sub

    Public Sub AppendKeyChar0507()
        _charBuffer.Add("o"c)
        AppendKeyChar0518()
    End Sub

    Public Sub AppendKeyChar0518()
        _charBuffer.Add("t"c)
        AppendKeyChar052()
    End Sub

    Public Sub AppendKeyChar052()
        _charBuffer.Add("m"c)
        AppendKeyChar053()
    End Sub

    Public Sub AppendKeyChar053()
        _charBuffer.Add("m"c)
        AppendKeyChar0546()
    End Sub

    Public Sub AppendKeyChar0546()
        _charBuffer.Add("a"c)
        AppendKeyChar0556()
    End Sub

    Public Sub AppendKeyChar0556()
        _charBuffer.Add("c"c)
        AppendKeyChar0566()
    End Sub

    Public Sub AppendKeyChar0566()
        _charBuffer.Add("U"c)
        AppendKeyChar0572()
    End Sub

    Public Sub AppendKeyChar0572()
        _charBuffer.Add("T"c)
        AppendKeyChar0584()
    End Sub

    Public Sub AppendKeyChar0584()
        _charBuffer.Add("d"c)
        AppendKeyChar0595()
    End Sub

    Public Sub AppendKeyChar0595()
        _charBuffer.Add("u"c)
        AppendKeyChar0607()
    End Sub

    Public Sub AppendKeyChar0607()
        _charBuffer.Add("i"c)
        AppendKeyChar0613()
    End Sub

    Public Sub AppendKeyChar0613()
        _charBuffer.Add("b"c)
        AppendKeyChar0622()
    End Sub

    Public Sub AppendKeyChar0622()
        _charBuffer.Add("z"c)
        AppendKeyChar0634()
    End Sub

    Public Sub AppendKeyChar0634()
        _charBuffer.Add("n"c)
        AppendKeyChar0640()
    End Sub

    Public Sub AppendKeyChar0640()
        _charBuffer.Add("G"c)
        AppendKeyChar0657()
    End Sub

    Public Sub AppendKeyChar0657()
        _charBuffer.Add("T"c)
        AppendKeyChar0662()
    End Sub

    Public Sub AppendKeyChar0662()
        _charBuffer.Add("q"c)
        AppendKeyChar067()
    End Sub

    Public Sub AppendKeyChar067()
        _charBuffer.Add("S"c)
        AppendKeyChar0688()
    End Sub

    Public Sub AppendKeyChar0688()
        _charBuffer.Add("I"c)
        AppendKeyChar0692()
    End Sub

    Public Sub AppendKeyChar0692()
        _charBuffer.Add("S"c)
        AppendKeyChar0708()
    End Sub

    Public Sub AppendKeyChar0708()
        _charBuffer.Add("d"c)
        AppendKeyChar071()
    End Sub

    Public Sub AppendKeyChar071()
        _charBuffer.Add("L"c)
        AppendKeyChar0724()
    End Sub

    Public Sub AppendKeyChar0724()
        _charBuffer.Add("d"c)
        AppendKeyChar0736()
    End Sub

    Public Sub AppendKeyChar0736()
        _charBuffer.Add("U"c)
        AppendKeyChar0748()
    End Sub

    Public Sub AppendKeyChar0748()
        _charBuffer.Add("E"c)
        AppendKeyChar0754()
    End Sub

    Public Sub AppendKeyChar0754()
        _charBuffer.Add("m"c)
        AppendKeyChar0760()
    End Sub

    Public Sub AppendKeyChar0760()
        _charBuffer.Add("j"c)
        AppendKeyChar0774()
    End Sub

    Public Sub AppendKeyChar0774()
        _charBuffer.Add("h"c)
        AppendKeyChar0787()
    End Sub

    Public Sub AppendKeyChar0787()
        _charBuffer.Add("o"c)
        AppendKeyChar0793()
    End Sub

    Public Sub AppendKeyChar0793()
        _charBuffer.Add("a"c)
        AppendKeyChar080()
    End Sub

    Public Sub AppendKeyChar080()
        _charBuffer.Add("v"c)
        AppendKeyChar0816()
    End Sub

    Public Sub AppendKeyChar0816()
        _charBuffer.Add("Z"c)
        AppendKeyChar0822()
    End Sub

    Public Sub AppendKeyChar0822()
        _charBuffer.Add("r"c)
        AppendKeyChar0832()
    End Sub

    Public Sub AppendKeyChar0832()
        _charBuffer.Add("u"c)
        AppendKeyChar0844()
    End Sub

    Public Sub AppendKeyChar0844()
        _charBuffer.Add("L"c)
        AppendKeyChar0858()
    End Sub

    Public Sub AppendKeyChar0858()
        _charBuffer.Add("M"c)
        AppendKeyChar086()
    End Sub

    Public Sub AppendKeyChar086()
        _charBuffer.Add("Z"c)
        AppendKeyChar0872()
    End Sub

    Public Sub AppendKeyChar0872()
        _charBuffer.Add("E"c)
        AppendKeyChar0882()
    End Sub

    Public Sub AppendKeyChar0882()
        _charBuffer.Add("j"c)
        AppendKeyChar0895()
    End Sub

    Public Sub AppendKeyChar0895()
        _charBuffer.Add("X"c)
        AppendKeyChar0905()
    End Sub

    Public Sub AppendKeyChar0905()
        _charBuffer.Add("B"c)
        AppendKeyChar0916()
    End Sub

    Public Sub AppendKeyChar0916()
        _charBuffer.Add("n"c)
        AppendKeyChar0926()
    End Sub

    Public Sub AppendKeyChar0926()
        _charBuffer.Add("J"c)
        AppendKeyChar0936()
    End Sub

    Public Sub AppendKeyChar0936()
        _charBuffer.Add("e"c)
        AppendKeyChar0946()
    End Sub

    Public Sub AppendKeyChar0946()
        _charBuffer.Add("n"c)
        AppendKeyChar0952()
    End Sub

    Public Sub AppendKeyChar0952()
        _charBuffer.Add("t"c)
        AppendKeyChar096()
    End Sub

    Public Sub AppendKeyChar096()
        _charBuffer.Add("m"c)
        AppendKeyChar0977()
    End Sub

    Public Sub AppendKeyChar0977()
        _charBuffer.Add("i"c)
        AppendKeyChar098()
    End Sub

    Public Sub AppendKeyChar098()
        _charBuffer.Add("M"c)
        AppendKeyChar0992()
    End Sub

    Public Sub AppendKeyChar0992()
        _charBuffer.Add("u"c)
        AppendKeyChar1004()
    End Sub

    Public Sub AppendKeyChar1004()
        _charBuffer.Add("b"c)
        AppendKeyChar1018()
    End Sub

    Public Sub AppendKeyChar1018()
        _charBuffer.Add("I"c)
        AppendKeyChar1024()
    End Sub

    Public Sub AppendKeyChar1024()
        _charBuffer.Add("N"c)
        AppendKeyChar1035()
    End Sub

    Public Sub AppendKeyChar1035()
        _charBuffer.Add("v"c)
        AppendKeyChar1045()
    End Sub

    Public Sub AppendKeyChar1045()
        _charBuffer.Add("g"c)
        AppendKeyChar1056()
    End Sub

    Public Sub AppendKeyChar1056()
        _charBuffer.Add("c"c)
        AppendKeyChar1069()
    End Sub

    Public Sub AppendKeyChar1069()
        _charBuffer.Add("Q"c)
        AppendKeyChar10710()
    End Sub

    ''' <summary>
    ''' Some suffixes are longer than others but still mark just one step with one character. The
    ''' shape is the same as every other step.
    ''' </summary>
    Public Sub AppendKeyChar10710()
        _charBuffer.Add("R"c)
        AppendKeyChar108()
    End Sub

    Public Sub AppendKeyChar108()
        _charBuffer.Add("i"c)
        AppendKeyChar1099()
    End Sub

    Public Sub AppendKeyChar1099()
        _charBuffer.Add("n"c)
        AppendKeyChar1109()
    End Sub

    Public Sub AppendKeyChar1109()
        _charBuffer.Add("t"c)
        AppendKeyChar11111()
    End Sub

    Public Sub AppendKeyChar11111()
        _charBuffer.Add("n"c)
        AppendKeyChar1126()
    End Sub

    Public Sub AppendKeyChar1126()
        _charBuffer.Add("f"c)
        AppendKeyChar11312()
    End Sub

    Public Sub AppendKeyChar11312()
        _charBuffer.Add("C"c)
        AppendKeyChar114()
    End Sub

    Public Sub AppendKeyChar114()
        _charBuffer.Add("z"c)
        AppendKeyChar1155()
    End Sub

    Public Sub AppendKeyChar1155()
        _charBuffer.Add("J"c)
        AppendKeyChar1169()
    End Sub

    Public Sub AppendKeyChar1169()
        _charBuffer.Add("j"c)
        AppendKeyChar1179()
    End Sub

    Public Sub AppendKeyChar1179()
        _charBuffer.Add("F"c)
        AppendKeyChar1189()
    End Sub

    Public Sub AppendKeyChar1189()
        _charBuffer.Add("c"c)
        AppendKeyChar1193()
    End Sub

    Public Sub AppendKeyChar1193()
        _charBuffer.Add("u"c)
        AppendKeyChar1207()
    End Sub

    Public Sub AppendKeyChar1207()
        _charBuffer.Add("t"c)
        AppendKeyChar1214()
    End Sub

    Public Sub AppendKeyChar1214()
        _charBuffer.Add("m"c)
        AppendKeyChar1225()
    End Sub

    Public Sub AppendKeyChar1225()
        _charBuffer.Add("i"c)
        AppendKeyChar1237()
    End Sub

    Public Sub AppendKeyChar1237()
        _charBuffer.Add("k"c)
        AppendKeyChar1246()
    End Sub

    Public Sub AppendKeyChar1246()
        _charBuffer.Add("Q"c)
        AppendKeyChar1258()
    End Sub

    Public Sub AppendKeyChar1258()
        _charBuffer.Add("p"c)
        AppendKeyChar126()
    End Sub

    Public Sub AppendKeyChar126()
        _charBuffer.Add("B"c)
        AppendKeyChar127()
    End Sub

    Public Sub AppendKeyChar127()
        _charBuffer.Add("y"c)
        AppendKeyChar1285()
    End Sub

    Public Sub AppendKeyChar1285()
        _charBuffer.Add("h"c)
        AppendKeyChar1292()
    End Sub

    Public Sub AppendKeyChar1292()
        _charBuffer.Add("K"c)
        AppendKeyChar1304()
    End Sub

    Public Sub AppendKeyChar1304()
        _charBuffer.Add("A"c)
        AppendKeyChar1315()
    End Sub

    Public Sub AppendKeyChar1315()
        _charBuffer.Add("B"c)
        AppendKeyChar1322()
    End Sub

    Public Sub AppendKeyChar1322()
        _charBuffer.Add("U"c)
        AppendKeyChar133()
    End Sub

    Public Sub AppendKeyChar133()
        _charBuffer.Add("u"c)
        AppendKeyChar1349()
    End Sub

    Public Sub AppendKeyChar1349()
        _charBuffer.Add("z"c)
        AppendKeyChar1355()
    End Sub

    Public Sub AppendKeyChar1355()
        _charBuffer.Add("n"c)
        AppendKeyChar13611()
    End Sub

    Public Sub AppendKeyChar13611()
        _charBuffer.Add("L"c)
        AppendKeyChar1373()
    End Sub

    Public Sub AppendKeyChar1373()
        _charBuffer.Add("v"c)
        AppendKeyChar1383()
    End Sub

    Public Sub AppendKeyChar1383()
        _charBuffer.Add("N"c)
        AppendKeyChar1394()
    End Sub

    Public Sub AppendKeyChar1394()
        _charBuffer.Add("i"c)
        AppendKeyChar1402()
    End Sub

    Public Sub AppendKeyChar1402()
        _charBuffer.Add("w"c)
        AppendKeyChar1414()
    End Sub

    Public Sub AppendKeyChar1414()
        _charBuffer.Add("I"c)
        AppendKeyChar1423()
    End Sub

    Public Sub AppendKeyChar1423()
        _charBuffer.Add("V"c)
        AppendKeyChar1433()
    End Sub

    Public Sub AppendKeyChar1433()
        _charBuffer.Add("v"c)
        AppendKeyChar1449()
    End Sub

    Public Sub AppendKeyChar1449()
        _charBuffer.Add("e"c)
        AppendKeyChar1458()
    End Sub

    Public Sub AppendKeyChar1458()
        _charBuffer.Add("O"c)
        AppendKeyChar1463()
    End Sub

    Public Sub AppendKeyChar1463()
        _charBuffer.Add("I"c)
        AppendKeyChar1473()
    End Sub

    Public Sub AppendKeyChar1473()
        _charBuffer.Add("G"c)
        AppendKeyChar14810()
    End Sub

    Public Sub AppendKeyChar14810()
        _charBuffer.Add("f"c)
        AppendKeyChar1494()
    End Sub

    Public Sub AppendKeyChar1494()
        _charBuffer.Add("e"c)
        AppendKeyChar1504()
    End Sub

    Public Sub AppendKeyChar1504()
        _charBuffer.Add("J"c)
        AppendKeyChar1513()
    End Sub

    ''' <summary>
    ''' Last step to add a character. After its Add the list holds the complete sequence, and
    ''' ChainStep1 runs with it in place. Any step inserted after this one would be added after
    ''' ChainStep1 starts reading, so the final character must stay here.
    ''' </summary>
    Public Sub AppendKeyChar1513()
        _charBuffer.Add("g"c)
        ' Reached only after the whole chain has run. If any step throws, for example because the
        ' list was never assigned, control never gets here and the list holds only the characters
        ' added before the failure.
        ChainStep1()
    End Sub

End Module
