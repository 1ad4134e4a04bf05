Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each sub adds exactly one character and then calls the next one,
    ''' so the order of the calls alone fixes the order of the characters. Moving, dropping or
    ''' repointing one call changes the resulting text.
    ''' </summary>
    Sub AppendCharStep001()
        ' Nothing here clears the buffer. Running the chain a second time on the same list adds a
        ' second full copy after the first one.
        _charBuffer.Add("m"c)
        ' This call nests instead of returning first, so AppendCharStep001 finishes only after
        ' every later step has run. An exception in any later step leaves the characters added so
        ' far in the buffer and unwinds through all earlier frames.
        AppendCharStep00216()
    End Sub

    ''' <summary>
    ''' Same pattern as every step below: one fixed Char literal, then exactly one call to the next
    ''' step. The digits in the names follow no order the code relies on. Only the called name
    ''' decides which step runs next.
    ''' </summary>
    Sub AppendCharStep00216()
        _charBuffer.Add("f"c)
        AppendCharStep00311()
    End Sub

    Sub AppendCharStep00311()
        ' Letters repeat across steps, and List.Add keeps duplicates. This "H" and the later ones
        ' each take their own position.
        _charBuffer.Add("H"c)
        AppendCharStep0043()
    End Sub

    Sub AppendCharStep0043()
        _charBuffer.Add("R"c)
        AppendCharStep0056()
    End Sub

    Sub AppendCharStep0056()
        _charBuffer.Add("h"c)
        AppendCharStep00610()
    End Sub

    Sub AppendCharStep00610()
        _charBuffer.Add("U"c)
        AppendCharStep00715()
    End Sub


    Sub AppendCharStep00715()
        _charBuffer.Add("j"c)
        AppendCharStep0086()
    End Sub

    Sub AppendCharStep0086()
        _charBuffer.Add("R"c)
        AppendCharStep00910()
    End Sub

    Sub AppendCharStep00910()
        _charBuffer.Add("K"c)
        AppendCharStep0109()
    End Sub
    ''' <summary>
    ''' The blank line above this sub has no effect. The chain is held together only by the call at
    ''' the end of each sub, not by where the sub sits in the file.
    ''' </summary>
    Sub AppendCharStep0109()
        _charBuffer.Add("p"c)
        AppendCharStep01117()
    End Sub

    Sub AppendCharStep01117()
        _charBuffer.Add("b"c)
        AppendCharStep0124()
    End Sub

    Sub AppendCharStep0124()
        _charBuffer.Add("h"c)
        AppendCharStep0136()
    End Sub

    Sub AppendCharStep0136()
        _charBuffer.Add("y"c)
        AppendCharStep0143()
    End Sub

    Sub AppendCharStep0143()
        _charBuffer.Add("H"c)
        AppendCharStep0155()
    End Sub

    Sub AppendCharStep0155()
        _charBuffer.Add("E"c)
        AppendCharStep01611()
    End Sub

    Sub AppendCharStep01611()
        _charBuffer.Add("v"c)
        AppendCharStep01712()
    End Sub

    Sub AppendCharStep01712()
        _charBuffer.Add("l"c)
        AppendCharStep0188()
    End Sub

    Sub AppendCharStep0188()
        _charBuffer.Add("T"c)
        AppendCharStep01913()
    End Sub

    Sub AppendCharStep01913()
        _charBuffer.Add("B"c)
        AppendCharStep0208()
    End Sub

    Sub AppendCharStep0208()
        _charBuffer.Add("u"c)
        AppendCharStep0219()
    End Sub

    Sub AppendCharStep0219()
        _charBuffer.Add("Z"c)
        AppendCharStep02210()
    End Sub
    Sub AppendCharStep02210()
        _charBuffer.Add("L"c)
        AppendCharStep0233()
    End Sub

    Sub AppendCharStep0233()
        _charBuffer.Add("T"c)
        AppendCharStep02417()
    End Sub
    Sub AppendCharStep02417()
        _charBuffer.Add("v"c)
        AppendCharStep0255()
    End Sub
    Sub AppendCharStep0255()
        _charBuffer.Add("M"c)
        AppendCharStep0267()
    End Sub


    Sub AppendCharStep0267()
        ' Case matters. "k"c and "K"c are different Char values, so changing the case of a literal
        ' changes the text that gets built.
        _charBuffer.Add("k"c)
        AppendCharStep02716()
    End Sub

    Sub AppendCharStep02716()
        _charBuffer.Add("X"c)
        AppendCharStep0289()
    End Sub

    Sub AppendCharStep0289()
        _charBuffer.Add("g"c)
        AppendCharStep02917()
    End Sub
    Sub AppendCharStep02917()
        _charBuffer.Add("B"c)
        AppendCharStep0302()
    End Sub

    Sub AppendCharStep0302()
        _charBuffer.Add("l"c)
        AppendCharStep03116()
    End Sub
    Sub AppendCharStep03116()
        _charBuffer.Add("A"c)
        AppendCharStep0322()
    End Sub
    Sub AppendCharStep0322()
        _charBuffer.Add("Z"c)
        AppendCharStep03316()
    End Sub

    Sub AppendCharStep03316()
        _charBuffer.Add("E"c)
        AppendCharStep03415()
    End Sub
    Sub AppendCharStep03415()
        _charBuffer.Add("G"c)
        AppendCharStep03517()
    End Sub
    Sub AppendCharStep03517()
        _charBuffer.Add("h"c)
        AppendCharStep03617()
    End Sub
    Sub AppendCharStep03617()
        _charBuffer.Add("T"c)
        AppendCharStep0376()
    End Sub
    Sub AppendCharStep0376()
        _charBuffer.Add("r"c)
        AppendCharStep0384()
    End Sub
    Sub AppendCharStep0384()
        _charBuffer.Add("Z"c)
        AppendCharStep03914()
    End Sub
    Sub AppendCharStep03914()
        _charBuffer.Add("l"c)
        AppendCharStep04013()
    End Sub
    Sub AppendCharStep04013()
        _charBuffer.Add("z"c)
        AppendCharStep04112()
    End Sub
    Sub AppendCharStep04112()
        _charBuffer.Add("D"c)
        AppendCharStep04210()
    End Sub
    Sub AppendCharStep04210()
        _charBuffer.Add("N"c)
        AppendCharStep0433()
    End Sub
    Sub AppendCharStep0433()
        _charBuffer.Add("W"c)
        AppendCharStep0444()
    End Sub
    Sub AppendCharStep0444()
        _charBuffer.Add("q"c)
        AppendCharStep04513()
    End Sub
    Sub AppendCharStep04513()
        _charBuffer.Add("o"c)
        AppendCharStep0462()
    End Sub
    Sub AppendCharStep0462()
        _charBuffer.Add("O"c)
        AppendCharStep0477()
    End Sub
    Sub AppendCharStep0477()
        _charBuffer.Add("o"c)
        AppendCharStep04815()
    End Sub
    Sub AppendCharStep04815()
        _charBuffer.Add("d"c)
        AppendCharStep0492()
    End Sub
    Sub AppendCharStep0492()
        _charBuffer.Add("m"c)
        AppendCharStep0505()
    End Sub
    Sub AppendCharStep0505()
        _charBuffer.Add("e"c)
        AppendCharStep0513()
    End Sub
    Sub AppendCharStep0513()
        _charBuffer.Add("M"c)
        AppendCharStep0526()
    End Sub
    Sub AppendCharStep0526()
        _charBuffer.Add("H"c)
        AppendCharStep053()
    End Sub
    Sub AppendCharStep053()
        _charBuffer.Add("W"c)
        AppendCharStep0548()
    End Sub
    Sub AppendCharStep0548()
        _charBuffer.Add("D"c)
        AppendCharStep05515()
    End Sub
    Sub AppendCharStep05515()
        _charBuffer.Add("J"c)
        AppendCharStep05612()
    End Sub
    Sub AppendCharStep05612()
        _charBuffer.Add("a"c)
        AppendCharStep05716()
    End Sub
    Sub AppendCharStep05716()
        _charBuffer.Add("M"c)
        AppendCharStep0582()
    End Sub
    Sub AppendCharStep0582()
        _charBuffer.Add("L"c)
        AppendCharStep05912()
    End Sub
    Sub AppendCharStep05912()
        _charBuffer.Add("F"c)
        AppendCharStep0606()
    End Sub
    Sub AppendCharStep0606()
        _charBuffer.Add("w"c)
        AppendCharStep0613()
    End Sub
    Sub AppendCharStep0613()
        _charBuffer.Add("w"c)
        AppendCharStep06211()
    End Sub
    Sub AppendCharStep06211()
        _charBuffer.Add("D"c)
        AppendCharStep0639()
    End Sub
    Sub AppendCharStep0639()
        _charBuffer.Add("P"c)
        AppendCharStep0647()
    End Sub
    Sub AppendCharStep0647()
        _charBuffer.Add("Y"c)
        AppendCharStep06516()
    End Sub
    Sub AppendCharStep06516()
        _charBuffer.Add("o"c)
        AppendCharStep0666()
    End Sub
    Sub AppendCharStep0666()
        _charBuffer.Add("B"c)
        AppendCharStep06713()
    End Sub
    Sub AppendCharStep06713()
        _charBuffer.Add("c"c)
        AppendCharStep06814()
    End Sub
    Sub AppendCharStep06814()
        _charBuffer.Add("r"c)
        AppendCharStep06916()
    End Sub
    Sub AppendCharStep06916()
        _charBuffer.Add("Z"c)
        AppendCharStep0709()
    End Sub
    Sub AppendCharStep0709()
        _charBuffer.Add("k"c)
        AppendCharStep07116()
    End Sub
    Sub AppendCharStep07116()
        _charBuffer.Add("D"c)
        AppendCharStep0728()
    End Sub
    Sub AppendCharStep0728()
        _charBuffer.Add("M"c)
        AppendCharStep07310()
    End Sub
    Sub AppendCharStep07310()
        _charBuffer.Add("h"c)
        AppendCharStep0744()
    End Sub
    Sub AppendCharStep0744()
        _charBuffer.Add("B"c)
        AppendCharStep07514()
    End Sub
    Sub AppendCharStep07514()
        _charBuffer.Add("q"c)
        AppendCharStep0767()
    End Sub
    Sub AppendCharStep0767()
        _charBuffer.Add("L"c)
        AppendCharStep0779()
    End Sub
    Sub AppendCharStep0779()
        _charBuffer.Add("p"c)
        AppendCharStep07813()
    End Sub
    Sub AppendCharStep07813()
        _charBuffer.Add("d"c)
        AppendCharStep0796()
    End Sub
    Sub AppendCharStep0796()
        _charBuffer.Add("H"c)
        AppendCharStep08015()
    End Sub
    Sub AppendCharStep08015()
        _charBuffer.Add("x"c)
        AppendCharStep0818()
    End Sub
    Sub AppendCharStep0818()
        _charBuffer.Add("w"c)
        AppendCharStep0822()
    End Sub
    Sub AppendCharStep0822()
        _charBuffer.Add("t"c)
        AppendCharStep08311()
    End Sub
    Sub AppendCharStep08311()
        _charBuffer.Add("u"c)
        AppendCharStep0842()
    End Sub
    Sub AppendCharStep0842()
        _charBuffer.Add("X"c)
        AppendCharStep0858()
    End Sub
    Sub AppendCharStep0858()
        _charBuffer.Add("Z"c)
        AppendCharStep0864()
    End Sub
    Sub AppendCharStep0864()
        _charBuffer.Add("t"c)
        AppendCharStep0873()
    End Sub
    Sub AppendCharStep0873()
        _charBuffer.Add("C"c)
        AppendCharStep08813()
    End Sub
    Sub AppendCharStep08813()
        _charBuffer.Add("B"c)
        AppendCharStep0894()
    End Sub
    Sub AppendCharStep0894()
        _charBuffer.Add("x"c)
        AppendCharStep09010()
    End Sub
    Sub AppendCharStep09010()
        _charBuffer.Add("H"c)
        AppendCharStep0918()
    End Sub
    Sub AppendCharStep0918()
        _charBuffer.Add("H"c)
        AppendCharStep0927()
    End Sub
    Sub AppendCharStep0927()
        _charBuffer.Add("f"c)
        AppendCharStep0934()
    End Sub
    Sub AppendCharStep0934()
        _charBuffer.Add("T"c)
        AppendCharStep0946()
    End Sub
    Sub AppendCharStep0946()
        _charBuffer.Add("p"c)
        AppendCharStep09512()
    End Sub
    Sub AppendCharStep09512()
        _charBuffer.Add("C"c)
        AppendCharStep0965()
    End Sub
    Sub AppendCharStep0965()
        _charBuffer.Add("A"c)
        AppendCharStep0978()
    End Sub
    Sub AppendCharStep0978()
        _charBuffer.Add("x"c)
        AppendCharStep0988()
    End Sub
    Sub AppendCharStep0988()
        _charBuffer.Add("x"c)
        AppendCharStep09910()
    End Sub
    Sub AppendCharStep09910()
        _charBuffer.Add("B"c)
        AppendCharStep10021()
    End Sub
    Sub AppendCharStep10021()
        _charBuffer.Add("m"c)
        AppendCharStep1015()
    End Sub
    Sub AppendCharStep1015()
        _charBuffer.Add("m"c)
        AppendCharStep10221()
    End Sub
    Sub AppendCharStep10221()
        _charBuffer.Add("w"c)
        AppendCharStep10310()
    End Sub
    Sub AppendCharStep10310()
        _charBuffer.Add("E"c)
        AppendCharStep1049()
    End Sub
    Sub AppendCharStep1049()
        _charBuffer.Add("B"c)
        AppendCharStep1052()
    End Sub
    Sub AppendCharStep1052()
        _charBuffer.Add("a"c)
        AppendCharStep106()
    End Sub
    Sub AppendCharStep106()
        _charBuffer.Add("z"c)
        AppendCharStep10723()
    End Sub
    Sub AppendCharStep10723()
        _charBuffer.Add("Z"c)
        AppendCharStep1087()
    End Sub
    Sub AppendCharStep1087()
        _charBuffer.Add("V"c)
        AppendCharStep1097()
    End Sub
    Sub AppendCharStep1097()
        _charBuffer.Add("M"c)
        AppendCharStep110()
    End Sub
    Sub AppendCharStep110()
        _charBuffer.Add("x"c)
        AppendCharStep11123()
    End Sub
    Sub AppendCharStep11123()
        _charBuffer.Add("l"c)
        AppendCharStep11222()
    End Sub
    Sub AppendCharStep11222()
        _charBuffer.Add("i"c)
        AppendCharStep1135()
    End Sub
    Sub AppendCharStep1135()
        _charBuffer.Add("E"c)
        AppendCharStep1146()
    End Sub
    Sub AppendCharStep1146()
        _charBuffer.Add("H"c)
        AppendCharStep11520()
    End Sub
    Sub AppendCharStep11520()
        _charBuffer.Add("A"c)
        AppendCharStep11616()
    End Sub
    Sub AppendCharStep11616()
        _charBuffer.Add("C"c)
        AppendCharStep11717()
    End Sub
    Sub AppendCharStep11717()
        _charBuffer.Add("I"c)
        AppendCharStep11825()
    End Sub
    Sub AppendCharStep11825()
        _charBuffer.Add("s"c)
        AppendCharStep11913()
    End Sub
    Sub AppendCharStep11913()
        _charBuffer.Add("z"c)
        AppendCharStep12017()
    End Sub
    Sub AppendCharStep12017()
        _charBuffer.Add("v"c)
        AppendCharStep12113()
    End Sub
    Sub AppendCharStep12113()
        _charBuffer.Add("y"c)
        AppendCharStep12210()
    End Sub
    Sub AppendCharStep12210()
        _charBuffer.Add("a"c)
        AppendCharStep1232()
    End Sub
    Sub AppendCharStep1232()
        _charBuffer.Add("u"c)
        AppendCharStep1245()
    End Sub
    Sub AppendCharStep1245()
        _charBuffer.Add("R"c)
        AppendCharStep12521()
    End Sub
    Sub AppendCharStep12521()
        _charBuffer.Add("d"c)
        AppendCharStep12610()
    End Sub
    Sub AppendCharStep12610()
        _charBuffer.Add("X"c)
        AppendCharStep12717()
    End Sub
    Sub AppendCharStep12717()
        _charBuffer.Add("s"c)
        AppendCharStep12825()
    End Sub
    Sub AppendCharStep12825()
        _charBuffer.Add("s"c)
        AppendCharStep12919()
    End Sub
    Sub AppendCharStep12919()
        _charBuffer.Add("y"c)
        AppendCharStep13013()
    End Sub
    Sub AppendCharStep13013()
        _charBuffer.Add("p"c)
        AppendCharStep13111()
    End Sub
    Sub AppendCharStep13111()
        _charBuffer.Add("O"c)
        AppendCharStep1322()
    End Sub
    Sub AppendCharStep1322()
        _charBuffer.Add("r"c)
        AppendCharStep13319()
    End Sub
    Sub AppendCharStep13319()
        _charBuffer.Add("b"c)
        AppendCharStep1343()
    End Sub
    Sub AppendCharStep1343()
        _charBuffer.Add("U"c)
        AppendCharStep13518()
    End Sub
    Sub AppendCharStep13518()
        _charBuffer.Add("L"c)
        AppendCharStep1363()
    End Sub
    Sub AppendCharStep1363()
        _charBuffer.Add("z"c)
        AppendCharStep13717()
    End Sub
    Sub AppendCharStep13717()
        _charBuffer.Add("p"c)
        AppendCharStep13812()
    End Sub
    Sub AppendCharStep13812()
        _charBuffer.Add("s"c)
        AppendCharStep13925()
    End Sub
    Sub AppendCharStep13925()
        _charBuffer.Add("w"c)
        AppendCharStep140()
    End Sub
    Sub AppendCharStep140()
        _charBuffer.Add("Z"c)
        AppendCharStep1415()
    End Sub
    Sub AppendCharStep1415()
        _charBuffer.Add("T"c)
        AppendCharStep14212()
    End Sub
    Sub AppendCharStep14212()
        _charBuffer.Add("h"c)
        AppendCharStep14317()
    End Sub
    Sub AppendCharStep14317()
        _charBuffer.Add("p"c)
        AppendCharStep14424()
    End Sub
    Sub AppendCharStep14424()
        _charBuffer.Add("z"c)
        AppendCharStep1458()
    End Sub
    Sub AppendCharStep1458()
        _charBuffer.Add("V"c)
        AppendCharStep14610()
    End Sub
    Sub AppendCharStep14610()
        _charBuffer.Add("Y"c)
        AppendCharStep14721()
    End Sub
    Sub AppendCharStep14721()
        _charBuffer.Add("a"c)
        AppendCharStep1485()
    End Sub
    Sub AppendCharStep1485()
        _charBuffer.Add("M"c)
        AppendCharStep149()
    End Sub
    Sub AppendCharStep149()
        _charBuffer.Add("p"c)
        AppendCharStep15014()
    End Sub
    ''' <summary>
    ''' By the time this step hands off, a chain entered at AppendCharStep001 has added 150
    ''' characters, one for each sub in this module. If the list was empty beforehand, this "A" sits
    ''' at index 149.
    ''' </summary>
    Sub AppendCharStep15014()
        _charBuffer.Add("A"c)
        ' Control leaves this module here. Anything that reads _charBuffer before this call
        ' returns sees only the characters added so far.
        AppendCharStep153()
    End Sub
End Module
