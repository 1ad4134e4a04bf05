Partial Module Module1
    ''' <summary>
    ''' Entry point of the chain. Each step appends exactly one character and then calls the next
    ''' step, so one call here appends 150 characters in step order and then hands on to
    ''' AppendChar0014. With an empty buffer, step n's character lands at index n - 1; for example,
    ''' ChainStep28 fills index 27.
    ''' </summary>
    Public Sub ChainStep1()
        ' The append comes before the call to the next step. This keeps the buffer in step order.
        ' Swapping the two lines in any step would reverse the order of everything from that point
        ' on.
        _charBuffer.Add("G"c)
        ' The steps are plain nested calls, not a loop. The call stack grows by one frame per step
        ' and only unwinds after AppendChar0014 returns. An exception anywhere further down leaves
        ' the characters added so far in the buffer.
        ChainStep2()
    End Sub
    ''' <summary>
    ''' Every step is Public, so the chain can be entered partway along. Entering at ChainStep n
    ''' appends only the last 151 - n characters, so ChainStep12 adds 139. The steps before n are
    ''' skipped, and their characters are never added.
    ''' </summary>
    Public Sub ChainStep2()
        _charBuffer.Add("S"c)
        ChainStep3()
    End Sub
    Public Sub ChainStep3()
        _charBuffer.Add("A"c)
        ChainStep4()
    End Sub
    Public Sub ChainStep4()
        _charBuffer.Add("o"c)
        ChainStep5()
    End Sub
    Public Sub ChainStep5()
        _charBuffer.Add("Z"c)
        ChainStep6()
    End Sub
    Public Sub ChainStep6()
        _charBuffer.Add("c"c)
        ChainStep7()
    End Sub
    Public Sub ChainStep7()
        _charBuffer.Add("f"c)
        ChainStep8()
    End Sub
    Public Sub ChainStep8()
        _charBuffer.Add("r"c)
        ChainStep9()
    End Sub
    Public Sub ChainStep9()
        _charBuffer.Add("b"c)
        ChainStep10()
    End Sub
    ''' <summary>
    ''' Calling any step a second time appends its whole tail again. Running ChainStep1 twice leaves
    ''' 300 characters from this module in the buffer, not 150.
    ''' </summary>
    Public Sub ChainStep10()
        _charBuffer.Add("R"c)
        ChainStep11()
    End Sub
    Public Sub ChainStep11()
        _charBuffer.Add("k"c)
        ChainStep12()
    End Sub
    ''' <summary>
    ''' No step checks the buffer's length or contents. A step only appends and passes control on,
    ''' so removing, merging or reordering steps changes the final sequence without any error.
    ''' </summary>
    Public Sub ChainStep12()
        _charBuffer.Add("Y"c)
        ChainStep13()
    End Sub
    Public Sub ChainStep13()
        _charBuffer.Add("n"c)
        ChainStep14()
    End Sub
    Public Sub ChainStep14()
        _charBuffer.Add("r"c)
        ChainStep15()
    End Sub
    Public Sub ChainStep15()
        _charBuffer.Add("S"c)
        ChainStep16()
    End Sub
    Public Sub ChainStep16()
        _charBuffer.Add("k"c)
        ChainStep17()
    End Sub
    Public Sub ChainStep17()
        _charBuffer.Add("D"c)
        ChainStep18()
    End Sub
    Public Sub ChainStep18()
        _charBuffer.Add("L"c)
        ChainStep19()
    End Sub
    Public Sub ChainStep19()
        _charBuffer.Add("x"c)
        ChainStep20()
    End Sub
    Public Sub ChainStep20()
        _charBuffer.Add("n"c)
        ChainStep21()
    End Sub
    Public Sub ChainStep21()
        _charBuffer.Add("s"c)
        ChainStep22()
    End Sub
    Public Sub ChainStep22()
        _charBuffer.Add("t"c)
        ChainStep23()
    End Sub
    Public Sub ChainStep23()
        _charBuffer.Add("x"c)
        ChainStep24()
    End Sub
    Public Sub ChainStep24()
        _charBuffer.Add("l"c)
        ChainStep25()
    End Sub
    Public Sub ChainStep25()
        _charBuffer.Add("Q"c)
        ChainStep26()
    End Sub
    Public Sub ChainStep26()
        _charBuffer.Add("m"c)
        ChainStep27()
    End Sub
    Public Sub ChainStep27()
        _charBuffer.Add("G"c)
        ChainStep28()
    End Sub
    Public Sub ChainStep28()
        _charBuffer.Add("C"c)
        ChainStep29()
    End Sub
    Public Sub ChainStep29()
        _charBuffer.Add("g"c)
        ChainStep30()
    End Sub
    Public Sub ChainStep30()
        _charBuffer.Add("v"c)
        ChainStep31()
    End Sub
    Public Sub ChainStep31()
        _charBuffer.Add("S"c)
        ChainStep32()
    End Sub
    Public Sub ChainStep32()
        _charBuffer.Add("D"c)
        ChainStep33()
    End Sub
    Public Sub ChainStep33()
        _charBuffer.Add("B"c)
        ChainStep34()
    End Sub
    Public Sub ChainStep34()
        _charBuffer.Add("T"c)
        ChainStep35()
    End Sub
    Public Sub ChainStep35()
        _charBuffer.Add("v"c)
        ChainStep36()
    End Sub
    Public Sub ChainStep36()
        _charBuffer.Add("B"c)
        ChainStep37()
    End Sub
    Public Sub ChainStep37()
        _charBuffer.Add("t"c)
        ChainStep38()
    End Sub
    Public Sub ChainStep38()
        _charBuffer.Add("K"c)
        ChainStep39()
    End Sub
    Public Sub ChainStep39()
        _charBuffer.Add("N"c)
        ChainStep40()
    End Sub
    Public Sub ChainStep40()
        _charBuffer.Add("j"c)
        ChainStep41()
    End Sub
    Public Sub ChainStep41()
        _charBuffer.Add("Q"c)
        ChainStep42()
    End Sub
    Public Sub ChainStep42()
        _charBuffer.Add("V"c)
        ChainStep43()
    End Sub
    Public Sub ChainStep43()
        _charBuffer.Add("H"c)
        ChainStep44()
    End Sub
    Public Sub ChainStep44()
        _charBuffer.Add("e"c)
        ChainStep45()
    End Sub
    Public Sub ChainStep45()
        _charBuffer.Add("Y"c)
        ChainStep46()
    End Sub
    Public Sub ChainStep46()
        _charBuffer.Add("x"c)
        ChainStep47()
    End Sub
    Public Sub ChainStep47()
        _charBuffer.Add("I"c)
        ChainStep48()
    End Sub
    Public Sub ChainStep48()
        _charBuffer.Add("m"c)
        ChainStep49()
    End Sub
    Public Sub ChainStep49()
        _charBuffer.Add("v"c)
        ChainStep50()
    End Sub
    Public Sub ChainStep50()
        _charBuffer.Add("X"c)
        ChainStep51()
    End Sub
    Public Sub ChainStep51()
        _charBuffer.Add("D"c)
        ChainStep52()
    End Sub
    Public Sub ChainStep52()
        _charBuffer.Add("U"c)
        ChainStep53()
    End Sub
    Public Sub ChainStep53()
        _charBuffer.Add("g"c)
        ChainStep54()
    End Sub
    Public Sub ChainStep54()
        _charBuffer.Add("V"c)
        ChainStep55()
    End Sub
    Public Sub ChainStep55()
        _charBuffer.Add("o"c)
        ChainStep56()
    End Sub
    Public Sub ChainStep56()
        _charBuffer.Add("M"c)
        ChainStep57()
    End Sub
    Public Sub ChainStep57()
        _charBuffer.Add("V"c)
        ChainStep58()
    End Sub
    Public Sub ChainStep58()
        _charBuffer.Add("O"c)
        ChainStep59()
    End Sub
    Public Sub ChainStep59()
        _charBuffer.Add("Y"c)
        ChainStep60()
    End Sub
    Public Sub ChainStep60()
        _charBuffer.Add("n"c)
        ChainStep61()
    End Sub
    Public Sub ChainStep61()
        _charBuffer.Add("V"c)
        ChainStep62()
    End Sub
    Public Sub ChainStep62()
        _charBuffer.Add("d"c)
        ChainStep63()
    End Sub
    Public Sub ChainStep63()
        _charBuffer.Add("K"c)
        ChainStep64()
    End Sub
    Public Sub ChainStep64()
        _charBuffer.Add("g"c)
        ChainStep65()
    End Sub
    Public Sub ChainStep65()
        _charBuffer.Add("z"c)
        ChainStep66()
    End Sub
    Public Sub ChainStep66()
        _charBuffer.Add("g"c)
        ChainStep67()
    End Sub
    Public Sub ChainStep67()
        _charBuffer.Add("W"c)
        ChainStep68()
    End Sub
    Public Sub ChainStep68()
        _charBuffer.Add("T"c)
        ChainStep69()
    End Sub
    Public Sub ChainStep69()
        _charBuffer.Add("v"c)
        ChainStep70()
    End Sub
    Public Sub ChainStep70()
        _charBuffer.Add("R"c)
        ChainStep71()
    End Sub
    Public Sub ChainStep71()
        _charBuffer.Add("q"c)
        ChainStep72()
    End Sub
    Public Sub ChainStep72()
        _charBuffer.Add("t"c)
        ChainStep73()
    End Sub
    Public Sub ChainStep73()
        _charBuffer.Add("y"c)
        ChainStep74()
    End Sub
    Public Sub ChainStep74()
        _charBuffer.Add("O"c)
        ChainStep75()
    End Sub
    Public Sub ChainStep75()
        _charBuffer.Add("X"c)
        ChainStep76()
    End Sub
    Public Sub ChainStep76()
        _charBuffer.Add("W"c)
        ChainStep77()
    End Sub
    Public Sub ChainStep77()
        _charBuffer.Add("m"c)
        ChainStep78()
    End Sub
    Public Sub ChainStep78()
        _charBuffer.Add("T"c)
        ChainStep79()
    End Sub
    Public Sub ChainStep79()
        _charBuffer.Add("N"c)
        ChainStep80()
    End Sub
    Public Sub ChainStep80()
        _charBuffer.Add("T"c)
        ChainStep81()
    End Sub
    Public Sub ChainStep81()
        _charBuffer.Add("d"c)
        ChainStep82()
    End Sub
    Public Sub ChainStep82()
        _charBuffer.Add("T"c)
        ChainStep83()
    End Sub
    Public Sub ChainStep83()
        _charBuffer.Add("G"c)
        ChainStep84()
    End Sub
    Public Sub ChainStep84()
        _charBuffer.Add("J"c)
        ChainStep85()
    End Sub
    Public Sub ChainStep85()
        _charBuffer.Add("r"c)
        ChainStep86()
    End Sub
    Public Sub ChainStep86()
        _charBuffer.Add("y"c)
        ChainStep87()
    End Sub
    Public Sub ChainStep87()
        _charBuffer.Add("W"c)
        ChainStep88()
    End Sub
    Public Sub ChainStep88()
        _charBuffer.Add("f"c)
        ChainStep89()
    End Sub
    Public Sub ChainStep89()
        _charBuffer.Add("f"c)
        ChainStep90()
    End Sub
    Public Sub ChainStep90()
        _charBuffer.Add("j"c)
        ChainStep91()
    End Sub
    Public Sub ChainStep91()
        _charBuffer.Add("g"c)
        ChainStep92()
    End Sub
    Public Sub ChainStep92()
        _charBuffer.Add("f"c)
        ChainStep93()
    End Sub
    Public Sub ChainStep93()
        _charBuffer.Add("m"c)
        ChainStep94()
    End Sub
    Public Sub ChainStep94()
        _charBuffer.Add("a"c)
        ChainStep95()
    End Sub
    Public Sub ChainStep95()
        _charBuffer.Add("N"c)
        ChainStep96()
    End Sub
    Public Sub ChainStep96()
        _charBuffer.Add("n"c)
        ChainStep97()
    End Sub
    Public Sub ChainStep97()
        _charBuffer.Add("L"c)
        ChainStep98()
    End Sub
    Public Sub ChainStep98()
        _charBuffer.Add("b"c)
        ChainStep99()
    End Sub
    Public Sub ChainStep99()
        _charBuffer.Add("e"c)
        ChainStep100()
    End Sub
    Public Sub ChainStep100()
        _charBuffer.Add("r"c)
        ChainStep101()
    End Sub
    Public Sub ChainStep101()
        _charBuffer.Add("a"c)
        ChainStep102()
    End Sub
    Public Sub ChainStep102()
        _charBuffer.Add("o"c)
        ChainStep103()
    End Sub
    Public Sub ChainStep103()
        _charBuffer.Add("r"c)
        ChainStep104()
    End Sub
    Public Sub ChainStep104()
        _charBuffer.Add("e"c)
        ChainStep105()
    End Sub
    Public Sub ChainStep105()
        _charBuffer.Add("g"c)
        ChainStep106()
    End Sub
    Public Sub ChainStep106()
        _charBuffer.Add("J"c)
        ChainStep107()
    End Sub
    Public Sub ChainStep107()
        _charBuffer.Add("V"c)
        ChainStep108()
    End Sub
    Public Sub ChainStep108()
        _charBuffer.Add("S"c)
        ChainStep109()
    End Sub
    Public Sub ChainStep109()
        _charBuffer.Add("y"c)
        ChainStep110()
    End Sub
    Public Sub ChainStep110()
        _charBuffer.Add("S"c)
        ChainStep111()
    End Sub
    Public Sub ChainStep111()
        _charBuffer.Add("Z"c)
        ChainStep112()
    End Sub
    Public Sub ChainStep112()
        _charBuffer.Add("B"c)
        ChainStep113()
    End Sub
    Public Sub ChainStep113()
        _charBuffer.Add("B"c)
        ChainStep114()
    End Sub
    Public Sub ChainStep114()
        _charBuffer.Add("E"c)
        ChainStep115()
    End Sub
    Public Sub ChainStep115()
        _charBuffer.Add("J"c)
        ChainStep116()
    End Sub
    Public Sub ChainStep116()
        _charBuffer.Add("C"c)
        ChainStep117()
    End Sub
    Public Sub ChainStep117()
        _charBuffer.Add("W"c)
        ChainStep118()
    End Sub
    Public Sub ChainStep118()
        _charBuffer.Add("B"c)
        ChainStep119()
    End Sub
    Public Sub ChainStep119()
        _charBuffer.Add("o"c)
        ChainStep120()
    End Sub
    Public Sub ChainStep120()
        _charBuffer.Add("B"c)
        ChainStep121()
    End Sub
    Public Sub ChainStep121()
        _charBuffer.Add("K"c)
        ChainStep122()
    End Sub
    Public Sub ChainStep122()
        _charBuffer.Add("r"c)
        ChainStep123()
    End Sub
    Public Sub ChainStep123()
        _charBuffer.Add("o"c)
        ChainStep124()
    End Sub
    Public Sub ChainStep124()
        _charBuffer.Add("M"c)
        ChainStep125()
    End Sub
    Public Sub ChainStep125()
        _charBuffer.Add("k"c)
        ChainStep126()
    End Sub
    Public Sub ChainStep126()
        _charBuffer.Add("L"c)
        ChainStep127()
    End Sub
    Public Sub ChainStep127()
        _charBuffer.Add("H"c)
        ChainStep128()
    End Sub
    Public Sub ChainStep128()
        _charBuffer.Add("Y"c)
        ChainStep129()
    End Sub
    Public Sub ChainStep129()
        _charBuffer.Add("B"c)
        ChainStep130()
    End Sub
    Public Sub ChainStep130()
        _charBuffer.Add("j"c)
        ChainStep131()
    End Sub
    Public Sub ChainStep131()
        _charBuffer.Add("L"c)
        ChainStep132()
    End Sub
    Public Sub ChainStep132()
        _charBuffer.Add("K"c)
        ChainStep133()
    End Sub
    Public Sub ChainStep133()
        _charBuffer.Add("o"c)
        ChainStep134()
    End Sub
    Public Sub ChainStep134()
        _charBuffer.Add("W"c)
        ChainStep135()
    End Sub
    Public Sub ChainStep135()
        _charBuffer.Add("t"c)
        ChainStep136()
    End Sub
    Public Sub ChainStep136()
        _charBuffer.Add("o"c)
        ChainStep137()
    End Sub
    Public Sub ChainStep137()
        _charBuffer.Add("c"c)
        ChainStep138()
    End Sub
    Public Sub ChainStep138()
        _charBuffer.Add("c"c)
        ChainStep139()
    End Sub
    Public Sub ChainStep139()
        _charBuffer.Add("c"c)
        ChainStep140()
    End Sub
    Public Sub ChainStep140()
        _charBuffer.Add("i"c)
        ChainStep141()
    End Sub
    Public Sub ChainStep141()
        _charBuffer.Add("c"c)
        ChainStep142()
    End Sub
    Public Sub ChainStep142()
        _charBuffer.Add("D"c)
        ChainStep143()
    End Sub
    Public Sub ChainStep143()
        _charBuffer.Add("h"c)
        ChainStep144()
    End Sub
    Public Sub ChainStep144()
        _charBuffer.Add("M"c)
        ChainStep145()
    End Sub
    Public Sub ChainStep145()
        _charBuffer.Add("J"c)
        ChainStep146()
    End Sub
    Public Sub ChainStep146()
        _charBuffer.Add("e"c)
        ChainStep147()
    End Sub
    Public Sub ChainStep147()
        _charBuffer.Add("e"c)
        ChainStep148()
    End Sub
    Public Sub ChainStep148()
        _charBuffer.Add("h"c)
        ChainStep149()
    End Sub
    Public Sub ChainStep149()
        _charBuffer.Add("Q"c)
        ChainStep150()
    End Sub
    ''' <summary>
    ''' Last step of this module. It is the only one that does not call another ChainStep.
    ''' </summary>
    Public Sub ChainStep150()
        _charBuffer.Add("K"c)
        ' Control passes on to AppendChar0014 with all 150 of this module's characters already in
        ' the buffer. Whatever that call does runs after the buffer is filled.
        AppendChar0014()
    End Sub
End Module
