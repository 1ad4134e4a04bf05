Partial Module Module1

    ''' <summary>
    ''' Head of a chain of 150 steps that each append exactly one character and then call the next
    ''' step. Starting here appends all 150 characters in file order. A second run appends another
    ''' 150 after them, leaving 300, because List.Add keeps duplicates and nothing resets the buffer
    ''' between runs.
    ''' </summary>
    Public Sub AppendCharStep161()
        ' The Add comes before the call to the next step, so the characters land in the buffer in
        ' call order, first step first.
        _charBuffer.Add("x"c)
        ' Each step calls the next instead of returning to a loop, so the call stack holds one
        ' more frame per character. By the last step, 150 step frames are still open.
        AppendCharStep219()
    End Sub

    Public Sub AppendCharStep219()
        _charBuffer.Add("r"c)
        AppendCharStep311()
    End Sub

    ''' <summary>
    ''' The character order comes only from which step each one calls. The numbers in the names are
    ''' not positions. This step is third, and the fifth step is AppendCharStep54. Sorting or
    ''' renumbering the methods by name would scramble the text.
    ''' </summary>
    Public Sub AppendCharStep311()
        _charBuffer.Add("R"c)
        AppendCharStep418()
    End Sub

    Public Sub AppendCharStep418()
        _charBuffer.Add("K"c)
        AppendCharStep54()
    End Sub

    ''' <summary>
    ''' Every step is Public. Calling one from the middle of the chain appends only that step's
    ''' character and the ones after it, so the start of the text is missing.
    ''' </summary>
    Public Sub AppendCharStep54()
        _charBuffer.Add("F"c)
        AppendCharStep615()
    End Sub

    Public Sub AppendCharStep615()
        _charBuffer.Add("Z"c)
        AppendCharStep719()
    End Sub

    Public Sub AppendCharStep719()
        _charBuffer.Add("U"c)
        AppendCharStep8()
    End Sub

    Public Sub AppendCharStep8()
        _charBuffer.Add("I"c)
        AppendCharStep910()
    End Sub

    Public Sub AppendCharStep910()
        _charBuffer.Add("v"c)
        AppendCharStep10()
    End Sub

    Public Sub AppendCharStep10()
        _charBuffer.Add("C"c)
        AppendCharStep1121()
    End Sub

    Public Sub AppendCharStep1121()
        _charBuffer.Add("x"c)
        AppendCharStep1230()
    End Sub

    Public Sub AppendCharStep1230()
        _charBuffer.Add("A"c)
        AppendCharStep1310()
    End Sub

    Public Sub AppendCharStep1310()
        _charBuffer.Add("r"c)
        AppendCharStep14()
    End Sub

    Public Sub AppendCharStep14()
        _charBuffer.Add("g"c)
        AppendCharStep1510()
    End Sub

    Public Sub AppendCharStep1510()
        ' This step and the next both append the same character. Each is a separate position in
        ' the text, so merging them would make it one character shorter and shift everything after
        ' it.
        _charBuffer.Add("E"c)
        AppendCharStep167()
    End Sub

    Public Sub AppendCharStep167()
        _charBuffer.Add("E"c)
        AppendCharStep179()
    End Sub

    Public Sub AppendCharStep179()
        _charBuffer.Add("F"c)
        AppendCharStep185()
    End Sub

    Public Sub AppendCharStep185()
        _charBuffer.Add("J"c)
        AppendCharStep194()
    End Sub

    Public Sub AppendCharStep194()
        _charBuffer.Add("D"c)
        AppendCharStep208()
    End Sub

    Public Sub AppendCharStep208()
        _charBuffer.Add("g"c)
        AppendCharStep214()
    End Sub

    Public Sub AppendCharStep214()
        ' Inserting, removing or reordering a step changes the buffer's length or contents from
        ' that point on. Any later comparison against the built text will then see a different
        ' value.
        _charBuffer.Add("q"c)
        AppendCharStep223()
    End Sub

    Public Sub AppendCharStep223()
        _charBuffer.Add("o"c)
        AppendCharStep23()
    End Sub

    Public Sub AppendCharStep23()
        _charBuffer.Add("J"c)
        AppendCharStep248()
    End Sub

    Public Sub AppendCharStep248()
        _charBuffer.Add("U"c)
        AppendCharStep255()
    End Sub

    Public Sub AppendCharStep255()
        _charBuffer.Add("V"c)
        AppendCharStep264()
    End Sub

    Public Sub AppendCharStep264()
        _charBuffer.Add("I"c)
        AppendCharStep272()
    End Sub

    Public Sub AppendCharStep272()
        _charBuffer.Add("z"c)
        AppendCharStep28()
    End Sub

    Public Sub AppendCharStep28()
        _charBuffer.Add("G"c)
        AppendCharStep2910()
    End Sub

    Public Sub AppendCharStep2910()
        _charBuffer.Add("L"c)
        AppendCharStep302()
    End Sub

    Public Sub AppendCharStep302()
        _charBuffer.Add("k"c)
        AppendCharStep3113()
    End Sub

    Public Sub AppendCharStep3113()
        _charBuffer.Add("b"c)
        AppendCharStep323()
    End Sub

    Public Sub AppendCharStep323()
        _charBuffer.Add("G"c)
        AppendCharStep338()
    End Sub

    Public Sub AppendCharStep338()
        _charBuffer.Add("J"c)
        AppendCharStep342()
    End Sub

    Public Sub AppendCharStep342()
        _charBuffer.Add("p"c)
        AppendCharStep355()
    End Sub

    Public Sub AppendCharStep355()
        _charBuffer.Add("g"c)
        AppendCharStep368()
    End Sub

    Public Sub AppendCharStep368()
        _charBuffer.Add("r"c)
        AppendCharStep376()
    End Sub

    Public Sub AppendCharStep376()
        _charBuffer.Add("q"c)
        AppendCharStep389()
    End Sub

    Public Sub AppendCharStep389()
        _charBuffer.Add("E"c)
        AppendCharStep39()
    End Sub

    Public Sub AppendCharStep39()
        _charBuffer.Add("m"c)
        AppendCharStep403()
    End Sub

    Public Sub AppendCharStep403()
        _charBuffer.Add("U"c)
        AppendCharStep41()
    End Sub

    Public Sub AppendCharStep41()
        _charBuffer.Add("w"c)
        AppendCharStep423()
    End Sub

    Public Sub AppendCharStep423()
        _charBuffer.Add("o"c)
        AppendCharStep438()
    End Sub

    Public Sub AppendCharStep438()
        _charBuffer.Add("w"c)
        AppendCharStep44()
    End Sub

    Public Sub AppendCharStep44()
        _charBuffer.Add("U"c)
        AppendCharStep4510()
    End Sub

    Public Sub AppendCharStep4510()
        _charBuffer.Add("k"c)
        AppendCharStep469()
    End Sub

    Public Sub AppendCharStep469()
        _charBuffer.Add("c"c)
        AppendCharStep474()
    End Sub

    Public Sub AppendCharStep474()
        _charBuffer.Add("R"c)
        AppendCharStep48()
    End Sub

    Public Sub AppendCharStep48()
        _charBuffer.Add("z"c)
        AppendCharStep494()
    End Sub

    Public Sub AppendCharStep494()
        _charBuffer.Add("p"c)
        AppendCharStep509()
    End Sub

    Public Sub AppendCharStep509()
        _charBuffer.Add("I"c)
        AppendCharStep5113()
    End Sub

    Public Sub AppendCharStep5113()
        _charBuffer.Add("i"c)
        AppendCharStep523()
    End Sub

    Public Sub AppendCharStep523()
        _charBuffer.Add("m"c)
        AppendCharStep534()
    End Sub

    Public Sub AppendCharStep534()
        _charBuffer.Add("D"c)
        AppendCharStep549()
    End Sub

    Public Sub AppendCharStep549()
        _charBuffer.Add("q"c)
        AppendCharStep553()
    End Sub

    Public Sub AppendCharStep553()
        _charBuffer.Add("E"c)
        AppendCharStep565()
    End Sub

    Public Sub AppendCharStep565()
        _charBuffer.Add("I"c)
        AppendCharStep579()
    End Sub

    Public Sub AppendCharStep579()
        _charBuffer.Add("h"c)
        AppendCharStep585()
    End Sub

    Public Sub AppendCharStep585()
        _charBuffer.Add("w"c)
        AppendCharStep594()
    End Sub

    Public Sub AppendCharStep594()
        _charBuffer.Add("p"c)
        AppendCharStep606()
    End Sub

    Public Sub AppendCharStep606()
        _charBuffer.Add("x"c)
        AppendCharStep617()
    End Sub

    Public Sub AppendCharStep617()
        _charBuffer.Add("a"c)
        AppendCharStep623()
    End Sub

    Public Sub AppendCharStep623()
        _charBuffer.Add("O"c)
        AppendCharStep632()
    End Sub

    Public Sub AppendCharStep632()
        _charBuffer.Add("w"c)
        AppendCharStep649()
    End Sub

    Public Sub AppendCharStep649()
        _charBuffer.Add("K"c)
        AppendCharStep656()
    End Sub

    Public Sub AppendCharStep656()
        _charBuffer.Add("a"c)
        AppendCharStep664()
    End Sub

    Public Sub AppendCharStep664()
        _charBuffer.Add("q"c)
        AppendCharStep674()
    End Sub

    Public Sub AppendCharStep674()
        _charBuffer.Add("r"c)
        AppendCharStep683()
    End Sub

    Public Sub AppendCharStep683()
        _charBuffer.Add("C"c)
        AppendCharStep69()
    End Sub

    Public Sub AppendCharStep69()
        _charBuffer.Add("z"c)
        AppendCharStep70()
    End Sub

    Public Sub AppendCharStep70()
        _charBuffer.Add("M"c)
        AppendCharStep7112()
    End Sub

    Public Sub AppendCharStep7112()
        _charBuffer.Add("N"c)
        AppendCharStep725()
    End Sub

    Public Sub AppendCharStep725()
        _charBuffer.Add("B"c)
        AppendCharStep732()
    End Sub

    Public Sub AppendCharStep732()
        _charBuffer.Add("W"c)
        AppendCharStep749()
    End Sub

    Public Sub AppendCharStep749()
        _charBuffer.Add("j"c)
        AppendCharStep755()
    End Sub

    ''' <summary>
    ''' A second adjacent repeated character. Both appends are needed for the same reason as the
    ''' earlier pair.
    ''' </summary>
    Public Sub AppendCharStep755()
        _charBuffer.Add("j"c)
        AppendCharStep762()
    End Sub

    Public Sub AppendCharStep762()
        _charBuffer.Add("C"c)
        AppendCharStep774()
    End Sub

    Public Sub AppendCharStep774()
        _charBuffer.Add("r"c)
        AppendCharStep78()
    End Sub

    Public Sub AppendCharStep78()
        _charBuffer.Add("o"c)
        AppendCharStep795()
    End Sub

    Public Sub AppendCharStep795()
        _charBuffer.Add("k"c)
        AppendCharStep804()
    End Sub

    Public Sub AppendCharStep804()
        _charBuffer.Add("s"c)
        AppendCharStep813()
    End Sub

    Public Sub AppendCharStep813()
        _charBuffer.Add("r"c)
        AppendCharStep8210()
    End Sub

    Public Sub AppendCharStep8210()
        _charBuffer.Add("A"c)
        AppendCharStep833()
    End Sub

    Public Sub AppendCharStep833()
        _charBuffer.Add("Q"c)
        AppendCharStep844()
    End Sub

    Public Sub AppendCharStep844()
        _charBuffer.Add("C"c)
        AppendCharStep858()
    End Sub

    Public Sub AppendCharStep858()
        _charBuffer.Add("C"c)
        AppendCharStep864()
    End Sub

    Public Sub AppendCharStep864()
        _charBuffer.Add("o"c)
        AppendCharStep875()
    End Sub

    Public Sub AppendCharStep875()
        _charBuffer.Add("D"c)
        AppendCharStep885()
    End Sub

    Public Sub AppendCharStep885()
        _charBuffer.Add("T"c)
        AppendCharStep898()
    End Sub

    Public Sub AppendCharStep898()
        _charBuffer.Add("k"c)
        AppendCharStep903()
    End Sub

    Public Sub AppendCharStep903()
        _charBuffer.Add("X"c)
        AppendCharStep914()
    End Sub

    Public Sub AppendCharStep914()
        _charBuffer.Add("J"c)
        AppendCharStep928()
    End Sub

    Public Sub AppendCharStep928()
        _charBuffer.Add("t"c)
        AppendCharStep938()
    End Sub

    Public Sub AppendCharStep938()
        _charBuffer.Add("P"c)
        AppendCharStep942()
    End Sub

    Public Sub AppendCharStep942()
        _charBuffer.Add("o"c)
        AppendCharStep954()
    End Sub

    Public Sub AppendCharStep954()
        _charBuffer.Add("t"c)
        AppendCharStep965()
    End Sub

    Public Sub AppendCharStep965()
        _charBuffer.Add("i"c)
        AppendCharStep975()
    End Sub

    Public Sub AppendCharStep975()
        _charBuffer.Add("r"c)
        AppendCharStep984()
    End Sub

    Public Sub AppendCharStep984()
        _charBuffer.Add("m"c)
        AppendCharStep995()
    End Sub

    ''' <summary>
    ''' If any step throws, the stack unwinds through every open step. The characters appended
    ''' before the failure stay in the buffer, so it holds a partial prefix rather than nothing.
    ''' </summary>
    Public Sub AppendCharStep995()
        _charBuffer.Add("u"c)
        AppendCharStep10020()
    End Sub

    Public Sub AppendCharStep10020()
        _charBuffer.Add("u"c)
        AppendCharStep1013()
    End Sub

    Public Sub AppendCharStep1013()
        _charBuffer.Add("l"c)
        AppendCharStep10212()
    End Sub

    Public Sub AppendCharStep10212()
        _charBuffer.Add("O"c)
        AppendCharStep1037()
    End Sub

    Public Sub AppendCharStep1037()
        _charBuffer.Add("z"c)
        AppendCharStep10425()
    End Sub

    Public Sub AppendCharStep10425()
        _charBuffer.Add("d"c)
        AppendCharStep10514()
    End Sub

    Public Sub AppendCharStep10514()
        _charBuffer.Add("u"c)
        AppendCharStep10610()
    End Sub

    Public Sub AppendCharStep10610()
        _charBuffer.Add("h"c)
        AppendCharStep1077()
    End Sub

    Public Sub AppendCharStep1077()
        _charBuffer.Add("Q"c)
        AppendCharStep10822()
    End Sub

    Public Sub AppendCharStep10822()
        _charBuffer.Add("U"c)
        AppendCharStep10922()
    End Sub

    Public Sub AppendCharStep10922()
        _charBuffer.Add("G"c)
        AppendCharStep11032()
    End Sub

    Public Sub AppendCharStep11032()
        _charBuffer.Add("C"c)
        AppendCharStep11120()
    End Sub

    Public Sub AppendCharStep11120()
        _charBuffer.Add("R"c)
        AppendCharStep11220()
    End Sub

    Public Sub AppendCharStep11220()
        _charBuffer.Add("s"c)
        AppendCharStep1133()
    End Sub

    Public Sub AppendCharStep1133()
        _charBuffer.Add("M"c)
        AppendCharStep11421()
    End Sub

    Public Sub AppendCharStep11421()
        _charBuffer.Add("w"c)
        AppendCharStep11516()
    End Sub

    Public Sub AppendCharStep11516()
        _charBuffer.Add("G"c)
        AppendCharStep1166()
    End Sub

    Public Sub AppendCharStep1166()
        _charBuffer.Add("a"c)
        AppendCharStep11722()
    End Sub

    Public Sub AppendCharStep11722()
        _charBuffer.Add("x"c)
        AppendCharStep1183()
    End Sub

    Public Sub AppendCharStep1183()
        _charBuffer.Add("u"c)
        AppendCharStep11919()
    End Sub

    Public Sub AppendCharStep11919()
        _charBuffer.Add("H"c)
        AppendCharStep1206()
    End Sub

    Public Sub AppendCharStep1206()
        _charBuffer.Add("l"c)
        AppendCharStep1213()
    End Sub

    Public Sub AppendCharStep1213()
        _charBuffer.Add("m"c)
        AppendCharStep12225()
    End Sub

    Public Sub AppendCharStep12225()
        _charBuffer.Add("Y"c)
        AppendCharStep1237()
    End Sub

    Public Sub AppendCharStep1237()
        _charBuffer.Add("R"c)
        AppendCharStep124()
    End Sub

    Public Sub AppendCharStep124()
        _charBuffer.Add("c"c)
        AppendCharStep12525()
    End Sub

    Public Sub AppendCharStep12525()
        _charBuffer.Add("C"c)
        AppendCharStep12619()
    End Sub

    Public Sub AppendCharStep12619()
        _charBuffer.Add("U"c)
        AppendCharStep1272()
    End Sub

    Public Sub AppendCharStep1272()
        _charBuffer.Add("l"c)
        AppendCharStep12818()
    End Sub

    Public Sub AppendCharStep12818()
        _charBuffer.Add("h"c)
        AppendCharStep1297()
    End Sub

    Public Sub AppendCharStep1297()
        _charBuffer.Add("p"c)
        AppendCharStep13022()
    End Sub

    Public Sub AppendCharStep13022()
        _charBuffer.Add("B"c)
        AppendCharStep13122()
    End Sub

    Public Sub AppendCharStep13122()
        _charBuffer.Add("K"c)
        AppendCharStep1328()
    End Sub

    Public Sub AppendCharStep1328()
        _charBuffer.Add("F"c)
        AppendCharStep1332()
    End Sub

    Public Sub AppendCharStep1332()
        _charBuffer.Add("u"c)
        AppendCharStep13424()
    End Sub

    Public Sub AppendCharStep13424()
        _charBuffer.Add("q"c)
        AppendCharStep13522()
    End Sub

    Public Sub AppendCharStep13522()
        _charBuffer.Add("H"c)
        AppendCharStep13620()
    End Sub

    Public Sub AppendCharStep13620()
        _charBuffer.Add("c"c)
        AppendCharStep13718()
    End Sub

    Public Sub AppendCharStep13718()
        _charBuffer.Add("A"c)
        AppendCharStep13817()
    End Sub

    Public Sub AppendCharStep13817()
        _charBuffer.Add("n"c)
        AppendCharStep13916()
    End Sub

    Public Sub AppendCharStep13916()
        _charBuffer.Add("H"c)
        AppendCharStep1408()
    End Sub

    Public Sub AppendCharStep1408()
        _charBuffer.Add("V"c)
        AppendCharStep14114()
    End Sub

    Public Sub AppendCharStep14114()
        _charBuffer.Add("Y"c)
        AppendCharStep14221()
    End Sub

    Public Sub AppendCharStep14221()
        _charBuffer.Add("j"c)
        AppendCharStep14323()
    End Sub

    Public Sub AppendCharStep14323()
        _charBuffer.Add("M"c)
        AppendCharStep14415()
    End Sub

    Public Sub AppendCharStep14415()
        _charBuffer.Add("i"c)
        AppendCharStep14512()
    End Sub

    Public Sub AppendCharStep14512()
        _charBuffer.Add("G"c)
        AppendCharStep14611()
    End Sub

    Public Sub AppendCharStep14611()
        _charBuffer.Add("R"c)
        AppendCharStep1478()
    End Sub

    Public Sub AppendCharStep1478()
        _charBuffer.Add("g"c)
        AppendCharStep1484()
    End Sub

    Public Sub AppendCharStep1484()
        _charBuffer.Add("S"c)
        AppendCharStep14910()
    End Sub

    Public Sub AppendCharStep14910()
        _charBuffer.Add("i"c)
        AppendCharStep15018()
    End Sub

    ''' <summary>
    ''' Last step that appends to the buffer. After its Add, the buffer has gained all 150
    ''' characters of the chain.
    ''' </summary>
    Public Sub AppendCharStep15018()
        _charBuffer.Add("T"c)
        ' Control passes on to AppendCharacter01 while all 150 step frames are still on the stack.
        ' Any exception raised from there unwinds back through every step.
        AppendCharacter01()
    End Sub

End Module
