Partial Module Module1

    ''' <summary>
    ''' Entry point of a 150-step chain. Each step appends exactly one character and then calls the
    ''' next step, so one call adds 150 characters in a fixed order. Example: starting from an empty
    ''' buffer, this step's character lands at index 0 and the character from AppendCharStep1504
    ''' lands at index 149. If the buffer already holds n items, everything shifts to n through n +
    ''' 149.
    ''' </summary>
    Public Sub AppendCharStep0019()
        ' Add appends at the end of the list, so the order of the calls alone decides where each
        ' character lands. The digits in the method names play no part in that order.
        _charBuffer.Add("f"c)
        ' Each step is nested inside the one before it and returns only after the rest of the
        ' chain has finished. A full run is therefore about 150 frames deep before
        ' AppendKeyChar0017 is even entered. Adding many more steps in this style deepens the
        ' stack by one frame for each.
        AppendCharStep0026()
    End Sub
    Public Sub AppendCharStep0026()
        _charBuffer.Add("r"c)
        AppendCharStep0039()
    End Sub
    Public Sub AppendCharStep0039()
        _charBuffer.Add("j"c)
        ' The chain is linked only by these calls. Pointing one at a different method skips or
        ' repeats every step in between, and every later character moves to a different index.
        AppendCharStep004()
    End Sub
    Public Sub AppendCharStep004()
        _charBuffer.Add("l"c)
        AppendCharStep00517()
    End Sub
    Public Sub AppendCharStep00517()
        _charBuffer.Add("h"c)
        AppendCharStep0068()
    End Sub
    Public Sub AppendCharStep0068()
        _charBuffer.Add("J"c)
        AppendCharStep00717()
    End Sub
    Public Sub AppendCharStep00717()
        _charBuffer.Add("W"c)
        AppendCharStep0088()
    End Sub
    Public Sub AppendCharStep0088()
        _charBuffer.Add("A"c)
        AppendCharStep0096()
    End Sub
    Public Sub AppendCharStep0096()
        _charBuffer.Add("Y"c)
        AppendCharStep010()
    End Sub
    Public Sub AppendCharStep010()
        _charBuffer.Add("v"c)
        AppendCharStep0118()
    End Sub
    Public Sub AppendCharStep0118()
        _charBuffer.Add("L"c)
        AppendCharStep01216()
    End Sub
    Public Sub AppendCharStep01216()
        _charBuffer.Add("s"c)
        AppendCharStep01313()
    End Sub
    Public Sub AppendCharStep01313()
        _charBuffer.Add("T"c)
        AppendCharStep01417()
    End Sub
    Public Sub AppendCharStep01417()
        _charBuffer.Add("e"c)
        AppendCharStep01510()
    End Sub
    Public Sub AppendCharStep01510()
        _charBuffer.Add("Z"c)
        ' The repeated "Z" here and in the step before is two separate key positions. Merging them
        ' into one step would shorten the buffer by one and move every later character down by one
        ' index.
        AppendCharStep01612()
    End Sub
    Public Sub AppendCharStep01612()
        _charBuffer.Add("Z"c)
        AppendCharStep0178()
    End Sub
    Public Sub AppendCharStep0178()
        _charBuffer.Add("l"c)
        AppendCharStep0182()
    End Sub
    Public Sub AppendCharStep0182()
        _charBuffer.Add("S"c)
        AppendCharStep01910()
    End Sub
    Public Sub AppendCharStep01910()
        _charBuffer.Add("c"c)
        AppendCharStep0207()
    End Sub
    Public Sub AppendCharStep0207()
        _charBuffer.Add("R"c)
        AppendCharStep02111()
    End Sub
    Public Sub AppendCharStep02111()
        _charBuffer.Add("z"c)
        AppendCharStep02213()
    End Sub
    Public Sub AppendCharStep02213()
        _charBuffer.Add("X"c)
        AppendCharStep0239()
    End Sub
    Public Sub AppendCharStep0239()
        _charBuffer.Add("g"c)
        AppendCharStep0245()
    End Sub
    Public Sub AppendCharStep0245()
        _charBuffer.Add("Y"c)
        AppendCharStep02513()
    End Sub
    Public Sub AppendCharStep02513()
        _charBuffer.Add("Z"c)
        AppendCharStep0262()
    End Sub
    ''' <summary>
    ''' Calling any step directly, rather than AppendCharStep0019, appends only that step's
    ''' character and those after it. The buffer then starts mid-sequence.
    ''' </summary>
    Public Sub AppendCharStep0262()
        _charBuffer.Add("L"c)
        AppendCharStep02713()
    End Sub
    Public Sub AppendCharStep02713()
        _charBuffer.Add("E"c)
        AppendCharStep0286()
    End Sub
    Public Sub AppendCharStep0286()
        _charBuffer.Add("U"c)
        AppendCharStep0295()
    End Sub
    Public Sub AppendCharStep0295()
        _charBuffer.Add("K"c)
        AppendCharStep03011()
    End Sub
    Public Sub AppendCharStep03011()
        _charBuffer.Add("S"c)
        AppendCharStep0313()
    End Sub
    Public Sub AppendCharStep0313()
        _charBuffer.Add("I"c)
        AppendCharStep03215()
    End Sub
    Public Sub AppendCharStep03215()
        _charBuffer.Add("T"c)
        AppendCharStep0332()
    End Sub
    Public Sub AppendCharStep0332()
        _charBuffer.Add("H"c)
        AppendCharStep0348()
    End Sub
    Public Sub AppendCharStep0348()
        _charBuffer.Add("l"c)
        AppendCharStep0356()
    End Sub
    Public Sub AppendCharStep0356()
        _charBuffer.Add("m"c)
        AppendCharStep03613()
    End Sub
    Public Sub AppendCharStep03613()
        _charBuffer.Add("t"c)
        AppendCharStep0379()
    End Sub
    Public Sub AppendCharStep0379()
        _charBuffer.Add("k"c)
        AppendCharStep0385()
    End Sub
    Public Sub AppendCharStep0385()
        _charBuffer.Add("v"c)
        AppendCharStep039()
    End Sub
    Public Sub AppendCharStep039()
        _charBuffer.Add("g"c)
        AppendCharStep0406()
    End Sub
    Public Sub AppendCharStep0406()
        _charBuffer.Add("H"c)
        AppendCharStep04117()
    End Sub
    Public Sub AppendCharStep04117()
        _charBuffer.Add("w"c)
        AppendCharStep04215()
    End Sub
    Public Sub AppendCharStep04215()
        _charBuffer.Add("C"c)
        AppendCharStep04314()
    End Sub
    Public Sub AppendCharStep04314()
        _charBuffer.Add("s"c)
        AppendCharStep04411()
    End Sub
    Public Sub AppendCharStep04411()
        _charBuffer.Add("W"c)
        AppendCharStep0456()
    End Sub
    Public Sub AppendCharStep0456()
        _charBuffer.Add("Q"c)
        AppendCharStep0465()
    End Sub
    Public Sub AppendCharStep0465()
        _charBuffer.Add("y"c)
        AppendCharStep0474()
    End Sub
    Public Sub AppendCharStep0474()
        _charBuffer.Add("a"c)
        AppendCharStep0485()
    End Sub
    Public Sub AppendCharStep0485()
        _charBuffer.Add("p"c)
        AppendCharStep0496()
    End Sub
    Public Sub AppendCharStep0496()
        _charBuffer.Add("k"c)
        AppendCharStep0504()
    End Sub
    Public Sub AppendCharStep0504()
        _charBuffer.Add("r"c)
        AppendCharStep05113()
    End Sub
    Public Sub AppendCharStep05113()
        _charBuffer.Add("v"c)
        AppendCharStep0529()
    End Sub
    Public Sub AppendCharStep0529()
        _charBuffer.Add("p"c)
        AppendCharStep0535()
    End Sub
    Public Sub AppendCharStep0535()
        _charBuffer.Add("E"c)
        AppendCharStep05415()
    End Sub
    Public Sub AppendCharStep05415()
        _charBuffer.Add("W"c)
        AppendCharStep05513()
    End Sub
    Public Sub AppendCharStep05513()
        _charBuffer.Add("J"c)
        AppendCharStep05613()
    End Sub
    Public Sub AppendCharStep05613()
        _charBuffer.Add("H"c)
        AppendCharStep0576()
    End Sub
    Public Sub AppendCharStep0576()
        _charBuffer.Add("K"c)
        AppendCharStep05814()
    End Sub
    Public Sub AppendCharStep05814()
        _charBuffer.Add("L"c)
        AppendCharStep05917()
    End Sub
    ''' <summary>
    ''' This is another back-to-back repeated character, after AppendCharStep05814. Both steps are
    ''' needed to keep the count at 150.
    ''' </summary>
    Public Sub AppendCharStep05917()
        _charBuffer.Add("L"c)
        AppendCharStep0602()
    End Sub
    Public Sub AppendCharStep0602()
        _charBuffer.Add("W"c)
        AppendCharStep06116()
    End Sub
    Public Sub AppendCharStep06116()
        _charBuffer.Add("E"c)
        AppendCharStep0628()
    End Sub
    Public Sub AppendCharStep0628()
        _charBuffer.Add("B"c)
        AppendCharStep06315()
    End Sub
    Public Sub AppendCharStep06315()
        _charBuffer.Add("p"c)
        AppendCharStep06417()
    End Sub
    Public Sub AppendCharStep06417()
        _charBuffer.Add("F"c)
        AppendCharStep06515()
    End Sub
    Public Sub AppendCharStep06515()
        _charBuffer.Add("m"c)
        AppendCharStep06615()
    End Sub
    Public Sub AppendCharStep06615()
        _charBuffer.Add("s"c)
        AppendCharStep06712()
    End Sub
    Public Sub AppendCharStep06712()
        _charBuffer.Add("l"c)
        AppendCharStep06811()
    End Sub
    Public Sub AppendCharStep06811()
        _charBuffer.Add("i"c)
        AppendCharStep0697()
    End Sub
    Public Sub AppendCharStep0697()
        _charBuffer.Add("r"c)
        AppendCharStep07013()
    End Sub
    Public Sub AppendCharStep07013()
        _charBuffer.Add("f"c)
        AppendCharStep0719()
    End Sub
    Public Sub AppendCharStep0719()
        _charBuffer.Add("p"c)
        AppendCharStep07214()
    End Sub
    ''' <summary>
    ''' This is also a back-to-back repeat, after AppendCharStep0719, and it is kept for the same
    ''' reason.
    ''' </summary>
    Public Sub AppendCharStep07214()
        _charBuffer.Add("p"c)
        AppendCharStep07311()
    End Sub
    Public Sub AppendCharStep07311()
        _charBuffer.Add("l"c)
        AppendCharStep0743()
    End Sub
    Public Sub AppendCharStep0743()
        _charBuffer.Add("V"c)
        AppendCharStep07517()
    End Sub
    Public Sub AppendCharStep07517()
        _charBuffer.Add("U"c)
        AppendCharStep07612()
    End Sub
    Public Sub AppendCharStep07612()
        _charBuffer.Add("x"c)
        AppendCharStep077()
    End Sub
    Public Sub AppendCharStep077()
        _charBuffer.Add("e"c)
        AppendCharStep07814()
    End Sub
    Public Sub AppendCharStep07814()
        _charBuffer.Add("K"c)
        AppendCharStep0793()
    End Sub
    Public Sub AppendCharStep0793()
        _charBuffer.Add("I"c)
        AppendCharStep080()
    End Sub
    Public Sub AppendCharStep080()
        _charBuffer.Add("b"c)
        AppendCharStep0819()
    End Sub
    Public Sub AppendCharStep0819()
        _charBuffer.Add("k"c)
        AppendCharStep0828()
    End Sub
    Public Sub AppendCharStep0828()
        _charBuffer.Add("P"c)
        AppendCharStep08312()
    End Sub
    Public Sub AppendCharStep08312()
        _charBuffer.Add("j"c)
        AppendCharStep08417()
    End Sub
    Public Sub AppendCharStep08417()
        _charBuffer.Add("T"c)
        AppendCharStep0853()
    End Sub
    Public Sub AppendCharStep0853()
        _charBuffer.Add("X"c)
        AppendCharStep08612()
    End Sub
    Public Sub AppendCharStep08612()
        _charBuffer.Add("S"c)
        AppendCharStep0874()
    End Sub
    Public Sub AppendCharStep0874()
        _charBuffer.Add("O"c)
        AppendCharStep08812()
    End Sub
    Public Sub AppendCharStep08812()
        _charBuffer.Add("k"c)
        AppendCharStep08911()
    End Sub
    Public Sub AppendCharStep08911()
        _charBuffer.Add("c"c)
        AppendCharStep09015()
    End Sub
    Public Sub AppendCharStep09015()
        _charBuffer.Add("f"c)
        AppendCharStep09113()
    End Sub
    Public Sub AppendCharStep09113()
        _charBuffer.Add("j"c)
        AppendCharStep09216()
    End Sub
    Public Sub AppendCharStep09216()
        _charBuffer.Add("Y"c)
        AppendCharStep0935()
    End Sub
    Public Sub AppendCharStep0935()
        _charBuffer.Add("j"c)
        AppendCharStep09417()
    End Sub
    Public Sub AppendCharStep09417()
        _charBuffer.Add("J"c)
        AppendCharStep0955()
    End Sub
    Public Sub AppendCharStep0955()
        _charBuffer.Add("C"c)
        AppendCharStep0966()
    End Sub
    Public Sub AppendCharStep0966()
        _charBuffer.Add("v"c)
        AppendCharStep0973()
    End Sub
    Public Sub AppendCharStep0973()
        _charBuffer.Add("M"c)
        AppendCharStep09813()
    End Sub
    Public Sub AppendCharStep09813()
        _charBuffer.Add("n"c)
        AppendCharStep09917()
    End Sub
    Public Sub AppendCharStep09917()
        _charBuffer.Add("j"c)
        AppendCharStep1004()
    End Sub
    Public Sub AppendCharStep1004()
        _charBuffer.Add("X"c)
        AppendCharStep10115()
    End Sub
    Public Sub AppendCharStep10115()
        _charBuffer.Add("M"c)
        AppendCharStep10213()
    End Sub
    Public Sub AppendCharStep10213()
        _charBuffer.Add("r"c)
        AppendCharStep10320()
    End Sub
    Public Sub AppendCharStep10320()
        _charBuffer.Add("x"c)
        AppendCharStep10420()
    End Sub
    Public Sub AppendCharStep10420()
        _charBuffer.Add("F"c)
        AppendCharStep10520()
    End Sub
    Public Sub AppendCharStep10520()
        _charBuffer.Add("C"c)
        AppendCharStep10624()
    End Sub
    Public Sub AppendCharStep10624()
        _charBuffer.Add("F"c)
        AppendCharStep10721()
    End Sub
    Public Sub AppendCharStep10721()
        _charBuffer.Add("E"c)
        AppendCharStep10823()
    End Sub
    Public Sub AppendCharStep10823()
        _charBuffer.Add("j"c)
        AppendCharStep1095()
    End Sub
    Public Sub AppendCharStep1095()
        _charBuffer.Add("C"c)
        AppendCharStep11018()
    End Sub
    Public Sub AppendCharStep11018()
        _charBuffer.Add("L"c)
        AppendCharStep1119()
    End Sub
    Public Sub AppendCharStep1119()
        _charBuffer.Add("c"c)
        AppendCharStep11211()
    End Sub
    Public Sub AppendCharStep11211()
        _charBuffer.Add("A"c)
        AppendCharStep1136()
    End Sub
    Public Sub AppendCharStep1136()
        _charBuffer.Add("D"c)
        AppendCharStep114()
    End Sub
    Public Sub AppendCharStep114()
        _charBuffer.Add("k"c)
        AppendCharStep1153()
    End Sub
    Public Sub AppendCharStep1153()
        _charBuffer.Add("m"c)
        AppendCharStep11623()
    End Sub
    Public Sub AppendCharStep11623()
        _charBuffer.Add("p"c)
        AppendCharStep11723()
    End Sub
    Public Sub AppendCharStep11723()
        _charBuffer.Add("R"c)
        AppendCharStep11815()
    End Sub
    Public Sub AppendCharStep11815()
        _charBuffer.Add("W"c)
        AppendCharStep1192()
    End Sub
    Public Sub AppendCharStep1192()
        _charBuffer.Add("i"c)
        AppendCharStep12010()
    End Sub
    Public Sub AppendCharStep12010()
        _charBuffer.Add("U"c)
        AppendCharStep1217()
    End Sub
    Public Sub AppendCharStep1217()
        _charBuffer.Add("e"c)
        AppendCharStep12218()
    End Sub
    Public Sub AppendCharStep12218()
        _charBuffer.Add("A"c)
        AppendCharStep12321()
    End Sub
    Public Sub AppendCharStep12321()
        _charBuffer.Add("G"c)
        AppendCharStep12424()
    End Sub
    Public Sub AppendCharStep12424()
        _charBuffer.Add("M"c)
        AppendCharStep12511()
    End Sub
    Public Sub AppendCharStep12511()
        _charBuffer.Add("w"c)
        AppendCharStep1265()
    End Sub
    Public Sub AppendCharStep1265()
        _charBuffer.Add("Q"c)
        AppendCharStep12714()
    End Sub
    Public Sub AppendCharStep12714()
        _charBuffer.Add("G"c)
        AppendCharStep1286()
    End Sub
    Public Sub AppendCharStep1286()
        _charBuffer.Add("b"c)
        AppendCharStep1293()
    End Sub
    Public Sub AppendCharStep1293()
        _charBuffer.Add("S"c)
        AppendCharStep13023()
    End Sub
    Public Sub AppendCharStep13023()
        _charBuffer.Add("Y"c)
        AppendCharStep1315()
    End Sub
    Public Sub AppendCharStep1315()
        _charBuffer.Add("k"c)
        AppendCharStep13211()
    End Sub
    Public Sub AppendCharStep13211()
        _charBuffer.Add("r"c)
        AppendCharStep13316()
    End Sub
    Public Sub AppendCharStep13316()
        _charBuffer.Add("b"c)
        AppendCharStep13418()
    End Sub
    Public Sub AppendCharStep13418()
        _charBuffer.Add("k"c)
        AppendCharStep13525()
    End Sub
    Public Sub AppendCharStep13525()
        _charBuffer.Add("O"c)
        AppendCharStep136()
    End Sub
    Public Sub AppendCharStep136()
        _charBuffer.Add("t"c)
        AppendCharStep1375()
    End Sub
    Public Sub AppendCharStep1375()
        _charBuffer.Add("S"c)
        AppendCharStep1388()
    End Sub
    Public Sub AppendCharStep1388()
        _charBuffer.Add("e"c)
        AppendCharStep1394()
    End Sub
    Public Sub AppendCharStep1394()
        _charBuffer.Add("Q"c)
        AppendCharStep1404()
    End Sub
    Public Sub AppendCharStep1404()
        _charBuffer.Add("R"c)
        AppendCharStep14118()
    End Sub
    Public Sub AppendCharStep14118()
        _charBuffer.Add("O"c)
        AppendCharStep14216()
    End Sub
    Public Sub AppendCharStep14216()
        _charBuffer.Add("e"c)
        AppendCharStep14315()
    End Sub
    Public Sub AppendCharStep14315()
        _charBuffer.Add("i"c)
        AppendCharStep1447()
    End Sub
    Public Sub AppendCharStep1447()
        _charBuffer.Add("Q"c)
        AppendCharStep145()
    End Sub
    Public Sub AppendCharStep145()
        _charBuffer.Add("C"c)
        AppendCharStep14612()
    End Sub
    Public Sub AppendCharStep14612()
        _charBuffer.Add("i"c)
        AppendCharStep14720()
    End Sub
    Public Sub AppendCharStep14720()
        _charBuffer.Add("V"c)
        AppendCharStep1482()
    End Sub
    Public Sub AppendCharStep1482()
        _charBuffer.Add("y"c)
        AppendCharStep1498()
    End Sub
    Public Sub AppendCharStep1498()
        _charBuffer.Add("X"c)
        AppendCharStep1504()
    End Sub
    ''' <summary>
    ''' Last character step. After this Add, a run that began on an empty buffer leaves it with
    ''' Count = 150.
    ''' </summary>
    Public Sub AppendCharStep1504()
        _charBuffer.Add("N"c)
        ' Control leaves the character steps here while all 150 step frames are still on the
        ' stack. Anything that reads the buffer from this point sees the complete sequence that
        ' this chain appended.
        AppendKeyChar0017()
    End Sub

End Module
