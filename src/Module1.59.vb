Partial Module Module1
    ''' <summary>
    ''' This is the start of the chain. Each step adds exactly one character and then calls the next
    ''' step. One call here therefore adds all 150 characters from this module in a fixed order,
    ''' with this step's character at index 0. The steps are nested calls, not a loop, so none of
    ''' them returns until the last callee returns. An exception further down unwinds through every
    ''' earlier step and leaves the characters added so far in the list.
    ''' </summary>
    Public Sub AppendCharStep0015()
        _charBuffer.Add("F"c)
        ' The order of these calls is the order of the key. Position comes only from the call in
        ' each body, not from the method names. Swapping, removing or inserting a step moves every
        ' later character to a new index, and the comparison with the typed password changes with
        ' it.
        AppendCharStep0025()
    End Sub

    ''' <summary>
    ''' Every step is Public, so calling one in the middle adds only the rest of the chain from that
    ''' step on. Starting here skips the first character and adds 149.
    ''' </summary>
    Public Sub AppendCharStep0025()
        _charBuffer.Add("P"c)
        AppendCharStep0034()
    End Sub

    Public Sub AppendCharStep0034()
        _charBuffer.Add("H"c)
        AppendCharStep0042()
    End Sub

    Public Sub AppendCharStep0042()
        _charBuffer.Add("R"c)
        AppendCharStep0052()
    End Sub

    Public Sub AppendCharStep0052()
        _charBuffer.Add("t"c)
        AppendCharStep0064()
    End Sub

    Public Sub AppendCharStep0064()
        _charBuffer.Add("u"c)
        AppendCharStep0075()
    End Sub

    Public Sub AppendCharStep0075()
        _charBuffer.Add("k"c)
        AppendCharStep00814()
    End Sub

    Public Sub AppendCharStep00814()
        _charBuffer.Add("H"c)
        AppendCharStep00915()
    End Sub

    Public Sub AppendCharStep00915()
        _charBuffer.Add("T"c)
        AppendCharStep0102()
    End Sub

    Public Sub AppendCharStep0102()
        _charBuffer.Add("u"c)
        AppendCharStep01111()
    End Sub

    Public Sub AppendCharStep01111()
        _charBuffer.Add("t"c)
        AppendCharStep0128()
    End Sub

    Public Sub AppendCharStep0128()
        _charBuffer.Add("M"c)
        AppendCharStep01316()
    End Sub

    Public Sub AppendCharStep01316()
        _charBuffer.Add("l"c)
        AppendCharStep0145()
    End Sub

    Public Sub AppendCharStep0145()
        _charBuffer.Add("m"c)
        AppendCharStep01517()
    End Sub

    Public Sub AppendCharStep01517()
        _charBuffer.Add("q"c)
        AppendCharStep01616()
    End Sub

    Public Sub AppendCharStep01616()
        _charBuffer.Add("K"c)
        AppendCharStep0172()
    End Sub

    ''' <summary>
    ''' This step and the next add the same letter. Each one is its own position, so dropping one
    ''' shortens the sequence by one and moves every later character up an index.
    ''' </summary>
    Public Sub AppendCharStep0172()
        _charBuffer.Add("I"c)
        AppendCharStep0186()
    End Sub

    Public Sub AppendCharStep0186()
        _charBuffer.Add("I"c)
        AppendCharStep0192()
    End Sub

    Public Sub AppendCharStep0192()
        _charBuffer.Add("R"c)
        AppendCharStep0206()
    End Sub

    Public Sub AppendCharStep0206()
        _charBuffer.Add("j"c)
        AppendCharStep02115()
    End Sub

    Public Sub AppendCharStep02115()
        _charBuffer.Add("a"c)
        AppendCharStep0223()
    End Sub

    Public Sub AppendCharStep0223()
        _charBuffer.Add("y"c)
        AppendCharStep0234()
    End Sub

    Public Sub AppendCharStep0234()
        _charBuffer.Add("h"c)
        AppendCharStep0248()
    End Sub

    Public Sub AppendCharStep0248()
        _charBuffer.Add("t"c)
        AppendCharStep02515()
    End Sub

    Public Sub AppendCharStep02515()
        _charBuffer.Add("E"c)
        AppendCharStep0269()
    End Sub

    Public Sub AppendCharStep0269()
        _charBuffer.Add("g"c)
        AppendCharStep0275()
    End Sub

    Public Sub AppendCharStep0275()
        _charBuffer.Add("G"c)
        AppendCharStep02816()
    End Sub

    Public Sub AppendCharStep02816()
        _charBuffer.Add("M"c)
        AppendCharStep0296()
    End Sub

    Public Sub AppendCharStep0296()
        _charBuffer.Add("n"c)
        AppendCharStep0304()
    End Sub

    Public Sub AppendCharStep0304()
        _charBuffer.Add("U"c)
        AppendCharStep0317()
    End Sub

    Public Sub AppendCharStep0317()
        _charBuffer.Add("x"c)
        AppendCharStep0323()
    End Sub

    Public Sub AppendCharStep0323()
        _charBuffer.Add("m"c)
        AppendCharStep03310()
    End Sub

    Public Sub AppendCharStep03310()
        _charBuffer.Add("X"c)
        AppendCharStep03416()
    End Sub

    Public Sub AppendCharStep03416()
        _charBuffer.Add("Q"c)
        AppendCharStep03516()
    End Sub

    Public Sub AppendCharStep03516()
        _charBuffer.Add("q"c)
        AppendCharStep03614()
    End Sub

    Public Sub AppendCharStep03614()
        _charBuffer.Add("f"c)
        AppendCharStep03713()
    End Sub

    Public Sub AppendCharStep03713()
        _charBuffer.Add("K"c)
        AppendCharStep0387()
    End Sub

    Public Sub AppendCharStep0387()
        _charBuffer.Add("v"c)
        AppendCharStep0395()
    End Sub

    Public Sub AppendCharStep0395()
        _charBuffer.Add("A"c)
        AppendCharStep0402()
    End Sub

    Public Sub AppendCharStep0402()
        _charBuffer.Add("t"c)
        AppendCharStep04113()
    End Sub

    Public Sub AppendCharStep04113()
        _charBuffer.Add("W"c)
        AppendCharStep0422()
    End Sub

    Public Sub AppendCharStep0422()
        _charBuffer.Add("x"c)
        AppendCharStep0438()
    End Sub

    Public Sub AppendCharStep0438()
        _charBuffer.Add("y"c)
        AppendCharStep0449()
    End Sub

    Public Sub AppendCharStep0449()
        _charBuffer.Add("A"c)
        AppendCharStep04514()
    End Sub

    Public Sub AppendCharStep04514()
        _charBuffer.Add("f"c)
        AppendCharStep046()
    End Sub

    Public Sub AppendCharStep046()
        _charBuffer.Add("x"c)
        AppendCharStep0476()
    End Sub

    Public Sub AppendCharStep0476()
        _charBuffer.Add("P"c)
        AppendCharStep04811()
    End Sub

    Public Sub AppendCharStep04811()
        _charBuffer.Add("k"c)
        AppendCharStep0497()
    End Sub

    Public Sub AppendCharStep0497()
        _charBuffer.Add("Q"c)
        AppendCharStep05012()
    End Sub

    Public Sub AppendCharStep05012()
        _charBuffer.Add("C"c)
        AppendCharStep0518()
    End Sub

    Public Sub AppendCharStep0518()
        _charBuffer.Add("K"c)
        AppendCharStep0525()
    End Sub

    Public Sub AppendCharStep0525()
        _charBuffer.Add("F"c)
        AppendCharStep0532()
    End Sub

    Public Sub AppendCharStep0532()
        _charBuffer.Add("H"c)
        AppendCharStep0544()
    End Sub

    Public Sub AppendCharStep0544()
        _charBuffer.Add("o"c)
        AppendCharStep055()
    End Sub

    Public Sub AppendCharStep055()
        _charBuffer.Add("U"c)
        AppendCharStep05616()
    End Sub

    Public Sub AppendCharStep05616()
        _charBuffer.Add("G"c)
        AppendCharStep05714()
    End Sub

    Public Sub AppendCharStep05714()
        _charBuffer.Add("h"c)
        AppendCharStep0587()
    End Sub

    Public Sub AppendCharStep0587()
        _charBuffer.Add("O"c)
        AppendCharStep05915()
    End Sub

    Public Sub AppendCharStep05915()
        _charBuffer.Add("M"c)
        AppendCharStep06011()
    End Sub

    Public Sub AppendCharStep06011()
        _charBuffer.Add("M"c)
        AppendCharStep0615()
    End Sub

    Public Sub AppendCharStep0615()
        _charBuffer.Add("o"c)
        AppendCharStep0624()
    End Sub

    Public Sub AppendCharStep0624()
        _charBuffer.Add("X"c)
        AppendCharStep06314()
    End Sub

    Public Sub AppendCharStep06314()
        _charBuffer.Add("U"c)
        AppendCharStep0648()
    End Sub

    Public Sub AppendCharStep0648()
        _charBuffer.Add("y"c)
        AppendCharStep06514()
    End Sub

    Public Sub AppendCharStep06514()
        _charBuffer.Add("x"c)
        AppendCharStep06617()
    End Sub

    Public Sub AppendCharStep06617()
        _charBuffer.Add("G"c)
        AppendCharStep0672()
    End Sub

    Public Sub AppendCharStep0672()
        _charBuffer.Add("p"c)
        AppendCharStep06812()
    End Sub

    Public Sub AppendCharStep06812()
        _charBuffer.Add("U"c)
        AppendCharStep06915()
    End Sub

    Public Sub AppendCharStep06915()
        _charBuffer.Add("w"c)
        AppendCharStep07015()
    End Sub

    Public Sub AppendCharStep07015()
        _charBuffer.Add("K"c)
        AppendCharStep0713()
    End Sub

    Public Sub AppendCharStep0713()
        _charBuffer.Add("A"c)
        AppendCharStep07217()
    End Sub

    Public Sub AppendCharStep07217()
        _charBuffer.Add("M"c)
        AppendCharStep07312()
    End Sub

    Public Sub AppendCharStep07312()
        _charBuffer.Add("I"c)
        AppendCharStep0746()
    End Sub

    Public Sub AppendCharStep0746()
        _charBuffer.Add("X"c)
        AppendCharStep07516()
    End Sub

    Public Sub AppendCharStep07516()
        _charBuffer.Add("M"c)
        AppendCharStep076()
    End Sub

    Public Sub AppendCharStep076()
        _charBuffer.Add("c"c)
        AppendCharStep07716()
    End Sub

    Public Sub AppendCharStep07716()
        _charBuffer.Add("z"c)
        AppendCharStep07817()
    End Sub

    Public Sub AppendCharStep07817()
        _charBuffer.Add("h"c)
        AppendCharStep0797()
    End Sub

    Public Sub AppendCharStep0797()
        _charBuffer.Add("N"c)
        AppendCharStep0805()
    End Sub

    Public Sub AppendCharStep0805()
        _charBuffer.Add("G"c)
        AppendCharStep08117()
    End Sub

    Public Sub AppendCharStep08117()
        _charBuffer.Add("R"c)
        AppendCharStep0827()
    End Sub

    Public Sub AppendCharStep0827()
        _charBuffer.Add("W"c)
        AppendCharStep0836()
    End Sub

    Public Sub AppendCharStep0836()
        _charBuffer.Add("w"c)
        AppendCharStep084()
    End Sub

    Public Sub AppendCharStep084()
        _charBuffer.Add("l"c)
        AppendCharStep08517()
    End Sub

    Public Sub AppendCharStep08517()
        _charBuffer.Add("J"c)
        AppendCharStep08611()
    End Sub

    Public Sub AppendCharStep08611()
        _charBuffer.Add("r"c)
        AppendCharStep08715()
    End Sub

    Public Sub AppendCharStep08715()
        _charBuffer.Add("f"c)
        AppendCharStep08810()
    End Sub

    Public Sub AppendCharStep08810()
        _charBuffer.Add("i"c)
        AppendCharStep0897()
    End Sub

    Public Sub AppendCharStep0897()
        _charBuffer.Add("v"c)
        AppendCharStep09013()
    End Sub

    Public Sub AppendCharStep09013()
        _charBuffer.Add("j"c)
        AppendCharStep0912()
    End Sub

    Public Sub AppendCharStep0912()
        _charBuffer.Add("y"c)
        AppendCharStep09210()
    End Sub

    Public Sub AppendCharStep09210()
        _charBuffer.Add("v"c)
        AppendCharStep09315()
    End Sub

    Public Sub AppendCharStep09315()
        _charBuffer.Add("i"c)
        AppendCharStep0949()
    End Sub

    Public Sub AppendCharStep0949()
        _charBuffer.Add("n"c)
        AppendCharStep09510()
    End Sub

    Public Sub AppendCharStep09510()
        _charBuffer.Add("F"c)
        AppendCharStep0967()
    End Sub

    Public Sub AppendCharStep0967()
        _charBuffer.Add("z"c)
        AppendCharStep09714()
    End Sub

    Public Sub AppendCharStep09714()
        _charBuffer.Add("d"c)
        AppendCharStep09811()
    End Sub

    Public Sub AppendCharStep09811()
        _charBuffer.Add("z"c)
        AppendCharStep099()
    End Sub

    Public Sub AppendCharStep099()
        _charBuffer.Add("C"c)
        ' The step names get longer from here on, but ordering still comes only from the call
        ' chain. Renaming a step means updating the one call that points to it, or the build
        ' fails.
        AppendCharStep10022()
    End Sub

    Public Sub AppendCharStep10022()
        _charBuffer.Add("Y"c)
        AppendCharStep10120()
    End Sub

    Public Sub AppendCharStep10120()
        _charBuffer.Add("I"c)
        AppendCharStep10223()
    End Sub

    Public Sub AppendCharStep10223()
        _charBuffer.Add("u"c)
        AppendCharStep10322()
    End Sub

    Public Sub AppendCharStep10322()
        _charBuffer.Add("o"c)
        AppendCharStep10410()
    End Sub

    Public Sub AppendCharStep10410()
        _charBuffer.Add("F"c)
        AppendCharStep10518()
    End Sub

    Public Sub AppendCharStep10518()
        _charBuffer.Add("B"c)
        AppendCharStep1063()
    End Sub

    Public Sub AppendCharStep1063()
        _charBuffer.Add("y"c)
        AppendCharStep10715()
    End Sub

    Public Sub AppendCharStep10715()
        _charBuffer.Add("x"c)
        AppendCharStep1086()
    End Sub

    Public Sub AppendCharStep1086()
        _charBuffer.Add("j"c)
        AppendCharStep1096()
    End Sub

    Public Sub AppendCharStep1096()
        _charBuffer.Add("c"c)
        AppendCharStep11016()
    End Sub

    Public Sub AppendCharStep11016()
        _charBuffer.Add("r"c)
        AppendCharStep11119()
    End Sub

    Public Sub AppendCharStep11119()
        _charBuffer.Add("H"c)
        AppendCharStep11226()
    End Sub

    Public Sub AppendCharStep11226()
        _charBuffer.Add("z"c)
        AppendCharStep1132()
    End Sub

    Public Sub AppendCharStep1132()
        _charBuffer.Add("B"c)
        AppendCharStep11420()
    End Sub

    Public Sub AppendCharStep11420()
        _charBuffer.Add("F"c)
        AppendCharStep11514()
    End Sub

    Public Sub AppendCharStep11514()
        _charBuffer.Add("v"c)
        AppendCharStep11618()
    End Sub

    Public Sub AppendCharStep11618()
        _charBuffer.Add("R"c)
        AppendCharStep11715()
    End Sub

    Public Sub AppendCharStep11715()
        _charBuffer.Add("a"c)
        AppendCharStep11811()
    End Sub

    Public Sub AppendCharStep11811()
        _charBuffer.Add("j"c)
        AppendCharStep1196()
    End Sub

    Public Sub AppendCharStep1196()
        _charBuffer.Add("p"c)
        AppendCharStep1209()
    End Sub

    Public Sub AppendCharStep1209()
        _charBuffer.Add("G"c)
        AppendCharStep12120()
    End Sub

    Public Sub AppendCharStep12120()
        _charBuffer.Add("b"c)
        AppendCharStep1228()
    End Sub

    Public Sub AppendCharStep1228()
        _charBuffer.Add("G"c)
        AppendCharStep12314()
    End Sub

    Public Sub AppendCharStep12314()
        _charBuffer.Add("Y"c)
        AppendCharStep1242()
    End Sub

    Public Sub AppendCharStep1242()
        _charBuffer.Add("M"c)
        AppendCharStep12515()
    End Sub

    Public Sub AppendCharStep12515()
        _charBuffer.Add("L"c)
        AppendCharStep12620()
    End Sub

    Public Sub AppendCharStep12620()
        _charBuffer.Add("F"c)
        AppendCharStep12715()
    End Sub

    Public Sub AppendCharStep12715()
        _charBuffer.Add("e"c)
        AppendCharStep12824()
    End Sub

    Public Sub AppendCharStep12824()
        _charBuffer.Add("U"c)
        AppendCharStep12910()
    End Sub

    Public Sub AppendCharStep12910()
        _charBuffer.Add("R"c)
        AppendCharStep13024()
    End Sub

    Public Sub AppendCharStep13024()
        _charBuffer.Add("M"c)
        AppendCharStep13120()
    End Sub

    Public Sub AppendCharStep13120()
        _charBuffer.Add("z"c)
        AppendCharStep1325()
    End Sub

    Public Sub AppendCharStep1325()
        _charBuffer.Add("z"c)
        AppendCharStep1338()
    End Sub

    Public Sub AppendCharStep1338()
        _charBuffer.Add("f"c)
        AppendCharStep13426()
    End Sub

    Public Sub AppendCharStep13426()
        _charBuffer.Add("p"c)
        AppendCharStep13516()
    End Sub

    Public Sub AppendCharStep13516()
        _charBuffer.Add("x"c)
        AppendCharStep13616()
    End Sub

    Public Sub AppendCharStep13616()
        _charBuffer.Add("W"c)
        AppendCharStep13714()
    End Sub

    Public Sub AppendCharStep13714()
        _charBuffer.Add("h"c)
        AppendCharStep13813()
    End Sub

    Public Sub AppendCharStep13813()
        _charBuffer.Add("r"c)
        AppendCharStep13924()
    End Sub

    Public Sub AppendCharStep13924()
        _charBuffer.Add("j"c)
        AppendCharStep14024()
    End Sub

    Public Sub AppendCharStep14024()
        _charBuffer.Add("L"c)
        AppendCharStep14122()
    End Sub

    Public Sub AppendCharStep14122()
        _charBuffer.Add("t"c)
        AppendCharStep14210()
    End Sub

    Public Sub AppendCharStep14210()
        _charBuffer.Add("v"c)
        AppendCharStep1434()
    End Sub

    Public Sub AppendCharStep1434()
        _charBuffer.Add("G"c)
        AppendCharStep1442()
    End Sub

    Public Sub AppendCharStep1442()
        _charBuffer.Add("E"c)
        AppendCharStep14522()
    End Sub

    Public Sub AppendCharStep14522()
        _charBuffer.Add("b"c)
        AppendCharStep1468()
    End Sub

    Public Sub AppendCharStep1468()
        _charBuffer.Add("z"c)
        AppendCharStep14715()
    End Sub

    Public Sub AppendCharStep14715()
        _charBuffer.Add("u"c)
        AppendCharStep14816()
    End Sub

    Public Sub AppendCharStep14816()
        _charBuffer.Add("c"c)
        AppendCharStep14923()
    End Sub

    Public Sub AppendCharStep14923()
        _charBuffer.Add("s"c)
        AppendCharStep15021()
    End Sub

    ''' <summary>
    ''' This is the last step in this module and adds character 150. Control then continues into
    ''' AppendKeyChar0015 before anything returns. The list can therefore hold more than 150
    ''' characters by the time the first call to AppendCharStep0015 returns.
    ''' </summary>
    Public Sub AppendCharStep15021()
        _charBuffer.Add("n"c)
        AppendKeyChar0015()
    End Sub

End Module
