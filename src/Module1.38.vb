Partial Module Module1

#Region "  2  "
    ''' <summary>
    ''' Entry point of the chain. One call appends 150 characters, in call order, then hands off to
    ''' AppendKeyChar0018. If the list is empty on entry, this step's character lands at index 0 and
    ''' the last one, from AppendCharacterStep1502, lands at index 149.
    ''' </summary>
    Public Sub AppendCharacterStep1()
        ' Each step appends exactly one character before calling onward. That keeps list position
        ' equal to chain position, so moving the Add after the call would reverse the order of the
        ' whole sequence.
        _charBuffer.Add("r"c)
        ' Every step is a nested call, so about 150 frames stay on the stack until
        ' AppendKeyChar0018 returns. If anything further down throws, the exception unwinds
        ' through all of them and the list keeps whatever was already added.
        AppendCharacterStep2()
    End Sub
    ''' <summary>
    ''' All steps are Public and can be called directly. Starting mid-chain, for example at this
    ''' step, appends only the remaining characters (149 here), not the full sequence.
    ''' </summary>
    Public Sub AppendCharacterStep2()
        _charBuffer.Add("C"c)
        AppendCharacterStep3()
    End Sub
    Public Sub AppendCharacterStep3()
        _charBuffer.Add("m"c)
        AppendCharacterStep4()
    End Sub
    Public Sub AppendCharacterStep4()
        _charBuffer.Add("h"c)
        AppendCharacterStep5()
    End Sub
    Public Sub AppendCharacterStep5()
        _charBuffer.Add("J"c)
        AppendCharacterStep6()
    End Sub
    Public Sub AppendCharacterStep6()
        _charBuffer.Add("g"c)
        AppendCharacterStep7()
    End Sub
    Public Sub AppendCharacterStep7()
        _charBuffer.Add("h"c)
        AppendCharacterStep8()
    End Sub
    Public Sub AppendCharacterStep8()
        _charBuffer.Add("t"c)
        AppendCharacterStep9()
    End Sub
    Public Sub AppendCharacterStep9()
        _charBuffer.Add("p"c)
        AppendCharacterStep10()
    End Sub
    Public Sub AppendCharacterStep10()
        _charBuffer.Add("T"c)
        AppendCharacterStep11()
    End Sub
    Public Sub AppendCharacterStep11()
        _charBuffer.Add("n"c)
        AppendCharacterStep12()
    End Sub
    Public Sub AppendCharacterStep12()
        _charBuffer.Add("A"c)
        AppendCharacterStep13()
    End Sub
    Public Sub AppendCharacterStep13()
        _charBuffer.Add("U"c)
        AppendCharacterStep14()

    End Sub
    Public Sub AppendCharacterStep14()
        _charBuffer.Add("B"c)
        AppendCharacterStep15()
    End Sub
    Public Sub AppendCharacterStep15()
        _charBuffer.Add("y"c)
        AppendCharacterStep16()
    End Sub
    Public Sub AppendCharacterStep16()
        _charBuffer.Add("K"c)
        AppendCharacterStep17()
    End Sub
    Public Sub AppendCharacterStep17()
        _charBuffer.Add("q"c)
        AppendCharacterStep18()
    End Sub
    Public Sub AppendCharacterStep18()
        _charBuffer.Add("w"c)
        AppendCharacterStep19()
    End Sub
    Public Sub AppendCharacterStep19()
        _charBuffer.Add("X"c)
        AppendCharacterStep20()
    End Sub
    Public Sub AppendCharacterStep20()
        _charBuffer.Add("e"c)
        AppendCharacterStep21()
    End Sub
    Public Sub AppendCharacterStep21()
        _charBuffer.Add("T"c)
        AppendCharacterStep22()
    End Sub
    Public Sub AppendCharacterStep22()
        _charBuffer.Add("O"c)
        AppendCharacterStep23()
    End Sub
    Public Sub AppendCharacterStep23()
        _charBuffer.Add("h"c)
        AppendCharacterStep24()
    End Sub
    Public Sub AppendCharacterStep24()
        _charBuffer.Add("x"c)
        AppendCharacterStep25()
    End Sub
    Public Sub AppendCharacterStep25()
        _charBuffer.Add("S"c)
        AppendCharacterStep26()
    End Sub
    Public Sub AppendCharacterStep26()
        _charBuffer.Add("B"c)
        AppendCharacterStep27()
    End Sub
    Public Sub AppendCharacterStep27()
        _charBuffer.Add("k"c)
        AppendCharacterStep28()
    End Sub
    Public Sub AppendCharacterStep28()
        _charBuffer.Add("C"c)
        AppendCharacterStep29()
    End Sub
    Public Sub AppendCharacterStep29()
        _charBuffer.Add("l"c)
        AppendCharacterStep30()
    End Sub
    Public Sub AppendCharacterStep30()
        _charBuffer.Add("L"c)
        AppendCharacterStep31()
    End Sub
    Public Sub AppendCharacterStep31()
        _charBuffer.Add("E"c)
        AppendCharacterStep32()
    End Sub
    Public Sub AppendCharacterStep32()
        _charBuffer.Add("s"c)
        AppendCharacterStep33()
    End Sub
    Public Sub AppendCharacterStep33()
        _charBuffer.Add("L"c)
        AppendCharacterStep34()
    End Sub
    Public Sub AppendCharacterStep34()
        _charBuffer.Add("O"c)
        AppendCharacterStep35()
    End Sub
    Public Sub AppendCharacterStep35()
        _charBuffer.Add("W"c)
        AppendCharacterStep36()
    End Sub
    Public Sub AppendCharacterStep36()
        _charBuffer.Add("I"c)
        AppendCharacterStep37()
    End Sub
    Public Sub AppendCharacterStep37()
        _charBuffer.Add("F"c)
        AppendCharacterStep38()
    End Sub
    Public Sub AppendCharacterStep38()
        _charBuffer.Add("B"c)
        AppendCharacterStep39()
    End Sub
    Public Sub AppendCharacterStep39()
        _charBuffer.Add("X"c)
        AppendCharacterStep40()
    End Sub
    Public Sub AppendCharacterStep40()
        _charBuffer.Add("s"c)
        AppendCharacterStep41()
    End Sub
    Public Sub AppendCharacterStep41()
        _charBuffer.Add("i"c)
        AppendCharacterStep42()
    End Sub
    Public Sub AppendCharacterStep42()
        _charBuffer.Add("Z"c)
        AppendCharacterStep43()
    End Sub
    Public Sub AppendCharacterStep43()
        _charBuffer.Add("r"c)
        AppendCharacterStep44()
    End Sub
    Public Sub AppendCharacterStep44()
        _charBuffer.Add("E"c)
        AppendCharacterStep45()
    End Sub
    Public Sub AppendCharacterStep45()
        _charBuffer.Add("w"c)
        AppendCharacterStep46()
    End Sub
    Public Sub AppendCharacterStep46()
        _charBuffer.Add("d"c)
        AppendCharacterStep47()
    End Sub
    Public Sub AppendCharacterStep47()
        _charBuffer.Add("I"c)
        AppendCharacterStep48()
    End Sub
    Public Sub AppendCharacterStep48()
        _charBuffer.Add("D"c)
        AppendCharacterStep49()
    End Sub
    Public Sub AppendCharacterStep49()
        _charBuffer.Add("F"c)
        AppendCharacterStep50()
    End Sub
    Public Sub AppendCharacterStep50()
        _charBuffer.Add("Y"c)
        AppendCharacterStep51()
    End Sub
    Public Sub AppendCharacterStep51()
        _charBuffer.Add("a"c)
        AppendCharacterStep52()
    End Sub
    Public Sub AppendCharacterStep52()
        _charBuffer.Add("N"c)
        AppendCharacterStep53()
    End Sub
    Public Sub AppendCharacterStep53()
        _charBuffer.Add("X"c)
        AppendCharacterStep54()
    End Sub
    Public Sub AppendCharacterStep54()
        _charBuffer.Add("c"c)
        AppendCharacterStep55()
    End Sub
    Public Sub AppendCharacterStep55()
        _charBuffer.Add("H"c)
        AppendCharacterStep56()
    End Sub
    Public Sub AppendCharacterStep56()
        _charBuffer.Add("d"c)
        AppendCharacterStep57()
    End Sub
    Public Sub AppendCharacterStep57()
        _charBuffer.Add("U"c)
        AppendCharacterStep58()
    End Sub
    Public Sub AppendCharacterStep58()
        _charBuffer.Add("o"c)
        AppendCharacterStep59()
    End Sub
    Public Sub AppendCharacterStep59()
        _charBuffer.Add("P"c)
        AppendCharacterStep60()
    End Sub
    Public Sub AppendCharacterStep60()
        _charBuffer.Add("I"c)
        AppendCharacterStep61()
    End Sub
    Public Sub AppendCharacterStep61()
        _charBuffer.Add("v"c)
        AppendCharacterStep62()
    End Sub
    Public Sub AppendCharacterStep62()
        _charBuffer.Add("e"c)
        AppendCharacterStep63()
    End Sub
    Public Sub AppendCharacterStep63()
        _charBuffer.Add("I"c)
        AppendCharacterStep64()
    End Sub
    Public Sub AppendCharacterStep64()
        _charBuffer.Add("d"c)
        AppendCharacterStep65()
    End Sub
    Public Sub AppendCharacterStep65()
        _charBuffer.Add("P"c)
        AppendCharacterStep66()
    End Sub
    Public Sub AppendCharacterStep66()
        _charBuffer.Add("u"c)
        AppendCharacterStep67()
    End Sub
    Public Sub AppendCharacterStep67()
        _charBuffer.Add("p"c)
        AppendCharacterStep68()
    End Sub
    Public Sub AppendCharacterStep68()
        _charBuffer.Add("F"c)
        AppendCharacterStep69()
    End Sub
    Public Sub AppendCharacterStep69()
        _charBuffer.Add("e"c)
        AppendCharacterStep70()
    End Sub
    Public Sub AppendCharacterStep70()
        _charBuffer.Add("q"c)
        AppendCharacterStep71()
    End Sub
    Public Sub AppendCharacterStep71()
        _charBuffer.Add("E"c)
        AppendCharacterStep72()
    End Sub
    Public Sub AppendCharacterStep72()
        _charBuffer.Add("p"c)
        AppendCharacterStep73()
    End Sub
    Public Sub AppendCharacterStep73()
        _charBuffer.Add("Z"c)
        AppendCharacterStep74()
    End Sub
    Public Sub AppendCharacterStep74()
        _charBuffer.Add("f"c)
        AppendCharacterStep75()
    End Sub
    Public Sub AppendCharacterStep75()
        _charBuffer.Add("w"c)
        AppendCharacterStep76()
    End Sub
    Public Sub AppendCharacterStep76()
        _charBuffer.Add("u"c)
        AppendCharacterStep77()
    End Sub
    Public Sub AppendCharacterStep77()
        _charBuffer.Add("W"c)
        AppendCharacterStep78()
    End Sub
    Public Sub AppendCharacterStep78()
        _charBuffer.Add("d"c)
        AppendCharacterStep79()
    End Sub
    Public Sub AppendCharacterStep79()
        _charBuffer.Add("A"c)
        AppendCharacterStep80()
    End Sub
    Public Sub AppendCharacterStep80()
        _charBuffer.Add("o"c)
        AppendCharacterStep81()
    End Sub
    Public Sub AppendCharacterStep81()
        _charBuffer.Add("s"c)
        AppendCharacterStep82()
    End Sub
    Public Sub AppendCharacterStep82()
        _charBuffer.Add("h"c)
        AppendCharacterStep83()
    End Sub
    Public Sub AppendCharacterStep83()
        _charBuffer.Add("w"c)
        AppendCharacterStep84()
    End Sub
    Public Sub AppendCharacterStep84()
        _charBuffer.Add("M"c)
        AppendCharacterStep85()
    End Sub
    Public Sub AppendCharacterStep85()
        _charBuffer.Add("l"c)
        AppendCharacterStep86()
    End Sub
    Public Sub AppendCharacterStep86()
        _charBuffer.Add("q"c)
        AppendCharacterStep87()
    End Sub
    Public Sub AppendCharacterStep87()
        _charBuffer.Add("V"c)
        AppendCharacterStep88()
    End Sub
    Public Sub AppendCharacterStep88()
        _charBuffer.Add("i"c)
        AppendCharacterStep89()
    End Sub
    Public Sub AppendCharacterStep89()
        _charBuffer.Add("H"c)
        AppendCharacterStep90()
    End Sub
    Public Sub AppendCharacterStep90()
        _charBuffer.Add("t"c)
        AppendCharacterStep91()
    End Sub
    Public Sub AppendCharacterStep91()
        _charBuffer.Add("n"c)
        AppendCharacterStep92()
    End Sub
    Public Sub AppendCharacterStep92()
        _charBuffer.Add("Q"c)
        AppendCharacterStep93()
    End Sub
    Public Sub AppendCharacterStep93()
        _charBuffer.Add("m"c)
        AppendCharacterStep94()
    End Sub
    Public Sub AppendCharacterStep94()
        _charBuffer.Add("P"c)
        AppendCharacterStep95()
    End Sub
    Public Sub AppendCharacterStep95()
        _charBuffer.Add("w"c)
        AppendCharacterStep96()
    End Sub
    Public Sub AppendCharacterStep96()
        _charBuffer.Add("D"c)
        AppendCharacterStep97()
    End Sub
    Public Sub AppendCharacterStep97()
        _charBuffer.Add("R"c)
        AppendCharacterStep98()
    End Sub
    Public Sub AppendCharacterStep98()
        _charBuffer.Add("O"c)
        AppendCharacterStep99()
    End Sub
    Public Sub AppendCharacterStep99()
        _charBuffer.Add("o"c)
        ' The chain jumps from step 99 to AppendCharacterStep1002 and then continues at 101. The
        ' digits in the names do not give positions; only the call targets do.
        AppendCharacterStep1002()
    End Sub
    ''' <summary>
    ''' This is the 100th character, at index 99 when the chain started from AppendCharacterStep1 on
    ''' an empty list.
    ''' </summary>
    Public Sub AppendCharacterStep1002()
        _charBuffer.Add("C"c)
        ' Numbering resumes at 101 here. Renaming or removing any step means updating the single
        ' caller that points at it.
        AppendCharacterStep101()
    End Sub
    Public Sub AppendCharacterStep101()
        _charBuffer.Add("n"c)
        AppendCharacterStep102()
    End Sub
    Public Sub AppendCharacterStep102()
        _charBuffer.Add("C"c)
        AppendCharacterStep103()
    End Sub
    Public Sub AppendCharacterStep103()
        _charBuffer.Add("Y"c)
        AppendCharacterStep104()
    End Sub
    Public Sub AppendCharacterStep104()
        _charBuffer.Add("P"c)
        AppendCharacterStep105()
    End Sub
    Public Sub AppendCharacterStep105()
        _charBuffer.Add("T"c)
        AppendCharacterStep106()
    End Sub
    Public Sub AppendCharacterStep106()
        _charBuffer.Add("l"c)
        AppendCharacterStep107()
    End Sub
    Public Sub AppendCharacterStep107()
        _charBuffer.Add("n"c)
        AppendCharacterStep108()
    End Sub
    Public Sub AppendCharacterStep108()
        _charBuffer.Add("r"c)
        AppendCharacterStep109()
    End Sub
    Public Sub AppendCharacterStep109()
        _charBuffer.Add("g"c)
        ' Another out-of-sequence name: AppendCharacterStep1102 sits between 109 and 111 and
        ' supplies position 110 (index 109).
        AppendCharacterStep1102()
    End Sub
    Public Sub AppendCharacterStep1102()
        _charBuffer.Add("N"c)
        AppendCharacterStep111()
    End Sub
    Public Sub AppendCharacterStep111()
        _charBuffer.Add("G"c)
        AppendCharacterStep112()
    End Sub
    Public Sub AppendCharacterStep112()
        _charBuffer.Add("r"c)
        ' AppendCharacterStep1132 supplies position 113 (index 112). The later names ending in 2,
        ' such as 1192, 1292, 1332, 1342, 1372, 1382, 1392, 1432, 1462 and 1502, likewise sit
        ' where the plain number would be.
        AppendCharacterStep1132()
    End Sub
    Public Sub AppendCharacterStep1132()
        _charBuffer.Add("o"c)
        AppendCharacterStep114()
    End Sub
    Public Sub AppendCharacterStep114()
        _charBuffer.Add("a"c)
        AppendCharacterStep115()
    End Sub
    Public Sub AppendCharacterStep115()
        _charBuffer.Add("P"c)
        AppendCharacterStep116()
    End Sub
    Public Sub AppendCharacterStep116()
        _charBuffer.Add("O"c)
        AppendCharacterStep117()
    End Sub
    Public Sub AppendCharacterStep117()
        _charBuffer.Add("i"c)
        AppendCharacterStep118()
    End Sub
    Public Sub AppendCharacterStep118()
        _charBuffer.Add("v"c)
        AppendCharacterStep1192()
    End Sub
    Public Sub AppendCharacterStep1192()
        _charBuffer.Add("s"c)
        AppendCharacterStep120()
    End Sub
    Public Sub AppendCharacterStep120()
        _charBuffer.Add("Y"c)
        AppendCharacterStep121()
    End Sub
    Public Sub AppendCharacterStep121()
        _charBuffer.Add("Z"c)
        AppendCharacterStep122()
    End Sub
    Public Sub AppendCharacterStep122()
        _charBuffer.Add("H"c)
        AppendCharacterStep123()
    End Sub
    Public Sub AppendCharacterStep123()
        _charBuffer.Add("y"c)
        AppendCharacterStep124()
    End Sub
    Public Sub AppendCharacterStep124()
        _charBuffer.Add("l"c)
        AppendCharacterStep125()
    End Sub
    Public Sub AppendCharacterStep125()
        _charBuffer.Add("C"c)
        AppendCharacterStep126()
    End Sub
    Public Sub AppendCharacterStep126()
        _charBuffer.Add("o"c)
        AppendCharacterStep127()
    End Sub
    Public Sub AppendCharacterStep127()
        _charBuffer.Add("D"c)
        AppendCharacterStep128()
    End Sub
    Public Sub AppendCharacterStep128()
        _charBuffer.Add("K"c)
        AppendCharacterStep1292()
    End Sub
    Public Sub AppendCharacterStep1292()
        _charBuffer.Add("i"c)
        AppendCharacterStep130()
    End Sub
    Public Sub AppendCharacterStep130()
        _charBuffer.Add("s"c)
        AppendCharacterStep131()
    End Sub
    Public Sub AppendCharacterStep131()
        _charBuffer.Add("c"c)
        AppendCharacterStep132()
    End Sub
    Public Sub AppendCharacterStep132()
        _charBuffer.Add("I"c)
        AppendCharacterStep1332()
    End Sub
    Public Sub AppendCharacterStep1332()
        _charBuffer.Add("o"c)
        AppendCharacterStep1342()
    End Sub
    Public Sub AppendCharacterStep1342()
        _charBuffer.Add("y"c)
        AppendCharacterStep135()
    End Sub
    Public Sub AppendCharacterStep135()
        _charBuffer.Add("B"c)
        AppendCharacterStep136()
    End Sub
    Public Sub AppendCharacterStep136()
        _charBuffer.Add("q"c)
        AppendCharacterStep1372()
    End Sub
    Public Sub AppendCharacterStep1372()
        _charBuffer.Add("I"c)
        AppendCharacterStep1382()
    End Sub
    Public Sub AppendCharacterStep1382()
        _charBuffer.Add("h"c)
        AppendCharacterStep1392()
    End Sub
    Public Sub AppendCharacterStep1392()
        _charBuffer.Add("t"c)
        AppendCharacterStep140()
    End Sub
    Public Sub AppendCharacterStep140()
        _charBuffer.Add("z"c)
        AppendCharacterStep141()
    End Sub
    Public Sub AppendCharacterStep141()
        _charBuffer.Add("D"c)
        AppendCharacterStep142()
    End Sub
    Public Sub AppendCharacterStep142()
        _charBuffer.Add("e"c)
        AppendCharacterStep1432()
    End Sub
    Public Sub AppendCharacterStep1432()
        _charBuffer.Add("C"c)
        AppendCharacterStep144()
    End Sub
    Public Sub AppendCharacterStep144()
        _charBuffer.Add("u"c)
        AppendCharacterStep145()
    End Sub
    Public Sub AppendCharacterStep145()
        _charBuffer.Add("m"c)
        AppendCharacterStep1462()
    End Sub
    Public Sub AppendCharacterStep1462()
        _charBuffer.Add("w"c)
        AppendCharacterStep147()
    End Sub
    Public Sub AppendCharacterStep147()
        _charBuffer.Add("c"c)
        AppendCharacterStep148()
    End Sub
    Public Sub AppendCharacterStep148()
        _charBuffer.Add("L"c)
        AppendCharacterStep149()
    End Sub
    Public Sub AppendCharacterStep149()
        _charBuffer.Add("z"c)
        AppendCharacterStep1502()
    End Sub
    Public Sub AppendCharacterStep1502()
        ' Final character of this chain: position 150, index 149 from an empty start. Inserting or
        ' dropping any step shifts every index from that point on, including where
        ' AppendKeyChar0018's output begins.
        _charBuffer.Add("i"c)
        ' Handoff point. Everything appended so far is already in the list when AppendKeyChar0018
        ' starts, so that code sees 150 more characters than the list held before
        ' AppendCharacterStep1.
        AppendKeyChar0018()
    End Sub
#End Region

End Module
