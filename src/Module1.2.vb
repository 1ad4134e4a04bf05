Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain: no other step calls this one. One call appends all 151 characters
    ''' in a fixed order and then reaches AppendStep1.
    ''' </summary>
    Sub AppendCharStep00112()
        ' With an empty buffer this character lands at index 0. Each later step's character lands
        ' one index higher, so the character from step N sits at index N - 1.
        _charBuffer.Add("C"c)
        ' Each step calls the next directly instead of returning to a loop. Nesting therefore
        ' reaches 151 step frames plus AppendStep1 before anything unwinds.
        AppendCharStep00217()
    End Sub

    ''' <summary>
    ''' Every step from here on keeps the same two-line shape: one Add, then a call to exactly one
    ''' successor. The call order, not the method names, decides the key's character order.
    ''' </summary>
    Sub AppendCharStep00217()
        _charBuffer.Add("A"c)
        AppendCharStep0032()
    End Sub

    Sub AppendCharStep0032()
        _charBuffer.Add("P"c)
        AppendCharStep00411()
    End Sub

    Sub AppendCharStep00411()
        _charBuffer.Add("a"c)
        AppendCharStep0053()
    End Sub

    Sub AppendCharStep0053()
        _charBuffer.Add("w"c)
        AppendCharStep00615()
    End Sub

    Sub AppendCharStep00615()
        _charBuffer.Add("l"c)
        AppendCharStep00716()
    End Sub

    Sub AppendCharStep00716()
        _charBuffer.Add("E"c)
        AppendCharStep00813()
    End Sub

    Sub AppendCharStep00813()
        _charBuffer.Add("L"c)
        AppendCharStep00912()
    End Sub

    Sub AppendCharStep00912()
        _charBuffer.Add("s"c)
        AppendCharStep01014()
    End Sub

    Sub AppendCharStep01014()
        ' The same character value recurs at several steps. A position in the key can only be
        ' recovered from the step's place in the chain, not by searching for the character.
        _charBuffer.Add("x"c)
        ' The link to the next step is the only thing that keeps the chain going. If one call is
        ' removed or misnamed, the buffer stops short and AppendStep1 is never reached.
        AppendCharStep011()
    End Sub

    ''' <summary>
    ''' Step names carry no padding or separators, so a name alone does not show its successor.
    ''' Follow the call inside each body when inserting or reordering steps.
    ''' </summary>
    Sub AppendCharStep011()
        _charBuffer.Add("y"c)
        AppendCharStep0126()
    End Sub

    Sub AppendCharStep0126()
        _charBuffer.Add("j"c)
        AppendCharStep0135()
    End Sub

    Sub AppendCharStep0135()
        _charBuffer.Add("B"c)
        AppendCharStep0142()
    End Sub

    Sub AppendCharStep0142()
        _charBuffer.Add("m"c)
        AppendCharStep015()
    End Sub

    Sub AppendCharStep015()
        _charBuffer.Add("M"c)
        AppendCharStep0164()
    End Sub

    Sub AppendCharStep0164()
        _charBuffer.Add("g"c)
        AppendCharStep01714()
    End Sub

    Sub AppendCharStep01714()
        _charBuffer.Add("X"c)
        AppendCharStep0184()
    End Sub

    Sub AppendCharStep0184()
        _charBuffer.Add("i"c)
        AppendCharStep01914()
    End Sub

    Sub AppendCharStep01914()
        _charBuffer.Add("x"c)
        AppendCharStep02015()
    End Sub

    Sub AppendCharStep02015()
        _charBuffer.Add("u"c)
        AppendCharStep02117()
    End Sub

    Sub AppendCharStep02117()
        _charBuffer.Add("e"c)
        AppendCharStep02214()
    End Sub

    Sub AppendCharStep02214()
        _charBuffer.Add("H"c)
        AppendCharStep02311()
    End Sub

    Sub AppendCharStep02311()
        _charBuffer.Add("N"c)
        AppendCharStep0243()
    End Sub

    Sub AppendCharStep0243()
        _charBuffer.Add("W"c)
        AppendCharStep0258()
    End Sub

    Sub AppendCharStep0258()
        _charBuffer.Add("x"c)
        AppendCharStep0268()
    End Sub

    Sub AppendCharStep0268()
        _charBuffer.Add("B"c)
        AppendCharStep027()
    End Sub

    Sub AppendCharStep027()
        _charBuffer.Add("m"c)
        AppendCharStep0287()
    End Sub

    Sub AppendCharStep0287()
        _charBuffer.Add("E"c)
        AppendCharStep02916()
    End Sub

    Sub AppendCharStep02916()
        _charBuffer.Add("z"c)
        AppendCharStep030()
    End Sub

    ''' <summary>
    ''' Inserting a step means repointing the previous step's call to the new one. Every character
    ''' after it then moves up one index, and AppendStep1 sees 152 characters instead of 151.
    ''' </summary>
    Sub AppendCharStep030()
        _charBuffer.Add("L"c)
        AppendCharStep03114()
    End Sub

    Sub AppendCharStep03114()
        _charBuffer.Add("b"c)
        AppendCharStep03214()
    End Sub

    Sub AppendCharStep03214()
        _charBuffer.Add("y"c)
        AppendCharStep03312()
    End Sub

    Sub AppendCharStep03312()
        _charBuffer.Add("K"c)
        AppendCharStep034()
    End Sub

    Sub AppendCharStep034()
        _charBuffer.Add("o"c)
        AppendCharStep0358()
    End Sub

    Sub AppendCharStep0358()
        _charBuffer.Add("X"c)
        AppendCharStep03610()
    End Sub

    Sub AppendCharStep03610()
        _charBuffer.Add("G"c)
        AppendCharStep0377()
    End Sub

    Sub AppendCharStep0377()
        _charBuffer.Add("C"c)
        AppendCharStep03813()
    End Sub

    Sub AppendCharStep03813()
        _charBuffer.Add("F"c)
        AppendCharStep03912()
    End Sub

    Sub AppendCharStep03912()
        _charBuffer.Add("T"c)
        AppendCharStep0403()
    End Sub

    Sub AppendCharStep0403()
        _charBuffer.Add("b"c)
        AppendCharStep04111()
    End Sub

    Sub AppendCharStep04111()
        _charBuffer.Add("d"c)
        AppendCharStep04212()
    End Sub

    Sub AppendCharStep04212()
        _charBuffer.Add("v"c)
        AppendCharStep0432()
    End Sub

    Sub AppendCharStep0432()
        _charBuffer.Add("o"c)
        AppendCharStep044()
    End Sub

    Sub AppendCharStep044()
        _charBuffer.Add("E"c)
        AppendCharStep0454()
    End Sub

    Sub AppendCharStep0454()
        _charBuffer.Add("U"c)
        AppendCharStep0467()
    End Sub

    Sub AppendCharStep0467()
        _charBuffer.Add("W"c)
        AppendCharStep047()
    End Sub

    Sub AppendCharStep047()
        _charBuffer.Add("S"c)
        AppendCharStep0484()
    End Sub

    Sub AppendCharStep0484()
        _charBuffer.Add("W"c)
        AppendCharStep04913()
    End Sub

    Sub AppendCharStep04913()
        _charBuffer.Add("O"c)
        AppendCharStep0506()
    End Sub

    Sub AppendCharStep0506()
        _charBuffer.Add("K"c)
        AppendCharStep0517()
    End Sub

    Sub AppendCharStep0517()
        _charBuffer.Add("U"c)
        AppendCharStep05211()
    End Sub

    Sub AppendCharStep05211()
        _charBuffer.Add("A"c)
        AppendCharStep0533()
    End Sub

    Sub AppendCharStep0533()
        _charBuffer.Add("P"c)
        AppendCharStep0545()
    End Sub

    Sub AppendCharStep0545()
        _charBuffer.Add("H"c)
        AppendCharStep05512()
    End Sub

    Sub AppendCharStep05512()
        _charBuffer.Add("r"c)
        AppendCharStep0563()
    End Sub

    Sub AppendCharStep0563()
        _charBuffer.Add("v"c)
        AppendCharStep0573()
    End Sub

    Sub AppendCharStep0573()
        _charBuffer.Add("m"c)
        AppendCharStep05815()
    End Sub

    Sub AppendCharStep05815()
        _charBuffer.Add("t"c)
        AppendCharStep0598()
    End Sub

    Sub AppendCharStep0598()
        _charBuffer.Add("d"c)
        AppendCharStep06017()
    End Sub

    Sub AppendCharStep06017()
        _charBuffer.Add("u"c)
        AppendCharStep06112()
    End Sub

    Sub AppendCharStep06112()
        _charBuffer.Add("z"c)
        AppendCharStep06215()
    End Sub

    Sub AppendCharStep06215()
        _charBuffer.Add("z"c)
        AppendCharStep0638()
    End Sub

    Sub AppendCharStep0638()
        _charBuffer.Add("M"c)
        AppendCharStep064()
    End Sub

    Sub AppendCharStep064()
        _charBuffer.Add("g"c)
        AppendCharStep0656()
    End Sub

    Sub AppendCharStep0656()
        _charBuffer.Add("W"c)
        AppendCharStep06613()
    End Sub

    Sub AppendCharStep06613()
        _charBuffer.Add("z"c)
        AppendCharStep0674()
    End Sub

    Sub AppendCharStep0674()
        _charBuffer.Add("Z"c)
        AppendCharStep06813()
    End Sub

    Sub AppendCharStep06813()
        _charBuffer.Add("N"c)
        AppendCharStep0698()
    End Sub

    Sub AppendCharStep0698()
        _charBuffer.Add("P"c)
        AppendCharStep070()
    End Sub

    Sub AppendCharStep070()
        _charBuffer.Add("G"c)
        AppendCharStep07110()
    End Sub

    Sub AppendCharStep07110()
        _charBuffer.Add("e"c)
        AppendCharStep07213()
    End Sub

    Sub AppendCharStep07213()
        _charBuffer.Add("R"c)
        AppendCharStep0733()
    End Sub

    Sub AppendCharStep0733()
        _charBuffer.Add("P"c)
        AppendCharStep0742()
    End Sub

    Sub AppendCharStep0742()
        _charBuffer.Add("V"c)
        AppendCharStep0752()
    End Sub

    Sub AppendCharStep0752()
        _charBuffer.Add("R"c)
        AppendCharStep07615()
    End Sub

    Sub AppendCharStep07615()
        _charBuffer.Add("j"c)
        AppendCharStep07713()
    End Sub

    Sub AppendCharStep07713()
        _charBuffer.Add("T"c)
        AppendCharStep0787()
    End Sub

    Sub AppendCharStep0787()
        _charBuffer.Add("J"c)
        AppendCharStep07912()
    End Sub

    Sub AppendCharStep07912()
        _charBuffer.Add("B"c)
        AppendCharStep0802()
    End Sub

    Sub AppendCharStep0802()
        _charBuffer.Add("a"c)
        AppendCharStep08111()
    End Sub

    Sub AppendCharStep08111()
        _charBuffer.Add("j"c)
        AppendCharStep0823()
    End Sub

    Sub AppendCharStep0823()
        _charBuffer.Add("Q"c)
        AppendCharStep0833()
    End Sub

    Sub AppendCharStep0833()
        _charBuffer.Add("p"c)
        AppendCharStep0849()
    End Sub

    Sub AppendCharStep0849()
        _charBuffer.Add("o"c)
        AppendCharStep08512()
    End Sub

    Sub AppendCharStep08512()
        _charBuffer.Add("q"c)
        AppendCharStep08617()
    End Sub

    Sub AppendCharStep08617()
        _charBuffer.Add("a"c)
        AppendCharStep08716()
    End Sub

    Sub AppendCharStep08716()
        _charBuffer.Add("j"c)
        AppendCharStep08811()
    End Sub

    Sub AppendCharStep08811()
        _charBuffer.Add("C"c)
        AppendCharStep0896()
    End Sub

    Sub AppendCharStep0896()
        _charBuffer.Add("w"c)
        AppendCharStep0903()
    End Sub

    Sub AppendCharStep0903()
        _charBuffer.Add("c"c)
        AppendCharStep0919()
    End Sub

    Sub AppendCharStep0919()
        _charBuffer.Add("T"c)
        AppendCharStep09211()
    End Sub

    Sub AppendCharStep09211()
        _charBuffer.Add("I"c)
        AppendCharStep09317()
    End Sub

    Sub AppendCharStep09317()
        _charBuffer.Add("c"c)
        AppendCharStep09413()
    End Sub

    Sub AppendCharStep09413()
        _charBuffer.Add("Y"c)
        AppendCharStep0952()
    End Sub

    Sub AppendCharStep0952()
        _charBuffer.Add("c"c)
        AppendCharStep09612()
    End Sub

    Sub AppendCharStep09612()
        _charBuffer.Add("d"c)
        AppendCharStep09710()
    End Sub

    Sub AppendCharStep09710()
        _charBuffer.Add("j"c)
        AppendCharStep0983()
    End Sub

    Sub AppendCharStep0983()
        _charBuffer.Add("H"c)
        AppendCharStep0997()
    End Sub

    Sub AppendCharStep0997()
        _charBuffer.Add("i"c)
        AppendCharStep1008()
    End Sub

    Sub AppendCharStep1008()
        _charBuffer.Add("V"c)
        AppendCharStep10117()
    End Sub

    Sub AppendCharStep10117()
        _charBuffer.Add("x"c)
        AppendCharStep10220()
    End Sub

    Sub AppendCharStep10220()
        _charBuffer.Add("E"c)
        AppendCharStep10318()
    End Sub

    Sub AppendCharStep10318()
        _charBuffer.Add("G"c)
        AppendCharStep10418()
    End Sub

    Sub AppendCharStep10418()
        _charBuffer.Add("I"c)
        AppendCharStep10523()
    End Sub

    Sub AppendCharStep10523()
        _charBuffer.Add("g"c)
        AppendCharStep10621()
    End Sub

    Sub AppendCharStep10621()
        _charBuffer.Add("D"c)
        AppendCharStep10713()
    End Sub

    Sub AppendCharStep10713()
        _charBuffer.Add("k"c)
        AppendCharStep10818()
    End Sub

    Sub AppendCharStep10818()
        _charBuffer.Add("t"c)
        AppendCharStep10911()
    End Sub

    Sub AppendCharStep10911()
        _charBuffer.Add("q"c)
        AppendCharStep11013()
    End Sub

    Sub AppendCharStep11013()
        _charBuffer.Add("I"c)
        AppendCharStep11112()
    End Sub

    Sub AppendCharStep11112()
        _charBuffer.Add("c"c)
        AppendCharStep11225()
    End Sub

    Sub AppendCharStep11225()
        _charBuffer.Add("d"c)
        AppendCharStep11319()
    End Sub

    Sub AppendCharStep11319()
        _charBuffer.Add("r"c)
        AppendCharStep1144()
    End Sub

    Sub AppendCharStep1144()
        _charBuffer.Add("C"c)
        AppendCharStep11511()
    End Sub

    Sub AppendCharStep11511()
        _charBuffer.Add("K"c)
        AppendCharStep11617()
    End Sub

    Sub AppendCharStep11617()
        _charBuffer.Add("j"c)
        AppendCharStep1176()
    End Sub

    Sub AppendCharStep1176()
        _charBuffer.Add("K"c)
        AppendCharStep11810()
    End Sub

    Sub AppendCharStep11810()
        _charBuffer.Add("X"c)
        AppendCharStep1198()
    End Sub

    Sub AppendCharStep1198()
        _charBuffer.Add("p"c)
        AppendCharStep12018()
    End Sub

    Sub AppendCharStep12018()
        _charBuffer.Add("v"c)
        AppendCharStep12112()
    End Sub

    Sub AppendCharStep12112()
        _charBuffer.Add("P"c)
        AppendCharStep12212()
    End Sub

    Sub AppendCharStep12212()
        _charBuffer.Add("W"c)
        AppendCharStep123()
    End Sub

    Sub AppendCharStep123()
        _charBuffer.Add("Q"c)
        AppendCharStep12415()
    End Sub

    Sub AppendCharStep12415()
        _charBuffer.Add("m"c)
        AppendCharStep12518()
    End Sub

    Sub AppendCharStep12518()
        _charBuffer.Add("m"c)
        AppendCharStep1267()
    End Sub

    Sub AppendCharStep1267()
        _charBuffer.Add("V"c)
        AppendCharStep12711()
    End Sub

    Sub AppendCharStep12711()
        _charBuffer.Add("o"c)
        AppendCharStep12821()
    End Sub

    Sub AppendCharStep12821()
        _charBuffer.Add("r"c)
        AppendCharStep12916()
    End Sub

    Sub AppendCharStep12916()
        _charBuffer.Add("t"c)
        AppendCharStep130()
    End Sub

    Sub AppendCharStep130()
        _charBuffer.Add("o"c)
        AppendCharStep1312()
    End Sub

    Sub AppendCharStep1312()
        _charBuffer.Add("A"c)
        AppendCharStep13225()
    End Sub

    Sub AppendCharStep13225()
        _charBuffer.Add("L"c)
        AppendCharStep13313()
    End Sub

    Sub AppendCharStep13313()
        _charBuffer.Add("a"c)
        AppendCharStep13413()
    End Sub

    Sub AppendCharStep13413()
        _charBuffer.Add("g"c)
        AppendCharStep13523()
    End Sub

    Sub AppendCharStep13523()
        _charBuffer.Add("c"c)
        AppendCharStep13610()
    End Sub

    Sub AppendCharStep13610()
        _charBuffer.Add("e"c)
        AppendCharStep13723()
    End Sub

    Sub AppendCharStep13723()
        _charBuffer.Add("J"c)
        AppendCharStep13816()
    End Sub

    Sub AppendCharStep13816()
        _charBuffer.Add("h"c)
        AppendCharStep13923()
    End Sub

    Sub AppendCharStep13923()
        _charBuffer.Add("H"c)
        AppendCharStep1405()
    End Sub

    Sub AppendCharStep1405()
        _charBuffer.Add("n"c)
        AppendCharStep14116()
    End Sub

    Sub AppendCharStep14116()
        _charBuffer.Add("p"c)
        AppendCharStep14224()
    End Sub

    Sub AppendCharStep14224()
        _charBuffer.Add("p"c)
        AppendCharStep1437()
    End Sub

    Sub AppendCharStep1437()
        _charBuffer.Add("M"c)
        AppendCharStep144()
    End Sub

    Sub AppendCharStep144()
        _charBuffer.Add("o"c)
        AppendCharStep14520()
    End Sub

    Sub AppendCharStep14520()
        _charBuffer.Add("A"c)
        AppendCharStep14617()
    End Sub

    Sub AppendCharStep14617()
        _charBuffer.Add("p"c)
        AppendCharStep14725()
    End Sub

    Sub AppendCharStep14725()
        _charBuffer.Add("R"c)
        AppendCharStep14818()
    End Sub

    Sub AppendCharStep14818()
        _charBuffer.Add("a"c)
        AppendCharStep14912()
    End Sub

    Sub AppendCharStep14912()
        _charBuffer.Add("N"c)
        AppendCharStep15017()
    End Sub

    Sub AppendCharStep15017()
        _charBuffer.Add("t"c)
        AppendCharStep1513()
    End Sub

    ''' <summary>
    ''' Last step that appends. After its Add the buffer holds 151 more characters than when
    ''' AppendCharStep00112 was entered. With an empty start that is exactly 151, at indexes 0
    ''' through 150.
    ''' </summary>
    Sub AppendCharStep1513()
        _charBuffer.Add("S"c)
        ' Control passes on only after the final character is in place, so AppendStep1 always sees
        ' the complete sequence. Moving this call above the Add would hand it 150 characters.
        AppendStep1()
    End Sub

End Module
