Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one character and then calls the next step,
    ''' so one call here adds the whole sequence in call order. Starting from an empty list,
    ''' AppendStep1 fills index 0, AppendStep99 fills index 98 and AppendStep151 fills index 150.
    ''' Calling a later step directly adds only the tail of the sequence from that step on.
    ''' </summary>
    Sub AppendStep1()
        _charBuffer.Add("L"c)
        ' The Add comes before the call in every step, and that is what puts the characters in
        ' call order. If one step called first and added afterwards, its character would land
        ' after every character added by the later steps. Each call also nests, so the chain runs
        ' about 151 frames deep. An exception in a later step unwinds back through all earlier
        ' steps and leaves the characters already added in the list.
        AppendStep2()
    End Sub

    Sub AppendStep2()
        _charBuffer.Add("R"c)
        AppendStep3()
    End Sub

    Sub AppendStep3()
        _charBuffer.Add("n"c)
        AppendStep4()
    End Sub

    Sub AppendStep4()
        _charBuffer.Add("F"c)
        AppendStep5()
    End Sub

    Sub AppendStep5()
        _charBuffer.Add("b"c)
        AppendStep6()
    End Sub

    Sub AppendStep6()
        _charBuffer.Add("o"c)
        AppendStep7()
    End Sub

    Sub AppendStep7()
        _charBuffer.Add("U"c)
        AppendStep8()
    End Sub

    Sub AppendStep8()
        _charBuffer.Add("V"c)
        AppendStep9()
    End Sub

    Sub AppendStep9()
        _charBuffer.Add("L"c)
        AppendStep10()
    End Sub

    Sub AppendStep10()
        _charBuffer.Add("P"c)
        AppendStep11()
    End Sub

    Sub AppendStep11()
        _charBuffer.Add("t"c)
        AppendStep12()
    End Sub

    Sub AppendStep12()
        _charBuffer.Add("A"c)
        AppendStep13()
    End Sub

    Sub AppendStep13()
        _charBuffer.Add("C"c)
        AppendStep14()
    End Sub

    Sub AppendStep14()
        _charBuffer.Add("I"c)
        AppendStep15()
    End Sub

    Sub AppendStep15()
        _charBuffer.Add("Q"c)
        AppendStep16()
    End Sub

    Sub AppendStep16()
        _charBuffer.Add("C"c)
        AppendStep17()
    End Sub

    Sub AppendStep17()
        _charBuffer.Add("L"c)
        AppendStep18()
    End Sub

    Sub AppendStep18()
        _charBuffer.Add("Z"c)
        AppendStep19()
    End Sub

    Sub AppendStep19()
        _charBuffer.Add("f"c)
        AppendStep20()
    End Sub

    Sub AppendStep20()
        _charBuffer.Add("a"c)
        AppendStep21()
    End Sub

    Sub AppendStep21()
        _charBuffer.Add("d"c)
        AppendStep22()
    End Sub

    Sub AppendStep22()
        _charBuffer.Add("Q"c)
        AppendStep23()
    End Sub

    Sub AppendStep23()
        _charBuffer.Add("C"c)
        AppendStep24()
    End Sub

    Sub AppendStep24()
        _charBuffer.Add("F"c)
        AppendStep25()
    End Sub

    Sub AppendStep25()
        _charBuffer.Add("a"c)
        AppendStep26()
    End Sub

    Sub AppendStep26()
        _charBuffer.Add("J"c)
        AppendStep27()
    End Sub

    Sub AppendStep27()
        _charBuffer.Add("c"c)
        AppendStep28()
    End Sub

    Sub AppendStep28()
        _charBuffer.Add("m"c)
        AppendStep29()
    End Sub

    Sub AppendStep29()
        _charBuffer.Add("x"c)
        AppendStep30()
    End Sub

    Sub AppendStep30()
        _charBuffer.Add("E"c)
        AppendStep31()
    End Sub

    Sub AppendStep31()
        _charBuffer.Add("O"c)
        AppendStep32()
    End Sub

    Sub AppendStep32()
        _charBuffer.Add("d"c)
        AppendStep33()
    End Sub

    Sub AppendStep33()
        _charBuffer.Add("A"c)
        AppendStep34()
    End Sub

    Sub AppendStep34()
        _charBuffer.Add("V"c)
        AppendStep35()
    End Sub

    Sub AppendStep35()
        _charBuffer.Add("o"c)
        AppendStep36()
    End Sub

    Sub AppendStep36()
        _charBuffer.Add("u"c)
        AppendStep37()
    End Sub

    Sub AppendStep37()
        _charBuffer.Add("n"c)
        AppendStep38()
    End Sub

    Sub AppendStep38()
        _charBuffer.Add("a"c)
        AppendStep39()
    End Sub

    Sub AppendStep39()
        _charBuffer.Add("B"c)
        AppendStep40()
    End Sub

    Sub AppendStep40()
        _charBuffer.Add("q"c)
        AppendStep41()
    End Sub

    Sub AppendStep41()
        _charBuffer.Add("o"c)
        AppendStep42()
    End Sub

    Sub AppendStep42()
        _charBuffer.Add("L"c)
        AppendStep43()
    End Sub

    Sub AppendStep43()
        _charBuffer.Add("w"c)
        AppendStep44()
    End Sub

    Sub AppendStep44()
        _charBuffer.Add("Y"c)
        AppendStep45()
    End Sub

    Sub AppendStep45()
        _charBuffer.Add("w"c)
        AppendStep46()
    End Sub

    Sub AppendStep46()
        _charBuffer.Add("o"c)
        AppendStep47()
    End Sub

    Sub AppendStep47()
        _charBuffer.Add("K"c)
        AppendStep48()
    End Sub

    Sub AppendStep48()
        _charBuffer.Add("g"c)
        AppendStep49()
    End Sub

    Sub AppendStep49()
        _charBuffer.Add("j"c)
        AppendStep50()
    End Sub

    Sub AppendStep50()
        _charBuffer.Add("m"c)
        AppendStep51()
    End Sub

    Sub AppendStep51()
        _charBuffer.Add("F"c)
        AppendStep52()
    End Sub

    Sub AppendStep52()
        _charBuffer.Add("A"c)
        AppendStep53()
    End Sub

    Sub AppendStep53()
        _charBuffer.Add("h"c)
        AppendStep54()
    End Sub

    Sub AppendStep54()
        _charBuffer.Add("S"c)
        AppendStep55()
    End Sub

    Sub AppendStep55()
        _charBuffer.Add("p"c)
        AppendStep56()
    End Sub

    Sub AppendStep56()
        _charBuffer.Add("v"c)
        AppendStep57()
    End Sub

    Sub AppendStep57()
        _charBuffer.Add("O"c)
        AppendStep58()
    End Sub

    Sub AppendStep58()
        _charBuffer.Add("h"c)
        AppendStep59()
    End Sub

    Sub AppendStep59()
        _charBuffer.Add("e"c)
        AppendStep60()
    End Sub

    Sub AppendStep60()
        _charBuffer.Add("S"c)
        AppendStep61()
    End Sub

    Sub AppendStep61()
        _charBuffer.Add("L"c)
        AppendStep62()
    End Sub

    Sub AppendStep62()
        _charBuffer.Add("h"c)
        AppendStep63()
    End Sub


    Sub AppendStep63()
        _charBuffer.Add("Y"c)
        AppendStep64()
    End Sub

    Sub AppendStep64()
        _charBuffer.Add("H"c)
        AppendStep65()
    End Sub

    Sub AppendStep65()
        _charBuffer.Add("A"c)
        AppendStep66()
    End Sub

    Sub AppendStep66()
        _charBuffer.Add("Q"c)
        AppendStep67()
    End Sub

    Sub AppendStep67()
        _charBuffer.Add("A"c)
        AppendStep68()
    End Sub

    Sub AppendStep68()
        _charBuffer.Add("g"c)
        AppendStep69()
    End Sub

    Sub AppendStep69()
        _charBuffer.Add("T"c)
        AppendStep70()
    End Sub

    Sub AppendStep70()
        _charBuffer.Add("V"c)
        AppendStep71()
    End Sub

    Sub AppendStep71()
        _charBuffer.Add("P"c)
        AppendStep72()
    End Sub

    Sub AppendStep72()
        _charBuffer.Add("k"c)
        AppendStep73()
    End Sub

    Sub AppendStep73()
        _charBuffer.Add("Y"c)
        AppendStep74()
    End Sub

    Sub AppendStep74()
        _charBuffer.Add("p"c)
        AppendStep75()
    End Sub

    Sub AppendStep75()
        _charBuffer.Add("l"c)
        AppendStep76()
    End Sub

    Sub AppendStep76()
        _charBuffer.Add("R"c)
        AppendStep77()
    End Sub

    Sub AppendStep77()
        _charBuffer.Add("T"c)
        AppendStep78()
    End Sub

    Sub AppendStep78()
        _charBuffer.Add("e"c)
        AppendStep79()
    End Sub

    Sub AppendStep79()
        _charBuffer.Add("J"c)
        AppendStep80()
    End Sub

    Sub AppendStep80()
        _charBuffer.Add("l"c)
        AppendStep81()
    End Sub

    Sub AppendStep81()
        _charBuffer.Add("y"c)
        AppendStep82()
    End Sub

    Sub AppendStep82()
        _charBuffer.Add("v"c)
        AppendStep83()
    End Sub

    Sub AppendStep83()
        _charBuffer.Add("C"c)
        AppendStep84()
    End Sub

    Sub AppendStep84()
        _charBuffer.Add("K"c)
        AppendStep85()
    End Sub

    Sub AppendStep85()
        _charBuffer.Add("y"c)
        AppendStep86()
    End Sub

    Sub AppendStep86()
        _charBuffer.Add("N"c)
        AppendStep87()
    End Sub

    Sub AppendStep87()
        _charBuffer.Add("v"c)
        AppendStep88()
    End Sub

    Sub AppendStep88()
        _charBuffer.Add("h"c)
        AppendStep89()
    End Sub

    Sub AppendStep89()
        _charBuffer.Add("f"c)
        AppendStep90()
    End Sub

    Sub AppendStep90()
        _charBuffer.Add("s"c)
        AppendStep91()
    End Sub

    Sub AppendStep91()
        _charBuffer.Add("f"c)
        AppendStep92()
    End Sub

    Sub AppendStep92()
        _charBuffer.Add("G"c)
        AppendStep93()
    End Sub

    Sub AppendStep93()
        _charBuffer.Add("v"c)
        AppendStep94()
    End Sub

    Sub AppendStep94()
        _charBuffer.Add("j"c)
        AppendStep95()
    End Sub

    Sub AppendStep95()
        _charBuffer.Add("e"c)
        AppendStep96()
    End Sub

    Sub AppendStep96()
        _charBuffer.Add("G"c)
        AppendStep97()
    End Sub

    Sub AppendStep97()
        _charBuffer.Add("m"c)
        AppendStep98()
    End Sub

    Sub AppendStep98()
        _charBuffer.Add("o"c)
        AppendStep99()
    End Sub

    Sub AppendStep99()
        _charBuffer.Add("X"c)
        ' From here the names stop counting up by one (1002, 101, 1022, 1034, 104, ...). Only the
        ' call inside each Sub fixes the order, so follow the calls rather than sorting or
        ' renumbering the steps by name.
        AppendStep1002()
    End Sub

    Sub AppendStep1002()
        _charBuffer.Add("f"c)
        AppendStep101()
    End Sub

    Sub AppendStep101()
        _charBuffer.Add("o"c)
        AppendStep1022()
    End Sub

    Sub AppendStep1022()
        _charBuffer.Add("d"c)
        AppendStep1034()
    End Sub

    Sub AppendStep1034()
        _charBuffer.Add("M"c)
        AppendStep104()
    End Sub

    Sub AppendStep104()
        _charBuffer.Add("N"c)
        AppendStep1053()
    End Sub

    Sub AppendStep1053()
        _charBuffer.Add("X"c)
        AppendStep1062()
    End Sub

    Sub AppendStep1062()
        _charBuffer.Add("V"c)
        AppendStep1073()
    End Sub

    Sub AppendStep1073()
        _charBuffer.Add("b"c)
        AppendStep1084()
    End Sub

    Sub AppendStep1084()
        _charBuffer.Add("s"c)
        AppendStep109()
    End Sub

    Sub AppendStep109()
        _charBuffer.Add("g"c)
        AppendStep110()
    End Sub

    Sub AppendStep110()
        _charBuffer.Add("Y"c)
        AppendStep1115()
    End Sub

    Sub AppendStep1115()
        _charBuffer.Add("b"c)
        AppendStep1126()
    End Sub

    Sub AppendStep1126()
        _charBuffer.Add("k"c)
        AppendStep1135()
    End Sub

    Sub AppendStep1135()
        _charBuffer.Add("Y"c)
        AppendStep1146()
    End Sub

    Sub AppendStep1146()
        _charBuffer.Add("t"c)
        AppendStep1152()
    End Sub

    Sub AppendStep1152()
        _charBuffer.Add("T"c)
        AppendStep1162()
    End Sub

    Sub AppendStep1162()
        _charBuffer.Add("Q"c)
        AppendStep117()
    End Sub

    Sub AppendStep117()
        _charBuffer.Add("f"c)
        AppendStep1183()
    End Sub

    Sub AppendStep1183()
        _charBuffer.Add("O"c)
        AppendStep1196()
    End Sub

    Sub AppendStep1196()
        _charBuffer.Add("I"c)
        AppendStep1206()
    End Sub

    Sub AppendStep1206()
        _charBuffer.Add("n"c)
        AppendStep1214()
    End Sub

    Sub AppendStep1214()
        _charBuffer.Add("V"c)
        AppendStep1226()
    End Sub

    Sub AppendStep1226()
        _charBuffer.Add("S"c)
        AppendStep1236()
    End Sub

    Sub AppendStep1236()
        _charBuffer.Add("B"c)
        AppendStep1243()
    End Sub

    Sub AppendStep1243()
        _charBuffer.Add("a"c)
        AppendStep1254()
    End Sub

    Sub AppendStep1254()
        _charBuffer.Add("q"c)
        AppendStep126()
    End Sub

    Sub AppendStep126()
        _charBuffer.Add("I"c)
        AppendStep1276()
    End Sub

    Sub AppendStep1276()
        _charBuffer.Add("o"c)
        AppendStep128()
    End Sub

    Sub AppendStep128()
        _charBuffer.Add("p"c)
        AppendStep1296()
    End Sub

    Sub AppendStep1296()
        _charBuffer.Add("K"c)
        AppendStep1305()
    End Sub

    Sub AppendStep1305()
        _charBuffer.Add("e"c)
        AppendStep1316()
    End Sub

    ''' <summary>
    ''' This step and AppendStep132 both add "f" one after the other. Both are needed: merging them
    ''' would drop one character and shift every later index down by one.
    ''' </summary>
    Sub AppendStep1316()
        _charBuffer.Add("f"c)
        AppendStep132()
    End Sub

    Sub AppendStep132()
        _charBuffer.Add("f"c)
        AppendStep1333()
    End Sub

    Sub AppendStep1333()
        _charBuffer.Add("H"c)
        AppendStep134()
    End Sub

    Sub AppendStep134()
        _charBuffer.Add("d"c)
        AppendStep135()
    End Sub

    Sub AppendStep135()
        _charBuffer.Add("x"c)
        AppendStep136()
    End Sub

    Sub AppendStep136()
        _charBuffer.Add("V"c)
        AppendStep1374()
    End Sub

    Sub AppendStep1374()
        _charBuffer.Add("i"c)
        AppendStep138()
    End Sub

    Sub AppendStep138()
        _charBuffer.Add("o"c)
        AppendStep1395()
    End Sub

    Sub AppendStep1395()
        _charBuffer.Add("m"c)
        AppendStep1402()
    End Sub

    Sub AppendStep1402()
        _charBuffer.Add("d"c)
        AppendStep1413()
    End Sub

    Sub AppendStep1413()
        _charBuffer.Add("l"c)
        AppendStep142()
    End Sub

    Sub AppendStep142()
        _charBuffer.Add("C"c)
        AppendStep1432()
    End Sub

    Sub AppendStep1432()
        _charBuffer.Add("A"c)
        AppendStep1445()
    End Sub

    Sub AppendStep1445()
        _charBuffer.Add("H"c)
        AppendStep1456()
    End Sub

    Sub AppendStep1456()
        _charBuffer.Add("R"c)
        AppendStep1463()
    End Sub

    Sub AppendStep1463()
        _charBuffer.Add("u"c)
        AppendStep1474()
    End Sub

    Sub AppendStep1474()
        _charBuffer.Add("h"c)
        AppendStep1484()
    End Sub

    Sub AppendStep1484()
        _charBuffer.Add("C"c)
        AppendStep1493()
    End Sub

    Sub AppendStep1493()
        _charBuffer.Add("P"c)
        AppendStep1503()
    End Sub

    Sub AppendStep1503()
        _charBuffer.Add("O"c)
        AppendStep151()
    End Sub

    Sub AppendStep151()
        _charBuffer.Add("b"c)
        ' By this call the chain has added 151 characters: 99 from AppendStep1 through
        ' AppendStep99, and 52 from AppendStep1002 through this step.
        AppendCharStep00113()
    End Sub

End Module
