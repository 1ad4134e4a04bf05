Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. A single call appends every step's character in order, because
    ''' each step calls the next one before it returns. Starting from any other step appends only
    ''' the tail of the sequence from that step onward, and the buffer then holds a partial result.
    ''' </summary>
    Public Sub AppendStep152()
        ' The position of this character in the buffer is the number of Add calls made before it.
        ' Here that is the list's length before the chain started, zero for a fresh list. Every
        ' later step's position depends on this one having run first.
        _charBuffer.Add("W"c)
        ' The next step is called last, after the Add. Moving the call above the Add would reverse
        ' the order of the whole sequence.
        AppendCharStep002()
    End Sub

    Public Sub AppendCharStep002()
        _charBuffer.Add("U"c)
        ' Order is set by which method each step calls, not by the digits in the method names.
        ' This name's digits do not continue the pattern of the previous name. Renaming a step
        ' changes nothing, but changing the called method reorders or drops characters.
        AppendCharStep0035()
    End Sub

    Public Sub AppendCharStep0035()
        _charBuffer.Add("c"c)
        ' Each step adds one stack frame, and no frame returns until the last step has finished.
        ' The chain's depth grows with its length.
        AppendCharStep00415()
    End Sub

    Public Sub AppendCharStep00415()
        _charBuffer.Add("D"c)
        AppendCharStep00511()
    End Sub

    Public Sub AppendCharStep00511()
        _charBuffer.Add("Q"c)
        AppendCharStep0063()
    End Sub

    Public Sub AppendCharStep0063()
        _charBuffer.Add("c"c)
        AppendCharStep007()
    End Sub

    Public Sub AppendCharStep007()
        _charBuffer.Add("I"c)
        AppendCharStep0085()
    End Sub

    Public Sub AppendCharStep0085()
        _charBuffer.Add("U"c)
        AppendCharStep00916()
    End Sub

    Public Sub AppendCharStep00916()
        _charBuffer.Add("C"c)
        AppendCharStep0107()
    End Sub

    Public Sub AppendCharStep0107()
        _charBuffer.Add("s"c)
        AppendCharStep0119()
    End Sub

    Public Sub AppendCharStep0119()
        _charBuffer.Add("r"c)
        AppendCharStep01217()
    End Sub

    Public Sub AppendCharStep01217()
        _charBuffer.Add("v"c)
        AppendCharStep0139()
    End Sub

    Public Sub AppendCharStep0139()
        _charBuffer.Add("l"c)
        AppendCharStep01413()
    End Sub

    Public Sub AppendCharStep01413()
        _charBuffer.Add("Y"c)
        AppendCharStep0153()
    End Sub

    Public Sub AppendCharStep0153()
        _charBuffer.Add("j"c)
        AppendCharStep01613()
    End Sub

    Public Sub AppendCharStep01613()
        _charBuffer.Add("s"c)
        AppendCharStep0173()
    End Sub

    Public Sub AppendCharStep0173()
        _charBuffer.Add("A"c)
        AppendCharStep01816()
    End Sub

    Public Sub AppendCharStep01816()
        _charBuffer.Add("d"c)
        AppendCharStep0196()
    End Sub

    Public Sub AppendCharStep0196()
        _charBuffer.Add("K"c)
        ' This step and the next both append the same character, so the sequence holds it twice in
        ' a row. Removing either step as a duplicate would shorten the sequence by one and shift
        ' every later character's position.
        AppendCharStep020()
    End Sub

    ''' <summary>
    ''' Second of the two consecutive steps that append the same character.
    ''' </summary>
    Public Sub AppendCharStep020()
        _charBuffer.Add("K"c)
        AppendCharStep02113()
    End Sub

    Public Sub AppendCharStep02113()
        _charBuffer.Add("T"c)
        AppendCharStep0222()
    End Sub

    Public Sub AppendCharStep0222()
        _charBuffer.Add("Z"c)
        AppendCharStep023()
    End Sub

    Public Sub AppendCharStep023()
        _charBuffer.Add("H"c)
        AppendCharStep0242()
    End Sub

    Public Sub AppendCharStep0242()
        _charBuffer.Add("u"c)
        AppendCharStep025()
    End Sub

    Public Sub AppendCharStep025()
        _charBuffer.Add("d"c)
        AppendCharStep02610()
    End Sub

    Public Sub AppendCharStep02610()
        _charBuffer.Add("S"c)
        AppendCharStep0276()
    End Sub

    Public Sub AppendCharStep0276()
        _charBuffer.Add("s"c)
        AppendCharStep0285()
    End Sub

    Public Sub AppendCharStep0285()
        _charBuffer.Add("f"c)
        AppendCharStep0299()
    End Sub

    Public Sub AppendCharStep0299()
        _charBuffer.Add("O"c)
        AppendCharStep0306()
    End Sub

    Public Sub AppendCharStep0306()
        _charBuffer.Add("L"c)
        AppendCharStep0315()
    End Sub

    Public Sub AppendCharStep0315()
        _charBuffer.Add("p"c)
        AppendCharStep0327()
    End Sub

    Public Sub AppendCharStep0327()
        _charBuffer.Add("p"c)
        AppendCharStep03313()
    End Sub

    Public Sub AppendCharStep03313()
        _charBuffer.Add("S"c)
        AppendCharStep03412()
    End Sub

    Public Sub AppendCharStep03412()
        _charBuffer.Add("T"c)
        AppendCharStep0359()
    End Sub

    Public Sub AppendCharStep0359()
        _charBuffer.Add("Q"c)
        AppendCharStep036()
    End Sub

    Public Sub AppendCharStep036()
        _charBuffer.Add("Z"c)
        AppendCharStep03715()
    End Sub

    Public Sub AppendCharStep03715()
        _charBuffer.Add("H"c)
        AppendCharStep03816()
    End Sub

    Public Sub AppendCharStep03816()
        _charBuffer.Add("t"c)
        AppendCharStep0396()
    End Sub

    Public Sub AppendCharStep0396()
        _charBuffer.Add("Q"c)
        AppendCharStep0404()
    End Sub

    Public Sub AppendCharStep0404()
        _charBuffer.Add("R"c)
        AppendCharStep041()
    End Sub

    Public Sub AppendCharStep041()
        _charBuffer.Add("Z"c)
        AppendCharStep04217()
    End Sub

    Public Sub AppendCharStep04217()
        _charBuffer.Add("A"c)
        AppendCharStep0437()
    End Sub

    Public Sub AppendCharStep0437()
        _charBuffer.Add("X"c)
        AppendCharStep0447()
    End Sub

    Public Sub AppendCharStep0447()
        _charBuffer.Add("R"c)
        AppendCharStep04512()
    End Sub

    Public Sub AppendCharStep04512()
        _charBuffer.Add("P"c)
        AppendCharStep04613()
    End Sub

    Public Sub AppendCharStep04613()
        _charBuffer.Add("A"c)
        AppendCharStep0479()
    End Sub

    Public Sub AppendCharStep0479()
        _charBuffer.Add("i"c)
        AppendCharStep04816()
    End Sub

    Public Sub AppendCharStep04816()
        _charBuffer.Add("D"c)
        AppendCharStep04916()
    End Sub

    ''' <summary>
    ''' Inserting a step anywhere means changing the call in the step before it. Every character
    ''' after the insertion point then moves one position later in the buffer.
    ''' </summary>
    Public Sub AppendCharStep04916()
        _charBuffer.Add("z"c)
        AppendCharStep05017()
    End Sub

    ''' <summary>
    ''' Removing a step works the same way: the step before it must call the step after it.
    ''' Otherwise the chain either stops early or keeps calling the removed method.
    ''' </summary>
    Public Sub AppendCharStep05017()
        _charBuffer.Add("U"c)
        AppendCharStep05116()
    End Sub

    Public Sub AppendCharStep05116()
        _charBuffer.Add("o"c)
        AppendCharStep05214()
    End Sub

    Public Sub AppendCharStep05214()
        _charBuffer.Add("v"c)
        AppendCharStep05311()
    End Sub

    Public Sub AppendCharStep05311()
        _charBuffer.Add("O"c)
        AppendCharStep0542()
    End Sub

    Public Sub AppendCharStep0542()
        _charBuffer.Add("F"c)
        AppendCharStep05511()
    End Sub

    Public Sub AppendCharStep05511()
        _charBuffer.Add("Z"c)
        AppendCharStep05610()
    End Sub

    Public Sub AppendCharStep05610()
        _charBuffer.Add("w"c)
        AppendCharStep0578()
    End Sub

    Public Sub AppendCharStep0578()
        _charBuffer.Add("M"c)
        AppendCharStep05810()
    End Sub

    Public Sub AppendCharStep05810()
        _charBuffer.Add("h"c)
        AppendCharStep05916()
    End Sub

    Public Sub AppendCharStep05916()
        _charBuffer.Add("Z"c)
        AppendCharStep06013()
    End Sub

    Public Sub AppendCharStep06013()
        _charBuffer.Add("y"c)
        AppendCharStep06114()
    End Sub

    Public Sub AppendCharStep06114()
        _charBuffer.Add("k"c)
        AppendCharStep06212()
    End Sub

    Public Sub AppendCharStep06212()
        _charBuffer.Add("d"c)
        AppendCharStep06317()
    End Sub

    Public Sub AppendCharStep06317()
        _charBuffer.Add("F"c)
        AppendCharStep06412()
    End Sub

    Public Sub AppendCharStep06412()
        _charBuffer.Add("q"c)
        AppendCharStep06513()
    End Sub

    Public Sub AppendCharStep06513()
        _charBuffer.Add("D"c)
        AppendCharStep0669()
    End Sub

    Public Sub AppendCharStep0669()
        _charBuffer.Add("B"c)
        AppendCharStep0678()
    End Sub

    Public Sub AppendCharStep0678()
        _charBuffer.Add("c"c)
        AppendCharStep0684()
    End Sub

    Public Sub AppendCharStep0684()
        _charBuffer.Add("S"c)
        AppendCharStep06913()
    End Sub

    Public Sub AppendCharStep06913()
        _charBuffer.Add("H"c)
        AppendCharStep07014()
    End Sub

    Public Sub AppendCharStep07014()
        _charBuffer.Add("J"c)
        AppendCharStep07117()
    End Sub

    Public Sub AppendCharStep07117()
        _charBuffer.Add("l"c)
        AppendCharStep07212()
    End Sub

    Public Sub AppendCharStep07212()
        _charBuffer.Add("H"c)
        AppendCharStep07313()
    End Sub

    Public Sub AppendCharStep07313()
        _charBuffer.Add("M"c)
        AppendCharStep07413()
    End Sub

    Public Sub AppendCharStep07413()
        _charBuffer.Add("t"c)
        AppendCharStep07510()
    End Sub

    Public Sub AppendCharStep07510()
        _charBuffer.Add("l"c)
        AppendCharStep07617()
    End Sub

    Public Sub AppendCharStep07617()
        _charBuffer.Add("T"c)
        AppendCharStep07712()
    End Sub

    Public Sub AppendCharStep07712()
        _charBuffer.Add("C"c)
        AppendCharStep0783()
    End Sub

    Public Sub AppendCharStep0783()
        _charBuffer.Add("q"c)
        AppendCharStep0792()
    End Sub

    Public Sub AppendCharStep0792()
        _charBuffer.Add("f"c)
        AppendCharStep08011()
    End Sub

    Public Sub AppendCharStep08011()
        _charBuffer.Add("d"c)
        AppendCharStep0816()
    End Sub

    Public Sub AppendCharStep0816()
        _charBuffer.Add("k"c)
        AppendCharStep08216()
    End Sub

    Public Sub AppendCharStep08216()
        _charBuffer.Add("o"c)
        AppendCharStep0839()
    End Sub

    Public Sub AppendCharStep0839()
        _charBuffer.Add("g"c)
        AppendCharStep0844()
    End Sub

    Public Sub AppendCharStep0844()
        _charBuffer.Add("u"c)
        AppendCharStep08513()
    End Sub

    Public Sub AppendCharStep08513()
        _charBuffer.Add("W"c)
        AppendCharStep0868()
    End Sub

    Public Sub AppendCharStep0868()
        _charBuffer.Add("t"c)
        AppendCharStep08717()
    End Sub

    Public Sub AppendCharStep08717()
        _charBuffer.Add("b"c)
        AppendCharStep0887()
    End Sub

    Public Sub AppendCharStep0887()
        _charBuffer.Add("N"c)
        AppendCharStep0899()
    End Sub

    Public Sub AppendCharStep0899()
        _charBuffer.Add("u"c)
        AppendCharStep09014()
    End Sub

    Public Sub AppendCharStep09014()
        _charBuffer.Add("U"c)
        AppendCharStep09114()
    End Sub

    Public Sub AppendCharStep09114()
        _charBuffer.Add("M"c)
        AppendCharStep0925()
    End Sub

    Public Sub AppendCharStep0925()
        _charBuffer.Add("Z"c)
        AppendCharStep0932()
    End Sub

    Public Sub AppendCharStep0932()
        _charBuffer.Add("T"c)
        AppendCharStep09411()
    End Sub

    Public Sub AppendCharStep09411()
        _charBuffer.Add("S"c)
        AppendCharStep09513()
    End Sub

    Public Sub AppendCharStep09513()
        _charBuffer.Add("g"c)
        AppendCharStep09610()
    End Sub

    Public Sub AppendCharStep09610()
        _charBuffer.Add("w"c)
        AppendCharStep09717()
    End Sub

    Public Sub AppendCharStep09717()
        _charBuffer.Add("u"c)
        AppendCharStep09814()
    End Sub

    Public Sub AppendCharStep09814()
        _charBuffer.Add("g"c)
        AppendCharStep0995()
    End Sub

    Public Sub AppendCharStep0995()
        _charBuffer.Add("O"c)
        AppendCharStep10013()
    End Sub

    Public Sub AppendCharStep10013()
        _charBuffer.Add("N"c)
        AppendCharStep10116()
    End Sub

    Public Sub AppendCharStep10116()
        _charBuffer.Add("X"c)
        AppendCharStep10216()
    End Sub

    Public Sub AppendCharStep10216()
        _charBuffer.Add("Q"c)
        AppendCharStep10313()
    End Sub

    Public Sub AppendCharStep10313()
        _charBuffer.Add("w"c)
        AppendCharStep10413()
    End Sub

    Public Sub AppendCharStep10413()
        _charBuffer.Add("p"c)
        AppendCharStep10522()
    End Sub

    Public Sub AppendCharStep10522()
        _charBuffer.Add("i"c)
        AppendCharStep1066()
    End Sub

    Public Sub AppendCharStep1066()
        _charBuffer.Add("g"c)
        AppendCharStep10719()
    End Sub

    Public Sub AppendCharStep10719()
        _charBuffer.Add("j"c)
        AppendCharStep1083()
    End Sub

    Public Sub AppendCharStep1083()
        _charBuffer.Add("V"c)
        AppendCharStep1098()
    End Sub

    Public Sub AppendCharStep1098()
        _charBuffer.Add("T"c)
        AppendCharStep11010()
    End Sub

    Public Sub AppendCharStep11010()
        _charBuffer.Add("F"c)
        AppendCharStep11124()
    End Sub

    Public Sub AppendCharStep11124()
        _charBuffer.Add("u"c)
        AppendCharStep11224()
    End Sub

    Public Sub AppendCharStep11224()
        _charBuffer.Add("W"c)
        AppendCharStep1134()
    End Sub

    Public Sub AppendCharStep1134()
        _charBuffer.Add("C"c)
        AppendCharStep11414()
    End Sub

    Public Sub AppendCharStep11414()
        _charBuffer.Add("v"c)
        AppendCharStep11513()
    End Sub

    Public Sub AppendCharStep11513()
        _charBuffer.Add("N"c)
        AppendCharStep1164()
    End Sub

    Public Sub AppendCharStep1164()
        _charBuffer.Add("v"c)
        AppendCharStep1177()
    End Sub

    Public Sub AppendCharStep1177()
        _charBuffer.Add("x"c)
        AppendCharStep11824()
    End Sub

    ''' <summary>
    ''' List(Of T) does not synchronise its Add calls. Two chains running at once on different
    ''' threads would interleave their characters in one buffer, so the chain has to run on one
    ''' thread at a time.
    ''' </summary>
    Public Sub AppendCharStep11824()
        _charBuffer.Add("L"c)
        AppendCharStep119()
    End Sub

    Public Sub AppendCharStep119()
        _charBuffer.Add("T"c)
        AppendCharStep120()
    End Sub

    Public Sub AppendCharStep120()
        _charBuffer.Add("J"c)
        AppendCharStep12116()
    End Sub

    Public Sub AppendCharStep12116()
        _charBuffer.Add("a"c)
        AppendCharStep12220()
    End Sub

    Public Sub AppendCharStep12220()
        _charBuffer.Add("O"c)
        AppendCharStep12317()
    End Sub

    Public Sub AppendCharStep12317()
        _charBuffer.Add("X"c)
        AppendCharStep12419()
    End Sub

    Public Sub AppendCharStep12419()
        _charBuffer.Add("n"c)
        AppendCharStep12519()
    End Sub

    Public Sub AppendCharStep12519()
        _charBuffer.Add("w"c)
        AppendCharStep12623()
    End Sub

    Public Sub AppendCharStep12623()
        _charBuffer.Add("M"c)
        AppendCharStep12723()
    End Sub

    Public Sub AppendCharStep12723()
        _charBuffer.Add("o"c)
        AppendCharStep12822()
    End Sub

    Public Sub AppendCharStep12822()
        _charBuffer.Add("t"c)
        AppendCharStep1296()
    End Sub

    Public Sub AppendCharStep1296()
        _charBuffer.Add("M"c)
        AppendCharStep1305()
    End Sub

    Public Sub AppendCharStep1305()
        _charBuffer.Add("p"c)
        AppendCharStep131()
    End Sub

    Public Sub AppendCharStep131()
        _charBuffer.Add("Y"c)
        AppendCharStep13220()
    End Sub

    Public Sub AppendCharStep13220()
        _charBuffer.Add("V"c)
        AppendCharStep13315()
    End Sub

    Public Sub AppendCharStep13315()
        _charBuffer.Add("c"c)
        AppendCharStep13425()
    End Sub

    Public Sub AppendCharStep13425()
        _charBuffer.Add("R"c)
        AppendCharStep13513()
    End Sub

    Public Sub AppendCharStep13513()
        _charBuffer.Add("F"c)
        AppendCharStep13615()
    End Sub

    Public Sub AppendCharStep13615()
        _charBuffer.Add("U"c)
        AppendCharStep1372()
    End Sub

    Public Sub AppendCharStep1372()
        _charBuffer.Add("s"c)
        AppendCharStep13823()
    End Sub

    Public Sub AppendCharStep13823()
        _charBuffer.Add("q"c)
        AppendCharStep139()
    End Sub

    Public Sub AppendCharStep139()
        _charBuffer.Add("L"c)
        AppendCharStep14022()
    End Sub

    Public Sub AppendCharStep14022()
        _charBuffer.Add("p"c)
        AppendCharStep1419()
    End Sub

    Public Sub AppendCharStep1419()
        _charBuffer.Add("K"c)
        AppendCharStep14222()
    End Sub

    Public Sub AppendCharStep14222()
        _charBuffer.Add("G"c)
        AppendCharStep14314()
    End Sub

    Public Sub AppendCharStep14314()
        _charBuffer.Add("t"c)
        AppendCharStep14410()
    End Sub

    Public Sub AppendCharStep14410()
        _charBuffer.Add("o"c)
        AppendCharStep14516()
    End Sub

    Public Sub AppendCharStep14516()
        _charBuffer.Add("Z"c)
        AppendCharStep1462()
    End Sub

    Public Sub AppendCharStep1462()
        _charBuffer.Add("q"c)
        AppendCharStep14718()
    End Sub

    Public Sub AppendCharStep14718()
        _charBuffer.Add("W"c)
        AppendCharStep1483()
    End Sub

    Public Sub AppendCharStep1483()
        _charBuffer.Add("X"c)
        AppendCharStep1495()
    End Sub

    Public Sub AppendCharStep1495()
        _charBuffer.Add("F"c)
        AppendCharStep15024()
    End Sub

    ''' <summary>
    ''' Last step in this file. Its call continues the chain, so the buffer is complete only after
    ''' that call returns, not when this Add finishes.
    ''' </summary>
    Public Sub AppendCharStep15024()
        _charBuffer.Add("l"c)
        ' If any later step throws, the characters added up to that point stay in the buffer. The
        ' exception then passes back through every step in the chain before it.
        AppendCharStep154()
    End Sub

End Module
