Partial Module Module1

    ''' <summary>
    ''' Head of a chain of 150 steps, one per method from AppendStep001 to AppendStep1502. Each step
    ''' adds exactly one character, so a full run from here grows the buffer by 150 before
    ''' AppendChar00110 is reached. The calls nest rather than loop, so the stack holds all 150
    ''' frames at the deepest point.
    ''' </summary>
    Public Sub AppendStep001()
        ' The argument is a one-character String literal, not a Char literal like "J"c. Adding it
        ' to a List(Of Char) relies on an implicit String-to-Char conversion, which keeps only the
        ' first character. A longer literal would silently drop the rest, and this line will not
        ' compile under Option Strict On.
        _charBuffer.Add("J")
        ' Each step appends its character before calling the next, so the buffer fills in call
        ' order, not in the order the methods appear in the file. Swapping two calls anywhere in
        ' the chain swaps the matching characters in the result.
        AppendStep0025()
    End Sub

    ''' <summary>
    ''' Every step is Public, so a caller can enter the chain partway along. Entering here appends
    ''' only this character and those after it, for example 149 characters instead of 150, with "J"
    ''' missing from the front.
    ''' </summary>
    Public Sub AppendStep0025()
        _charBuffer.Add("H")
        AppendStep0035()
    End Sub

    Public Sub AppendStep0035()
        _charBuffer.Add("i")
        AppendStep0045()
    End Sub

    Public Sub AppendStep0045()
        _charBuffer.Add("e")
        AppendStep0052()
    End Sub

    ''' <summary>
    ''' Nothing checks the buffer's contents or length between steps. A second run without clearing
    ''' the list appends a second full copy after the first, for example 300 characters after two
    ''' runs from AppendStep001.
    ''' </summary>
    Public Sub AppendStep0052()
        _charBuffer.Add("m")
        AppendStep0064()
    End Sub

    Public Sub AppendStep0064()
        _charBuffer.Add("A")
        AppendStep0072()
    End Sub

    Public Sub AppendStep0072()
        _charBuffer.Add("m")
        AppendStep0082()
    End Sub

    Public Sub AppendStep0082()
        _charBuffer.Add("C")
        AppendStep009()
    End Sub

    Public Sub AppendStep009()
        _charBuffer.Add("n")
        AppendStep0103()
    End Sub

    Public Sub AppendStep0103()
        _charBuffer.Add("I")
        AppendStep0112()
    End Sub

    Public Sub AppendStep0112()
        _charBuffer.Add("y")
        AppendStep0124()
    End Sub

    Public Sub AppendStep0124()
        _charBuffer.Add("v")
        AppendStep0132()
    End Sub

    Public Sub AppendStep0132()
        _charBuffer.Add("m")
        AppendStep0143()
    End Sub

    Public Sub AppendStep0143()
        _charBuffer.Add("M")
        AppendStep0154()
    End Sub

    Public Sub AppendStep0154()
        _charBuffer.Add("X")
        AppendStep0163()
    End Sub

    Public Sub AppendStep0163()
        _charBuffer.Add("r")
        AppendStep0173()
    End Sub

    Public Sub AppendStep0173()
        _charBuffer.Add("p")
        AppendStep0183()
    End Sub

    Public Sub AppendStep0183()
        _charBuffer.Add("Y")
        AppendStep019()
    End Sub

    Public Sub AppendStep019()
        _charBuffer.Add("a")
        AppendStep0203()
    End Sub

    Public Sub AppendStep0203()
        _charBuffer.Add("t")
        AppendStep0212()
    End Sub

    Public Sub AppendStep0212()
        _charBuffer.Add("X")
        AppendStep0222()
    End Sub

    Public Sub AppendStep0222()
        _charBuffer.Add("v")
        AppendStep0235()
    End Sub

    Public Sub AppendStep0235()
        _charBuffer.Add("C")
        AppendStep0243()
    End Sub

    Public Sub AppendStep0243()
        _charBuffer.Add("Z")
        AppendStep025()
    End Sub

    Public Sub AppendStep025()
        _charBuffer.Add("l")
        AppendStep0263()
    End Sub

    Public Sub AppendStep0263()
        _charBuffer.Add("E")
        AppendStep027()
    End Sub

    Public Sub AppendStep027()
        _charBuffer.Add("g")
        AppendStep0282()
    End Sub

    Public Sub AppendStep0282()
        _charBuffer.Add("w")
        AppendStep029()
    End Sub

    Public Sub AppendStep029()
        _charBuffer.Add("x")
        AppendStep0302()
    End Sub

    Public Sub AppendStep0302()
        _charBuffer.Add("g")
        AppendStep0312()
    End Sub

    Public Sub AppendStep0312()
        _charBuffer.Add("Z")
        AppendStep0323()
    End Sub

    Public Sub AppendStep0323()
        _charBuffer.Add("U")
        AppendStep0333()
    End Sub

    Public Sub AppendStep0333()
        _charBuffer.Add("H")
        AppendStep0345()
    End Sub

    Public Sub AppendStep0345()
        _charBuffer.Add("t")
        AppendStep0354()
    End Sub

    Public Sub AppendStep0354()
        _charBuffer.Add("Q")
        AppendStep036()
    End Sub

    Public Sub AppendStep036()
        _charBuffer.Add("c")
        AppendStep0375()
    End Sub

    Public Sub AppendStep0375()
        _charBuffer.Add("i")
        AppendStep0384()
    End Sub

    Public Sub AppendStep0384()
        _charBuffer.Add("A")
        AppendStep0395()
    End Sub

    Public Sub AppendStep0395()
        _charBuffer.Add("X")
        AppendStep0404()
    End Sub

    Public Sub AppendStep0404()
        _charBuffer.Add("L")
        AppendStep0413()
    End Sub

    Public Sub AppendStep0413()
        _charBuffer.Add("o")
        AppendStep0425()
    End Sub

    Public Sub AppendStep0425()
        _charBuffer.Add("h")
        AppendStep0434()
    End Sub

    Public Sub AppendStep0434()
        _charBuffer.Add("b")
        AppendStep0444()
    End Sub

    Public Sub AppendStep0444()
        _charBuffer.Add("n")
        AppendStep045()
    End Sub

    Public Sub AppendStep045()
        _charBuffer.Add("u")
        AppendStep046()
    End Sub

    Public Sub AppendStep046()
        _charBuffer.Add("C")
        AppendStep0473()
    End Sub

    Public Sub AppendStep0473()
        _charBuffer.Add("g")
        AppendStep048()
    End Sub

    Public Sub AppendStep048()
        _charBuffer.Add("G")
        AppendStep0493()
    End Sub

    Public Sub AppendStep0493()
        _charBuffer.Add("S")
        AppendStep050()
    End Sub

    Public Sub AppendStep050()
        _charBuffer.Add("e")
        AppendStep0513()
    End Sub

    Public Sub AppendStep0513()
        _charBuffer.Add("g")
        AppendStep0524()
    End Sub

    Public Sub AppendStep0524()
        _charBuffer.Add("L")
        AppendStep053()
    End Sub

    Public Sub AppendStep053()
        _charBuffer.Add("P")
        AppendStep0543()
    End Sub

    Public Sub AppendStep0543()
        _charBuffer.Add("U")
        AppendStep0552()
    End Sub

    ''' <summary>
    ''' A step that throws stops the whole chain. Characters already added stay in the buffer and
    ''' later ones are never added, so the list is left holding only a prefix of the sequence.
    ''' </summary>
    Public Sub AppendStep0552()
        _charBuffer.Add("x")
        AppendStep056()
    End Sub

    Public Sub AppendStep056()
        _charBuffer.Add("N")
        AppendStep0572()
    End Sub

    Public Sub AppendStep0572()
        _charBuffer.Add("E")
        AppendStep0585()
    End Sub

    Public Sub AppendStep0585()
        _charBuffer.Add("J")
        AppendStep0593()
    End Sub

    Public Sub AppendStep0593()
        _charBuffer.Add("t")
        AppendStep0602()
    End Sub

    Public Sub AppendStep0602()
        _charBuffer.Add("h")
        AppendStep061()
    End Sub

    Public Sub AppendStep061()
        _charBuffer.Add("T")
        AppendStep062()
    End Sub

    Public Sub AppendStep062()
        _charBuffer.Add("q")
        AppendStep0635()
    End Sub

    Public Sub AppendStep0635()
        _charBuffer.Add("E")
        AppendStep0644()
    End Sub

    Public Sub AppendStep0644()
        _charBuffer.Add("H")
        AppendStep0652()
    End Sub

    Public Sub AppendStep0652()
        _charBuffer.Add("i")
        AppendStep0665()
    End Sub

    Public Sub AppendStep0665()
        _charBuffer.Add("d")
        AppendStep0673()
    End Sub

    Public Sub AppendStep0673()
        _charBuffer.Add("n")
        AppendStep068()
    End Sub

    Public Sub AppendStep068()
        _charBuffer.Add("s")
        AppendStep069()
    End Sub

    Public Sub AppendStep069()
        _charBuffer.Add("w")
        AppendStep0702()
    End Sub

    Public Sub AppendStep0702()
        _charBuffer.Add("v")
        AppendStep0712()
    End Sub

    Public Sub AppendStep0712()
        _charBuffer.Add("I")
        AppendStep0722()
    End Sub

    Public Sub AppendStep0722()
        _charBuffer.Add("p")
        AppendStep0734()
    End Sub

    Public Sub AppendStep0734()
        _charBuffer.Add("A")
        AppendStep0744()
    End Sub

    Public Sub AppendStep0744()
        _charBuffer.Add("O")
        AppendStep0752()
    End Sub

    Public Sub AppendStep0752()
        _charBuffer.Add("E")
        AppendStep076()
    End Sub

    Public Sub AppendStep076()
        _charBuffer.Add("q")
        AppendStep0772()
    End Sub

    Public Sub AppendStep0772()
        _charBuffer.Add("U")
        AppendStep0783()
    End Sub

    Public Sub AppendStep0783()
        _charBuffer.Add("P")
        AppendStep0793()
    End Sub

    Public Sub AppendStep0793()
        _charBuffer.Add("e")
        AppendStep0804()
    End Sub

    Public Sub AppendStep0804()
        _charBuffer.Add("i")
        AppendStep0813()
    End Sub

    Public Sub AppendStep0813()
        _charBuffer.Add("X")
        AppendStep0823()
    End Sub

    Public Sub AppendStep0823()
        _charBuffer.Add("Z")
        AppendStep0833()
    End Sub

    Public Sub AppendStep0833()
        _charBuffer.Add("e")
        AppendStep0845()
    End Sub

    Public Sub AppendStep0845()
        _charBuffer.Add("T")
        AppendStep0854()
    End Sub

    Public Sub AppendStep0854()
        _charBuffer.Add("A")
        AppendStep0862()
    End Sub

    Public Sub AppendStep0862()
        _charBuffer.Add("N")
        AppendStep087()
    End Sub

    Public Sub AppendStep087()
        _charBuffer.Add("F")
        AppendStep0884()
    End Sub

    Public Sub AppendStep0884()
        _charBuffer.Add("n")
        AppendStep0892()
    End Sub

    Public Sub AppendStep0892()
        _charBuffer.Add("v")
        AppendStep0905()
    End Sub

    Public Sub AppendStep0905()
        _charBuffer.Add("C")
        AppendStep091()
    End Sub

    Public Sub AppendStep091()
        _charBuffer.Add("X")
        AppendStep0924()
    End Sub

    Public Sub AppendStep0924()
        _charBuffer.Add("Z")
        AppendStep0934()
    End Sub

    Public Sub AppendStep0934()
        _charBuffer.Add("H")
        AppendStep0945()
    End Sub

    Public Sub AppendStep0945()
        _charBuffer.Add("p")
        AppendStep0953()
    End Sub

    Public Sub AppendStep0953()
        _charBuffer.Add("r")
        AppendStep096()
    End Sub

    Public Sub AppendStep096()
        _charBuffer.Add("y")
        AppendStep097()
    End Sub

    Public Sub AppendStep097()
        _charBuffer.Add("c")
        AppendStep0982()
    End Sub

    Public Sub AppendStep0982()
        _charBuffer.Add("T")
        AppendStep0995()
    End Sub

    Public Sub AppendStep0995()
        _charBuffer.Add("E")
        AppendStep1003()
    End Sub

    Public Sub AppendStep1003()
        _charBuffer.Add("R")
        AppendStep1014()
    End Sub

    Public Sub AppendStep1014()
        _charBuffer.Add("O")
        AppendStep1024()
    End Sub

    Public Sub AppendStep1024()
        _charBuffer.Add("o")
        AppendStep1032()
    End Sub

    Public Sub AppendStep1032()
        _charBuffer.Add("K")
        AppendStep1045()
    End Sub

    Public Sub AppendStep1045()
        _charBuffer.Add("W")
        AppendStep1054()
    End Sub

    Public Sub AppendStep1054()
        _charBuffer.Add("V")
        AppendStep106()
    End Sub

    Public Sub AppendStep106()
        _charBuffer.Add("r")
        AppendStep1072()
    End Sub

    Public Sub AppendStep1072()
        _charBuffer.Add("L")
        AppendStep108()
    End Sub

    Public Sub AppendStep108()
        _charBuffer.Add("A")
        AppendStep1094()
    End Sub

    Public Sub AppendStep1094()
        _charBuffer.Add("P")
        AppendStep1104()
    End Sub

    Public Sub AppendStep1104()
        _charBuffer.Add("H")
        AppendStep1114()
    End Sub

    Public Sub AppendStep1114()
        _charBuffer.Add("t")
        AppendStep1123()
    End Sub

    Public Sub AppendStep1123()
        _charBuffer.Add("o")
        AppendStep1136()
    End Sub

    Public Sub AppendStep1136()
        _charBuffer.Add("e")
        AppendStep1143()
    End Sub

    Public Sub AppendStep1143()
        _charBuffer.Add("K")
        AppendStep1154()
    End Sub

    Public Sub AppendStep1154()
        _charBuffer.Add("K")
        AppendStep1165()
    End Sub

    Public Sub AppendStep1165()
        _charBuffer.Add("u")
        AppendStep1173()
    End Sub

    Public Sub AppendStep1173()
        _charBuffer.Add("M")
        AppendStep1184()
    End Sub

    Public Sub AppendStep1184()
        _charBuffer.Add("l")
        AppendStep1192()
    End Sub

    Public Sub AppendStep1192()
        _charBuffer.Add("H")
        AppendStep1204()
    End Sub

    Public Sub AppendStep1204()
        _charBuffer.Add("V")
        AppendStep1212()
    End Sub

    Public Sub AppendStep1212()
        _charBuffer.Add("X")
        AppendStep1224()
    End Sub

    Public Sub AppendStep1224()
        _charBuffer.Add("A")
        AppendStep1233()
    End Sub

    Public Sub AppendStep1233()
        _charBuffer.Add("w")
        AppendStep1246()
    End Sub

    Public Sub AppendStep1246()
        _charBuffer.Add("t")
        AppendStep1256()
    End Sub

    Public Sub AppendStep1256()
        _charBuffer.Add("X")
        AppendStep1264()
    End Sub

    Public Sub AppendStep1264()
        _charBuffer.Add("j")
        AppendStep1274()
    End Sub

    Public Sub AppendStep1274()
        _charBuffer.Add("i")
        AppendStep1282()
    End Sub

    Public Sub AppendStep1282()
        _charBuffer.Add("L")
        AppendStep1292()
    End Sub

    Public Sub AppendStep1292()
        _charBuffer.Add("W")
        AppendStep1306()
    End Sub

    Public Sub AppendStep1306()
        _charBuffer.Add("G")
        AppendStep1314()
    End Sub

    Public Sub AppendStep1314()
        _charBuffer.Add("N")
        AppendStep1322()
    End Sub

    Public Sub AppendStep1322()
        _charBuffer.Add("B")
        AppendStep133()
    End Sub

    Public Sub AppendStep133()
        _charBuffer.Add("L")
        AppendStep1346()
    End Sub

    Public Sub AppendStep1346()
        _charBuffer.Add("N")
        AppendStep1354()
    End Sub

    Public Sub AppendStep1354()
        _charBuffer.Add("U")
        AppendStep1362()
    End Sub

    Public Sub AppendStep1362()
        _charBuffer.Add("j")
        AppendStep1373()
    End Sub

    Public Sub AppendStep1373()
        _charBuffer.Add("O")
        AppendStep1385()
    End Sub

    Public Sub AppendStep1385()
        _charBuffer.Add("H")
        AppendStep1394()
    End Sub

    Public Sub AppendStep1394()
        _charBuffer.Add("x")
        AppendStep1403()
    End Sub

    Public Sub AppendStep1403()
        _charBuffer.Add("I")
        AppendStep141()
    End Sub

    Public Sub AppendStep141()
        _charBuffer.Add("C")
        AppendStep1422()
    End Sub

    Public Sub AppendStep1422()
        _charBuffer.Add("F")
        AppendStep1436()
    End Sub

    Public Sub AppendStep1436()
        _charBuffer.Add("X")
        AppendStep144()
    End Sub

    Public Sub AppendStep144()
        _charBuffer.Add("o")
        AppendStep1453()
    End Sub

    Public Sub AppendStep1453()
        _charBuffer.Add("J")
        AppendStep1466()
    End Sub

    Public Sub AppendStep1466()
        _charBuffer.Add("j")
        AppendStep1472()
    End Sub

    Public Sub AppendStep1472()
        _charBuffer.Add("v")
        AppendStep1485()
    End Sub

    Public Sub AppendStep1485()
        _charBuffer.Add("w")
        AppendStep149()
    End Sub

    Public Sub AppendStep149()
        _charBuffer.Add("f")
        AppendStep1502()
    End Sub

    ''' <summary>
    ''' Last step whose character is visible in this module. It is the 150th append counted from
    ''' AppendStep001.
    ''' </summary>
    Public Sub AppendStep1502()
        _charBuffer.Add("x")
        ' The chain continues into AppendChar00110 before this method returns. So when
        ' AppendStep001 returns to its caller, everything that call does has already run too.
        AppendChar00110()
    End Sub

End Module
