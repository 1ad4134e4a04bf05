''' <summary>
''' Holds one shared character buffer and a fixed chain of routines that fill it. Every routine is
''' Public, so a caller may enter the chain at any point. From there the chain always runs forward
''' to its end and never back.
''' </summary>
Partial Module Module1

    ''' <summary>
    ''' Entry point for the full sequence. Starting from an empty buffer, the 150 routines in this
    ''' module add 150 characters before control passes on: AppendPart01's goes to index 0 and
    ''' AppendPart150's to index 149. In general, part N lands at index Count + N - 1, where Count
    ''' is the buffer size before the call.
    ''' </summary>
    Public Sub AppendPart01()
        ' The Add must come before the call to the next routine. If the two were swapped, each
        ' later character would be added before this one, and the whole sequence would come out
        ' reversed.
        _charBuffer.Add("X"c)
        ' Each step is a nested call rather than a return, so the stack is one frame deeper per
        ' routine. By the time AppendPart150 hands off it holds about 150 frames, and none of them
        ' unwind until the end of the chain is reached. An exception anywhere past this point
        ' propagates back through every frame and leaves the characters already added in the
        ' buffer.
        AppendPart02()
    End Sub

    ''' <summary>
    ''' Entering here instead of at AppendPart01 skips the first character. The buffer then holds
    ''' only the tail of the sequence, one character shorter.
    ''' </summary>
    Public Sub AppendPart02()
        _charBuffer.Add("B"c)
        AppendPart03()
    End Sub

    Public Sub AppendPart03()
        _charBuffer.Add("A"c)
        AppendPart04()
    End Sub

    Public Sub AppendPart04()
        _charBuffer.Add("Z"c)
        AppendPart05()
    End Sub

    Public Sub AppendPart05()
        _charBuffer.Add("F"c)
        AppendPart06()
    End Sub

    Public Sub AppendPart06()
        _charBuffer.Add("a"c)
        AppendPart07()
    End Sub

    Public Sub AppendPart07()
        _charBuffer.Add("w"c)
        AppendPart08()
    End Sub

    Public Sub AppendPart08()
        _charBuffer.Add("R"c)
        AppendPart09()
    End Sub

    Public Sub AppendPart09()
        _charBuffer.Add("H"c)
        AppendPart10()
    End Sub

    Public Sub AppendPart10()
        _charBuffer.Add("x"c)
        AppendPart11()
    End Sub

    ''' <summary>
    ''' Characters repeat across the chain, for example here and in AppendPart14. List(Of Char)
    ''' keeps duplicates, so the result depends on each character's position, not merely on which
    ''' characters occur. Removing or inserting a routine anywhere shifts every later index by one.
    ''' </summary>
    Public Sub AppendPart11()
        _charBuffer.Add("r"c)
        AppendPart12()
    End Sub

    Public Sub AppendPart12()
        _charBuffer.Add("q"c)
        AppendPart13()
    End Sub

    Public Sub AppendPart13()
        _charBuffer.Add("u"c)
        AppendPart14()
    End Sub

    Public Sub AppendPart14()
        _charBuffer.Add("r"c)
        AppendPart15()
    End Sub

    Public Sub AppendPart15()
        _charBuffer.Add("D"c)
        AppendPart16()
    End Sub

    Public Sub AppendPart16()
        _charBuffer.Add("U"c)
        AppendPart17()
    End Sub

    Public Sub AppendPart17()
        _charBuffer.Add("h"c)
        AppendPart18()
    End Sub

    Public Sub AppendPart18()
        _charBuffer.Add("b"c)
        AppendPart19()
    End Sub

    Public Sub AppendPart19()
        _charBuffer.Add("V"c)
        AppendPart20()
    End Sub

    Public Sub AppendPart20()
        _charBuffer.Add("g"c)
        AppendPart21()
    End Sub

    Public Sub AppendPart21()
        _charBuffer.Add("S"c)
        AppendPart22()
    End Sub

    Public Sub AppendPart22()
        _charBuffer.Add("y"c)
        AppendPart23()
    End Sub

    Public Sub AppendPart23()
        _charBuffer.Add("f"c)
        AppendPart24()
    End Sub

    Public Sub AppendPart24()
        _charBuffer.Add("m"c)
        AppendPart25()
    End Sub

    Public Sub AppendPart25()
        _charBuffer.Add("I"c)
        AppendPart26()
    End Sub

    Public Sub AppendPart26()
        _charBuffer.Add("z"c)
        AppendPart27()
    End Sub

    Public Sub AppendPart27()
        _charBuffer.Add("d"c)
        AppendPart28()
    End Sub

    Public Sub AppendPart28()
        _charBuffer.Add("g"c)
        AppendPart29()
    End Sub

    Public Sub AppendPart29()
        _charBuffer.Add("i"c)
        AppendPart30()
    End Sub

    Public Sub AppendPart30()
        _charBuffer.Add("p"c)
        AppendPart31()
    End Sub

    Public Sub AppendPart31()
        _charBuffer.Add("P"c)
        AppendPart32()
    End Sub

    Public Sub AppendPart32()
        _charBuffer.Add("I"c)
        AppendPart33()
    End Sub

    Public Sub AppendPart33()
        _charBuffer.Add("y"c)
        AppendPart34()
    End Sub

    Public Sub AppendPart34()
        _charBuffer.Add("x"c)
        AppendPart35()
    End Sub

    Public Sub AppendPart35()
        _charBuffer.Add("j"c)
        AppendPart36()
    End Sub

    Public Sub AppendPart36()
        _charBuffer.Add("v"c)
        AppendPart37()
    End Sub

    Public Sub AppendPart37()
        _charBuffer.Add("Q"c)
        AppendPart38()
    End Sub

    Public Sub AppendPart38()
        _charBuffer.Add("j"c)
        AppendPart39()
    End Sub

    Public Sub AppendPart39()
        _charBuffer.Add("P"c)
        AppendPart40()
    End Sub

    Public Sub AppendPart40()
        _charBuffer.Add("v"c)
        AppendPart41()
    End Sub

    Public Sub AppendPart41()
        _charBuffer.Add("A"c)
        AppendPart42()
    End Sub

    Public Sub AppendPart42()
        _charBuffer.Add("w"c)
        AppendPart43()
    End Sub

    Public Sub AppendPart43()
        _charBuffer.Add("L"c)
        AppendPart44()
    End Sub

    Public Sub AppendPart44()
        _charBuffer.Add("w"c)
        AppendPart45()
    End Sub

    Public Sub AppendPart45()
        _charBuffer.Add("C"c)
        AppendPart46()
    End Sub

    Public Sub AppendPart46()
        _charBuffer.Add("b"c)
        AppendPart47()
    End Sub

    Public Sub AppendPart47()
        _charBuffer.Add("O"c)
        AppendPart48()
    End Sub

    Public Sub AppendPart48()
        _charBuffer.Add("y"c)
        AppendPart49()
    End Sub

    Public Sub AppendPart49()
        _charBuffer.Add("Q"c)
        AppendPart50()
    End Sub

    Public Sub AppendPart50()
        _charBuffer.Add("p"c)
        AppendPart51()
    End Sub

    Public Sub AppendPart51()
        _charBuffer.Add("C"c)
        AppendPart52()
    End Sub

    Public Sub AppendPart52()
        _charBuffer.Add("e"c)
        AppendPart53()
    End Sub

    Public Sub AppendPart53()
        _charBuffer.Add("K"c)
        AppendPart54()
    End Sub

    Public Sub AppendPart54()
        _charBuffer.Add("X"c)
        AppendPart55()
    End Sub

    Public Sub AppendPart55()
        _charBuffer.Add("z"c)
        AppendPart56()
    End Sub

    Public Sub AppendPart56()
        _charBuffer.Add("Y"c)
        AppendPart57()
    End Sub

    Public Sub AppendPart57()
        _charBuffer.Add("V"c)
        AppendPart58()
    End Sub

    Public Sub AppendPart58()
        _charBuffer.Add("N"c)
        AppendPart59()
    End Sub

    Public Sub AppendPart59()
        _charBuffer.Add("Q"c)
        AppendPart60()
    End Sub

    Public Sub AppendPart60()
        _charBuffer.Add("F"c)
        AppendPart61()
    End Sub

    Public Sub AppendPart61()
        _charBuffer.Add("w"c)
        AppendPart62()
    End Sub

    Public Sub AppendPart62()
        _charBuffer.Add("Q"c)
        AppendPart63()
    End Sub

    Public Sub AppendPart63()
        _charBuffer.Add("j"c)
        AppendPart64()
    End Sub

    Public Sub AppendPart64()
        _charBuffer.Add("S"c)
        AppendPart65()
    End Sub

    Public Sub AppendPart65()
        _charBuffer.Add("h"c)
        AppendPart66()
    End Sub

    Public Sub AppendPart66()
        _charBuffer.Add("i"c)
        AppendPart67()
    End Sub

    Public Sub AppendPart67()
        _charBuffer.Add("s"c)
        AppendPart68()
    End Sub

    Public Sub AppendPart68()
        _charBuffer.Add("x"c)
        AppendPart69()
    End Sub

    Public Sub AppendPart69()
        _charBuffer.Add("H"c)
        AppendPart70()
    End Sub

    Public Sub AppendPart70()
        _charBuffer.Add("I"c)
        AppendPart71()
    End Sub

    Public Sub AppendPart71()
        _charBuffer.Add("D"c)
        AppendPart72()
    End Sub

    Public Sub AppendPart72()
        _charBuffer.Add("y"c)
        AppendPart73()
    End Sub

    Public Sub AppendPart73()
        _charBuffer.Add("L"c)
        AppendPart74()
    End Sub

    Public Sub AppendPart74()
        _charBuffer.Add("a"c)
        AppendPart75()
    End Sub

    Public Sub AppendPart75()
        _charBuffer.Add("g"c)
        AppendPart76()
    End Sub

    Public Sub AppendPart76()
        _charBuffer.Add("W"c)
        AppendPart77()
    End Sub

    Public Sub AppendPart77()
        _charBuffer.Add("n"c)
        AppendPart78()
    End Sub

    Public Sub AppendPart78()
        _charBuffer.Add("i"c)
        AppendPart79()
    End Sub

    Public Sub AppendPart79()
        _charBuffer.Add("j"c)
        AppendPart80()
    End Sub

    Public Sub AppendPart80()
        _charBuffer.Add("h"c)
        AppendPart81()
    End Sub

    Public Sub AppendPart81()
        _charBuffer.Add("l"c)
        AppendPart82()
    End Sub

    Public Sub AppendPart82()
        _charBuffer.Add("e"c)
        AppendPart83()
    End Sub

    Public Sub AppendPart83()
        _charBuffer.Add("P"c)
        AppendPart84()
    End Sub

    Public Sub AppendPart84()
        _charBuffer.Add("s"c)
        AppendPart85()
    End Sub

    Public Sub AppendPart85()
        _charBuffer.Add("m"c)
        AppendPart86()
    End Sub

    Public Sub AppendPart86()
        _charBuffer.Add("l"c)
        AppendPart87()
    End Sub

    Public Sub AppendPart87()
        _charBuffer.Add("x"c)
        AppendPart88()
    End Sub

    Public Sub AppendPart88()
        _charBuffer.Add("a"c)
        AppendPart89()
    End Sub

    Public Sub AppendPart89()
        _charBuffer.Add("y"c)
        AppendPart90()
    End Sub

    Public Sub AppendPart90()
        _charBuffer.Add("L"c)
        AppendPart91()
    End Sub

    Public Sub AppendPart91()
        _charBuffer.Add("a"c)
        AppendPart92()
    End Sub

    Public Sub AppendPart92()
        _charBuffer.Add("C"c)
        AppendPart93()
    End Sub

    Public Sub AppendPart93()
        _charBuffer.Add("T"c)
        AppendPart94()
    End Sub

    Public Sub AppendPart94()
        _charBuffer.Add("J"c)
        AppendPart95()
    End Sub

    Public Sub AppendPart95()
        _charBuffer.Add("z"c)
        AppendPart96()
    End Sub

    Public Sub AppendPart96()
        _charBuffer.Add("j"c)
        AppendPart97()
    End Sub

    Public Sub AppendPart97()
        _charBuffer.Add("N"c)
        AppendPart98()
    End Sub

    Public Sub AppendPart98()
        _charBuffer.Add("s"c)
        AppendPart99()
    End Sub

    Public Sub AppendPart99()
        _charBuffer.Add("P"c)
        AppendPart100()
    End Sub

    Public Sub AppendPart100()
        _charBuffer.Add("T"c)
        AppendPart101()
    End Sub

    Public Sub AppendPart101()
        _charBuffer.Add("j"c)
        AppendPart102()
    End Sub

    Public Sub AppendPart102()
        _charBuffer.Add("R"c)
        AppendPart103()
    End Sub

    Public Sub AppendPart103()
        _charBuffer.Add("r"c)
        AppendPart104()
    End Sub

    Public Sub AppendPart104()
        _charBuffer.Add("I"c)
        AppendPart105()
    End Sub

    Public Sub AppendPart105()
        _charBuffer.Add("l"c)
        AppendPart106()
    End Sub

    Public Sub AppendPart106()
        _charBuffer.Add("D"c)
        AppendPart107()
    End Sub

    Public Sub AppendPart107()
        _charBuffer.Add("S"c)
        AppendPart108()
    End Sub

    Public Sub AppendPart108()
        _charBuffer.Add("k"c)
        AppendPart109()
    End Sub

    Public Sub AppendPart109()
        _charBuffer.Add("r"c)
        AppendPart110()
    End Sub

    Public Sub AppendPart110()
        _charBuffer.Add("c"c)
        AppendPart111()
    End Sub

    Public Sub AppendPart111()
        _charBuffer.Add("l"c)
        AppendPart112()
    End Sub

    Public Sub AppendPart112()
        _charBuffer.Add("m"c)
        AppendPart113()
    End Sub

    Public Sub AppendPart113()
        _charBuffer.Add("d"c)
        AppendPart114()
    End Sub

    Public Sub AppendPart114()
        _charBuffer.Add("j"c)
        AppendPart115()
    End Sub

    Public Sub AppendPart115()
        _charBuffer.Add("U"c)
        AppendPart116()
    End Sub

    Public Sub AppendPart116()
        _charBuffer.Add("R"c)
        AppendPart117()
    End Sub

    Public Sub AppendPart117()
        _charBuffer.Add("A"c)
        AppendPart118()
    End Sub

    Public Sub AppendPart118()
        _charBuffer.Add("q"c)
        AppendPart119()
    End Sub

    Public Sub AppendPart119()
        _charBuffer.Add("f"c)
        AppendPart120()
    End Sub

    Public Sub AppendPart120()
        _charBuffer.Add("w"c)
        AppendPart121()
    End Sub

    Public Sub AppendPart121()
        _charBuffer.Add("l"c)
        AppendPart122()
    End Sub

    Public Sub AppendPart122()
        _charBuffer.Add("R"c)
        AppendPart123()
    End Sub

    Public Sub AppendPart123()
        _charBuffer.Add("y"c)
        AppendPart124()
    End Sub

    Public Sub AppendPart124()
        _charBuffer.Add("v"c)
        AppendPart125()
    End Sub

    Public Sub AppendPart125()
        _charBuffer.Add("h"c)
        AppendPart126()
    End Sub

    Public Sub AppendPart126()
        _charBuffer.Add("B"c)
        AppendPart127()
    End Sub

    Public Sub AppendPart127()
        _charBuffer.Add("f"c)
        AppendPart128()
    End Sub

    Public Sub AppendPart128()
        _charBuffer.Add("C"c)
        AppendPart129()
    End Sub

    Public Sub AppendPart129()
        _charBuffer.Add("a"c)
        AppendPart130()
    End Sub

    Public Sub AppendPart130()
        _charBuffer.Add("w"c)
        AppendPart131()
    End Sub

    Public Sub AppendPart131()
        _charBuffer.Add("I"c)
        AppendPart132()
    End Sub

    Public Sub AppendPart132()
        _charBuffer.Add("u"c)
        AppendPart133()
    End Sub

    Public Sub AppendPart133()
        _charBuffer.Add("T"c)
        AppendPart134()
    End Sub

    Public Sub AppendPart134()
        _charBuffer.Add("Q"c)
        AppendPart135()
    End Sub

    Public Sub AppendPart135()
        _charBuffer.Add("x"c)
        AppendPart136()
    End Sub

    Public Sub AppendPart136()
        _charBuffer.Add("T"c)
        AppendPart137()
    End Sub

    Public Sub AppendPart137()
        _charBuffer.Add("n"c)
        AppendPart138()
    End Sub

    Public Sub AppendPart138()
        _charBuffer.Add("H"c)
        AppendPart139()
    End Sub

    Public Sub AppendPart139()
        _charBuffer.Add("H"c)
        AppendPart140()
    End Sub

    Public Sub AppendPart140()
        _charBuffer.Add("j"c)
        AppendPart141()
    End Sub

    Public Sub AppendPart141()
        _charBuffer.Add("S"c)
        AppendPart142()
    End Sub

    Public Sub AppendPart142()
        _charBuffer.Add("N"c)
        AppendPart143()
    End Sub

    Public Sub AppendPart143()
        _charBuffer.Add("i"c)
        AppendPart144()
    End Sub

    Public Sub AppendPart144()
        _charBuffer.Add("V"c)
        AppendPart145()
    End Sub

    Public Sub AppendPart145()
        _charBuffer.Add("a"c)
        AppendPart146()
    End Sub

    Public Sub AppendPart146()
        _charBuffer.Add("n"c)
        AppendPart147()
    End Sub

    Public Sub AppendPart147()
        _charBuffer.Add("Y"c)
        AppendPart148()
    End Sub

    Public Sub AppendPart148()
        _charBuffer.Add("k"c)
        AppendPart149()
    End Sub

    Public Sub AppendPart149()
        _charBuffer.Add("o"c)
        AppendPart150()
    End Sub

    ''' <summary>
    ''' Last routine of this numbered run; it hands off to AppendCharacter0013 instead of another
    ''' AppendPart routine. To insert a routine after this one, change that call. Anything appended
    ''' beyond this point comes after index 149 when the chain started on an empty buffer.
    ''' </summary>
    Public Sub AppendPart150()
        _charBuffer.Add("h"c)
        AppendCharacter0013()
    End Sub

End Module
