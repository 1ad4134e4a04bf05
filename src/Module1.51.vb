Partial Module Module1

    ''' <summary>
    ''' Entering here appends 150 characters, one for each method from AppendKeyChar4 through
    ''' AppendKeyChar153, before control passes to AppendKeyChar154. Every method is Public, so
    ''' entering at a later one appends only the tail. For example, entering at AppendKeyChar100
    ''' adds 54 characters from this file (100 through 153).
    ''' </summary>
    Public Sub AppendKeyChar4()
        ' The Add has to come before the call. If these two lines were swapped in every method,
        ' the innermost call would add first and the characters would come out in reverse order.
        _charBuffer.Add("n"c)
        ' Each step calls the next one directly instead of returning to a loop, so the stack grows
        ' by one frame per character. From AppendKeyChar4 it is 150 frames deep in this file alone
        ' before anything unwinds.
        AppendKeyChar5()
    End Sub
    ''' <summary>
    ''' This adds the same character as the step before it, and many characters recur later in the
    ''' chain. The buffer therefore holds repeated values, and only a character's position tells
    ''' which step added it.
    ''' </summary>
    Public Sub AppendKeyChar5()
        _charBuffer.Add("n"c)
        AppendKeyChar6()
    End Sub
    Public Sub AppendKeyChar6()
        _charBuffer.Add("V"c)
        AppendKeyChar7()
    End Sub
    Public Sub AppendKeyChar7()
        _charBuffer.Add("a"c)
        AppendKeyChar8()
    End Sub
    Public Sub AppendKeyChar8()
        _charBuffer.Add("t"c)
        AppendKeyChar9()
    End Sub
    Public Sub AppendKeyChar9()
        _charBuffer.Add("q"c)
        AppendKeyChar10()
    End Sub
    Public Sub AppendKeyChar10()
        _charBuffer.Add("B"c)
        AppendKeyChar11()
    End Sub
    Public Sub AppendKeyChar11()
        _charBuffer.Add("m"c)
        AppendKeyChar12()
    End Sub
    Public Sub AppendKeyChar12()
        _charBuffer.Add("U"c)
        AppendKeyChar13()
    End Sub
    Public Sub AppendKeyChar13()
        _charBuffer.Add("Y"c)
        AppendKeyChar14()
    End Sub
    Public Sub AppendKeyChar14()
        _charBuffer.Add("K"c)
        AppendKeyChar15()
    End Sub
    Public Sub AppendKeyChar15()
        _charBuffer.Add("P"c)
        AppendKeyChar16()
    End Sub
    Public Sub AppendKeyChar16()
        _charBuffer.Add("C"c)
        AppendKeyChar17()
    End Sub
    Public Sub AppendKeyChar17()
        _charBuffer.Add("H"c)
        AppendKeyChar18()
    End Sub
    Public Sub AppendKeyChar18()
        _charBuffer.Add("o"c)
        AppendKeyChar19()
    End Sub
    Public Sub AppendKeyChar19()
        _charBuffer.Add("y"c)
        AppendKeyChar20()
    End Sub
    Public Sub AppendKeyChar20()
        _charBuffer.Add("Z"c)
        AppendKeyChar21()
    End Sub
    Public Sub AppendKeyChar21()
        _charBuffer.Add("G"c)
        AppendKeyChar22()
    End Sub
    Public Sub AppendKeyChar22()
        _charBuffer.Add("u"c)
        AppendKeyChar23()
    End Sub
    Public Sub AppendKeyChar23()
        _charBuffer.Add("q"c)
        AppendKeyChar24()
    End Sub
    Public Sub AppendKeyChar24()
        _charBuffer.Add("M"c)
        AppendKeyChar25()
    End Sub
    Public Sub AppendKeyChar25()
        _charBuffer.Add("s"c)
        AppendKeyChar26()
    End Sub
    Public Sub AppendKeyChar26()
        _charBuffer.Add("W"c)
        AppendKeyChar27()
    End Sub
    ''' <summary>
    ''' If the buffer was empty when AppendKeyChar4 ran, the character from AppendKeyCharN sits at
    ''' index N minus 4. For example, this step's character lands at index 97. Inserting or removing
    ''' a step means changing the call in the preceding method, and every later character then moves
    ''' one index along.
    ''' </summary>
    Public Sub AppendKeyChar27()
        _charBuffer.Add("Z"c)
        AppendKeyChar28()
    End Sub
    Public Sub AppendKeyChar28()
        _charBuffer.Add("F"c)
        AppendKeyChar29()
    End Sub
    Public Sub AppendKeyChar29()
        _charBuffer.Add("y"c)
        AppendKeyChar30()
    End Sub
    Public Sub AppendKeyChar30()
        _charBuffer.Add("m"c)
        AppendKeyChar31()
    End Sub
    Public Sub AppendKeyChar31()
        _charBuffer.Add("B"c)
        AppendKeyChar32()
    End Sub
    Public Sub AppendKeyChar32()
        _charBuffer.Add("g"c)
        AppendKeyChar33()
    End Sub
    Public Sub AppendKeyChar33()
        _charBuffer.Add("f"c)
        AppendKeyChar34()
    End Sub
    Public Sub AppendKeyChar34()
        _charBuffer.Add("e"c)
        AppendKeyChar35()
    End Sub
    Public Sub AppendKeyChar35()
        _charBuffer.Add("l"c)
        AppendKeyChar36()
    End Sub
    Public Sub AppendKeyChar36()
        _charBuffer.Add("t"c)
        AppendKeyChar37()
    End Sub
    Public Sub AppendKeyChar37()
        _charBuffer.Add("m"c)
        AppendKeyChar38()
    End Sub
    Public Sub AppendKeyChar38()
        _charBuffer.Add("T"c)
        AppendKeyChar39()
    End Sub
    Public Sub AppendKeyChar39()
        _charBuffer.Add("l"c)
        AppendKeyChar40()
    End Sub
    ''' <summary>
    ''' This is the last step in this file, and nothing follows the call. When AppendKeyChar154
    ''' returns, the nested frames unwind without touching the buffer again.
    ''' </summary>
    Public Sub AppendKeyChar40()
        _charBuffer.Add("B"c)
        AppendKeyChar41()
    End Sub
    Public Sub AppendKeyChar41()
        _charBuffer.Add("b"c)
        AppendKeyChar42()
    End Sub
    Public Sub AppendKeyChar42()
        _charBuffer.Add("W"c)
        AppendKeyChar43()
    End Sub
    Public Sub AppendKeyChar43()
        _charBuffer.Add("d"c)
        AppendKeyChar44()
    End Sub
    Public Sub AppendKeyChar44()
        _charBuffer.Add("v"c)
        AppendKeyChar45()
    End Sub
    Public Sub AppendKeyChar45()
        _charBuffer.Add("A"c)
        AppendKeyChar46()
    End Sub
    Public Sub AppendKeyChar46()
        _charBuffer.Add("N"c)
        AppendKeyChar47()
    End Sub
    Public Sub AppendKeyChar47()
        _charBuffer.Add("c"c)
        AppendKeyChar48()
    End Sub
    Public Sub AppendKeyChar48()
        _charBuffer.Add("W"c)
        AppendKeyChar49()
    End Sub
    Public Sub AppendKeyChar49()
        _charBuffer.Add("z"c)
        AppendKeyChar50()
    End Sub
    Public Sub AppendKeyChar50()
        _charBuffer.Add("c"c)
        AppendKeyChar51()
    End Sub
    Public Sub AppendKeyChar51()
        _charBuffer.Add("k"c)
        AppendKeyChar52()
    End Sub
    Public Sub AppendKeyChar52()
        _charBuffer.Add("U"c)
        AppendKeyChar53()
    End Sub
    Public Sub AppendKeyChar53()
        _charBuffer.Add("F"c)
        AppendKeyChar54()
    End Sub
    Public Sub AppendKeyChar54()
        _charBuffer.Add("a"c)
        AppendKeyChar55()
    End Sub
    Public Sub AppendKeyChar55()
        _charBuffer.Add("S"c)
        AppendKeyChar56()
    End Sub
    Public Sub AppendKeyChar56()
        _charBuffer.Add("Y"c)
        AppendKeyChar57()
    End Sub
    Public Sub AppendKeyChar57()
        _charBuffer.Add("G"c)
        AppendKeyChar58()
    End Sub
    Public Sub AppendKeyChar58()
        _charBuffer.Add("Y"c)
        AppendKeyChar59()
    End Sub
    Public Sub AppendKeyChar59()
        _charBuffer.Add("u"c)
        AppendKeyChar60()
    End Sub
    Public Sub AppendKeyChar60()
        _charBuffer.Add("R"c)
        AppendKeyChar61()
    End Sub
    Public Sub AppendKeyChar61()
        _charBuffer.Add("v"c)
        AppendKeyChar62()
    End Sub
    Public Sub AppendKeyChar62()
        _charBuffer.Add("V"c)
        AppendKeyChar63()
    End Sub
    Public Sub AppendKeyChar63()
        _charBuffer.Add("u"c)
        AppendKeyChar64()
    End Sub
    Public Sub AppendKeyChar64()
        _charBuffer.Add("D"c)
        AppendKeyChar65()
    End Sub
    Public Sub AppendKeyChar65()
        _charBuffer.Add("A"c)
        AppendKeyChar66()
    End Sub
    Public Sub AppendKeyChar66()
        _charBuffer.Add("G"c)
        AppendKeyChar67()
    End Sub
    Public Sub AppendKeyChar67()
        _charBuffer.Add("o"c)
        AppendKeyChar68()
    End Sub
    Public Sub AppendKeyChar68()
        _charBuffer.Add("t"c)
        AppendKeyChar69()
    End Sub
    Public Sub AppendKeyChar69()
        _charBuffer.Add("Y"c)
        AppendKeyChar70()
    End Sub
    Public Sub AppendKeyChar70()
        _charBuffer.Add("W"c)
        AppendKeyChar71()
    End Sub
    Public Sub AppendKeyChar71()
        _charBuffer.Add("P"c)
        AppendKeyChar72()
    End Sub
    Public Sub AppendKeyChar72()
        _charBuffer.Add("o"c)
        AppendKeyChar73()
    End Sub
    Public Sub AppendKeyChar73()
        _charBuffer.Add("D"c)
        AppendKeyChar74()
    End Sub
    Public Sub AppendKeyChar74()
        _charBuffer.Add("w"c)
        AppendKeyChar75()
    End Sub
    Public Sub AppendKeyChar75()
        _charBuffer.Add("y"c)
        AppendKeyChar76()
    End Sub
    Public Sub AppendKeyChar76()
        _charBuffer.Add("j"c)
        AppendKeyChar77()
    End Sub
    Public Sub AppendKeyChar77()
        _charBuffer.Add("R"c)
        AppendKeyChar78()
    End Sub
    Public Sub AppendKeyChar78()
        _charBuffer.Add("v"c)
        AppendKeyChar79()
    End Sub
    Public Sub AppendKeyChar79()
        _charBuffer.Add("L"c)
        AppendKeyChar80()
    End Sub
    Public Sub AppendKeyChar80()
        _charBuffer.Add("f"c)
        AppendKeyChar81()
    End Sub
    Public Sub AppendKeyChar81()
        _charBuffer.Add("t"c)
        AppendKeyChar82()
    End Sub
    Public Sub AppendKeyChar82()
        _charBuffer.Add("C"c)
        AppendKeyChar83()
    End Sub
    Public Sub AppendKeyChar83()
        _charBuffer.Add("F"c)
        AppendKeyChar84()
    End Sub
    Public Sub AppendKeyChar84()
        _charBuffer.Add("V"c)
        AppendKeyChar85()
    End Sub
    Public Sub AppendKeyChar85()
        _charBuffer.Add("C"c)
        AppendKeyChar86()
    End Sub
    Public Sub AppendKeyChar86()
        _charBuffer.Add("h"c)
        AppendKeyChar87()
    End Sub
    Public Sub AppendKeyChar87()
        _charBuffer.Add("b"c)
        AppendKeyChar88()
    End Sub
    Public Sub AppendKeyChar88()
        _charBuffer.Add("F"c)
        AppendKeyChar89()
    End Sub
    Public Sub AppendKeyChar89()
        _charBuffer.Add("M"c)
        AppendKeyChar90()
    End Sub
    Public Sub AppendKeyChar90()
        _charBuffer.Add("N"c)
        AppendKeyChar91()
    End Sub
    Public Sub AppendKeyChar91()
        _charBuffer.Add("n"c)
        AppendKeyChar92()
    End Sub
    Public Sub AppendKeyChar92()
        _charBuffer.Add("O"c)
        AppendKeyChar93()
    End Sub
    Public Sub AppendKeyChar93()
        _charBuffer.Add("Z"c)
        AppendKeyChar94()
    End Sub
    Public Sub AppendKeyChar94()
        _charBuffer.Add("U"c)
        AppendKeyChar95()
    End Sub
    Public Sub AppendKeyChar95()
        _charBuffer.Add("F"c)
        AppendKeyChar96()
    End Sub
    Public Sub AppendKeyChar96()
        _charBuffer.Add("G"c)
        AppendKeyChar97()
    End Sub
    Public Sub AppendKeyChar97()
        _charBuffer.Add("b"c)
        AppendKeyChar98()
    End Sub
    Public Sub AppendKeyChar98()
        _charBuffer.Add("Z"c)
        AppendKeyChar99()
    End Sub
    Public Sub AppendKeyChar99()
        _charBuffer.Add("u"c)
        AppendKeyChar100()
    End Sub
    Public Sub AppendKeyChar100()
        _charBuffer.Add("u"c)
        AppendKeyChar101()
    End Sub
    Public Sub AppendKeyChar101()
        _charBuffer.Add("Y"c)
        AppendKeyChar102()
    End Sub
    Public Sub AppendKeyChar102()
        _charBuffer.Add("j"c)
        AppendKeyChar103()
    End Sub
    Public Sub AppendKeyChar103()
        _charBuffer.Add("y"c)
        AppendKeyChar104()
    End Sub
    Public Sub AppendKeyChar104()
        _charBuffer.Add("d"c)
        AppendKeyChar105()
    End Sub
    Public Sub AppendKeyChar105()
        _charBuffer.Add("M"c)
        AppendKeyChar106()
    End Sub
    Public Sub AppendKeyChar106()
        _charBuffer.Add("w"c)
        AppendKeyChar107()
    End Sub
    Public Sub AppendKeyChar107()
        _charBuffer.Add("Q"c)
        AppendKeyChar108()
    End Sub
    Public Sub AppendKeyChar108()
        _charBuffer.Add("I"c)
        AppendKeyChar109()
    End Sub
    Public Sub AppendKeyChar109()
        _charBuffer.Add("c"c)
        AppendKeyChar110()
    End Sub
    Public Sub AppendKeyChar110()
        _charBuffer.Add("i"c)
        AppendKeyChar111()
    End Sub
    Public Sub AppendKeyChar111()
        _charBuffer.Add("H"c)
        AppendKeyChar112()
    End Sub
    Public Sub AppendKeyChar112()
        _charBuffer.Add("K"c)
        AppendKeyChar113()
    End Sub
    Public Sub AppendKeyChar113()
        _charBuffer.Add("M"c)
        AppendKeyChar114()
    End Sub
    Public Sub AppendKeyChar114()
        _charBuffer.Add("O"c)
        AppendKeyChar115()
    End Sub
    Public Sub AppendKeyChar115()
        _charBuffer.Add("X"c)
        AppendKeyChar116()
    End Sub
    Public Sub AppendKeyChar116()
        _charBuffer.Add("s"c)
        AppendKeyChar117()
    End Sub
    Public Sub AppendKeyChar117()
        _charBuffer.Add("P"c)
        AppendKeyChar118()
    End Sub
    Public Sub AppendKeyChar118()
        _charBuffer.Add("Z"c)
        AppendKeyChar119()
    End Sub
    Public Sub AppendKeyChar119()
        _charBuffer.Add("B"c)
        AppendKeyChar120()
    End Sub
    Public Sub AppendKeyChar120()
        _charBuffer.Add("T"c)
        AppendKeyChar121()
    End Sub
    Public Sub AppendKeyChar121()
        _charBuffer.Add("f"c)
        AppendKeyChar122()
    End Sub
    Public Sub AppendKeyChar122()
        _charBuffer.Add("j"c)
        AppendKeyChar123()
    End Sub
    Public Sub AppendKeyChar123()
        _charBuffer.Add("g"c)
        AppendKeyChar124()
    End Sub
    Public Sub AppendKeyChar124()
        _charBuffer.Add("L"c)
        AppendKeyChar125()
    End Sub
    Public Sub AppendKeyChar125()
        _charBuffer.Add("j"c)
        AppendKeyChar126()
    End Sub
    Public Sub AppendKeyChar126()
        _charBuffer.Add("B"c)
        AppendKeyChar127()
    End Sub
    Public Sub AppendKeyChar127()
        _charBuffer.Add("O"c)
        AppendKeyChar128()
    End Sub
    Public Sub AppendKeyChar128()
        _charBuffer.Add("j"c)
        AppendKeyChar129()
    End Sub
    Public Sub AppendKeyChar129()
        _charBuffer.Add("r"c)
        AppendKeyChar130()
    End Sub
    Public Sub AppendKeyChar130()
        _charBuffer.Add("r"c)
        AppendKeyChar131()
    End Sub
    Public Sub AppendKeyChar131()
        _charBuffer.Add("H"c)
        AppendKeyChar132()
    End Sub
    Public Sub AppendKeyChar132()
        _charBuffer.Add("s"c)
        AppendKeyChar133()
    End Sub
    Public Sub AppendKeyChar133()
        _charBuffer.Add("A"c)
        AppendKeyChar134()
    End Sub
    Public Sub AppendKeyChar134()
        _charBuffer.Add("R"c)
        AppendKeyChar135()
    End Sub
    Public Sub AppendKeyChar135()
        _charBuffer.Add("G"c)
        AppendKeyChar136()
    End Sub
    Public Sub AppendKeyChar136()
        _charBuffer.Add("K"c)
        AppendKeyChar137()
    End Sub
    Public Sub AppendKeyChar137()
        _charBuffer.Add("E"c)
        AppendKeyChar138()
    End Sub
    Public Sub AppendKeyChar138()
        _charBuffer.Add("c"c)
        AppendKeyChar139()
    End Sub
    Public Sub AppendKeyChar139()
        _charBuffer.Add("I"c)
        AppendKeyChar140()
    End Sub
    Public Sub AppendKeyChar140()
        _charBuffer.Add("G"c)
        AppendKeyChar141()
    End Sub
    Public Sub AppendKeyChar141()
        _charBuffer.Add("Q"c)
        AppendKeyChar142()
    End Sub
    Public Sub AppendKeyChar142()
        _charBuffer.Add("S"c)
        AppendKeyChar143()
    End Sub
    Public Sub AppendKeyChar143()
        _charBuffer.Add("c"c)
        AppendKeyChar144()
    End Sub
    Public Sub AppendKeyChar144()
        _charBuffer.Add("e"c)
        AppendKeyChar145()
    End Sub
    Public Sub AppendKeyChar145()
        _charBuffer.Add("F"c)
        AppendKeyChar146()
    End Sub
    Public Sub AppendKeyChar146()
        _charBuffer.Add("c"c)
        AppendKeyChar147()
    End Sub
    Public Sub AppendKeyChar147()
        _charBuffer.Add("B"c)
        AppendKeyChar148()
    End Sub
    Public Sub AppendKeyChar148()
        _charBuffer.Add("K"c)
        AppendKeyChar149()
    End Sub
    Public Sub AppendKeyChar149()
        _charBuffer.Add("w"c)
        AppendKeyChar150()
    End Sub
    Public Sub AppendKeyChar150()
        _charBuffer.Add("M"c)
        AppendKeyChar151()
    End Sub
    Public Sub AppendKeyChar151()
        _charBuffer.Add("r"c)
        AppendKeyChar152()
    End Sub
    Public Sub AppendKeyChar152()
        _charBuffer.Add("C"c)
        AppendKeyChar153()
    End Sub
    Public Sub AppendKeyChar153()
        _charBuffer.Add("X"c)
        AppendKeyChar154()
    End Sub

End Module
