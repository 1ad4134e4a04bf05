Partial Module Module1

    ''' <summary>
    ''' Head of the chain. One call runs all 150 steps, from here through AppendCharStep1506, and
    ''' then hands on to AppendChar0019. Each step calls the next before it returns, so the stack
    ''' grows by one frame per step, about 150 deep at the end. After this step and the next, the
    ''' list has gained 'r' then 'F'.
    ''' </summary>
    Public Sub AppendCharStep153()
        _charBuffer.Add("r"c)
        ' The number in a step's name says nothing about its place in the sequence. Order comes
        ' only from which step each one calls. If a step is reordered or dropped, or its caller is
        ' not updated after a rename, every later character shifts or the chain breaks.
        AppendCharStep2()
    End Sub

    ''' <summary>
    ''' Every step is Public. Calling one from outside the head appends only the tail from that
    ''' point, not the full sequence.
    ''' </summary>
    Public Sub AppendCharStep2()
        ' The c suffix makes a Char literal, which matches List(Of Char) directly. A plain "F"
        ' would be a String, and Option Strict On rejects that narrowing conversion.
        _charBuffer.Add("F"c)
        AppendCharStep316()
    End Sub

    ''' <summary>
    ''' Only one chain should run at a time. Two runs at once would interleave their characters in
    ''' the shared list, and List(Of T) does no locking of its own.
    ''' </summary>
    Public Sub AppendCharStep316()
        _charBuffer.Add("y"c)
        AppendCharStep421()
    End Sub

    Public Sub AppendCharStep421()
        _charBuffer.Add("G"c)
        AppendCharStep513()
    End Sub

    Public Sub AppendCharStep513()
        _charBuffer.Add("n"c)
        AppendCharStep6()
    End Sub

    Public Sub AppendCharStep6()
        _charBuffer.Add("L"c)
        AppendCharStep718()
    End Sub

    Public Sub AppendCharStep718()
        _charBuffer.Add("C"c)
        AppendCharStep82()
    End Sub

    Public Sub AppendCharStep82()
        _charBuffer.Add("m"c)
        AppendCharStep911()
    End Sub

    Public Sub AppendCharStep911()
        _charBuffer.Add("X"c)
        AppendCharStep1010()
    End Sub

    Public Sub AppendCharStep1010()
        _charBuffer.Add("D"c)
        AppendCharStep1129()
    End Sub

    ''' <summary>
    ''' If an Add throws partway through, the exception unwinds through every earlier step. The
    ''' characters already added stay in the list, so the list is left holding a prefix of the
    ''' sequence.
    ''' </summary>
    Public Sub AppendCharStep1129()
        _charBuffer.Add("H"c)
        AppendCharStep12()
    End Sub

    Public Sub AppendCharStep12()
        _charBuffer.Add("h"c)
        AppendCharStep13()
    End Sub

    Public Sub AppendCharStep13()
        ' This 'W' and the next are both part of the sequence. Removing either one moves every
        ' later character one place left.
        _charBuffer.Add("W"c)
        AppendCharStep1416()
    End Sub

    Public Sub AppendCharStep1416()
        _charBuffer.Add("W"c)
        AppendCharStep1518()
    End Sub

    Public Sub AppendCharStep1518()
        _charBuffer.Add("j"c)
        AppendCharStep168()
    End Sub

    Public Sub AppendCharStep168()
        _charBuffer.Add("u"c)
        AppendCharStep178()
    End Sub

    Public Sub AppendCharStep178()
        _charBuffer.Add("G"c)
        AppendCharStep182()
    End Sub

    Public Sub AppendCharStep182()
        _charBuffer.Add("k"c)
        AppendCharStep195()
    End Sub

    Public Sub AppendCharStep195()
        _charBuffer.Add("w"c)
        AppendCharStep204()
    End Sub

    Public Sub AppendCharStep204()
        _charBuffer.Add("B"c)
        AppendCharStep215()
    End Sub

    Public Sub AppendCharStep215()
        _charBuffer.Add("N"c)
        AppendCharStep22()
    End Sub

    Public Sub AppendCharStep22()
        _charBuffer.Add("Q"c)
        AppendCharStep235()
    End Sub

    Public Sub AppendCharStep235()
        _charBuffer.Add("v"c)
        AppendCharStep246()
    End Sub

    Public Sub AppendCharStep246()
        _charBuffer.Add("Z"c)
        AppendCharStep25()
    End Sub

    Public Sub AppendCharStep25()
        _charBuffer.Add("b"c)
        AppendCharStep268()
    End Sub

    Public Sub AppendCharStep268()
        _charBuffer.Add("R"c)
        AppendCharStep278()
    End Sub

    Public Sub AppendCharStep278()
        _charBuffer.Add("l"c)
        AppendCharStep289()
    End Sub

    Public Sub AppendCharStep289()
        _charBuffer.Add("u"c)
        AppendCharStep298()
    End Sub

    Public Sub AppendCharStep298()
        _charBuffer.Add("w"c)
        AppendCharStep309()
    End Sub

    Public Sub AppendCharStep309()
        _charBuffer.Add("E"c)
        AppendCharStep31()
    End Sub

    Public Sub AppendCharStep31()
        _charBuffer.Add("w"c)
        AppendCharStep325()
    End Sub

    Public Sub AppendCharStep325()
        _charBuffer.Add("g"c)
        AppendCharStep333()
    End Sub

    Public Sub AppendCharStep333()
        _charBuffer.Add("D"c)
        AppendCharStep34()
    End Sub

    Public Sub AppendCharStep34()
        _charBuffer.Add("y"c)
        AppendCharStep358()
    End Sub

    Public Sub AppendCharStep358()
        _charBuffer.Add("x"c)
        AppendCharStep362()
    End Sub

    Public Sub AppendCharStep362()
        _charBuffer.Add("I"c)
        AppendCharStep379()
    End Sub

    Public Sub AppendCharStep379()
        _charBuffer.Add("s"c)
        AppendCharStep385()
    End Sub

    Public Sub AppendCharStep385()
        _charBuffer.Add("V"c)
        AppendCharStep394()
    End Sub

    Public Sub AppendCharStep394()
        _charBuffer.Add("g"c)
        AppendCharStep409()
    End Sub

    Public Sub AppendCharStep409()
        _charBuffer.Add("z"c)
        AppendCharStep417()
    End Sub

    Public Sub AppendCharStep417()
        _charBuffer.Add("w"c)
        AppendCharStep424()
    End Sub

    Public Sub AppendCharStep424()
        _charBuffer.Add("C"c)
        AppendCharStep439()
    End Sub

    Public Sub AppendCharStep439()
        _charBuffer.Add("U"c)
        AppendCharStep444()
    End Sub

    Public Sub AppendCharStep444()
        _charBuffer.Add("t"c)
        AppendCharStep458()
    End Sub

    Public Sub AppendCharStep458()
        _charBuffer.Add("S"c)
        AppendCharStep465()
    End Sub

    Public Sub AppendCharStep465()
        _charBuffer.Add("l"c)
        AppendCharStep472()
    End Sub

    Public Sub AppendCharStep472()
        _charBuffer.Add("K"c)
        AppendCharStep488()
    End Sub

    Public Sub AppendCharStep488()
        _charBuffer.Add("S"c)
        AppendCharStep497()
    End Sub

    Public Sub AppendCharStep497()
        _charBuffer.Add("Q"c)
        AppendCharStep502()
    End Sub

    Public Sub AppendCharStep502()
        _charBuffer.Add("b"c)
        AppendCharStep516()
    End Sub

    Public Sub AppendCharStep516()
        _charBuffer.Add("R"c)
        AppendCharStep526()
    End Sub

    Public Sub AppendCharStep526()
        _charBuffer.Add("q"c)
        AppendCharStep533()
    End Sub

    Public Sub AppendCharStep533()
        _charBuffer.Add("P"c)
        AppendCharStep548()
    End Sub

    Public Sub AppendCharStep548()
        _charBuffer.Add("o"c)
        AppendCharStep554()
    End Sub

    Public Sub AppendCharStep554()
        _charBuffer.Add("m"c)
        AppendCharStep564()
    End Sub

    Public Sub AppendCharStep564()
        _charBuffer.Add("b"c)
        AppendCharStep57()
    End Sub

    Public Sub AppendCharStep57()
        _charBuffer.Add("J"c)
        AppendCharStep589()
    End Sub

    Public Sub AppendCharStep589()
        _charBuffer.Add("Z"c)
        AppendCharStep599()
    End Sub

    Public Sub AppendCharStep599()
        _charBuffer.Add("e"c)
        AppendCharStep602()
    End Sub

    Public Sub AppendCharStep602()
        _charBuffer.Add("W"c)
        AppendCharStep6112()
    End Sub

    Public Sub AppendCharStep6112()
        _charBuffer.Add("a"c)
        AppendCharStep62()
    End Sub

    Public Sub AppendCharStep62()
        _charBuffer.Add("I"c)
        AppendCharStep638()
    End Sub

    Public Sub AppendCharStep638()
        _charBuffer.Add("q"c)
        AppendCharStep643()
    End Sub

    Public Sub AppendCharStep643()
        _charBuffer.Add("T"c)
        AppendCharStep653()
    End Sub

    Public Sub AppendCharStep653()
        _charBuffer.Add("G"c)
        AppendCharStep663()
    End Sub

    Public Sub AppendCharStep663()
        _charBuffer.Add("b"c)
        AppendCharStep678()
    End Sub

    Public Sub AppendCharStep678()
        _charBuffer.Add("e"c)
        AppendCharStep689()
    End Sub

    Public Sub AppendCharStep689()
        _charBuffer.Add("Y"c)
        AppendCharStep697()
    End Sub

    ''' <summary>
    ''' A second 'Y' right after the one before. As with the paired 'W', each counts as its own
    ''' position.
    ''' </summary>
    Public Sub AppendCharStep697()
        _charBuffer.Add("Y"c)
        AppendCharStep704()
    End Sub

    Public Sub AppendCharStep704()
        _charBuffer.Add("a"c)
        AppendCharStep712()
    End Sub

    Public Sub AppendCharStep712()
        _charBuffer.Add("C"c)
        AppendCharStep72()
    End Sub

    Public Sub AppendCharStep72()
        _charBuffer.Add("l"c)
        AppendCharStep735()
    End Sub

    Public Sub AppendCharStep735()
        _charBuffer.Add("D"c)
        AppendCharStep74()
    End Sub

    Public Sub AppendCharStep74()
        _charBuffer.Add("x"c)
        AppendCharStep758()
    End Sub

    Public Sub AppendCharStep758()
        _charBuffer.Add("E"c)
        AppendCharStep767()
    End Sub

    Public Sub AppendCharStep767()
        _charBuffer.Add("L"c)
        AppendCharStep778()
    End Sub

    Public Sub AppendCharStep778()
        _charBuffer.Add("v"c)
        AppendCharStep786()
    End Sub

    Public Sub AppendCharStep786()
        _charBuffer.Add("C"c)
        AppendCharStep792()
    End Sub

    Public Sub AppendCharStep792()
        _charBuffer.Add("H"c)
        AppendCharStep809()
    End Sub

    Public Sub AppendCharStep809()
        _charBuffer.Add("q"c)
        AppendCharStep817()
    End Sub

    Public Sub AppendCharStep817()
        _charBuffer.Add("H"c)
        AppendCharStep823()
    End Sub

    Public Sub AppendCharStep823()
        _charBuffer.Add("S"c)
        AppendCharStep838()
    End Sub

    Public Sub AppendCharStep838()
        _charBuffer.Add("e"c)
        AppendCharStep849()
    End Sub

    Public Sub AppendCharStep849()
        _charBuffer.Add("U"c)
        AppendCharStep855()
    End Sub

    Public Sub AppendCharStep855()
        _charBuffer.Add("m"c)
        AppendCharStep865()
    End Sub

    Public Sub AppendCharStep865()
        _charBuffer.Add("G"c)
        AppendCharStep876()
    End Sub

    Public Sub AppendCharStep876()
        _charBuffer.Add("Q"c)
        AppendCharStep888()
    End Sub

    Public Sub AppendCharStep888()
        _charBuffer.Add("O"c)
        AppendCharStep89()
    End Sub

    Public Sub AppendCharStep89()
        _charBuffer.Add("L"c)
        AppendCharStep908()
    End Sub

    Public Sub AppendCharStep908()
        _charBuffer.Add("V"c)
        AppendCharStep915()
    End Sub

    Public Sub AppendCharStep915()
        _charBuffer.Add("z"c)
        AppendCharStep926()
    End Sub

    Public Sub AppendCharStep926()
        _charBuffer.Add("T"c)
        AppendCharStep937()
    End Sub

    Public Sub AppendCharStep937()
        _charBuffer.Add("q"c)
        AppendCharStep944()
    End Sub

    Public Sub AppendCharStep944()
        _charBuffer.Add("K"c)
        AppendCharStep959()
    End Sub

    Public Sub AppendCharStep959()
        _charBuffer.Add("Y"c)
        AppendCharStep964()
    End Sub

    Public Sub AppendCharStep964()
        _charBuffer.Add("o"c)
        AppendCharStep979()
    End Sub

    Public Sub AppendCharStep979()
        _charBuffer.Add("L"c)
        AppendCharStep988()
    End Sub

    Public Sub AppendCharStep988()
        _charBuffer.Add("B"c)
        AppendCharStep996()
    End Sub

    Public Sub AppendCharStep996()
        _charBuffer.Add("n"c)
        AppendCharStep100()
    End Sub

    Public Sub AppendCharStep100()
        _charBuffer.Add("r"c)
        AppendCharStep10118()
    End Sub

    Public Sub AppendCharStep10118()
        _charBuffer.Add("H"c)
        AppendCharStep102()
    End Sub

    Public Sub AppendCharStep102()
        _charBuffer.Add("l"c)
        AppendCharStep10312()
    End Sub

    Public Sub AppendCharStep10312()
        _charBuffer.Add("t"c)
        AppendCharStep10422()
    End Sub

    Public Sub AppendCharStep10422()
        _charBuffer.Add("p"c)
        AppendCharStep10515()
    End Sub

    Public Sub AppendCharStep10515()
        _charBuffer.Add("Z"c)
        AppendCharStep10623()
    End Sub

    Public Sub AppendCharStep10623()
        _charBuffer.Add("g"c)
        AppendCharStep10716()
    End Sub

    Public Sub AppendCharStep10716()
        _charBuffer.Add("n"c)
        AppendCharStep10810()
    End Sub

    Public Sub AppendCharStep10810()
        _charBuffer.Add("R"c)
        AppendCharStep10916()
    End Sub

    Public Sub AppendCharStep10916()
        _charBuffer.Add("j"c)
        AppendCharStep11022()
    End Sub

    Public Sub AppendCharStep11022()
        _charBuffer.Add("b"c)
        AppendCharStep1116()
    End Sub

    Public Sub AppendCharStep1116()
        _charBuffer.Add("g"c)
        AppendCharStep1123()
    End Sub

    Public Sub AppendCharStep1123()
        _charBuffer.Add("H"c)
        AppendCharStep11312()
    End Sub

    Public Sub AppendCharStep11312()
        _charBuffer.Add("R"c)
        AppendCharStep11419()
    End Sub

    Public Sub AppendCharStep11419()
        _charBuffer.Add("o"c)
        AppendCharStep11519()
    End Sub

    Public Sub AppendCharStep11519()
        _charBuffer.Add("P"c)
        AppendCharStep11621()
    End Sub

    Public Sub AppendCharStep11621()
        _charBuffer.Add("H"c)
        AppendCharStep11713()
    End Sub

    Public Sub AppendCharStep11713()
        _charBuffer.Add("e"c)
        AppendCharStep1185()
    End Sub

    Public Sub AppendCharStep1185()
        _charBuffer.Add("V"c)
        AppendCharStep1197()
    End Sub

    Public Sub AppendCharStep1197()
        _charBuffer.Add("g"c)
        AppendCharStep1207()
    End Sub

    Public Sub AppendCharStep1207()
        _charBuffer.Add("z"c)
        AppendCharStep1214()
    End Sub

    Public Sub AppendCharStep1214()
        _charBuffer.Add("K"c)
        AppendCharStep12216()
    End Sub

    Public Sub AppendCharStep12216()
        _charBuffer.Add("P"c)
        AppendCharStep12319()
    End Sub

    Public Sub AppendCharStep12319()
        _charBuffer.Add("N"c)
        AppendCharStep1249()
    End Sub

    Public Sub AppendCharStep1249()
        _charBuffer.Add("D"c)
        AppendCharStep1256()
    End Sub

    Public Sub AppendCharStep1256()
        _charBuffer.Add("b"c)
        AppendCharStep12611()
    End Sub

    Public Sub AppendCharStep12611()
        _charBuffer.Add("i"c)
        AppendCharStep12719()
    End Sub

    Public Sub AppendCharStep12719()
        _charBuffer.Add("u"c)
        AppendCharStep12813()
    End Sub

    Public Sub AppendCharStep12813()
        _charBuffer.Add("s"c)
        AppendCharStep12924()
    End Sub

    Public Sub AppendCharStep12924()
        _charBuffer.Add("Z"c)
        AppendCharStep13011()
    End Sub

    Public Sub AppendCharStep13011()
        _charBuffer.Add("Q"c)
        AppendCharStep1313()
    End Sub

    Public Sub AppendCharStep1313()
        _charBuffer.Add("z"c)
        AppendCharStep1327()
    End Sub

    Public Sub AppendCharStep1327()
        _charBuffer.Add("t"c)
        AppendCharStep13325()
    End Sub

    Public Sub AppendCharStep13325()
        _charBuffer.Add("O"c)
        AppendCharStep13419()
    End Sub

    Public Sub AppendCharStep13419()
        _charBuffer.Add("Q"c)
        AppendCharStep1353()
    End Sub

    Public Sub AppendCharStep1353()
        _charBuffer.Add("j"c)
        AppendCharStep13611()
    End Sub

    Public Sub AppendCharStep13611()
        _charBuffer.Add("V"c)
        AppendCharStep1378()
    End Sub

    Public Sub AppendCharStep1378()
        _charBuffer.Add("Z"c)
        AppendCharStep1386()
    End Sub

    Public Sub AppendCharStep1386()
        _charBuffer.Add("o"c)
        AppendCharStep1398()
    End Sub

    Public Sub AppendCharStep1398()
        _charBuffer.Add("v"c)
        AppendCharStep1407()
    End Sub

    Public Sub AppendCharStep1407()
        _charBuffer.Add("G"c)
        AppendCharStep14119()
    End Sub

    Public Sub AppendCharStep14119()
        _charBuffer.Add("T"c)
        AppendCharStep142()
    End Sub

    Public Sub AppendCharStep142()
        _charBuffer.Add("y"c)
        AppendCharStep1436()
    End Sub

    Public Sub AppendCharStep1436()
        _charBuffer.Add("f"c)
        AppendCharStep14421()
    End Sub

    Public Sub AppendCharStep14421()
        _charBuffer.Add("j"c)
        AppendCharStep14525()
    End Sub

    Public Sub AppendCharStep14525()
        _charBuffer.Add("p"c)
        AppendCharStep1469()
    End Sub

    Public Sub AppendCharStep1469()
        _charBuffer.Add("r"c)
        AppendCharStep147()
    End Sub

    Public Sub AppendCharStep147()
        _charBuffer.Add("B"c)
        AppendCharStep14812()
    End Sub

    Public Sub AppendCharStep14812()
        _charBuffer.Add("C"c)
        AppendCharStep14920()
    End Sub

    Public Sub AppendCharStep14920()
        _charBuffer.Add("v"c)
        AppendCharStep1506()
    End Sub

    ''' <summary>
    ''' Last step in this module. After its 'Q' the list has gained exactly 150 characters, and
    ''' AppendChar0019 continues with that same list.
    ''' </summary>
    Public Sub AppendCharStep1506()
        _charBuffer.Add("Q"c)
        AppendChar0019()
    End Sub

End Module
