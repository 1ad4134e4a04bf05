Partial Module Module1

    ''' <summary>
    ''' Head of a chain of 151 steps, one per method, from here down to AppendChar1513. Each step
    ''' appends one fixed character and then calls the next step, so one call to this method fills
    ''' the whole sequence. Every step is Public and can also be called on its own, which appends
    ''' only the characters from that step onward.
    ''' </summary>
    Public Sub AppendChar0018()

        ' Add must come before the call to the next step. If the two lines were swapped, the
        ' deepest step would append first and the whole sequence would come out reversed.
        _charBuffer.Add("Z"c)

        ' Every step is a nested call rather than a loop iteration. Running from here to
        ' AppendChar1513 holds 151 frames on the call stack at once, and the frames unwind only
        ' after the last step returns. Adding steps makes the stack deeper in the same way.
        AppendChar0027()

    End Sub

    Public Sub AppendChar0027()

        _charBuffer.Add("R"c)

        AppendChar0035()

    End Sub

    Public Sub AppendChar0035()

        _charBuffer.Add("u"c)

        AppendChar0042()

    End Sub

    Public Sub AppendChar0042()

        _charBuffer.Add("S"c)

        AppendChar0059()

    End Sub

    Public Sub AppendChar0059()

        _charBuffer.Add("Y"c)

        AppendChar0066()

    End Sub

    Public Sub AppendChar0066()

        _charBuffer.Add("F"c)

        AppendChar0078()

    End Sub

    Public Sub AppendChar0078()

        _charBuffer.Add("b"c)

        AppendChar0084()

    End Sub

    ''' <summary>
    ''' Worked count for a partial entry. This is the 8th step, so calling it directly appends the
    ''' remaining 144 characters (151 - 7) through AppendChar1513. For example, a buffer holding 2
    ''' characters would then hold 146, before AppendCharStep00111 runs.
    ''' </summary>
    Public Sub AppendChar0084()

        _charBuffer.Add("A"c)

        AppendChar00911()

    End Sub

    ''' <summary>
    ''' Each step links only to the method named in its own body, not to a name built from a
    ''' pattern. Renaming or inserting a step means editing the caller directly above it, or the
    ''' chain breaks at compile time.
    ''' </summary>
    Public Sub AppendChar00911()

        ' Repeated characters are expected. "Z" is also added at the head of the chain and again
        ' further on, and List keeps every duplicate in insertion order, so position matters, not
        ' uniqueness.
        _charBuffer.Add("Z"c)

        AppendChar0106()

    End Sub

    Public Sub AppendChar0106()

        _charBuffer.Add("F"c)

        AppendChar0118()

    End Sub

    Public Sub AppendChar0118()

        _charBuffer.Add("f"c)

        AppendChar0120()

    End Sub

    Public Sub AppendChar0120()

        _charBuffer.Add("i"c)

        AppendChar0135()

    End Sub

    Public Sub AppendChar0135()

        _charBuffer.Add("d"c)

        AppendChar0145()

    End Sub

    Public Sub AppendChar0145()

        _charBuffer.Add("x"c)

        AppendChar0159()

    End Sub

    Public Sub AppendChar0159()

        _charBuffer.Add("k"c)

        AppendChar0168()

    End Sub

    Public Sub AppendChar0168()

        _charBuffer.Add("h"c)

        AppendChar0177()

    End Sub

    Public Sub AppendChar0177()

        _charBuffer.Add("f"c)

        AppendChar0186()

    End Sub

    Public Sub AppendChar0186()

        _charBuffer.Add("d"c)

        AppendChar019()

    End Sub

    ''' <summary>
    ''' A step that is called twice, for example once by the chain and once directly, appends its
    ''' tail a second time. The list does not detect this, and the sequence simply grows longer.
    ''' </summary>
    Public Sub AppendChar019()

        _charBuffer.Add("U"c)

        AppendChar02010()

    End Sub

    Public Sub AppendChar02010()

        _charBuffer.Add("a"c)

        AppendChar0213()

    End Sub

    Public Sub AppendChar0213()

        _charBuffer.Add("Y"c)

        AppendChar0229()

    End Sub

    Public Sub AppendChar0229()

        _charBuffer.Add("G"c)

        AppendChar023()

    End Sub

    Public Sub AppendChar023()

        _charBuffer.Add("z"c)

        AppendChar0249()

    End Sub

    Public Sub AppendChar0249()

        _charBuffer.Add("k"c)

        AppendChar0254()

    End Sub

    Public Sub AppendChar0254()

        _charBuffer.Add("k"c)

        AppendChar026()

    End Sub

    Public Sub AppendChar026()

        _charBuffer.Add("E"c)

        AppendChar02710()

    End Sub

    Public Sub AppendChar02710()

        _charBuffer.Add("J"c)

        AppendChar0288()

    End Sub

    Public Sub AppendChar0288()

        _charBuffer.Add("K"c)

        AppendChar029()

    End Sub

    Public Sub AppendChar029()

        _charBuffer.Add("w"c)

        AppendChar0303()

    End Sub

    Public Sub AppendChar0303()

        _charBuffer.Add("S"c)

        AppendChar0313()

    End Sub

    Public Sub AppendChar0313()

        _charBuffer.Add("l"c)

        AppendChar0326()

    End Sub

    Public Sub AppendChar0326()

        _charBuffer.Add("E"c)

        AppendChar0332()

    End Sub

    Public Sub AppendChar0332()

        _charBuffer.Add("m"c)

        AppendChar034()

    End Sub

    Public Sub AppendChar034()

        _charBuffer.Add("j"c)

        AppendChar0358()

    End Sub

    Public Sub AppendChar0358()

        _charBuffer.Add("Z"c)

        AppendChar0365()

    End Sub

    Public Sub AppendChar0365()

        _charBuffer.Add("D"c)

        AppendChar03710()

    End Sub

    Public Sub AppendChar03710()

        _charBuffer.Add("R"c)

        AppendChar0384()

    End Sub

    Public Sub AppendChar0384()

        _charBuffer.Add("M"c)

        AppendChar0395()

    End Sub

    Public Sub AppendChar0395()

        _charBuffer.Add("v"c)

        AppendChar0407()

    End Sub

    Public Sub AppendChar0407()

        _charBuffer.Add("a"c)

        AppendChar0418()

    End Sub

    Public Sub AppendChar0418()

        _charBuffer.Add("G"c)

        AppendChar0428()

    End Sub

    Public Sub AppendChar0428()

        _charBuffer.Add("i"c)

        AppendChar0432()

    End Sub

    Public Sub AppendChar0432()

        _charBuffer.Add("m"c)

        AppendChar04410()

    End Sub

    Public Sub AppendChar04410()

        _charBuffer.Add("L"c)

        AppendChar0459()

    End Sub

    Public Sub AppendChar0459()

        _charBuffer.Add("U"c)

        AppendChar0464()

    End Sub

    Public Sub AppendChar0464()

        _charBuffer.Add("Z"c)

        AppendChar0476()

    End Sub

    Public Sub AppendChar0476()

        _charBuffer.Add("j"c)

        AppendChar0483()

    End Sub

    Public Sub AppendChar0483()

        _charBuffer.Add("x"c)

        AppendChar0493()

    End Sub

    Public Sub AppendChar0493()

        _charBuffer.Add("i"c)

        AppendChar050()

    End Sub

    Public Sub AppendChar050()

        _charBuffer.Add("c"c)

        AppendChar051()

    End Sub

    Public Sub AppendChar051()

        _charBuffer.Add("O"c)

        AppendChar0524()

    End Sub

    Public Sub AppendChar0524()

        _charBuffer.Add("n"c)

        AppendChar0537()

    End Sub

    Public Sub AppendChar0537()

        _charBuffer.Add("Y"c)

        AppendChar0548()

    End Sub

    Public Sub AppendChar0548()

        _charBuffer.Add("q"c)

        AppendChar05511()

    End Sub

    Public Sub AppendChar05511()

        _charBuffer.Add("B"c)

        AppendChar0569()

    End Sub

    Public Sub AppendChar0569()

        _charBuffer.Add("T"c)

        AppendChar0579()

    End Sub

    Public Sub AppendChar0579()

        _charBuffer.Add("S"c)

        AppendChar0584()

    End Sub

    Public Sub AppendChar0584()

        _charBuffer.Add("J"c)

        AppendChar0599()

    End Sub

    Public Sub AppendChar0599()

        _charBuffer.Add("i"c)

        AppendChar06010()

    End Sub

    Public Sub AppendChar06010()

        _charBuffer.Add("T"c)

        AppendChar0614()

    End Sub

    Public Sub AppendChar0614()

        _charBuffer.Add("v"c)

        AppendChar0622()

    End Sub

    Public Sub AppendChar0622()

        _charBuffer.Add("R"c)

        AppendChar0639()

    End Sub

    Public Sub AppendChar0639()

        _charBuffer.Add("E"c)

        AppendChar0644()

    End Sub

    Public Sub AppendChar0644()

        _charBuffer.Add("G"c)

        AppendChar06511()

    End Sub

    Public Sub AppendChar06511()

        _charBuffer.Add("T"c)

        AppendChar0663()

    End Sub

    Public Sub AppendChar0663()

        _charBuffer.Add("b"c)

        AppendChar06710()

    End Sub

    Public Sub AppendChar06710()

        _charBuffer.Add("v"c)

        AppendChar06810()

    End Sub

    Public Sub AppendChar06810()

        _charBuffer.Add("t"c)

        AppendChar0697()

    End Sub

    Public Sub AppendChar0697()

        _charBuffer.Add("X"c)

        AppendChar0708()

    End Sub

    Public Sub AppendChar0708()

        _charBuffer.Add("g"c)

        AppendChar0715()

    End Sub

    Public Sub AppendChar0715()

        _charBuffer.Add("P"c)

        AppendChar0724()

    End Sub

    Public Sub AppendChar0724()

        _charBuffer.Add("S"c)

        AppendChar0735()

    End Sub

    Public Sub AppendChar0735()

        _charBuffer.Add("i"c)

        AppendChar0745()

    End Sub

    Public Sub AppendChar0745()

        _charBuffer.Add("u"c)

        AppendChar0753()

    End Sub

    Public Sub AppendChar0753()

        _charBuffer.Add("U"c)

        AppendChar0766()

    End Sub

    Public Sub AppendChar0766()

        _charBuffer.Add("p"c)

        AppendChar077()

    End Sub

    Public Sub AppendChar077()

        _charBuffer.Add("T"c)

        AppendChar0785()

    End Sub

    Public Sub AppendChar0785()

        _charBuffer.Add("n"c)

        AppendChar0796()

    End Sub

    Public Sub AppendChar0796()

        _charBuffer.Add("Q"c)

        AppendChar0807()

    End Sub

    Public Sub AppendChar0807()

        _charBuffer.Add("K"c)

        AppendChar0817()

    End Sub

    Public Sub AppendChar0817()

        _charBuffer.Add("V"c)

        AppendChar0829()

    End Sub

    Public Sub AppendChar0829()

        _charBuffer.Add("L"c)

        AppendChar0832()

    End Sub

    Public Sub AppendChar0832()

        _charBuffer.Add("b"c)

        AppendChar0843()

    End Sub

    Public Sub AppendChar0843()

        _charBuffer.Add("T"c)

        AppendChar0856()

    End Sub

    Public Sub AppendChar0856()

        _charBuffer.Add("E"c)

        AppendChar0867()

    End Sub

    Public Sub AppendChar0867()

        _charBuffer.Add("y"c)

        AppendChar0876()

    End Sub

    Public Sub AppendChar0876()

        _charBuffer.Add("f"c)

        AppendChar0889()

    End Sub

    Public Sub AppendChar0889()

        _charBuffer.Add("v"c)

        AppendChar0896()

    End Sub

    Public Sub AppendChar0896()

        _charBuffer.Add("h"c)

        AppendChar0908()

    End Sub

    Public Sub AppendChar0908()

        _charBuffer.Add("F"c)

        AppendChar09111()

    End Sub

    Public Sub AppendChar09111()

        _charBuffer.Add("l"c)

        AppendChar09210()

    End Sub

    Public Sub AppendChar09210()

        _charBuffer.Add("I"c)

        AppendChar0935()

    End Sub

    Public Sub AppendChar0935()

        _charBuffer.Add("e"c)

        AppendChar0948()

    End Sub

    Public Sub AppendChar0948()

        _charBuffer.Add("b"c)

        AppendChar0959()

    End Sub

    Public Sub AppendChar0959()

        _charBuffer.Add("e"c)

        AppendChar0962()

    End Sub

    Public Sub AppendChar0962()

        _charBuffer.Add("p"c)

        AppendChar0979()

    End Sub

    Public Sub AppendChar0979()

        _charBuffer.Add("e"c)

        AppendChar0986()

    End Sub

    Public Sub AppendChar0986()

        _charBuffer.Add("f"c)

        AppendChar09910()

    End Sub

    Public Sub AppendChar09910()

        _charBuffer.Add("r"c)

        AppendChar10011()

    End Sub

    Public Sub AppendChar10011()

        _charBuffer.Add("s"c)

        AppendChar1013()

    End Sub

    Public Sub AppendChar1013()

        _charBuffer.Add("d"c)

        AppendChar1022()

    End Sub

    Public Sub AppendChar1022()

        _charBuffer.Add("p"c)

        AppendChar1032()

    End Sub

    Public Sub AppendChar1032()

        _charBuffer.Add("Z"c)

        AppendChar10410()

    End Sub

    Public Sub AppendChar10410()

        _charBuffer.Add("B"c)

        AppendChar1057()

    End Sub

    Public Sub AppendChar1057()

        _charBuffer.Add("N"c)

        AppendChar1064()

    End Sub

    Public Sub AppendChar1064()

        _charBuffer.Add("v"c)

        AppendChar1079()

    End Sub

    Public Sub AppendChar1079()

        _charBuffer.Add("E"c)

        AppendChar10811()

    End Sub

    Public Sub AppendChar10811()

        _charBuffer.Add("d"c)

        AppendChar1098()

    End Sub

    Public Sub AppendChar1098()

        _charBuffer.Add("W"c)

        AppendChar1108()

    End Sub

    Public Sub AppendChar1108()

        _charBuffer.Add("L"c)

        AppendChar1116()

    End Sub

    Public Sub AppendChar1116()

        _charBuffer.Add("z"c)

        AppendChar1128()

    End Sub

    Public Sub AppendChar1128()

        _charBuffer.Add("e"c)

        AppendChar1135()

    End Sub

    Public Sub AppendChar1135()

        _charBuffer.Add("t"c)

        AppendChar114()

    End Sub

    Public Sub AppendChar114()

        _charBuffer.Add("X"c)

        AppendChar11510()

    End Sub

    Public Sub AppendChar11510()

        _charBuffer.Add("y"c)

        AppendChar11610()

    End Sub

    Public Sub AppendChar11610()

        _charBuffer.Add("j"c)

        AppendChar11711()

    End Sub

    Public Sub AppendChar11711()

        _charBuffer.Add("p"c)

        AppendChar11872()

    End Sub

    Public Sub AppendChar11872()

        _charBuffer.Add("k"c)

        AppendChar11911()

    End Sub

    Public Sub AppendChar11911()

        _charBuffer.Add("B"c)

        AppendChar1207()

    End Sub

    Public Sub AppendChar1207()

        _charBuffer.Add("V"c)

        AppendChar1214()

    End Sub

    Public Sub AppendChar1214()

        _charBuffer.Add("w"c)

        AppendChar12211()

    End Sub

    Public Sub AppendChar12211()

        _charBuffer.Add("A"c)

        AppendChar1237()

    End Sub

    Public Sub AppendChar1237()

        _charBuffer.Add("L"c)

        AppendChar1244()

    End Sub

    Public Sub AppendChar1244()

        _charBuffer.Add("R"c)

        AppendChar125()

    End Sub

    Public Sub AppendChar125()

        _charBuffer.Add("u"c)

        AppendChar1266()

    End Sub

    Public Sub AppendChar1266()

        _charBuffer.Add("H"c)

        AppendChar127()

    End Sub

    Public Sub AppendChar127()

        _charBuffer.Add("n"c)

        AppendChar12810()

    End Sub

    Public Sub AppendChar12810()

        _charBuffer.Add("H"c)

        AppendChar1294()

    End Sub

    Public Sub AppendChar1294()

        _charBuffer.Add("Q"c)

        AppendChar13011()

    End Sub

    Public Sub AppendChar13011()

        _charBuffer.Add("f"c)

        AppendChar1314()

    End Sub

    Public Sub AppendChar1314()

        _charBuffer.Add("L"c)

        AppendChar1329()

    End Sub

    Public Sub AppendChar1329()

        _charBuffer.Add("o"c)

        AppendChar13311()

    End Sub

    Public Sub AppendChar13311()

        _charBuffer.Add("v"c)

        AppendChar13410()

    End Sub

    Public Sub AppendChar13410()

        _charBuffer.Add("X"c)

        AppendChar1352()

    End Sub

    Public Sub AppendChar1352()

        _charBuffer.Add("g"c)

        AppendChar1367()

    End Sub

    Public Sub AppendChar1367()

        _charBuffer.Add("f"c)

        AppendChar1375()

    End Sub

    Public Sub AppendChar1375()

        _charBuffer.Add("m"c)

        AppendChar1387()

    End Sub

    Public Sub AppendChar1387()

        _charBuffer.Add("a"c)

        AppendChar1398()

    End Sub

    Public Sub AppendChar1398()

        _charBuffer.Add("G"c)

        AppendChar1409()

    End Sub

    Public Sub AppendChar1409()

        _charBuffer.Add("J"c)

        AppendChar1417()

    End Sub

    Public Sub AppendChar1417()

        _charBuffer.Add("t"c)

        AppendChar1428()

    End Sub

    Public Sub AppendChar1428()

        _charBuffer.Add("C"c)

        AppendChar14311()

    End Sub

    Public Sub AppendChar14311()

        _charBuffer.Add("Y"c)

        AppendChar144()

    End Sub

    Public Sub AppendChar144()

        _charBuffer.Add("W"c)

        AppendChar1454()

    End Sub

    Public Sub AppendChar1454()

        _charBuffer.Add("G"c)

        AppendChar1465()

    End Sub

    Public Sub AppendChar1465()

        _charBuffer.Add("G"c)

        AppendChar1477()

    End Sub

    Public Sub AppendChar1477()

        _charBuffer.Add("P"c)

        AppendChar1485()

    End Sub

    Public Sub AppendChar1485()

        _charBuffer.Add("H"c)

        AppendChar1497()

    End Sub

    Public Sub AppendChar1497()

        _charBuffer.Add("c"c)

        AppendChar1507()

    End Sub

    Public Sub AppendChar1507()

        _charBuffer.Add("u"c)

        AppendChar1513()

    End Sub

    ''' <summary>
    ''' Last step in this file. After it appends, the buffer has gained exactly 151 characters since
    ''' AppendChar0018 was called. Any check that uses the sequence depends on this count and on
    ''' this exact order.
    ''' </summary>
    Public Sub AppendChar1513()

        _charBuffer.Add("z"c)

        ' Control passes to AppendCharStep00111, and this method returns only after that call
        ' returns. An exception there unwinds through all 151 frames above it, leaving the
        ' characters already added in the buffer.
        AppendCharStep00111()

    End Sub

End Module
