Partial Module Module1

#Region "Monstrosity"
    ''' <summary>
    ''' Entry point of the chain, which adds 151 characters in total. Calling any later step
    ''' directly appends only the tail of the sequence from that step on.
    ''' </summary>
    Public Sub AppendStep0013()
        _charBuffer.Add("E")
        ' Each step calls the next before it returns, so the calls nest instead of running one
        ' after another. A full run is about 152 frames deep when AppendCharacterStep001 is
        ' reached, and no step has returned by then.
        AppendStep0023()
    End Sub
    ''' <summary>
    ''' The text depends only on which step each method calls, never on the numbers in the method
    ''' names. To insert, drop or reorder a character, change the call in the step before it, or
    ''' that character's step is skipped or left unreachable.
    ''' </summary>
    Public Sub AppendStep0023()
        _charBuffer.Add("j")
        AppendStep0034()
    End Sub
    Public Sub AppendStep0034()
        _charBuffer.Add("B")
        AppendStep0043()
    End Sub
    Public Sub AppendStep0043()
        _charBuffer.Add("X")
        AppendStep0053()
    End Sub
    Public Sub AppendStep0053()
        _charBuffer.Add("l")
        AppendStep0065()
    End Sub
    Public Sub AppendStep0065()
        _charBuffer.Add("B")
        AppendStep0075()
    End Sub
    Public Sub AppendStep0075()
        _charBuffer.Add("I")
        AppendStep0084()
    End Sub
    Public Sub AppendStep0084()
        _charBuffer.Add("A")
        AppendStep0094()
    End Sub
    Public Sub AppendStep0094()
        _charBuffer.Add("G")
        AppendStep0102()
    End Sub
    Public Sub AppendStep0102()
        _charBuffer.Add("v")
        AppendStep0114()
    End Sub
    Public Sub AppendStep0114()
        _charBuffer.Add("m")
        ' This jump from a four-digit name to a three-digit one is normal for this chain. The
        ' names do not sort into call order, so reading the steps in sorted order does not give
        ' the text.
        AppendStep012()
    End Sub
    Public Sub AppendStep012()
        _charBuffer.Add("h")
        AppendStep0135()
    End Sub
    Public Sub AppendStep0135()
        _charBuffer.Add("U")
        AppendStep0145()
    End Sub
    Public Sub AppendStep0145()
        _charBuffer.Add("H")
        AppendStep0152()
    End Sub
    Public Sub AppendStep0152()
        _charBuffer.Add("l")
        AppendStep016()
    End Sub
    Public Sub AppendStep016()
        _charBuffer.Add("p")
        AppendStep0174()
    End Sub

    Public Sub AppendStep0174()
        _charBuffer.Add("O")
        AppendStep0182()
    End Sub
    Public Sub AppendStep0182()
        _charBuffer.Add("I")
        AppendStep0192()
    End Sub

    Public Sub AppendStep0192()
        _charBuffer.Add("o")
        AppendStep0204()
    End Sub
    Public Sub AppendStep0204()
        _charBuffer.Add("N")
        AppendStep0215()
    End Sub
    Public Sub AppendStep0215()
        _charBuffer.Add("P")
        AppendStep022()
    End Sub

    Public Sub AppendStep022()
        _charBuffer.Add("v")
        AppendStep023()
    End Sub
    Public Sub AppendStep023()
        _charBuffer.Add("i")
        AppendStep0244()
    End Sub
    Public Sub AppendStep0244()
        _charBuffer.Add("L")
        AppendStep0254()
    End Sub
    Public Sub AppendStep0254()
        _charBuffer.Add("r")
        AppendStep0262()
    End Sub
    Public Sub AppendStep0262()
        _charBuffer.Add("f")
        AppendStep0275()
    End Sub
    Public Sub AppendStep0275()
        _charBuffer.Add("C")
        AppendStep0285()
    End Sub
    Public Sub AppendStep0285()
        _charBuffer.Add("p")
        AppendStep0293()
    End Sub
    Public Sub AppendStep0293()
        _charBuffer.Add("v")
        AppendStep0303()
    End Sub
    Public Sub AppendStep0303()
        _charBuffer.Add("C")
        AppendStep0315()
    End Sub
    Public Sub AppendStep0315()
        _charBuffer.Add("Y")
        AppendStep0325()
    End Sub

    Public Sub AppendStep0325()
        _charBuffer.Add("U")
        AppendStep0334()
    End Sub
    Public Sub AppendStep0334()
        _charBuffer.Add("S")
        AppendStep0342()
    End Sub
    Public Sub AppendStep0342()
        _charBuffer.Add("W")
        AppendStep035()
    End Sub
    Public Sub AppendStep035()
        _charBuffer.Add("D")
        AppendStep0362()
    End Sub
    Public Sub AppendStep0362()
        _charBuffer.Add("P")
        AppendStep037()
    End Sub
    Public Sub AppendStep037()
        _charBuffer.Add("q")
        AppendStep0383()
    End Sub
    Public Sub AppendStep0383()
        _charBuffer.Add("N")
        AppendStep039()
    End Sub
    Public Sub AppendStep039()
        _charBuffer.Add("c")
        AppendStep0402()
    End Sub
    Public Sub AppendStep0402()
        _charBuffer.Add("O")
        AppendStep041()
    End Sub
    Public Sub AppendStep041()
        _charBuffer.Add("I")
        AppendStep0423()
    End Sub
    Public Sub AppendStep0423()
        _charBuffer.Add("r")
        AppendStep0435()
    End Sub
    Public Sub AppendStep0435()
        _charBuffer.Add("A")
        AppendStep044()
    End Sub
    Public Sub AppendStep044()
        _charBuffer.Add("v")
        AppendStep0455()
    End Sub
    Public Sub AppendStep0455()
        _charBuffer.Add("x")
        AppendStep0462()
    End Sub


    Public Sub AppendStep0462()
        _charBuffer.Add("p")
        AppendStep0475()
    End Sub
    Public Sub AppendStep0475()
        _charBuffer.Add("t")
        AppendStep0483()
    End Sub
    Public Sub AppendStep0483()
        _charBuffer.Add("K")
        AppendStep0495()
    End Sub

    Public Sub AppendStep0495()
        _charBuffer.Add("l")
        AppendStep0502()
    End Sub
    Public Sub AppendStep0502()
        _charBuffer.Add("H")
        AppendStep0514()
    End Sub
    Public Sub AppendStep0514()
        _charBuffer.Add("Q")
        AppendStep0523()
    End Sub

    Public Sub AppendStep0523()
        _charBuffer.Add("n")
        AppendStep0532()
    End Sub
    Public Sub AppendStep0532()
        _charBuffer.Add("G")
        AppendStep0544()
    End Sub
    Public Sub AppendStep0544()
        _charBuffer.Add("k")
        AppendStep055()
    End Sub
    Public Sub AppendStep055()
        _charBuffer.Add("x")
        AppendStep0562()
    End Sub
    Public Sub AppendStep0562()
        _charBuffer.Add("I")
        AppendStep0573()
    End Sub
    Public Sub AppendStep0573()
        _charBuffer.Add("A")
        AppendStep0583()
    End Sub

    Public Sub AppendStep0583()
        _charBuffer.Add("p")
        AppendStep0592()
    End Sub
    Public Sub AppendStep0592()
        _charBuffer.Add("f")
        AppendStep0605()
    End Sub

    Public Sub AppendStep0605()
        _charBuffer.Add("G")
        AppendStep0614()
    End Sub
    Public Sub AppendStep0614()
        _charBuffer.Add("z")
        AppendStep0623()
    End Sub
    Public Sub AppendStep0623()
        _charBuffer.Add("T")
        AppendStep0632()
    End Sub
    Public Sub AppendStep0632()
        _charBuffer.Add("F")
        AppendStep0643()
    End Sub
    Public Sub AppendStep0643()
        _charBuffer.Add("D")
        AppendStep0653()
    End Sub

    Public Sub AppendStep0653()
        _charBuffer.Add("W")
        AppendStep0663()
    End Sub
    Public Sub AppendStep0663()
        _charBuffer.Add("S")
        AppendStep0674()
    End Sub
    Public Sub AppendStep0674()
        _charBuffer.Add("O")
        AppendStep0684()
    End Sub
    Public Sub AppendStep0684()
        _charBuffer.Add("y")
        AppendStep0692()
    End Sub
    Public Sub AppendStep0692()
        _charBuffer.Add("E")
        AppendStep070()
    End Sub
    Public Sub AppendStep070()
        _charBuffer.Add("W")
        AppendStep0713()
    End Sub
    Public Sub AppendStep0713()
        _charBuffer.Add("y")
        AppendStep0725()
    End Sub
    Public Sub AppendStep0725()
        _charBuffer.Add("A")
        AppendStep0733()
    End Sub
    Public Sub AppendStep0733()
        _charBuffer.Add("g")
        AppendStep0742()
    End Sub
    Public Sub AppendStep0742()
        _charBuffer.Add("Z")
        AppendStep0754()
    End Sub
    Public Sub AppendStep0754()
        _charBuffer.Add("F")
        AppendStep0764()
    End Sub
    Public Sub AppendStep0764()
        _charBuffer.Add("Y")
        AppendStep0774()
    End Sub
    Public Sub AppendStep0774()
        _charBuffer.Add("u")
        AppendStep0782()
    End Sub
    Public Sub AppendStep0782()
        _charBuffer.Add("n")
        AppendStep0795()
    End Sub
    Public Sub AppendStep0795()
        _charBuffer.Add("N")
        AppendStep0805()
    End Sub

    Public Sub AppendStep0805()
        _charBuffer.Add("C")
        AppendStep0815()
    End Sub

    Public Sub AppendStep0815()
        _charBuffer.Add("l")
        AppendStep0825()
    End Sub
    Public Sub AppendStep0825()
        _charBuffer.Add("r")
        AppendStep0834()
    End Sub

    Public Sub AppendStep0834()
        _charBuffer.Add("D")
        AppendStep084()
    End Sub
    Public Sub AppendStep084()
        _charBuffer.Add("n")
        AppendStep0853()
    End Sub
    Public Sub AppendStep0853()
        _charBuffer.Add("m")
        AppendStep0863()
    End Sub
    Public Sub AppendStep0863()
        _charBuffer.Add("l")
        AppendStep0875()
    End Sub
    Public Sub AppendStep0875()
        _charBuffer.Add("N")
        AppendStep0882()
    End Sub
    Public Sub AppendStep0882()
        _charBuffer.Add("i")
        AppendStep0894()
    End Sub
    Public Sub AppendStep0894()
        _charBuffer.Add("Y")
        AppendStep0904()
    End Sub

    Public Sub AppendStep0904()
        _charBuffer.Add("u")
        AppendStep0913()
    End Sub
    Public Sub AppendStep0913()
        _charBuffer.Add("O")
        AppendStep0922()
    End Sub
    Public Sub AppendStep0922()
        _charBuffer.Add("A")
        AppendStep0932()
    End Sub

    Public Sub AppendStep0932()
        _charBuffer.Add("i")
        AppendStep0944()
    End Sub
    Public Sub AppendStep0944()
        _charBuffer.Add("W")
        AppendStep0955()
    End Sub
    Public Sub AppendStep0955()
        _charBuffer.Add("P")
        AppendStep0965()
    End Sub


    Public Sub AppendStep0965()
        _charBuffer.Add("p")
        AppendStep0973()
    End Sub
    Public Sub AppendStep0973()
        _charBuffer.Add("l")
        AppendStep0985()
    End Sub
    Public Sub AppendStep0985()
        _charBuffer.Add("x")
        AppendStep0992()
    End Sub

    Public Sub AppendStep0992()
        _charBuffer.Add("Z")
        AppendStep1005()
    End Sub
    Public Sub AppendStep1005()
        _charBuffer.Add("f")
        AppendStep1016()
    End Sub
    Public Sub AppendStep1016()
        _charBuffer.Add("a")
        AppendStep1023()
    End Sub

    Public Sub AppendStep1023()
        _charBuffer.Add("v")
        AppendStep1036()
    End Sub
    Public Sub AppendStep1036()
        _charBuffer.Add("F")
        AppendStep1042()
    End Sub
    Public Sub AppendStep1042()
        _charBuffer.Add("P")
        AppendStep1052()
    End Sub
    Public Sub AppendStep1052()
        _charBuffer.Add("I")
        AppendStep1063()
    End Sub
    Public Sub AppendStep1063()
        _charBuffer.Add("Q")
        AppendStep1076()
    End Sub
    Public Sub AppendStep1076()
        _charBuffer.Add("H")
        AppendStep1083()
    End Sub


    Public Sub AppendStep1083()
        _charBuffer.Add("g")
        AppendStep1095()
    End Sub
    Public Sub AppendStep1095()
        _charBuffer.Add("f")
        AppendStep1102()
    End Sub
    Public Sub AppendStep1102()
        _charBuffer.Add("Z")
        AppendStep1113()
    End Sub
    Public Sub AppendStep1113()
        _charBuffer.Add("O")
        AppendStep1125()
    End Sub
    Public Sub AppendStep1125()
        _charBuffer.Add("N")
        AppendStep1133()
    End Sub

    Public Sub AppendStep1133()
        _charBuffer.Add("c")
        AppendStep1144()
    End Sub
    Public Sub AppendStep1144()
        ' This step adds the same character as the step before it, and both copies stay in the
        ' list. Merging adjacent steps that add equal characters would make the text one character
        ' shorter.
        _charBuffer.Add("c")
        AppendStep1153()
    End Sub
    Public Sub AppendStep1153()
        _charBuffer.Add("U")
        AppendStep1166()
    End Sub
    Public Sub AppendStep1166()
        _charBuffer.Add("I")
        AppendStep1176()
    End Sub

    Public Sub AppendStep1176()
        _charBuffer.Add("P")
        AppendStep1182()
    End Sub
    Public Sub AppendStep1182()
        _charBuffer.Add("R")
        AppendStep1194()
    End Sub

    Public Sub AppendStep1194()
        ' Another repeat of the previous step's character. Both entries count toward the
        ' 151-character length.
        _charBuffer.Add("R")
        AppendStep1205()
    End Sub
    Public Sub AppendStep1205()
        _charBuffer.Add("l")
        AppendStep1216()
    End Sub
    Public Sub AppendStep1216()
        _charBuffer.Add("E")
        AppendStep122()
    End Sub
    Public Sub AppendStep122()
        _charBuffer.Add("g")
        AppendStep1235()
    End Sub
    Public Sub AppendStep1235()
        _charBuffer.Add("a")
        AppendStep1244()
    End Sub
    Public Sub AppendStep1244()
        _charBuffer.Add("K")
        AppendStep1252()
    End Sub
    Public Sub AppendStep1252()
        _charBuffer.Add("H")
        AppendStep1262()
    End Sub

    Public Sub AppendStep1262()
        _charBuffer.Add("y")
        AppendStep1273()
    End Sub
    Public Sub AppendStep1273()
        _charBuffer.Add("R")
        AppendStep1284()
    End Sub
    Public Sub AppendStep1284()
        _charBuffer.Add("K")
        AppendStep1295()
    End Sub
    Public Sub AppendStep1295()
        ' Third consecutive pair of equal characters in this stretch, after the ones above. Keep
        ' both steps.
        _charBuffer.Add("K")
        AppendStep130()
    End Sub
    Public Sub AppendStep130()
        _charBuffer.Add("P")
        AppendStep131()
    End Sub

    Public Sub AppendStep131()
        _charBuffer.Add("n")
        AppendStep1323()
    End Sub
    Public Sub AppendStep1323()
        _charBuffer.Add("x")
        AppendStep1335()
    End Sub
    Public Sub AppendStep1335()
        _charBuffer.Add("N")
        AppendStep1345()
    End Sub
    Public Sub AppendStep1345()
        _charBuffer.Add("h")
        AppendStep1356()
    End Sub
    Public Sub AppendStep1356()
        _charBuffer.Add("c")
        AppendStep1365()
    End Sub
    Public Sub AppendStep1365()
        _charBuffer.Add("q")
        AppendStep1375()
    End Sub
    Public Sub AppendStep1375()
        _charBuffer.Add("l")
        AppendStep1384()
    End Sub
    Public Sub AppendStep1384()
        _charBuffer.Add("o")
        AppendStep1393()
    End Sub

    Public Sub AppendStep1393()
        _charBuffer.Add("f")
        AppendStep1404()
    End Sub
    Public Sub AppendStep1404()
        _charBuffer.Add("W")
        AppendStep1416()
    End Sub
    Public Sub AppendStep1416()
        _charBuffer.Add("d")
        AppendStep1423()
    End Sub
    Public Sub AppendStep1423()
        _charBuffer.Add("g")
        AppendStep1433()
    End Sub
    Public Sub AppendStep1433()
        _charBuffer.Add("D")
        AppendStep1443()
    End Sub
    Public Sub AppendStep1443()
        _charBuffer.Add("z")
        AppendStep1455()
    End Sub


    Public Sub AppendStep1455()
        _charBuffer.Add("f")
        AppendStep1462()
    End Sub
    Public Sub AppendStep1462()
        _charBuffer.Add("B")
        AppendStep1473()
    End Sub
    Public Sub AppendStep1473()
        _charBuffer.Add("Y")
        AppendStep1482()
    End Sub
    Public Sub AppendStep1482()
        _charBuffer.Add("G")
        AppendStep1492()
    End Sub
    Public Sub AppendStep1492()
        _charBuffer.Add("B")
        AppendStep1504()
    End Sub

    Public Sub AppendStep1504()
        _charBuffer.Add("H")
        AppendStep1514()
    End Sub
    Public Sub AppendStep1514()
        ' Last character of the sequence. When this Add completes, the list holds exactly 151 more
        ' entries than it did when AppendStep0013 was called.
        _charBuffer.Add("a")
        ' Hands off with the full sequence already in the list. This call runs inside every
        ' earlier step's frame, so any exception it throws unwinds back through the whole chain.
        ' The 151 characters stay in the list, because no step removes anything.
        AppendCharacterStep001()
    End Sub


#End Region


End Module
