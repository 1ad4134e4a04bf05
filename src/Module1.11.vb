Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. One call here runs steps 001 through 150 in a fixed order, one
    ''' letter each, so the buffer grows by 150 characters before control leaves the last step. The
    ''' steps call each other in a nested way, not in a loop. No step returns until the step after
    ''' it has finished, so the call stack holds every pending step at the deepest point.
    ''' </summary>
    Public Sub AppendCharStep00114()
        ' Add always appends and never replaces. Calling the chain twice without clearing the list
        ' leaves two copies back to back, for example a length of 300 instead of 150. The letters
        ' are case-sensitive character literals, so "Y"c and "y"c are different entries.
        _charBuffer.Add("i"c)
        ' The order of the letters comes only from which method each step calls next. The numeric
        ' part of a method name does not set the order. Moving or retargeting one of these tail
        ' calls reorders or drops letters for everything after it.
        AppendCharStep00213()
    End Sub
    ''' <summary>
    ''' Each step is Public and can be called directly. Entering mid-chain appends only the suffix
    ''' from that step onward. For example, calling this method adds 149 letters, starting with
    ''' "v"c.
    ''' </summary>
    Public Sub AppendCharStep00213()
        _charBuffer.Add("v"c)
        AppendCharStep0038()
    End Sub
    ''' <summary>
    ''' The pattern is the same in every step: append exactly one letter, then hand off. Putting a
    ''' second Add in any step, or taking one out, shifts the position of every later letter in the
    ''' buffer.
    ''' </summary>
    Public Sub AppendCharStep0038()
        _charBuffer.Add("q"c)
        AppendCharStep00416()
    End Sub
    Public Sub AppendCharStep00416()
        _charBuffer.Add("o"c)
        AppendCharStep0057()
    End Sub
    Public Sub AppendCharStep0057()
        _charBuffer.Add("Y"c)
        AppendCharStep0065()
    End Sub
    Public Sub AppendCharStep0065()
        _charBuffer.Add("D"c)
        AppendCharStep0076()
    End Sub
    Public Sub AppendCharStep0076()
        _charBuffer.Add("x"c)
        AppendCharStep00816()
    End Sub
    Public Sub AppendCharStep00816()
        _charBuffer.Add("U"c)
        AppendCharStep0094()
    End Sub
    Public Sub AppendCharStep0094()
        _charBuffer.Add("w"c)
        AppendCharStep0108()
    End Sub
    Public Sub AppendCharStep0108()
        _charBuffer.Add("Y"c)
        AppendCharStep01116()
    End Sub
    Public Sub AppendCharStep01116()
        _charBuffer.Add("E"c)
        AppendCharStep0125()
    End Sub
    Public Sub AppendCharStep0125()
        _charBuffer.Add("m"c)
        AppendCharStep01314()
    End Sub
    Public Sub AppendCharStep01314()
        _charBuffer.Add("C"c)
        AppendCharStep0146()
    End Sub
    Public Sub AppendCharStep0146()
        _charBuffer.Add("m"c)
        AppendCharStep01511()
    End Sub
    ''' <summary>
    ''' Repeated letters such as the "W"c here and in the next step are two separate entries. The
    ''' list keeps duplicates, so both count toward the length and the position.
    ''' </summary>
    Public Sub AppendCharStep01511()
        _charBuffer.Add("W"c)
        AppendCharStep01610()
    End Sub
    Public Sub AppendCharStep01610()
        _charBuffer.Add("W"c)
        AppendCharStep01713()
    End Sub
    Public Sub AppendCharStep01713()
        _charBuffer.Add("o"c)
        AppendCharStep01815()
    End Sub
    Public Sub AppendCharStep01815()
        _charBuffer.Add("F"c)
        AppendCharStep01911()
    End Sub
    Public Sub AppendCharStep01911()
        _charBuffer.Add("e"c)
        AppendCharStep0203()
    End Sub
    Public Sub AppendCharStep0203()
        _charBuffer.Add("f"c)
        AppendCharStep02110()
    End Sub
    Public Sub AppendCharStep02110()
        _charBuffer.Add("s"c)
        AppendCharStep0226()
    End Sub
    Public Sub AppendCharStep0226()
        _charBuffer.Add("b"c)
        AppendCharStep0232()
    End Sub
    Public Sub AppendCharStep0232()
        _charBuffer.Add("s"c)
        AppendCharStep0249()
    End Sub
    Public Sub AppendCharStep0249()
        _charBuffer.Add("g"c)
        AppendCharStep02511()
    End Sub
    Public Sub AppendCharStep02511()
        _charBuffer.Add("S"c)
        AppendCharStep02615()
    End Sub
    Public Sub AppendCharStep02615()
        _charBuffer.Add("B"c)
        AppendCharStep02714()
    End Sub
    Public Sub AppendCharStep02714()
        _charBuffer.Add("w"c)
        AppendCharStep0288()
    End Sub
    Public Sub AppendCharStep0288()
        _charBuffer.Add("f"c)
        AppendCharStep02914()
    End Sub
    Public Sub AppendCharStep02914()
        _charBuffer.Add("D"c)
        AppendCharStep03017()
    End Sub
    Public Sub AppendCharStep03017()
        _charBuffer.Add("X"c)
        AppendCharStep0314()
    End Sub
    Public Sub AppendCharStep0314()
        _charBuffer.Add("e"c)
        AppendCharStep0325()
    End Sub
    Public Sub AppendCharStep0325()
        _charBuffer.Add("t"c)
        AppendCharStep03317()
    End Sub
    Public Sub AppendCharStep03317()
        _charBuffer.Add("J"c)
        AppendCharStep03411()
    End Sub
    Public Sub AppendCharStep03411()
        _charBuffer.Add("S"c)
        AppendCharStep03512()
    End Sub
    Public Sub AppendCharStep03512()
        _charBuffer.Add("S"c)
        AppendCharStep03611()
    End Sub
    Public Sub AppendCharStep03611()
        _charBuffer.Add("r"c)
        AppendCharStep03716()
    End Sub
    Public Sub AppendCharStep03716()
        _charBuffer.Add("o"c)
        AppendCharStep03811()
    End Sub
    Public Sub AppendCharStep03811()
        _charBuffer.Add("n"c)
        AppendCharStep03915()
    End Sub
    Public Sub AppendCharStep03915()
        _charBuffer.Add("G"c)
        AppendCharStep04011()
    End Sub
    Public Sub AppendCharStep04011()
        _charBuffer.Add("D"c)
        AppendCharStep04110()
    End Sub
    Public Sub AppendCharStep04110()
        _charBuffer.Add("v"c)
        AppendCharStep0429()
    End Sub
    Public Sub AppendCharStep0429()
        _charBuffer.Add("b"c)
        AppendCharStep0436()
    End Sub
    Public Sub AppendCharStep0436()
        _charBuffer.Add("X"c)
        AppendCharStep0446()
    End Sub
    Public Sub AppendCharStep0446()
        _charBuffer.Add("g"c)
        AppendCharStep0459()
    End Sub
    Public Sub AppendCharStep0459()
        _charBuffer.Add("G"c)
        AppendCharStep0468()
    End Sub
    Public Sub AppendCharStep0468()
        _charBuffer.Add("m"c)
        AppendCharStep0473()
    End Sub
    Public Sub AppendCharStep0473()
        _charBuffer.Add("g"c)
        AppendCharStep0483()
    End Sub
    Public Sub AppendCharStep0483()
        _charBuffer.Add("G"c)
        AppendCharStep0490()
    End Sub
    Public Sub AppendCharStep0490()
        _charBuffer.Add("U"c)
        AppendCharStep05013()
    End Sub
    Public Sub AppendCharStep05013()
        _charBuffer.Add("j"c)
        AppendCharStep05117()
    End Sub
    Public Sub AppendCharStep05117()
        _charBuffer.Add("A"c)
        AppendCharStep0528()
    End Sub
    Public Sub AppendCharStep0528()
        _charBuffer.Add("w"c)
        AppendCharStep0536()
    End Sub
    Public Sub AppendCharStep0536()
        _charBuffer.Add("U"c)
        AppendCharStep054()
    End Sub
    Public Sub AppendCharStep054()
        _charBuffer.Add("I"c)
        AppendCharStep0553()
    End Sub
    Public Sub AppendCharStep0553()
        _charBuffer.Add("q"c)
        AppendCharStep0564()
    End Sub
    Public Sub AppendCharStep0564()
        _charBuffer.Add("H"c)
        AppendCharStep057()
    End Sub
    Public Sub AppendCharStep057()
        _charBuffer.Add("D"c)
        AppendCharStep05816()
    End Sub
    Public Sub AppendCharStep05816()
        _charBuffer.Add("K"c)
        AppendCharStep059()
    End Sub
    Public Sub AppendCharStep059()
        _charBuffer.Add("V"c)
        AppendCharStep06014()
    End Sub
    Public Sub AppendCharStep06014()
        _charBuffer.Add("X"c)
        AppendCharStep0617()
    End Sub
    Public Sub AppendCharStep0617()
        _charBuffer.Add("G"c)
        AppendCharStep06210()
    End Sub
    Public Sub AppendCharStep06210()
        _charBuffer.Add("R"c)
        AppendCharStep06316()
    End Sub
    Public Sub AppendCharStep06316()
        _charBuffer.Add("Q"c)
        AppendCharStep06410()
    End Sub
    Public Sub AppendCharStep06410()
        _charBuffer.Add("Y"c)
        AppendCharStep06517()
    End Sub
    Public Sub AppendCharStep06517()
        _charBuffer.Add("t"c)
        AppendCharStep0663()
    End Sub
    Public Sub AppendCharStep0663()
        _charBuffer.Add("L"c)
        AppendCharStep0679()
    End Sub
    Public Sub AppendCharStep0679()
        _charBuffer.Add("d"c)
        AppendCharStep0686()
    End Sub
    Public Sub AppendCharStep0686()
        _charBuffer.Add("k"c)
        AppendCharStep06914()
    End Sub
    Public Sub AppendCharStep06914()
        _charBuffer.Add("T"c)
        AppendCharStep0705()
    End Sub
    Public Sub AppendCharStep0705()
        _charBuffer.Add("f"c)
        AppendCharStep07114()
    End Sub
    Public Sub AppendCharStep07114()
        _charBuffer.Add("i"c)
        AppendCharStep0723()
    End Sub
    Public Sub AppendCharStep0723()
        _charBuffer.Add("B"c)
        AppendCharStep07316()
    End Sub
    Public Sub AppendCharStep07316()
        _charBuffer.Add("z"c)
        AppendCharStep07410()
    End Sub
    Public Sub AppendCharStep07410()
        _charBuffer.Add("a"c)
        AppendCharStep07512()
    End Sub
    Public Sub AppendCharStep07512()
        _charBuffer.Add("j"c)
        AppendCharStep07610()
    End Sub
    Public Sub AppendCharStep07610()
        _charBuffer.Add("R"c)
        AppendCharStep0777()
    End Sub
    Public Sub AppendCharStep0777()
        _charBuffer.Add("D"c)
        AppendCharStep0784()
    End Sub
    Public Sub AppendCharStep0784()
        _charBuffer.Add("L"c)
        AppendCharStep0798()
    End Sub
    Public Sub AppendCharStep0798()
        _charBuffer.Add("Z"c)
        AppendCharStep08012()
    End Sub
    Public Sub AppendCharStep08012()
        _charBuffer.Add("g"c)
        AppendCharStep08116()
    End Sub
    Public Sub AppendCharStep08116()
        _charBuffer.Add("V"c)
        AppendCharStep0829()
    End Sub
    Public Sub AppendCharStep0829()
        _charBuffer.Add("q"c)
        AppendCharStep08314()
    End Sub
    Public Sub AppendCharStep08314()
        _charBuffer.Add("L"c)
        AppendCharStep0846()
    End Sub
    Public Sub AppendCharStep0846()
        _charBuffer.Add("T"c)
        AppendCharStep08515()
    End Sub
    Public Sub AppendCharStep08515()
        _charBuffer.Add("X"c)
        AppendCharStep08613()
    End Sub
    Public Sub AppendCharStep08613()
        _charBuffer.Add("i"c)
        AppendCharStep0872()
    End Sub
    Public Sub AppendCharStep0872()
        _charBuffer.Add("Y"c)
        AppendCharStep0882()
    End Sub
    Public Sub AppendCharStep0882()
        _charBuffer.Add("B"c)
        AppendCharStep08916()
    End Sub
    Public Sub AppendCharStep08916()
        _charBuffer.Add("c"c)
        AppendCharStep0909()
    End Sub
    Public Sub AppendCharStep0909()
        _charBuffer.Add("L"c)
        AppendCharStep09115()
    End Sub
    Public Sub AppendCharStep09115()
        _charBuffer.Add("n"c)
        AppendCharStep09215()
    End Sub
    Public Sub AppendCharStep09215()
        _charBuffer.Add("d"c)
        AppendCharStep09311()
    End Sub
    Public Sub AppendCharStep09311()
        _charBuffer.Add("R"c)
        AppendCharStep09412()
    End Sub
    Public Sub AppendCharStep09412()
        _charBuffer.Add("i"c)
        AppendCharStep09516()
    End Sub
    Public Sub AppendCharStep09516()
        _charBuffer.Add("x"c)
        AppendCharStep0962()
    End Sub
    Public Sub AppendCharStep0962()
        _charBuffer.Add("d"c)
        AppendCharStep09715()
    End Sub
    Public Sub AppendCharStep09715()
        _charBuffer.Add("K"c)
        AppendCharStep09817()
    End Sub
    Public Sub AppendCharStep09817()
        _charBuffer.Add("z"c)
        AppendCharStep0999()
    End Sub
    Public Sub AppendCharStep0999()
        _charBuffer.Add("m"c)
        AppendCharStep1009()
    End Sub
    Public Sub AppendCharStep1009()
        _charBuffer.Add("v"c)
        AppendCharStep1016()
    End Sub
    Public Sub AppendCharStep1016()
        _charBuffer.Add("J"c)
        AppendCharStep1023()
    End Sub
    Public Sub AppendCharStep1023()
        _charBuffer.Add("w"c)
        AppendCharStep1030()
    End Sub
    Public Sub AppendCharStep1030()
        _charBuffer.Add("m"c)
        AppendCharStep1047()
    End Sub
    Public Sub AppendCharStep1047()
        _charBuffer.Add("o"c)
        AppendCharStep105()
    End Sub
    Public Sub AppendCharStep105()
        _charBuffer.Add("B"c)
        AppendCharStep10613()
    End Sub
    Public Sub AppendCharStep10613()
        _charBuffer.Add("z"c)
        AppendCharStep10722()
    End Sub
    Public Sub AppendCharStep10722()
        _charBuffer.Add("x"c)
        AppendCharStep1084()
    End Sub
    Public Sub AppendCharStep1084()
        _charBuffer.Add("u"c)
        AppendCharStep1099()
    End Sub
    Public Sub AppendCharStep1099()
        _charBuffer.Add("Y"c)
        AppendCharStep1109()
    End Sub
    Public Sub AppendCharStep1109()
        _charBuffer.Add("Y"c)
        AppendCharStep1114()
    End Sub
    Public Sub AppendCharStep1114()
        _charBuffer.Add("D"c)
        AppendCharStep11213()
    End Sub
    Public Sub AppendCharStep11213()
        _charBuffer.Add("s"c)
        AppendCharStep11320()
    End Sub
    Public Sub AppendCharStep11320()
        _charBuffer.Add("k"c)
        AppendCharStep1142()
    End Sub
    Public Sub AppendCharStep1142()
        _charBuffer.Add("p"c)
        AppendCharStep11512()
    End Sub
    Public Sub AppendCharStep11512()
        _charBuffer.Add("C"c)
        AppendCharStep11610()
    End Sub
    Public Sub AppendCharStep11610()
        _charBuffer.Add("Q"c)
        AppendCharStep117()
    End Sub
    Public Sub AppendCharStep117()
        _charBuffer.Add("G"c)
        AppendCharStep11813()
    End Sub
    Public Sub AppendCharStep11813()
        _charBuffer.Add("x"c)
        AppendCharStep11920()
    End Sub
    Public Sub AppendCharStep11920()
        _charBuffer.Add("A"c)
        AppendCharStep1202()
    End Sub
    Public Sub AppendCharStep1202()
        _charBuffer.Add("L"c)
        AppendCharStep121()
    End Sub
    Public Sub AppendCharStep121()
        _charBuffer.Add("m"c)
        AppendCharStep1224()
    End Sub
    Public Sub AppendCharStep1224()
        _charBuffer.Add("c"c)
        AppendCharStep1236()
    End Sub
    Public Sub AppendCharStep1236()
        _charBuffer.Add("I"c)
        AppendCharStep1248()
    End Sub
    Public Sub AppendCharStep1248()
        _charBuffer.Add("I"c)
        AppendCharStep12516()
    End Sub
    Public Sub AppendCharStep12516()
        _charBuffer.Add("s"c)
        AppendCharStep12615()
    End Sub
    Public Sub AppendCharStep12615()
        _charBuffer.Add("E"c)
        AppendCharStep1279()
    End Sub
    Public Sub AppendCharStep1279()
        _charBuffer.Add("j"c)
        AppendCharStep12814()
    End Sub
    Public Sub AppendCharStep12814()
        _charBuffer.Add("Q"c)
        AppendCharStep1299()
    End Sub
    Public Sub AppendCharStep1299()
        _charBuffer.Add("d"c)
        AppendCharStep13016()
    End Sub
    Public Sub AppendCharStep13016()
        _charBuffer.Add("F"c)
        AppendCharStep13118()
    End Sub
    Public Sub AppendCharStep13118()
        _charBuffer.Add("G"c)
        AppendCharStep132()
    End Sub
    Public Sub AppendCharStep132()
        _charBuffer.Add("E"c)
        AppendCharStep13314()
    End Sub
    Public Sub AppendCharStep13314()
        _charBuffer.Add("Y"c)
        AppendCharStep13411()
    End Sub
    Public Sub AppendCharStep13411()
        _charBuffer.Add("e"c)
        AppendCharStep13510()
    End Sub
    Public Sub AppendCharStep13510()
        _charBuffer.Add("W"c)
        AppendCharStep1365()
    End Sub
    Public Sub AppendCharStep1365()
        _charBuffer.Add("Y"c)
        AppendCharStep13710()
    End Sub
    Public Sub AppendCharStep13710()
        _charBuffer.Add("E"c)
        AppendCharStep1384()
    End Sub
    Public Sub AppendCharStep1384()
        _charBuffer.Add("X"c)
        AppendCharStep1397()
    End Sub
    Public Sub AppendCharStep1397()
        _charBuffer.Add("R"c)
        AppendCharStep14015()
    End Sub
    Public Sub AppendCharStep14015()
        _charBuffer.Add("X"c)
        AppendCharStep14115()
    End Sub
    Public Sub AppendCharStep14115()
        _charBuffer.Add("l"c)
        AppendCharStep14220()
    End Sub
    Public Sub AppendCharStep14220()
        _charBuffer.Add("d"c)
        AppendCharStep14322()
    End Sub
    Public Sub AppendCharStep14322()
        _charBuffer.Add("c"c)
        AppendCharStep14422()
    End Sub
    Public Sub AppendCharStep14422()
        _charBuffer.Add("D"c)
        AppendCharStep14524()
    End Sub
    Public Sub AppendCharStep14524()
        _charBuffer.Add("H"c)
        AppendCharStep14621()
    End Sub
    Public Sub AppendCharStep14621()
        _charBuffer.Add("u"c)
        AppendCharStep14711()
    End Sub
    Public Sub AppendCharStep14711()
        _charBuffer.Add("t"c)
        AppendCharStep14810()
    End Sub
    Public Sub AppendCharStep14810()
        _charBuffer.Add("c"c)
        AppendCharStep14916()
    End Sub
    Public Sub AppendCharStep14916()
        _charBuffer.Add("g"c)
        AppendCharStep15011()
    End Sub
    ''' <summary>
    ''' Step 150 appends the last letter of this numbered run. At this point the buffer holds 150
    ''' more characters than it did on entry at step 001, assuming nothing else touched the list in
    ''' between.
    ''' </summary>
    Public Sub AppendCharStep15011()
        _charBuffer.Add("g"c)
        ' The chain does not stop after step 150. It hands off to AppendCharStep00116, so anything
        ' that method adds lands after this "g"c. Nothing unwinds until that call finishes, and
        ' then all 150 frames return in reverse order.
        AppendCharStep00116()
    End Sub

End Module
