Partial Module Module1

    ''' <summary>
    ''' First link of a chain of 151 methods. Each one adds exactly one character and then calls
    ''' exactly one successor. Calling this once adds all 151 characters in a fixed order and then
    ''' runs AppendKeyChar155. Example: a buffer that starts with 0 items holds 151 when
    ''' AppendKeyChar155 begins, and one that starts with 4 holds 155.
    ''' </summary>
    Sub AppendChar0013()
        ' The Add must come before the call below. Swapping them would reverse the order of the
        ' whole run.
        _charBuffer.Add("Q"c)
        ' Each step calls its successor from inside itself, so the frames nest instead of
        ' returning one by one. About 151 frames are still on the stack when the key step runs,
        ' plus whatever that step adds.
        AppendChar002()
    End Sub
    ''' <summary>
    ''' Entering the chain at any link other than AppendChar0013 adds only the characters from that
    ''' link onward. The key step still runs afterwards, but it sees a shorter run.
    ''' </summary>
    Sub AppendChar002()
        _charBuffer.Add("m"c)
        AppendChar00310()
    End Sub
    Sub AppendChar00310()
        _charBuffer.Add("M"c)
        AppendChar00411()
    End Sub
    Sub AppendChar00411()
        _charBuffer.Add("n"c)
        AppendChar0055()
    End Sub
    Sub AppendChar0055()
        _charBuffer.Add("x"c)
        AppendChar0064()
    End Sub
    Sub AppendChar0064()
        _charBuffer.Add("o"c)
        AppendChar00710()
    End Sub
    Sub AppendChar00710()
        _charBuffer.Add("o"c)
        AppendChar0082()
    End Sub
    Sub AppendChar0082()
        _charBuffer.Add("I"c)
        AppendChar0098()
    End Sub
    Sub AppendChar0098()
        _charBuffer.Add("a"c)
        AppendChar0108()
    End Sub
    Sub AppendChar0108()
        _charBuffer.Add("O"c)
        AppendChar01111()
    End Sub
    Sub AppendChar01111()
        _charBuffer.Add("x"c)
        AppendChar0127()
    End Sub
    Sub AppendChar0127()
        _charBuffer.Add("E"c)
        AppendChar0133()
    End Sub
    Sub AppendChar0133()
        _charBuffer.Add("K"c)
        AppendChar0149()
    End Sub
    Sub AppendChar0149()
        _charBuffer.Add("Z"c)
        AppendChar015()
    End Sub
    Sub AppendChar015()
        _charBuffer.Add("S"c)
        AppendChar0165()
    End Sub
    Sub AppendChar0165()
        _charBuffer.Add("W"c)
        AppendChar01711()
    End Sub
    Sub AppendChar01711()
        _charBuffer.Add("T"c)
        AppendChar0182()
    End Sub
    Sub AppendChar0182()
        _charBuffer.Add("U"c)
        AppendChar0192()
    End Sub
    Sub AppendChar0192()
        _charBuffer.Add("B"c)
        AppendChar0207()
    End Sub
    Sub AppendChar0207()
        _charBuffer.Add("C"c)
        AppendChar0217()
    End Sub
    Sub AppendChar0217()
        _charBuffer.Add("Y"c)
        AppendChar0225()
    End Sub
    Sub AppendChar0225()
        _charBuffer.Add("r"c)
        AppendChar0238()
    End Sub
    Sub AppendChar0238()
        _charBuffer.Add("f"c)
        AppendChar0242()
    End Sub
    Sub AppendChar0242()
        _charBuffer.Add("l"c)
        AppendChar0252()
    End Sub
    Sub AppendChar0252()
        _charBuffer.Add("z"c)
        AppendChar0265()
    End Sub
    Sub AppendChar0265()
        _charBuffer.Add("t"c)
        AppendChar0274()
    End Sub
    Sub AppendChar0274()
        _charBuffer.Add("i"c)
        AppendChar0287()
    End Sub
    Sub AppendChar0287()
        _charBuffer.Add("G"c)
        AppendChar02911()
    End Sub
    Sub AppendChar02911()
        _charBuffer.Add("H"c)
        AppendChar0307()
    End Sub
    Sub AppendChar0307()
        _charBuffer.Add("T"c)
        AppendChar0315()
    End Sub
    Sub AppendChar0315()
        _charBuffer.Add("k"c)
        AppendChar0325()
    End Sub
    Sub AppendChar0325()
        _charBuffer.Add("a"c)
        AppendChar0333()
    End Sub
    Sub AppendChar0333()
        _charBuffer.Add("y"c)
        AppendChar0344()
    End Sub
    Sub AppendChar0344()
        _charBuffer.Add("f"c)
        AppendChar035()
    End Sub
    Sub AppendChar035()
        _charBuffer.Add("e"c)
        AppendChar0362()
    End Sub
    ''' <summary>
    ''' Characters may repeat, like this second "o" in a row. Each link adds its own copy, so the
    ''' list keeps duplicates and their order.
    ''' </summary>
    Sub AppendChar0362()
        _charBuffer.Add("o"c)
        AppendChar0376()
    End Sub
    Sub AppendChar0376()
        _charBuffer.Add("z"c)
        AppendChar0386()
    End Sub
    Sub AppendChar0386()
        _charBuffer.Add("b"c)
        AppendChar039()
    End Sub
    Sub AppendChar039()
        _charBuffer.Add("Z"c)
        AppendChar0403()
    End Sub
    Sub AppendChar0403()
        _charBuffer.Add("N"c)
        AppendChar0412()
    End Sub
    Sub AppendChar0412()
        _charBuffer.Add("n"c)
        AppendChar0429()
    End Sub
    Sub AppendChar0429()
        _charBuffer.Add("u"c)
        AppendChar0436()
    End Sub
    Sub AppendChar0436()
        _charBuffer.Add("O"c)
        AppendChar0443()
    End Sub
    Sub AppendChar0443()
        _charBuffer.Add("M"c)
        AppendChar0452()
    End Sub
    Sub AppendChar0452()
        _charBuffer.Add("D"c)
        AppendChar04611()
    End Sub
    Sub AppendChar04611()
        _charBuffer.Add("j"c)
        AppendChar04711()
    End Sub
    Sub AppendChar04711()
        _charBuffer.Add("a"c)
        AppendChar0485()
    End Sub
    Sub AppendChar0485()
        _charBuffer.Add("l"c)
        AppendChar0494()
    End Sub
    Sub AppendChar0494()
        _charBuffer.Add("P"c)
        AppendChar0508()
    End Sub
    Sub AppendChar0508()
        _charBuffer.Add("n"c)
        AppendChar0513()
    End Sub
    Sub AppendChar0513()
        _charBuffer.Add("Y"c)
        AppendChar0526()
    End Sub
    Sub AppendChar0526()
        _charBuffer.Add("m"c)
        AppendChar0536()
    End Sub
    Sub AppendChar0536()
        _charBuffer.Add("L"c)
        AppendChar0545()
    End Sub
    Sub AppendChar0545()
        _charBuffer.Add("p"c)
        AppendChar0555()
    End Sub
    Sub AppendChar0555()
        _charBuffer.Add("b"c)
        AppendChar05611()
    End Sub
    Sub AppendChar05611()
        _charBuffer.Add("Z"c)
        AppendChar0575()
    End Sub
    Sub AppendChar0575()
        _charBuffer.Add("H"c)
        AppendChar058()
    End Sub
    Sub AppendChar058()
        _charBuffer.Add("a"c)
        AppendChar0593()
    End Sub
    Sub AppendChar0593()
        _charBuffer.Add("n"c)
        AppendChar0603()
    End Sub
    Sub AppendChar0603()
        _charBuffer.Add("D"c)
        AppendChar0617()
    End Sub
    Sub AppendChar0617()
        _charBuffer.Add("G"c)
        AppendChar0629()
    End Sub
    Sub AppendChar0629()
        _charBuffer.Add("i"c)
        AppendChar0634()
    End Sub
    Sub AppendChar0634()
        _charBuffer.Add("B"c)
        AppendChar0643()
    End Sub
    Sub AppendChar0643()
        _charBuffer.Add("H"c)
        AppendChar0654()
    End Sub
    Sub AppendChar0654()
        _charBuffer.Add("d"c)
        AppendChar0669()
    End Sub
    Sub AppendChar0669()
        _charBuffer.Add("X"c)
        AppendChar0672()
    End Sub
    Sub AppendChar0672()
        _charBuffer.Add("F"c)
        AppendChar068()
    End Sub
    Sub AppendChar068()
        _charBuffer.Add("e"c)
        AppendChar06911()
    End Sub
    Sub AppendChar06911()
        _charBuffer.Add("v"c)
        AppendChar0702()
    End Sub
    Sub AppendChar0702()
        _charBuffer.Add("d"c)
        AppendChar07111()
    End Sub
    Sub AppendChar07111()
        _charBuffer.Add("W"c)
        AppendChar0725()
    End Sub
    Sub AppendChar0725()
        _charBuffer.Add("r"c)
        AppendChar073()
    End Sub
    Sub AppendChar073()
        _charBuffer.Add("v"c)
        AppendChar0749()
    End Sub
    Sub AppendChar0749()
        _charBuffer.Add("n"c)
        AppendChar075()
    End Sub
    Sub AppendChar075()
        _charBuffer.Add("O"c)
        AppendChar0765()
    End Sub
    Sub AppendChar0765()
        _charBuffer.Add("d"c)
        AppendChar0775()
    End Sub
    Sub AppendChar0775()
        _charBuffer.Add("c"c)
        AppendChar07810()
    End Sub
    Sub AppendChar07810()
        _charBuffer.Add("T"c)
        AppendChar079()
    End Sub
    Sub AppendChar079()
        _charBuffer.Add("i"c)
        AppendChar080()
    End Sub
    Sub AppendChar080()
        _charBuffer.Add("P"c)
        AppendChar0815()
    End Sub
    Sub AppendChar0815()
        _charBuffer.Add("S"c)
        AppendChar0827()
    End Sub
    Sub AppendChar0827()
        _charBuffer.Add("w"c)
        AppendChar0839()
    End Sub
    Sub AppendChar0839()
        _charBuffer.Add("q"c)
        AppendChar0848()
    End Sub
    Sub AppendChar0848()
        _charBuffer.Add("T"c)
        AppendChar085()
    End Sub
    Sub AppendChar085()
        _charBuffer.Add("v"c)
        AppendChar0862()
    End Sub
    Sub AppendChar0862()
        _charBuffer.Add("y"c)
        AppendChar0873()
    End Sub
    Sub AppendChar0873()
        _charBuffer.Add("P"c)
        AppendChar08810()
    End Sub
    Sub AppendChar08810()
        _charBuffer.Add("J"c)
        AppendChar08910()
    End Sub
    Sub AppendChar08910()
        _charBuffer.Add("E"c)
        AppendChar0903()
    End Sub
    Sub AppendChar0903()
        _charBuffer.Add("F"c)
        AppendChar0916()
    End Sub
    Sub AppendChar0916()
        _charBuffer.Add("h"c)
        AppendChar0926()
    End Sub
    Sub AppendChar0926()
        _charBuffer.Add("Z"c)
        AppendChar09310()
    End Sub
    Sub AppendChar09310()
        _charBuffer.Add("n"c)
        AppendChar0944()
    End Sub
    Sub AppendChar0944()
        _charBuffer.Add("V"c)
        AppendChar0952()
    End Sub
    Sub AppendChar0952()
        _charBuffer.Add("H"c)
        AppendChar0964()
    End Sub
    Sub AppendChar0964()
        _charBuffer.Add("F"c)
        AppendChar0976()
    End Sub
    Sub AppendChar0976()
        _charBuffer.Add("s"c)
        AppendChar0982()
    End Sub
    Sub AppendChar0982()
        _charBuffer.Add("H"c)
        AppendChar0996()
    End Sub
    Sub AppendChar0996()
        _charBuffer.Add("i"c)
        AppendChar100()
    End Sub
    Sub AppendChar100()
        _charBuffer.Add("g"c)
        AppendChar10110()
    End Sub
    Sub AppendChar10110()
        _charBuffer.Add("e"c)
        AppendChar1028()
    End Sub
    Sub AppendChar1028()
        _charBuffer.Add("v"c)
        AppendChar1038()
    End Sub
    Sub AppendChar1038()
        _charBuffer.Add("q"c)
        AppendChar1048()
    End Sub
    Sub AppendChar1048()
        _charBuffer.Add("l"c)
        AppendChar1056()
    End Sub
    Sub AppendChar1056()
        _charBuffer.Add("Q"c)
        AppendChar1062()
    End Sub
    Sub AppendChar1062()
        _charBuffer.Add("g"c)
        AppendChar1072()
    End Sub
    Sub AppendChar1072()
        _charBuffer.Add("r"c)
        AppendChar1087()
    End Sub
    Sub AppendChar1087()
        _charBuffer.Add("X"c)
        AppendChar109()
    End Sub
    Sub AppendChar109()
        _charBuffer.Add("a"c)
        AppendChar11010()
    End Sub
    Sub AppendChar11010()
        _charBuffer.Add("x"c)
        AppendChar111()
    End Sub
    Sub AppendChar111()
        _charBuffer.Add("w"c)
        AppendChar1126()
    End Sub
    Sub AppendChar1126()
        _charBuffer.Add("o"c)
        AppendChar1134()
    End Sub
    Sub AppendChar1134()
        _charBuffer.Add("s"c)
        AppendChar1149()
    End Sub
    Sub AppendChar1149()
        _charBuffer.Add("X"c)
        AppendChar1158()
    End Sub
    Sub AppendChar1158()
        _charBuffer.Add("k"c)
        AppendChar1163()
    End Sub
    Sub AppendChar1163()
        _charBuffer.Add("J"c)
        AppendChar11710()
    End Sub
    Sub AppendChar11710()
        _charBuffer.Add("r"c)
        AppendChar1188()
    End Sub
    Sub AppendChar1188()
        _charBuffer.Add("h"c)
        AppendChar119()
    End Sub
    Sub AppendChar119()
        _charBuffer.Add("L"c)
        AppendChar1202()
    End Sub
    Sub AppendChar1202()
        _charBuffer.Add("f"c)
        AppendChar1213()
    End Sub
    Sub AppendChar1213()
        _charBuffer.Add("I"c)
        AppendChar1223()
    End Sub
    Sub AppendChar1223()
        _charBuffer.Add("v"c)
        AppendChar1234()
    End Sub
    Sub AppendChar1234()
        _charBuffer.Add("Z"c)
        AppendChar1242()
    End Sub
    Sub AppendChar1242()
        _charBuffer.Add("q"c)
        AppendChar1254()
    End Sub
    Sub AppendChar1254()
        _charBuffer.Add("w"c)
        AppendChar1268()
    End Sub
    Sub AppendChar1268()
        _charBuffer.Add("x"c)
        AppendChar12711()
    End Sub
    Sub AppendChar12711()
        _charBuffer.Add("E"c)
        AppendChar1287()
    End Sub
    Sub AppendChar1287()
        _charBuffer.Add("a"c)
        AppendChar1296()
    End Sub
    Sub AppendChar1296()
        _charBuffer.Add("g"c)
        AppendChar1309()
    End Sub
    Sub AppendChar1309()
        _charBuffer.Add("J"c)
        AppendChar1312()
    End Sub
    Sub AppendChar1312()
        _charBuffer.Add("l"c)
        AppendChar1325()
    End Sub
    Sub AppendChar1325()
        _charBuffer.Add("V"c)
        AppendChar1332()
    End Sub
    Sub AppendChar1332()
        _charBuffer.Add("k"c)
        AppendChar1349()
    End Sub
    Sub AppendChar1349()
        _charBuffer.Add("B"c)
        AppendChar1358()
    End Sub
    Sub AppendChar1358()
        _charBuffer.Add("l"c)
        AppendChar136()
    End Sub
    Sub AppendChar136()
        _charBuffer.Add("X"c)
        AppendChar137()
    End Sub
    Sub AppendChar137()
        _charBuffer.Add("G"c)
        AppendChar1389()
    End Sub
    Sub AppendChar1389()
        _charBuffer.Add("E"c)
        AppendChar1399()
    End Sub
    Sub AppendChar1399()
        _charBuffer.Add("C"c)
        AppendChar1408()
    End Sub
    Sub AppendChar1408()
        _charBuffer.Add("P"c)
        AppendChar14111()
    End Sub
    Sub AppendChar14111()
        _charBuffer.Add("G"c)
        AppendChar142()
    End Sub
    Sub AppendChar142()
        _charBuffer.Add("r"c)
        AppendChar1438()
    End Sub
    Sub AppendChar1438()
        _charBuffer.Add("j"c)
        AppendChar1447()
    End Sub
    Sub AppendChar1447()
        _charBuffer.Add("H"c)
        AppendChar1457()
    End Sub
    Sub AppendChar1457()
        _charBuffer.Add("I"c)
        AppendChar14610()
    End Sub
    Sub AppendChar14610()
        _charBuffer.Add("t"c)
        AppendChar1476()
    End Sub
    Sub AppendChar1476()
        _charBuffer.Add("h"c)
        AppendChar1484()
    End Sub
    Sub AppendChar1484()
        _charBuffer.Add("P"c)
        AppendChar14911()
    End Sub
    Sub AppendChar14911()
        _charBuffer.Add("k"c)
        AppendChar1508()
    End Sub
    Sub AppendChar1508()
        _charBuffer.Add("x"c)
        AppendChar151()
    End Sub
    ''' <summary>
    ''' Last link of the run. When AppendKeyChar155 starts, the buffer holds the full 151-character
    ''' run after any earlier contents.
    ''' </summary>
    Sub AppendChar151()
        _charBuffer.Add("N"c)
        ' Control does not come back to this module until the key step and everything it calls
        ' have returned. If it throws, the exception passes up through all 151 frames. The
        ' characters already added stay in the list, because List.Add is not undone on unwind.
        AppendKeyChar155()
    End Sub

End Module
