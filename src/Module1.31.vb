Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Character order comes only from which step calls which, not from
    ''' the number in each method name: this step adds the first character, AppendCharacter2 the
    ''' second and AppendCharacter310 the third.
    ''' </summary>
    Public Sub AppendCharacter154()
        ' Each step adds its character before calling the next step. So when an inner step
        ' returns, the buffer already holds every character from this step onward, in key order.
        _charBuffer.Add("f"c)
        ' The steps are nested calls, not a loop. Running the whole chain from AppendCharacter154
        ' puts 150 frames on the call stack before the innermost call returns. This step finishes
        ' only after every later step has finished.
        AppendCharacter2()
    End Sub

    Public Sub AppendCharacter2()
        ' Starting the chain at any step other than AppendCharacter154 adds only the characters
        ' from that step to the end. For example, starting here skips the leading "f" and adds 149
        ' characters.
        _charBuffer.Add("o"c)
        AppendCharacter310()
    End Sub

    Public Sub AppendCharacter310()
        ' Nothing in the chain clears the buffer. Running it twice leaves two copies of the key
        ' back to back, 300 characters from two full passes.
        _charBuffer.Add("E"c)
        AppendCharacter4()
    End Sub

    Public Sub AppendCharacter4()
        _charBuffer.Add("W"c)
        AppendCharacter5()
    End Sub

    Public Sub AppendCharacter5()
        _charBuffer.Add("a"c)
        AppendCharacter6()
    End Sub

    Public Sub AppendCharacter6()
        _charBuffer.Add("c"c)
        AppendCharacter74()
    End Sub

    Public Sub AppendCharacter74()
        ' Character literals are case-sensitive. "L" here and "l" further down are different Char
        ' values, so a change of case anywhere changes the key.
        _charBuffer.Add("L"c)
        AppendCharacter8()
    End Sub

    Public Sub AppendCharacter8()
        ' The c suffix makes each literal a Char, which is what List(Of Char).Add takes. Without
        ' it the literal is a String, and it only narrows to a Char if Option Strict is off.
        _charBuffer.Add("X"c)
        AppendCharacter9()
    End Sub

    Public Sub AppendCharacter9()
        _charBuffer.Add("S"c)
        AppendCharacter1011()
    End Sub

    Public Sub AppendCharacter1011()
        _charBuffer.Add("D"c)
        AppendCharacter11()
    End Sub

    Public Sub AppendCharacter11()
        _charBuffer.Add("h"c)
        AppendCharacter1211()
    End Sub

    Public Sub AppendCharacter1211()
        _charBuffer.Add("b"c)
        AppendCharacter1310()
    End Sub

    Public Sub AppendCharacter1310()
        _charBuffer.Add("H"c)
        AppendCharacter14()
    End Sub

    Public Sub AppendCharacter14()
        _charBuffer.Add("L"c)
        AppendCharacter15()
    End Sub

    Public Sub AppendCharacter15()
        _charBuffer.Add("o"c)
        AppendCharacter163()
    End Sub

    Public Sub AppendCharacter163()
        _charBuffer.Add("l"c)
        AppendCharacter173()
    End Sub

    Public Sub AppendCharacter173()
        _charBuffer.Add("V"c)
        AppendCharacter182()
    End Sub

    Public Sub AppendCharacter182()
        _charBuffer.Add("H"c)
        AppendCharacter192()
    End Sub

    Public Sub AppendCharacter192()
        _charBuffer.Add("W"c)
        AppendCharacter202()
    End Sub

    Public Sub AppendCharacter202()
        _charBuffer.Add("g"c)
        AppendCharacter21()
    End Sub

    Public Sub AppendCharacter21()
        _charBuffer.Add("I"c)
        AppendCharacter22()
    End Sub

    Public Sub AppendCharacter22()
        _charBuffer.Add("q"c)
        AppendCharacter233()
    End Sub

    Public Sub AppendCharacter233()
        _charBuffer.Add("t"c)
        AppendCharacter243()
    End Sub

    Public Sub AppendCharacter243()
        _charBuffer.Add("m"c)
        AppendCharacter252()
    End Sub

    Public Sub AppendCharacter252()
        _charBuffer.Add("Y"c)
        AppendCharacter26()
    End Sub

    Public Sub AppendCharacter26()
        _charBuffer.Add("p"c)
        AppendCharacter272()
    End Sub

    Public Sub AppendCharacter272()
        _charBuffer.Add("J"c)
        AppendCharacter28()
    End Sub

    Public Sub AppendCharacter28()
        _charBuffer.Add("R"c)
        AppendCharacter293()
    End Sub

    Public Sub AppendCharacter293()
        _charBuffer.Add("t"c)
        AppendCharacter30()
    End Sub

    Public Sub AppendCharacter30()
        _charBuffer.Add("X"c)
        AppendCharacter31()
    End Sub

    Public Sub AppendCharacter31()
        _charBuffer.Add("t"c)
        AppendCharacter3222()
    End Sub

    Public Sub AppendCharacter3222()
        _charBuffer.Add("g"c)
        AppendCharacter332()
    End Sub

    Public Sub AppendCharacter332()
        _charBuffer.Add("H"c)
        AppendCharacter343()
    End Sub

    Public Sub AppendCharacter343()
        _charBuffer.Add("a"c)
        AppendCharacter35()
    End Sub

    Public Sub AppendCharacter35()
        _charBuffer.Add("N"c)
        AppendCharacter362()
    End Sub

    Public Sub AppendCharacter362()
        _charBuffer.Add("F"c)
        AppendCharacter373()
    End Sub

    Public Sub AppendCharacter373()
        _charBuffer.Add("P"c)
        AppendCharacter382()
    End Sub

    Public Sub AppendCharacter382()
        _charBuffer.Add("C"c)
        AppendCharacter393()
    End Sub

    Public Sub AppendCharacter393()
        _charBuffer.Add("G"c)
        AppendCharacter40()
    End Sub

    Public Sub AppendCharacter40()
        _charBuffer.Add("C"c)
        AppendCharacter413()
    End Sub

    Public Sub AppendCharacter413()
        _charBuffer.Add("Y"c)
        AppendCharacter42()
    End Sub

    Public Sub AppendCharacter42()
        _charBuffer.Add("B"c)
        AppendCharacter43()
    End Sub

    Public Sub AppendCharacter43()
        _charBuffer.Add("O"c)
        AppendCharacter44()
    End Sub

    Public Sub AppendCharacter44()
        _charBuffer.Add("T"c)
        AppendCharacter452()
    End Sub

    Public Sub AppendCharacter452()
        _charBuffer.Add("X"c)
        AppendCharacter462()
    End Sub

    Public Sub AppendCharacter462()
        _charBuffer.Add("Z"c)
        AppendCharacter47()
    End Sub

    Public Sub AppendCharacter47()
        _charBuffer.Add("C"c)
        AppendCharacter483()
    End Sub

    Public Sub AppendCharacter483()
        _charBuffer.Add("f"c)
        AppendCharacter49()
    End Sub

    Public Sub AppendCharacter49()
        _charBuffer.Add("E"c)
        AppendCharacter50()
    End Sub

    Public Sub AppendCharacter50()
        _charBuffer.Add("w"c)
        AppendCharacter512()
    End Sub

    Public Sub AppendCharacter512()
        _charBuffer.Add("e"c)
        AppendCharacter524()
    End Sub

    Public Sub AppendCharacter524()
        _charBuffer.Add("i"c)
        AppendCharacter533()
    End Sub

    Public Sub AppendCharacter533()
        _charBuffer.Add("w"c)
        AppendCharacter542()
    End Sub

    Public Sub AppendCharacter542()
        _charBuffer.Add("R"c)
        AppendCharacter553()
    End Sub

    Public Sub AppendCharacter553()
        _charBuffer.Add("t"c)
        AppendCharacter562()
    End Sub

    Public Sub AppendCharacter562()
        _charBuffer.Add("o"c)
        AppendCharacter57()
    End Sub

    Public Sub AppendCharacter57()
        _charBuffer.Add("v"c)
        AppendCharacter58()
    End Sub

    Public Sub AppendCharacter58()
        _charBuffer.Add("R"c)
        AppendCharacter59()
    End Sub

    Public Sub AppendCharacter59()
        _charBuffer.Add("x"c)
        AppendCharacter602()
    End Sub

    Public Sub AppendCharacter602()
        _charBuffer.Add("k"c)
        AppendCharacter613()
    End Sub

    Public Sub AppendCharacter613()
        _charBuffer.Add("S"c)
        AppendCharacter622()
    End Sub

    Public Sub AppendCharacter622()
        _charBuffer.Add("u"c)
        AppendCharacter63()
    End Sub

    Public Sub AppendCharacter63()
        _charBuffer.Add("e"c)
        AppendCharacter642()
    End Sub

    Public Sub AppendCharacter642()
        _charBuffer.Add("u"c)
        AppendCharacter652()
    End Sub

    Public Sub AppendCharacter652()
        _charBuffer.Add("J"c)
        AppendCharacter66()
    End Sub

    Public Sub AppendCharacter66()
        _charBuffer.Add("B"c)
        AppendCharacter672()
    End Sub

    Public Sub AppendCharacter672()
        _charBuffer.Add("U"c)
        AppendCharacter683()
    End Sub

    Public Sub AppendCharacter683()
        _charBuffer.Add("h"c)
        AppendCharacter693()
    End Sub

    Public Sub AppendCharacter693()
        _charBuffer.Add("y"c)
        AppendCharacter70()
    End Sub

    Public Sub AppendCharacter70()
        _charBuffer.Add("j"c)
        AppendCharacter71()
    End Sub

    Public Sub AppendCharacter71()
        _charBuffer.Add("V"c)
        AppendCharacter722()
    End Sub

    Public Sub AppendCharacter722()
        _charBuffer.Add("T"c)
        AppendCharacter73()
    End Sub

    Public Sub AppendCharacter73()
        _charBuffer.Add("B"c)
        AppendCharacter742()
    End Sub

    Public Sub AppendCharacter742()
        _charBuffer.Add("U"c)
        AppendCharacter753()
    End Sub

    Public Sub AppendCharacter753()
        _charBuffer.Add("H"c)
        AppendCharacter763()
    End Sub

    Public Sub AppendCharacter763()
        _charBuffer.Add("G"c)
        AppendCharacter77()
    End Sub

    Public Sub AppendCharacter77()
        _charBuffer.Add("c"c)
        AppendCharacter783()
    End Sub

    Public Sub AppendCharacter783()
        _charBuffer.Add("Z"c)
        AppendCharacter793()
    End Sub

    Public Sub AppendCharacter793()
        _charBuffer.Add("P"c)
        AppendCharacter803()
    End Sub

    Public Sub AppendCharacter803()
        _charBuffer.Add("z"c)
        AppendCharacter81()
    End Sub

    Public Sub AppendCharacter81()
        _charBuffer.Add("m"c)
        AppendCharacter82()
    End Sub

    Public Sub AppendCharacter82()
        _charBuffer.Add("e"c)
        AppendCharacter833()
    End Sub

    Public Sub AppendCharacter833()
        _charBuffer.Add("N"c)
        AppendCharacter842()
    End Sub

    Public Sub AppendCharacter842()
        _charBuffer.Add("x"c)
        AppendCharacter853()
    End Sub

    Public Sub AppendCharacter853()
        _charBuffer.Add("s"c)
        AppendCharacter86()
    End Sub

    Public Sub AppendCharacter86()
        _charBuffer.Add("K"c)
        AppendCharacter872()
    End Sub

    Public Sub AppendCharacter872()
        _charBuffer.Add("k"c)
        AppendCharacter883()
    End Sub

    Public Sub AppendCharacter883()
        _charBuffer.Add("p"c)
        AppendCharacter892()
    End Sub

    Public Sub AppendCharacter892()
        _charBuffer.Add("g"c)
        AppendCharacter902()
    End Sub

    Public Sub AppendCharacter902()
        _charBuffer.Add("Z"c)
        AppendCharacter912()
    End Sub

    Public Sub AppendCharacter912()
        _charBuffer.Add("J"c)
        AppendCharacter922()
    End Sub

    Public Sub AppendCharacter922()
        _charBuffer.Add("y"c)
        AppendCharacter932()
    End Sub

    Public Sub AppendCharacter932()
        _charBuffer.Add("F"c)
        AppendCharacter943()
    End Sub

    Public Sub AppendCharacter943()
        _charBuffer.Add("V"c)
        AppendCharacter952()
    End Sub

    Public Sub AppendCharacter952()
        _charBuffer.Add("j"c)
        AppendCharacter963()
    End Sub

    Public Sub AppendCharacter963()
        _charBuffer.Add("e"c)
        AppendCharacter972()
    End Sub

    Public Sub AppendCharacter972()
        _charBuffer.Add("X"c)
        AppendCharacter98()
    End Sub

    Public Sub AppendCharacter98()
        _charBuffer.Add("T"c)
        AppendCharacter993()
    End Sub

    Public Sub AppendCharacter993()
        _charBuffer.Add("K"c)
        AppendCharacter100()
    End Sub

    Public Sub AppendCharacter100()
        _charBuffer.Add("W"c)
        AppendCharacter101()
    End Sub

    Public Sub AppendCharacter101()
        _charBuffer.Add("F"c)
        AppendCharacter1023()
    End Sub

    Public Sub AppendCharacter1023()
        _charBuffer.Add("V"c)
        AppendCharacter1032()
    End Sub

    Public Sub AppendCharacter1032()
        _charBuffer.Add("h"c)
        AppendCharacter104()
    End Sub

    Public Sub AppendCharacter104()
        _charBuffer.Add("U"c)
        AppendCharacter1054()
    End Sub

    Public Sub AppendCharacter1054()
        _charBuffer.Add("a"c)
        AppendCharacter1064()
    End Sub

    Public Sub AppendCharacter1064()
        _charBuffer.Add("L"c)
        AppendCharacter107()
    End Sub

    Public Sub AppendCharacter107()
        _charBuffer.Add("h"c)
        AppendCharacter1082()
    End Sub

    Public Sub AppendCharacter1082()
        _charBuffer.Add("b"c)
        AppendCharacter1094()
    End Sub

    Public Sub AppendCharacter1094()
        _charBuffer.Add("J"c)
        AppendCharacter1102()
    End Sub

    Public Sub AppendCharacter1102()
        _charBuffer.Add("m"c)
        AppendCharacter1113()
    End Sub

    Public Sub AppendCharacter1113()
        _charBuffer.Add("M"c)
        AppendCharacter1126()
    End Sub

    Public Sub AppendCharacter1126()
        _charBuffer.Add("V"c)
        AppendCharacter1135()
    End Sub

    Public Sub AppendCharacter1135()
        _charBuffer.Add("B"c)
        AppendCharacter1146()
    End Sub

    Public Sub AppendCharacter1146()
        _charBuffer.Add("x"c)
        AppendCharacter1154()
    End Sub

    Public Sub AppendCharacter1154()
        _charBuffer.Add("y"c)
        AppendCharacter1162()
    End Sub

    Public Sub AppendCharacter1162()
        _charBuffer.Add("o"c)
        AppendCharacter117()
    End Sub

    Public Sub AppendCharacter117()
        ' This step and the next both add "g". A List keeps duplicates, so the key holds two "g"
        ' characters in a row at this point.
        _charBuffer.Add("g"c)
        AppendCharacter1182()
    End Sub

    Public Sub AppendCharacter1182()
        ' Removing or merging either of these two "g" steps shortens the key by one character and
        ' shifts every later character one position earlier.
        _charBuffer.Add("g"c)
        AppendCharacter1194()
    End Sub

    Public Sub AppendCharacter1194()
        _charBuffer.Add("C"c)
        AppendCharacter1202()
    End Sub

    Public Sub AppendCharacter1202()
        _charBuffer.Add("z"c)
        AppendCharacter1212()
    End Sub

    Public Sub AppendCharacter1212()
        _charBuffer.Add("Q"c)
        AppendCharacter1226()
    End Sub

    Public Sub AppendCharacter1226()
        _charBuffer.Add("f"c)
        AppendCharacter1236()
    End Sub

    Public Sub AppendCharacter1236()
        _charBuffer.Add("A"c)
        AppendCharacter1245()
    End Sub

    Public Sub AppendCharacter1245()
        _charBuffer.Add("Y"c)
        AppendCharacter125()
    End Sub

    Public Sub AppendCharacter125()
        _charBuffer.Add("Z"c)
        AppendCharacter1263()
    End Sub

    Public Sub AppendCharacter1263()
        _charBuffer.Add("X"c)
        AppendCharacter1275()
    End Sub

    Public Sub AppendCharacter1275()
        _charBuffer.Add("O"c)
        AppendCharacter1283()
    End Sub

    Public Sub AppendCharacter1283()
        _charBuffer.Add("g"c)
        AppendCharacter1292()
    End Sub

    Public Sub AppendCharacter1292()
        ' To insert a character, make the earlier step call the new step, and make the new step
        ' call the step that used to come next. A step that no other step calls never runs from
        ' the chain.
        _charBuffer.Add("k"c)
        AppendCharacter1306()
    End Sub

    Public Sub AppendCharacter1306()
        _charBuffer.Add("d"c)
        AppendCharacter1315()
    End Sub

    Public Sub AppendCharacter1315()
        _charBuffer.Add("i"c)
        AppendCharacter1326()
    End Sub

    Public Sub AppendCharacter1326()
        _charBuffer.Add("I"c)
        AppendCharacter1332()
    End Sub

    Public Sub AppendCharacter1332()
        _charBuffer.Add("P"c)
        AppendCharacter134()
    End Sub

    Public Sub AppendCharacter134()
        _charBuffer.Add("s"c)
        AppendCharacter1352()
    End Sub

    Public Sub AppendCharacter1352()
        _charBuffer.Add("u"c)
        AppendCharacter136()
    End Sub

    Public Sub AppendCharacter136()
        _charBuffer.Add("R"c)
        AppendCharacter1373()
    End Sub

    Public Sub AppendCharacter1373()
        _charBuffer.Add("x"c)
        AppendCharacter1383()
    End Sub

    Public Sub AppendCharacter1383()
        _charBuffer.Add("s"c)
        AppendCharacter1395()
    End Sub

    Public Sub AppendCharacter1395()
        _charBuffer.Add("X"c)
        AppendCharacter140()
    End Sub

    Public Sub AppendCharacter140()
        _charBuffer.Add("h"c)
        AppendCharacter1414()
    End Sub

    Public Sub AppendCharacter1414()
        _charBuffer.Add("d"c)
        AppendCharacter1422()
    End Sub

    Public Sub AppendCharacter1422()
        _charBuffer.Add("I"c)
        AppendCharacter1435()
    End Sub

    Public Sub AppendCharacter1435()
        _charBuffer.Add("f"c)
        AppendCharacter144()
    End Sub

    Public Sub AppendCharacter144()
        _charBuffer.Add("t"c)
        AppendCharacter145()
    End Sub

    Public Sub AppendCharacter145()
        _charBuffer.Add("N"c)
        AppendCharacter1466()
    End Sub

    Public Sub AppendCharacter1466()
        _charBuffer.Add("o"c)
        AppendCharacter1475()
    End Sub

    Public Sub AppendCharacter1475()
        _charBuffer.Add("w"c)
        AppendCharacter1484()
    End Sub

    Public Sub AppendCharacter1484()
        _charBuffer.Add("H"c)
        AppendCharacter1493()
    End Sub

    Public Sub AppendCharacter1493()
        _charBuffer.Add("W"c)
        AppendCharacter1502()
    End Sub

    ''' <summary>
    ''' Last character appended in this file, the 150th counted from AppendCharacter154.
    ''' </summary>
    Public Sub AppendCharacter1502()
        ' If any later call throws, the characters already added stay in the buffer, because each
        ' Add happens before the next call.
        _charBuffer.Add("v"c)
        ' Passes control on to AppendCharStep161. Anything it adds follows these 150 characters in
        ' the buffer.
        AppendCharStep161()
    End Sub

End Module
