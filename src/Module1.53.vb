Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one character and then calls the next step,
    ''' so one call here appends 150 characters in a fixed order before control reaches
    ''' AppendCharStep0012. Nothing returns until that last call does, so the call stack grows by
    ''' one frame per step, about 150 frames deep at the end.
    ''' </summary>
    Public Sub AppendCharStep1()
        ' This must stay first. The checked text is read in append order, so moving any Add or any
        ' call shifts every character after it.
        _charBuffer.Add("U"c)
        ' The calls decide the order, not the names. AppendCharStep220 runs second, right after
        ' this step, and AppendCharStep19 runs nineteenth.
        AppendCharStep220()
    End Sub

    ''' <summary>
    ''' Every step is Public, so any of them can be called alone. That appends only the part of the
    ''' sequence from that step to the end. For example, calling AppendCharStep1505 adds one
    ''' character and then goes straight to AppendCharStep0012.
    ''' </summary>
    Public Sub AppendCharStep220()
        ' Repeating the previous character is expected here. Adjacent duplicates appear in several
        ' places and must not be merged.
        _charBuffer.Add("U"c)
        AppendCharStep318()
    End Sub

    Public Sub AppendCharStep318()
        ' The characters are case-sensitive values. "v" here and "V" in AppendCharStep921 are
        ' different entries, so changing case changes the result.
        _charBuffer.Add("v"c)
        AppendCharStep45()
    End Sub

    Public Sub AppendCharStep45()
        _charBuffer.Add("h"c)
        AppendCharStep518()
    End Sub

    Public Sub AppendCharStep518()
        _charBuffer.Add("S"c)
        AppendCharStep6210()
    End Sub

    Public Sub AppendCharStep6210()
        _charBuffer.Add("e"c)
        AppendCharStep710()
    End Sub

    Public Sub AppendCharStep710()
        _charBuffer.Add("t"c)
        AppendCharStep811()
    End Sub

    Public Sub AppendCharStep811()
        _charBuffer.Add("v"c)
        AppendCharStep921()
    End Sub

    Public Sub AppendCharStep921()
        _charBuffer.Add("V"c)
        AppendCharStep10302()
    End Sub

    Public Sub AppendCharStep10302()
        _charBuffer.Add("A"c)
        AppendCharStep1110()
    End Sub

    Public Sub AppendCharStep1110()
        _charBuffer.Add("e"c)
        AppendCharStep1221()
    End Sub

    Public Sub AppendCharStep1221()
        _charBuffer.Add("S"c)
        AppendCharStep1320()
    End Sub

    Public Sub AppendCharStep1320()
        _charBuffer.Add("q"c)
        AppendCharStep1420()
    End Sub

    Public Sub AppendCharStep1420()
        _charBuffer.Add("n"c)
        AppendCharStep1516()
    End Sub

    Public Sub AppendCharStep1516()
        _charBuffer.Add("e"c)
        AppendCharStep163()
    End Sub

    Public Sub AppendCharStep163()
        _charBuffer.Add("X"c)
        AppendCharStep172()
    End Sub

    Public Sub AppendCharStep172()
        _charBuffer.Add("w"c)
        AppendCharStep187()
    End Sub

    Public Sub AppendCharStep187()
        _charBuffer.Add("M"c)
        AppendCharStep19()
    End Sub

    ''' <summary>
    ''' Steps with short names like this one sit mid-chain. Their place comes only from being called
    ''' by AppendCharStep187, not from the number in their name.
    ''' </summary>
    Public Sub AppendCharStep19()
        _charBuffer.Add("k"c)
        AppendCharStep203()
    End Sub

    Public Sub AppendCharStep203()
        _charBuffer.Add("z"c)
        AppendCharStep21()
    End Sub

    Public Sub AppendCharStep21()
        _charBuffer.Add("r"c)
        AppendCharStep228()
    End Sub

    Public Sub AppendCharStep228()
        _charBuffer.Add("m"c)
        AppendCharStep239()
    End Sub

    Public Sub AppendCharStep239()
        _charBuffer.Add("j"c)
        AppendCharStep2410()
    End Sub

    Public Sub AppendCharStep2410()
        _charBuffer.Add("S"c)
        AppendCharStep252()
    End Sub

    Public Sub AppendCharStep252()
        _charBuffer.Add("e"c)
        AppendCharStep263()
    End Sub

    Public Sub AppendCharStep263()
        _charBuffer.Add("r"c)
        AppendCharStep275()
    End Sub

    Public Sub AppendCharStep275()
        _charBuffer.Add("E"c)
        AppendCharStep288()
    End Sub

    Public Sub AppendCharStep288()
        _charBuffer.Add("Q"c)
        AppendCharStep296()
    End Sub

    Public Sub AppendCharStep296()
        _charBuffer.Add("q"c)
        AppendCharStep307()
    End Sub

    Public Sub AppendCharStep307()
        _charBuffer.Add("l"c)
        AppendCharStep3111()
    End Sub

    Public Sub AppendCharStep3111()
        _charBuffer.Add("x"c)
        AppendCharStep326()
    End Sub

    Public Sub AppendCharStep326()
        _charBuffer.Add("u"c)
        AppendCharStep339()
    End Sub

    Public Sub AppendCharStep339()
        _charBuffer.Add("Q"c)
        AppendCharStep346()
    End Sub

    Public Sub AppendCharStep346()
        _charBuffer.Add("N"c)
        AppendCharStep35()
    End Sub

    Public Sub AppendCharStep35()
        _charBuffer.Add("L"c)
        AppendCharStep363()
    End Sub

    Public Sub AppendCharStep363()
        _charBuffer.Add("H"c)
        AppendCharStep378()
    End Sub

    Public Sub AppendCharStep378()
        _charBuffer.Add("l"c)
        AppendCharStep384()
    End Sub

    Public Sub AppendCharStep384()
        _charBuffer.Add("O"c)
        AppendCharStep396()
    End Sub

    Public Sub AppendCharStep396()
        _charBuffer.Add("o"c)
        AppendCharStep404()
    End Sub

    Public Sub AppendCharStep404()
        _charBuffer.Add("m"c)
        AppendCharStep419()
    End Sub

    Public Sub AppendCharStep419()
        _charBuffer.Add("Y"c)
        AppendCharStep429()
    End Sub

    Public Sub AppendCharStep429()
        _charBuffer.Add("M"c)
        AppendCharStep437()
    End Sub

    Public Sub AppendCharStep437()
        _charBuffer.Add("J"c)
        AppendCharStep449()
    End Sub

    Public Sub AppendCharStep449()
        _charBuffer.Add("q"c)
        AppendCharStep456()
    End Sub

    Public Sub AppendCharStep456()
        _charBuffer.Add("v"c)
        AppendCharStep46()
    End Sub

    Public Sub AppendCharStep46()
        _charBuffer.Add("k"c)
        AppendCharStep475()
    End Sub

    Public Sub AppendCharStep475()
        _charBuffer.Add("G"c)
        AppendCharStep485()
    End Sub

    Public Sub AppendCharStep485()
        _charBuffer.Add("K"c)
        AppendCharStep495()
    End Sub

    Public Sub AppendCharStep495()
        _charBuffer.Add("I"c)
        AppendCharStep505()
    End Sub

    Public Sub AppendCharStep505()
        _charBuffer.Add("X"c)
        AppendCharStep5112()
    End Sub

    Public Sub AppendCharStep5112()
        _charBuffer.Add("K"c)
        AppendCharStep52()
    End Sub

    Public Sub AppendCharStep52()
        _charBuffer.Add("A"c)
        AppendCharStep537()
    End Sub

    Public Sub AppendCharStep537()
        _charBuffer.Add("U"c)
        AppendCharStep544()
    End Sub

    Public Sub AppendCharStep544()
        _charBuffer.Add("T"c)
        AppendCharStep552()
    End Sub

    Public Sub AppendCharStep552()
        _charBuffer.Add("E"c)
        AppendCharStep566()
    End Sub

    Public Sub AppendCharStep566()
        _charBuffer.Add("i"c)
        AppendCharStep572()
    End Sub

    Public Sub AppendCharStep572()
        _charBuffer.Add("k"c)
        AppendCharStep584()
    End Sub

    Public Sub AppendCharStep584()
        _charBuffer.Add("c"c)
        AppendCharStep597()
    End Sub

    Public Sub AppendCharStep597()
        _charBuffer.Add("D"c)
        AppendCharStep608()
    End Sub

    Public Sub AppendCharStep608()
        _charBuffer.Add("a"c)
        AppendCharStep613()
    End Sub

    Public Sub AppendCharStep613()
        _charBuffer.Add("Z"c)
        AppendCharStep624()
    End Sub

    Public Sub AppendCharStep624()
        _charBuffer.Add("d"c)
        AppendCharStep633()
    End Sub

    Public Sub AppendCharStep633()
        _charBuffer.Add("F"c)
        AppendCharStep644()
    End Sub

    Public Sub AppendCharStep644()
        _charBuffer.Add("j"c)
        AppendCharStep655()
    End Sub

    Public Sub AppendCharStep655()
        _charBuffer.Add("D"c)
        AppendCharStep666()
    End Sub

    Public Sub AppendCharStep666()
        _charBuffer.Add("j"c)
        AppendCharStep672()
    End Sub

    Public Sub AppendCharStep672()
        _charBuffer.Add("B"c)
        AppendCharStep684()
    End Sub

    Public Sub AppendCharStep684()
        _charBuffer.Add("c"c)
        AppendCharStep692()
    End Sub

    Public Sub AppendCharStep692()
        _charBuffer.Add("c"c)
        AppendCharStep703()
    End Sub

    Public Sub AppendCharStep703()
        _charBuffer.Add("W"c)
        AppendCharStep71()
    End Sub

    Public Sub AppendCharStep71()
        _charBuffer.Add("l"c)
        AppendCharStep728()
    End Sub

    Public Sub AppendCharStep728()
        _charBuffer.Add("h"c)
        AppendCharStep733()
    End Sub

    Public Sub AppendCharStep733()
        _charBuffer.Add("Y"c)
        AppendCharStep742()
    End Sub

    Public Sub AppendCharStep742()
        _charBuffer.Add("y"c)
        AppendCharStep759()
    End Sub

    Public Sub AppendCharStep759()
        _charBuffer.Add("b"c)
        AppendCharStep766()
    End Sub

    Public Sub AppendCharStep766()
        _charBuffer.Add("f"c)
        AppendCharStep772()
    End Sub

    Public Sub AppendCharStep772()
        _charBuffer.Add("c"c)
        AppendCharStep783()
    End Sub

    Public Sub AppendCharStep783()
        _charBuffer.Add("s"c)
        AppendCharStep797()
    End Sub

    Public Sub AppendCharStep797()
        _charBuffer.Add("W"c)
        AppendCharStep806()
    End Sub

    Public Sub AppendCharStep806()
        _charBuffer.Add("t"c)
        AppendCharStep816()
    End Sub

    Public Sub AppendCharStep816()
        _charBuffer.Add("l"c)
        AppendCharStep822()
    End Sub

    Public Sub AppendCharStep822()
        _charBuffer.Add("u"c)
        AppendCharStep837()
    End Sub

    Public Sub AppendCharStep837()
        _charBuffer.Add("H"c)
        AppendCharStep847()
    End Sub

    Public Sub AppendCharStep847()
        _charBuffer.Add("S"c)
        AppendCharStep853()
    End Sub

    Public Sub AppendCharStep853()
        _charBuffer.Add("a"c)
        AppendCharStep868()
    End Sub

    Public Sub AppendCharStep868()
        _charBuffer.Add("w"c)
        AppendCharStep879()
    End Sub

    Public Sub AppendCharStep879()
        _charBuffer.Add("Z"c)
        AppendCharStep887()
    End Sub

    Public Sub AppendCharStep887()
        _charBuffer.Add("w"c)
        AppendCharStep892()
    End Sub

    Public Sub AppendCharStep892()
        _charBuffer.Add("J"c)
        AppendCharStep909()
    End Sub

    Public Sub AppendCharStep909()
        _charBuffer.Add("c"c)
        AppendCharStep913()
    End Sub

    Public Sub AppendCharStep913()
        _charBuffer.Add("W"c)
        AppendCharStep9210()
    End Sub

    Public Sub AppendCharStep9210()
        _charBuffer.Add("J"c)
        AppendCharStep934()
    End Sub

    Public Sub AppendCharStep934()
        _charBuffer.Add("L"c)
        AppendCharStep945()
    End Sub

    Public Sub AppendCharStep945()
        _charBuffer.Add("N"c)
        AppendCharStep952()
    End Sub

    Public Sub AppendCharStep952()
        _charBuffer.Add("M"c)
        AppendCharStep966()
    End Sub

    Public Sub AppendCharStep966()
        _charBuffer.Add("u"c)
        AppendCharStep972()
    End Sub

    Public Sub AppendCharStep972()
        _charBuffer.Add("G"c)
        AppendCharStep983()
    End Sub

    Public Sub AppendCharStep983()
        _charBuffer.Add("a"c)
        AppendCharStep992()
    End Sub

    ''' <summary>
    ''' Names from here on carry longer numbers, such as AppendCharStep10025. They are still plain
    ''' links in the same chain, one character each, reached only through the call before them.
    ''' </summary>
    Public Sub AppendCharStep992()
        _charBuffer.Add("m"c)
        ' Leaving out or duplicating a single call drops or repeats everything after it. That
        ' changes both the length and the content of the buffer.
        AppendCharStep10025()
    End Sub

    Public Sub AppendCharStep10025()
        _charBuffer.Add("L"c)
        AppendCharStep10126()
    End Sub

    Public Sub AppendCharStep10126()
        _charBuffer.Add("i"c)
        AppendCharStep10224()
    End Sub

    Public Sub AppendCharStep10224()
        _charBuffer.Add("e"c)
        AppendCharStep10323()
    End Sub

    Public Sub AppendCharStep10323()
        _charBuffer.Add("i"c)
        AppendCharStep1042()
    End Sub

    Public Sub AppendCharStep1042()
        _charBuffer.Add("l"c)
        AppendCharStep10512()
    End Sub

    Public Sub AppendCharStep10512()
        _charBuffer.Add("l"c)
        AppendCharStep10617()
    End Sub

    Public Sub AppendCharStep10617()
        _charBuffer.Add("d"c)
        AppendCharStep1078()
    End Sub

    Public Sub AppendCharStep1078()
        _charBuffer.Add("b"c)
        AppendCharStep10820()
    End Sub

    Public Sub AppendCharStep10820()
        _charBuffer.Add("V"c)
        AppendCharStep10912()
    End Sub

    Public Sub AppendCharStep10912()
        _charBuffer.Add("s"c)
        AppendCharStep1104()
    End Sub

    Public Sub AppendCharStep1104()
        _charBuffer.Add("Y"c)
        AppendCharStep11116()
    End Sub

    Public Sub AppendCharStep11116()
        _charBuffer.Add("F"c)
        AppendCharStep112()
    End Sub

    Public Sub AppendCharStep112()
        _charBuffer.Add("r"c)
        AppendCharStep1137()
    End Sub

    Public Sub AppendCharStep1137()
        _charBuffer.Add("G"c)
        AppendCharStep11423()
    End Sub

    Public Sub AppendCharStep11423()
        _charBuffer.Add("J"c)
        AppendCharStep1157()
    End Sub

    Public Sub AppendCharStep1157()
        _charBuffer.Add("p"c)
        AppendCharStep1163()
    End Sub

    Public Sub AppendCharStep1163()
        _charBuffer.Add("f"c)
        AppendCharStep11719()
    End Sub

    Public Sub AppendCharStep11719()
        _charBuffer.Add("V"c)
        AppendCharStep11820()
    End Sub

    Public Sub AppendCharStep11820()
        _charBuffer.Add("m"c)
        AppendCharStep11917()
    End Sub

    Public Sub AppendCharStep11917()
        _charBuffer.Add("I"c)
        AppendCharStep12024()
    End Sub

    Public Sub AppendCharStep12024()
        _charBuffer.Add("G"c)
        AppendCharStep12118()
    End Sub

    Public Sub AppendCharStep12118()
        _charBuffer.Add("J"c)
        AppendCharStep122()
    End Sub

    Public Sub AppendCharStep122()
        _charBuffer.Add("E"c)
        AppendCharStep1235()
    End Sub

    Public Sub AppendCharStep1235()
        _charBuffer.Add("S"c)
        AppendCharStep12417()
    End Sub

    Public Sub AppendCharStep12417()
        _charBuffer.Add("z"c)
        AppendCharStep1259()
    End Sub

    Public Sub AppendCharStep1259()
        _charBuffer.Add("A"c)
        AppendCharStep12617()
    End Sub

    Public Sub AppendCharStep12617()
        _charBuffer.Add("c"c)
        AppendCharStep12721()
    End Sub

    Public Sub AppendCharStep12721()
        _charBuffer.Add("W"c)
        AppendCharStep1288()
    End Sub

    Public Sub AppendCharStep1288()
        _charBuffer.Add("K"c)
        AppendCharStep12911()
    End Sub

    Public Sub AppendCharStep12911()
        _charBuffer.Add("m"c)
        AppendCharStep13025()
    End Sub

    Public Sub AppendCharStep13025()
        _charBuffer.Add("g"c)
        AppendCharStep13112()
    End Sub

    Public Sub AppendCharStep13112()
        _charBuffer.Add("Y"c)
        AppendCharStep13210()
    End Sub

    Public Sub AppendCharStep13210()
        _charBuffer.Add("C"c)
        AppendCharStep13321()
    End Sub

    Public Sub AppendCharStep13321()
        _charBuffer.Add("G"c)
        AppendCharStep1346()
    End Sub

    Public Sub AppendCharStep1346()
        _charBuffer.Add("K"c)
        AppendCharStep13512()
    End Sub

    Public Sub AppendCharStep13512()
        _charBuffer.Add("K"c)
        AppendCharStep1368()
    End Sub

    Public Sub AppendCharStep1368()
        _charBuffer.Add("H"c)
        AppendCharStep1377()
    End Sub

    Public Sub AppendCharStep1377()
        _charBuffer.Add("L"c)
        AppendCharStep13825()
    End Sub

    Public Sub AppendCharStep13825()
        _charBuffer.Add("W"c)
        AppendCharStep13911()
    End Sub

    Public Sub AppendCharStep13911()
        _charBuffer.Add("g"c)
        AppendCharStep14010()
    End Sub

    Public Sub AppendCharStep14010()
        _charBuffer.Add("x"c)
        AppendCharStep14120()
    End Sub

    Public Sub AppendCharStep14120()
        _charBuffer.Add("U"c)
        AppendCharStep14214()
    End Sub

    Public Sub AppendCharStep14214()
        _charBuffer.Add("E"c)
        AppendCharStep14324()
    End Sub

    Public Sub AppendCharStep14324()
        _charBuffer.Add("E"c)
        AppendCharStep1444()
    End Sub

    Public Sub AppendCharStep1444()
        _charBuffer.Add("l"c)
        AppendCharStep14521()
    End Sub

    Public Sub AppendCharStep14521()
        _charBuffer.Add("W"c)
        AppendCharStep14620()
    End Sub

    Public Sub AppendCharStep14620()
        _charBuffer.Add("e"c)
        AppendCharStep14722()
    End Sub

    Public Sub AppendCharStep14722()
        _charBuffer.Add("C"c)
        AppendCharStep1488()
    End Sub

    Public Sub AppendCharStep1488()
        _charBuffer.Add("C"c)
        AppendCharStep14917()
    End Sub

    Public Sub AppendCharStep14917()
        _charBuffer.Add("Y"c)
        AppendCharStep1505()
    End Sub

    ''' <summary>
    ''' Last step in this chain, the 150th character appended since AppendCharStep1.
    ''' </summary>
    Public Sub AppendCharStep1505()
        _charBuffer.Add("g"c)
        ' Control passes on with the buffer holding this chain's 150 characters, in call order,
        ' after whatever it held before AppendCharStep1 was called.
        AppendCharStep0012()
    End Sub

End Module
