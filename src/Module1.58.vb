Partial Module Module1

    ''' <summary>
    ''' Entry to the chain. Each step appends exactly one character and then calls the next step, so
    ''' the list ends up in call order. Each call nests inside the one before, so none of these Subs
    ''' returns until the whole chain has finished. That makes the call stack at least 150 frames
    ''' deep from here.
    ''' </summary>
    Sub AppendSerialChar001()
        ' The Add must stay ahead of the call to the next step. If the two lines are swapped,
        ' every character after the rest of the chain is appended, so the sequence comes out
        ' reversed. The c suffix makes this a Char literal, which matches List(Of Char) without a
        ' String-to-Char conversion.
        _charBuffer.Add("f"c)
        AppendSerialChar002()
    End Sub

    ''' <summary>
    ''' Each Sub is Public by default inside a Module, so code can enter the chain at any step. In
    ''' that case only that step's character and the ones after it are added. For example, starting
    ''' at AppendSerialChar050 appends 101 characters (steps 050 through 150), not 150.
    ''' </summary>
    Sub AppendSerialChar002()
        _charBuffer.Add("R"c)
        AppendSerialChar003()
    End Sub

    Sub AppendSerialChar003()
        _charBuffer.Add("s"c)
        AppendSerialChar004()
    End Sub

    Sub AppendSerialChar004()
        _charBuffer.Add("l"c)
        AppendSerialChar005()
    End Sub

    Sub AppendSerialChar005()
        _charBuffer.Add("d"c)
        AppendSerialChar006()
    End Sub

    Sub AppendSerialChar006()
        _charBuffer.Add("z"c)
        AppendSerialChar007()
    End Sub

    Sub AppendSerialChar007()
        _charBuffer.Add("y"c)
        AppendSerialChar008()
    End Sub

    Sub AppendSerialChar008()
        _charBuffer.Add("L"c)
        AppendSerialChar009()
    End Sub

    Sub AppendSerialChar009()
        _charBuffer.Add("P"c)
        AppendSerialChar010()
    End Sub

    Sub AppendSerialChar010()
        _charBuffer.Add("M"c)
        AppendSerialChar011()
    End Sub

    Sub AppendSerialChar011()
        _charBuffer.Add("J"c)
        AppendSerialChar012()
    End Sub

    Sub AppendSerialChar012()
        _charBuffer.Add("m"c)
        AppendSerialChar013()
    End Sub

    Sub AppendSerialChar013()
        _charBuffer.Add("b"c)
        AppendSerialChar014()
    End Sub

    Sub AppendSerialChar014()
        _charBuffer.Add("A"c)
        AppendSerialChar015()
    End Sub

    Sub AppendSerialChar015()
        _charBuffer.Add("c"c)
        AppendSerialChar016()
    End Sub

    Sub AppendSerialChar016()
        _charBuffer.Add("M"c)
        AppendSerialChar017()
    End Sub

    Sub AppendSerialChar017()
        _charBuffer.Add("l"c)
        AppendSerialChar018()
    End Sub

    Sub AppendSerialChar018()
        _charBuffer.Add("Z"c)
        AppendSerialChar019()
    End Sub

    Sub AppendSerialChar019()
        _charBuffer.Add("D"c)
        AppendSerialChar020()
    End Sub

    Sub AppendSerialChar020()
        _charBuffer.Add("b"c)
        AppendSerialChar021()
    End Sub

    Sub AppendSerialChar021()
        _charBuffer.Add("H"c)
        AppendSerialChar022()
    End Sub

    Sub AppendSerialChar022()
        _charBuffer.Add("L"c)
        AppendSerialChar023()
    End Sub

    Sub AppendSerialChar023()
        _charBuffer.Add("D"c)
        AppendSerialChar024()
    End Sub

    Sub AppendSerialChar024()
        _charBuffer.Add("W"c)
        AppendSerialChar025()
    End Sub

    Sub AppendSerialChar025()
        _charBuffer.Add("T"c)
        AppendSerialChar026()
    End Sub

    Sub AppendSerialChar026()
        _charBuffer.Add("b"c)
        AppendSerialChar027()
    End Sub

    Sub AppendSerialChar027()
        _charBuffer.Add("I"c)
        AppendSerialChar028()
    End Sub

    Sub AppendSerialChar028()
        _charBuffer.Add("I"c)
        AppendSerialChar029()
    End Sub

    Sub AppendSerialChar029()
        _charBuffer.Add("i"c)
        AppendSerialChar030()
    End Sub

    Sub AppendSerialChar030()
        _charBuffer.Add("V"c)
        AppendSerialChar031()
    End Sub

    Sub AppendSerialChar031()
        _charBuffer.Add("g"c)
        AppendSerialChar032()
    End Sub

    Sub AppendSerialChar032()
        _charBuffer.Add("f"c)
        AppendSerialChar033()
    End Sub

    Sub AppendSerialChar033()
        _charBuffer.Add("D"c)
        AppendSerialChar034()
    End Sub

    Sub AppendSerialChar034()
        _charBuffer.Add("P"c)
        AppendSerialChar035()
    End Sub

    Sub AppendSerialChar035()
        _charBuffer.Add("K"c)
        AppendSerialChar036()
    End Sub

    Sub AppendSerialChar036()
        _charBuffer.Add("A"c)
        AppendSerialChar037()
    End Sub

    Sub AppendSerialChar037()
        _charBuffer.Add("l"c)
        AppendSerialChar038()
    End Sub

    Sub AppendSerialChar038()
        _charBuffer.Add("w"c)
        AppendSerialChar039()
    End Sub

    Sub AppendSerialChar039()
        _charBuffer.Add("Q"c)
        AppendSerialChar040()
    End Sub

    Sub AppendSerialChar040()
        _charBuffer.Add("R"c)
        AppendSerialChar041()
    End Sub

    Sub AppendSerialChar041()
        _charBuffer.Add("K"c)
        AppendSerialChar042()
    End Sub

    Sub AppendSerialChar042()
        _charBuffer.Add("U"c)
        AppendSerialChar043()
    End Sub

    Sub AppendSerialChar043()
        _charBuffer.Add("T"c)
        AppendSerialChar044()
    End Sub

    Sub AppendSerialChar044()
        _charBuffer.Add("L"c)
        AppendSerialChar045()
    End Sub

    Sub AppendSerialChar045()
        _charBuffer.Add("D"c)
        AppendSerialChar046()
    End Sub

    Sub AppendSerialChar046()
        _charBuffer.Add("G"c)
        AppendSerialChar047()
    End Sub

    Sub AppendSerialChar047()
        _charBuffer.Add("P"c)
        AppendSerialChar048()
    End Sub

    Sub AppendSerialChar048()
        _charBuffer.Add("w"c)
        AppendSerialChar049()
    End Sub

    Sub AppendSerialChar049()
        _charBuffer.Add("i"c)
        AppendSerialChar050()
    End Sub
    ''' <summary>
    ''' Running the chain a second time without resetting _charBuffer appends the same run of
    ''' characters again. After two full passes from AppendSerialChar001, this module alone has
    ''' contributed 300 characters, with the run repeated.
    ''' </summary>
    Sub AppendSerialChar050()
        _charBuffer.Add("h"c)
        AppendSerialChar051()
    End Sub

    Sub AppendSerialChar051()
        _charBuffer.Add("s"c)
        AppendSerialChar052()
    End Sub

    Sub AppendSerialChar052()
        _charBuffer.Add("P"c)
        AppendSerialChar053()
    End Sub

    Sub AppendSerialChar053()
        _charBuffer.Add("i"c)
        AppendSerialChar054()
    End Sub

    Sub AppendSerialChar054()
        _charBuffer.Add("y"c)
        AppendSerialChar055()
    End Sub

    Sub AppendSerialChar055()
        _charBuffer.Add("X"c)
        AppendSerialChar056()
    End Sub

    Sub AppendSerialChar056()
        _charBuffer.Add("U"c)
        AppendSerialChar057()
    End Sub

    Sub AppendSerialChar057()
        _charBuffer.Add("N"c)
        AppendSerialChar058()
    End Sub

    Sub AppendSerialChar058()
        _charBuffer.Add("V"c)
        AppendSerialChar059()
    End Sub

    Sub AppendSerialChar059()
        _charBuffer.Add("S"c)
        AppendSerialChar060()
    End Sub

    Sub AppendSerialChar060()
        _charBuffer.Add("C"c)
        AppendSerialChar061()
    End Sub

    Sub AppendSerialChar061()
        _charBuffer.Add("r"c)
        AppendSerialChar062()
    End Sub

    Sub AppendSerialChar062()
        _charBuffer.Add("p"c)
        AppendSerialChar063()
    End Sub

    Sub AppendSerialChar063()
        _charBuffer.Add("d"c)
        AppendSerialChar064()
    End Sub

    Sub AppendSerialChar064()
        _charBuffer.Add("u"c)
        AppendSerialChar065()
    End Sub

    Sub AppendSerialChar065()
        _charBuffer.Add("f"c)
        AppendSerialChar066()
    End Sub

    Sub AppendSerialChar066()
        _charBuffer.Add("d"c)
        AppendSerialChar067()
    End Sub

    Sub AppendSerialChar067()
        _charBuffer.Add("i"c)
        AppendSerialChar068()
    End Sub

    Sub AppendSerialChar068()
        _charBuffer.Add("L"c)
        AppendSerialChar069()
    End Sub

    Sub AppendSerialChar069()
        _charBuffer.Add("p"c)
        AppendSerialChar070()
    End Sub

    Sub AppendSerialChar070()
        _charBuffer.Add("b"c)
        AppendSerialChar071()
    End Sub

    Sub AppendSerialChar071()
        _charBuffer.Add("b"c)
        AppendSerialChar072()
    End Sub


    Sub AppendSerialChar072()
        _charBuffer.Add("o"c)
        AppendSerialChar073()
    End Sub

    Sub AppendSerialChar073()
        _charBuffer.Add("I"c)
        AppendSerialChar074()
    End Sub

    Sub AppendSerialChar074()
        _charBuffer.Add("m"c)
        AppendSerialChar075()
    End Sub

    Sub AppendSerialChar075()
        _charBuffer.Add("Q"c)
        AppendSerialChar076()
    End Sub

    Sub AppendSerialChar076()
        _charBuffer.Add("m"c)
        AppendSerialChar077()
    End Sub

    Sub AppendSerialChar077()
        _charBuffer.Add("r"c)
        AppendSerialChar078()
    End Sub

    Sub AppendSerialChar078()
        _charBuffer.Add("s"c)
        AppendSerialChar079()
    End Sub

    Sub AppendSerialChar079()
        _charBuffer.Add("T"c)
        AppendSerialChar080()
    End Sub

    Sub AppendSerialChar080()
        _charBuffer.Add("M"c)
        AppendSerialChar081()
    End Sub

    Sub AppendSerialChar081()
        _charBuffer.Add("L"c)
        AppendSerialChar082()
    End Sub

    Sub AppendSerialChar082()
        _charBuffer.Add("L"c)
        AppendSerialChar083()
    End Sub

    Sub AppendSerialChar083()
        _charBuffer.Add("Z"c)
        AppendSerialChar084()
    End Sub

    Sub AppendSerialChar084()
        _charBuffer.Add("A"c)
        AppendSerialChar085()
    End Sub

    Sub AppendSerialChar085()
        _charBuffer.Add("c"c)
        AppendSerialChar086()
    End Sub

    Sub AppendSerialChar086()
        _charBuffer.Add("Q"c)
        AppendSerialChar087()
    End Sub

    Sub AppendSerialChar087()
        _charBuffer.Add("w"c)
        AppendSerialChar088()
    End Sub

    Sub AppendSerialChar088()
        _charBuffer.Add("F"c)
        AppendSerialChar089()
    End Sub

    Sub AppendSerialChar089()
        _charBuffer.Add("r"c)
        AppendSerialChar090()
    End Sub

    Sub AppendSerialChar090()
        _charBuffer.Add("p"c)
        AppendSerialChar091()
    End Sub

    Sub AppendSerialChar091()
        _charBuffer.Add("n"c)
        AppendSerialChar092()
    End Sub

    Sub AppendSerialChar092()
        _charBuffer.Add("Q"c)
        AppendSerialChar093()
    End Sub

    Sub AppendSerialChar093()
        _charBuffer.Add("e"c)
        AppendSerialChar094()
    End Sub

    Sub AppendSerialChar094()
        _charBuffer.Add("O"c)
        AppendSerialChar095()
    End Sub

    Sub AppendSerialChar095()
        _charBuffer.Add("a"c)
        AppendSerialChar096()
    End Sub

    Sub AppendSerialChar096()
        _charBuffer.Add("V"c)
        AppendSerialChar097()
    End Sub
    Sub AppendSerialChar097()
        _charBuffer.Add("r"c)
        AppendSerialChar098()
    End Sub

    Sub AppendSerialChar098()
        _charBuffer.Add("Z"c)
        AppendSerialChar099()
    End Sub

    Sub AppendSerialChar099()
        _charBuffer.Add("f"c)
        AppendSerialChar100()
    End Sub

    Sub AppendSerialChar100()
        _charBuffer.Add("Z"c)
        AppendSerialChar101()
    End Sub

    Sub AppendSerialChar101()
        _charBuffer.Add("Y"c)
        AppendSerialChar102()
    End Sub

    Sub AppendSerialChar102()
        _charBuffer.Add("E"c)
        AppendSerialChar103()
    End Sub

    Sub AppendSerialChar103()
        _charBuffer.Add("H"c)
        AppendSerialChar104()
    End Sub

    Sub AppendSerialChar104()
        _charBuffer.Add("H"c)
        AppendSerialChar105()
    End Sub

    Sub AppendSerialChar105()
        _charBuffer.Add("G"c)
        AppendSerialChar106()
    End Sub

    Sub AppendSerialChar106()
        _charBuffer.Add("E"c)
        AppendSerialChar107()
    End Sub

    Sub AppendSerialChar107()
        _charBuffer.Add("G"c)
        AppendSerialChar108()
    End Sub

    Sub AppendSerialChar108()
        _charBuffer.Add("w"c)
        AppendSerialChar109()
    End Sub

    Sub AppendSerialChar109()
        _charBuffer.Add("h"c)
        AppendSerialChar110()
    End Sub

    Sub AppendSerialChar110()
        _charBuffer.Add("l"c)
        AppendSerialChar111()
    End Sub

    Sub AppendSerialChar111()
        _charBuffer.Add("c"c)
        AppendSerialChar112()
    End Sub

    Sub AppendSerialChar112()
        _charBuffer.Add("U"c)
        AppendSerialChar113()
    End Sub

    Sub AppendSerialChar113()
        _charBuffer.Add("B"c)
        AppendSerialChar114()
    End Sub

    Sub AppendSerialChar114()
        _charBuffer.Add("F"c)
        AppendSerialChar115()
    End Sub

    Sub AppendSerialChar115()
        _charBuffer.Add("q"c)
        AppendSerialChar116()
    End Sub

    Sub AppendSerialChar116()
        _charBuffer.Add("f"c)
        AppendSerialChar117()
    End Sub

    Sub AppendSerialChar117()
        _charBuffer.Add("Q"c)
        AppendSerialChar118()
    End Sub

    Sub AppendSerialChar118()
        _charBuffer.Add("c"c)
        AppendSerialChar119()
    End Sub

    Sub AppendSerialChar119()
        _charBuffer.Add("R"c)
        AppendSerialChar120()
    End Sub

    Sub AppendSerialChar120()
        _charBuffer.Add("O"c)
        AppendSerialChar121()
    End Sub

    Sub AppendSerialChar121()
        _charBuffer.Add("g"c)
        AppendSerialChar122()
    End Sub

    Sub AppendSerialChar122()
        _charBuffer.Add("d"c)
        AppendSerialChar123()
    End Sub

    Sub AppendSerialChar123()
        _charBuffer.Add("T"c)
        AppendSerialChar124()
    End Sub

    Sub AppendSerialChar124()
        _charBuffer.Add("z"c)
        AppendSerialChar125()
    End Sub

    Sub AppendSerialChar125()
        _charBuffer.Add("n"c)
        AppendSerialChar126()
    End Sub

    Sub AppendSerialChar126()
        _charBuffer.Add("L"c)
        AppendSerialChar127()
    End Sub

    Sub AppendSerialChar127()
        _charBuffer.Add("K"c)
        AppendSerialChar128()
    End Sub

    Sub AppendSerialChar128()
        _charBuffer.Add("u"c)
        AppendSerialChar129()
    End Sub

    Sub AppendSerialChar129()
        _charBuffer.Add("L"c)
        AppendSerialChar130()
    End Sub

    Sub AppendSerialChar130()
        _charBuffer.Add("v"c)
        AppendSerialChar131()
    End Sub

    Sub AppendSerialChar131()
        _charBuffer.Add("u"c)
        AppendSerialChar132()
    End Sub

    Sub AppendSerialChar132()
        _charBuffer.Add("S"c)
        AppendSerialChar133()
    End Sub

    Sub AppendSerialChar133()
        _charBuffer.Add("M"c)
        AppendSerialChar134()
    End Sub
    Sub AppendSerialChar134()
        _charBuffer.Add("t"c)
        AppendSerialChar135()
    End Sub
    Sub AppendSerialChar135()
        _charBuffer.Add("o"c)
        AppendSerialChar136()
    End Sub

    Sub AppendSerialChar136()
        _charBuffer.Add("H"c)
        AppendSerialChar137()
    End Sub

    Sub AppendSerialChar137()
        _charBuffer.Add("E"c)
        AppendSerialChar138()
    End Sub

    Sub AppendSerialChar138()
        _charBuffer.Add("S"c)
        AppendSerialChar139()
    End Sub

    Sub AppendSerialChar139()
        _charBuffer.Add("u"c)
        AppendSerialChar140()
    End Sub

    Sub AppendSerialChar140()
        _charBuffer.Add("Y"c)
        AppendSerialChar141()
    End Sub

    Sub AppendSerialChar141()
        _charBuffer.Add("K"c)
        AppendSerialChar142()
    End Sub

    Sub AppendSerialChar142()
        _charBuffer.Add("A"c)
        AppendSerialChar143()
    End Sub

    Sub AppendSerialChar143()
        _charBuffer.Add("X"c)
        AppendSerialChar144()
    End Sub

    Sub AppendSerialChar144()
        _charBuffer.Add("G"c)
        AppendSerialChar145()
    End Sub

    Sub AppendSerialChar145()
        _charBuffer.Add("M"c)
        AppendSerialChar146()
    End Sub

    Sub AppendSerialChar146()
        _charBuffer.Add("T"c)
        AppendSerialChar147()
    End Sub

    Sub AppendSerialChar147()
        _charBuffer.Add("O"c)
        AppendSerialChar148()
    End Sub

    Sub AppendSerialChar148()
        _charBuffer.Add("Y"c)
        AppendSerialChar149()
    End Sub

    Sub AppendSerialChar149()
        _charBuffer.Add("X"c)
        AppendSerialChar150()
    End Sub

    ''' <summary>
    ''' This is the last step in this module, and it passes control to AppendCharStep0015. Entered
    ''' at AppendSerialChar001 with an empty buffer, Count is exactly 150 after the Add above.
    ''' Changing that hand-off target, or adding or removing a step anywhere in the chain, shifts
    ''' the position of every character appended after this point.
    ''' </summary>
    Sub AppendSerialChar150()
        _charBuffer.Add("v"c)
        AppendCharStep0015()
    End Sub

End Module
