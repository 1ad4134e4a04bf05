Partial Module Module1


    ''' <summary>
    ''' Entry point of the chain. Each step appends exactly one character and then calls the next
    ''' step, so one call adds 150 characters in a fixed order and then passes control to
    ''' AppendKeyChar0012. Calling it twice without clearing the buffer appends the whole run again.
    ''' </summary>
    Sub AppendCharStep0016()
        ' The one-character String literals are narrowed to Char when added. If a literal held
        ' more than one character, only its first would be stored, so every literal here must stay
        ' a single character.
        _charBuffer.Add("N")
        ' Every step makes its hand-over call after its own Add. This is what keeps the characters
        ' in step order, because each step appends before anything later in the chain can. Moving
        ' a call above its Add would reverse those characters.
        AppendCharStep00214()
    End Sub

    Sub AppendCharStep00214()
        _charBuffer.Add("D")
        AppendCharStep0036()
    End Sub

    Sub AppendCharStep0036()
        _charBuffer.Add("x")
        AppendCharStep00417()
    End Sub

    Sub AppendCharStep00417()
        _charBuffer.Add("L")
        AppendCharStep0059()
    End Sub

    Sub AppendCharStep0059()
        _charBuffer.Add("d")
        AppendCharStep0066()
    End Sub

    Sub AppendCharStep0066()
        _charBuffer.Add("K")
        AppendCharStep0072()
    End Sub

    Sub AppendCharStep0072()
        _charBuffer.Add("p")
        AppendCharStep00817()
    End Sub

    Sub AppendCharStep00817()
        _charBuffer.Add("Y")
        AppendCharStep00911()
    End Sub

    Sub AppendCharStep00911()
        _charBuffer.Add("O")
        AppendCharStep01013()
    End Sub
    Sub AppendCharStep01013()
        _charBuffer.Add("C")
        AppendCharStep0113()
    End Sub
    Sub AppendCharStep0113()
        _charBuffer.Add("Q")
        AppendCharStep0129()
    End Sub
    Sub AppendCharStep0129()
        _charBuffer.Add("i")
        AppendCharStep0132()
    End Sub
    Sub AppendCharStep0132()
        ' Repeated characters are expected. The list stores each Add at the next position and
        ' never merges equal values, so this "D" is separate from the one added at step 002.
        _charBuffer.Add("D")
        AppendCharStep01412()
    End Sub
    Sub AppendCharStep01412()
        _charBuffer.Add("A")
        AppendCharStep0159()
    End Sub
    Sub AppendCharStep0159()
        _charBuffer.Add("E")
        AppendCharStep0168()
    End Sub
    Sub AppendCharStep0168()
        _charBuffer.Add("y")
        AppendCharStep01710()
    End Sub
    Sub AppendCharStep01710()
        _charBuffer.Add("Q")
        AppendCharStep0183()
    End Sub
    Sub AppendCharStep0183()
        _charBuffer.Add("j")
        AppendCharStep0197()
    End Sub
    Sub AppendCharStep0197()
        _charBuffer.Add("H")
        AppendCharStep02013()
    End Sub
    Sub AppendCharStep02013()
        _charBuffer.Add("y")
        AppendCharStep02112()
    End Sub
    Sub AppendCharStep02112()
        _charBuffer.Add("P")
        AppendCharStep02215()
    End Sub
    Sub AppendCharStep02215()
        _charBuffer.Add("h")
        AppendCharStep02310()
    End Sub
    Sub AppendCharStep02310()
        _charBuffer.Add("N")
        AppendCharStep02413()
    End Sub
    Sub AppendCharStep02413()
        _charBuffer.Add("Z")
        AppendCharStep0256()
    End Sub
    Sub AppendCharStep0256()
        _charBuffer.Add("i")
        AppendCharStep02612()
    End Sub
    Sub AppendCharStep02612()
        _charBuffer.Add("p")
        AppendCharStep0272()
    End Sub
    Sub AppendCharStep0272()
        _charBuffer.Add("j")
        AppendCharStep0284()
    End Sub
    Sub AppendCharStep0284()
        _charBuffer.Add("a")
        AppendCharStep0292()
    End Sub
    Sub AppendCharStep0292()
        _charBuffer.Add("P")
        AppendCharStep0308()
    End Sub
    Sub AppendCharStep0308()
        _charBuffer.Add("l")
        AppendCharStep0316()
    End Sub
    Sub AppendCharStep0316()
        _charBuffer.Add("R")
        AppendCharStep03211()
    End Sub
    Sub AppendCharStep03211()
        _charBuffer.Add("E")
        AppendCharStep03311()
    End Sub
    Sub AppendCharStep03311()
        _charBuffer.Add("S")
        AppendCharStep03413()
    End Sub
    Sub AppendCharStep03413()
        _charBuffer.Add("O")
        AppendCharStep03511()
    End Sub
    Sub AppendCharStep03511()
        _charBuffer.Add("C")
        AppendCharStep0366()
    End Sub
    Sub AppendCharStep0366()
        _charBuffer.Add("B")
        AppendCharStep0374()
    End Sub
    Sub AppendCharStep0374()
        _charBuffer.Add("Q")
        AppendCharStep0389()
    End Sub
    Sub AppendCharStep0389()
        _charBuffer.Add("p")
        AppendCharStep03916()
    End Sub
    Sub AppendCharStep03916()
        _charBuffer.Add("t")
        AppendCharStep04016()
    End Sub
    Sub AppendCharStep04016()
        _charBuffer.Add("u")
        AppendCharStep0418()
    End Sub
    Sub AppendCharStep0418()
        _charBuffer.Add("S")
        AppendCharStep04214()
    End Sub
    Sub AppendCharStep04214()
        _charBuffer.Add("u")
        AppendCharStep0439()
    End Sub
    Sub AppendCharStep0439()
        _charBuffer.Add("G")
        AppendCharStep0442()
    End Sub
    Sub AppendCharStep0442()
        _charBuffer.Add("D")
        AppendCharStep0458()
    End Sub
    Sub AppendCharStep0458()
        _charBuffer.Add("I")
        AppendCharStep04615()
    End Sub
    Sub AppendCharStep04615()
        _charBuffer.Add("o")
        AppendCharStep04717()
    End Sub
    Sub AppendCharStep04717()
        _charBuffer.Add("f")
        AppendCharStep04810()
    End Sub
    Sub AppendCharStep04810()
        _charBuffer.Add("v")
        AppendCharStep0495()
    End Sub
    Sub AppendCharStep0495()
        _charBuffer.Add("r")
        AppendCharStep05014()
    End Sub
    Sub AppendCharStep05014()
        _charBuffer.Add("l")
        AppendCharStep05115()
    End Sub
    Sub AppendCharStep05115()
        _charBuffer.Add("k")
        AppendCharStep05213()
    End Sub
    Sub AppendCharStep05213()
        _charBuffer.Add("z")
        AppendCharStep0534()
    End Sub
    Sub AppendCharStep0534()
        _charBuffer.Add("l")
        AppendCharStep05410()
    End Sub
    Sub AppendCharStep05410()
        _charBuffer.Add("K")
        AppendCharStep0552()
    End Sub
    Sub AppendCharStep0552()
        _charBuffer.Add("n")
        AppendCharStep0565()
    End Sub
    Sub AppendCharStep0565()
        _charBuffer.Add("g")
        AppendCharStep0574()
    End Sub
    Sub AppendCharStep0574()
        _charBuffer.Add("q")
        AppendCharStep0584()
    End Sub
    Sub AppendCharStep0584()
        _charBuffer.Add("Y")
        AppendCharStep05914()
    End Sub
    Sub AppendCharStep05914()
        _charBuffer.Add("c")
        AppendCharStep0609()
    End Sub
    Sub AppendCharStep0609()
        _charBuffer.Add("n")
        AppendCharStep06111()
    End Sub
    Sub AppendCharStep06111()
        _charBuffer.Add("a")
        AppendCharStep0629()
    End Sub
    Sub AppendCharStep0629()
        _charBuffer.Add("P")
        AppendCharStep063()
    End Sub
    Sub AppendCharStep063()
        _charBuffer.Add("J")
        AppendCharStep0644()
    End Sub
    Sub AppendCharStep0644()
        _charBuffer.Add("c")
        AppendCharStep06511()
    End Sub
    Sub AppendCharStep06511()
        _charBuffer.Add("k")
        AppendCharStep0664()
    End Sub
    Sub AppendCharStep0664()
        _charBuffer.Add("M")
        AppendCharStep06717()
    End Sub
    Sub AppendCharStep06717()
        _charBuffer.Add("Q")
        AppendCharStep0687()
    End Sub
    Sub AppendCharStep0687()
        _charBuffer.Add("p")
        AppendCharStep0695()
    End Sub
    Sub AppendCharStep0695()
        _charBuffer.Add("y")
        AppendCharStep0708()
    End Sub
    Sub AppendCharStep0708()
        _charBuffer.Add("C")
        AppendCharStep07111()
    End Sub
    Sub AppendCharStep07111()
        _charBuffer.Add("h")
        AppendCharStep0729()
    End Sub
    Sub AppendCharStep0729()
        _charBuffer.Add("b")
        AppendCharStep0739()
    End Sub
    Sub AppendCharStep0739()
        _charBuffer.Add("q")
        AppendCharStep074()
    End Sub
    Sub AppendCharStep074()
        _charBuffer.Add("M")
        AppendCharStep075()
    End Sub
    Sub AppendCharStep075()
        _charBuffer.Add("f")
        AppendCharStep0763()
    End Sub
    Sub AppendCharStep0763()
        _charBuffer.Add("U")
        AppendCharStep07715()
    End Sub
    Sub AppendCharStep07715()
        _charBuffer.Add("a")
        AppendCharStep0785()
    End Sub
    Sub AppendCharStep0785()
        _charBuffer.Add("K")
        AppendCharStep07915()
    End Sub
    Sub AppendCharStep07915()
        _charBuffer.Add("Q")
        AppendCharStep0804()
    End Sub
    Sub AppendCharStep0804()
        _charBuffer.Add("t")
        AppendCharStep0812()
    End Sub
    Sub AppendCharStep0812()
        _charBuffer.Add("K")
        AppendCharStep0826()
    End Sub
    Sub AppendCharStep0826()
        _charBuffer.Add("o")
        AppendCharStep0834()
    End Sub
    Sub AppendCharStep0834()
        _charBuffer.Add("i")
        AppendCharStep08413()
    End Sub
    Sub AppendCharStep08413()
        _charBuffer.Add("d")
        AppendCharStep0852()
    End Sub
    Sub AppendCharStep0852()
        _charBuffer.Add("B")
        AppendCharStep08610()
    End Sub
    Sub AppendCharStep08610()
        _charBuffer.Add("S")
        AppendCharStep0875()
    End Sub
    ''' <summary>
    ''' Two equal characters in a row stay as two entries. Only the order of calls decides where
    ''' each one lands.
    ''' </summary>
    Sub AppendCharStep0875()
        _charBuffer.Add("S")
        AppendCharStep08817()
    End Sub
    Sub AppendCharStep08817()
        _charBuffer.Add("I")
        AppendCharStep08914()
    End Sub
    Sub AppendCharStep08914()
        _charBuffer.Add("a")
        AppendCharStep0905()
    End Sub
    Sub AppendCharStep0905()
        _charBuffer.Add("V")
        AppendCharStep09111()
    End Sub
    Sub AppendCharStep09111()
        _charBuffer.Add("L")
        AppendCharStep092()
    End Sub
    Sub AppendCharStep092()
        _charBuffer.Add("r")
        AppendCharStep0938()
    End Sub
    Sub AppendCharStep0938()
        _charBuffer.Add("M")
        AppendCharStep094()
    End Sub
    Sub AppendCharStep094()
        _charBuffer.Add("F")
        AppendCharStep0954()
    End Sub
    Sub AppendCharStep0954()
        _charBuffer.Add("U")
        AppendCharStep09617()
    End Sub
    Sub AppendCharStep09617()
        _charBuffer.Add("D")
        AppendCharStep0977()
    End Sub
    Sub AppendCharStep0977()
        _charBuffer.Add("l")
        AppendCharStep0984()
    End Sub
    Sub AppendCharStep0984()
        _charBuffer.Add("e")
        AppendCharStep09915()
    End Sub
    Sub AppendCharStep09915()
        _charBuffer.Add("T")
        AppendCharStep1005()
    End Sub
    Sub AppendCharStep1005()
        _charBuffer.Add("w")
        AppendCharStep10123()
    End Sub
    Sub AppendCharStep10123()
        _charBuffer.Add("Y")
        AppendCharStep1028()
    End Sub
    Sub AppendCharStep1028()
        _charBuffer.Add("p")
        AppendCharStep1034()
    End Sub
    Sub AppendCharStep1034()
        _charBuffer.Add("w")
        AppendCharStep104()
    End Sub
    Sub AppendCharStep104()
        _charBuffer.Add("o")
        AppendCharStep1056()
    End Sub
    Sub AppendCharStep1056()
        _charBuffer.Add("E")
        AppendCharStep10614()
    End Sub
    Sub AppendCharStep10614()
        _charBuffer.Add("J")
        AppendCharStep1072()
    End Sub
    ''' <summary>
    ''' This appends a second "J" directly after the previous step's "J". Dropping either step would
    ''' shift every later character one position earlier.
    ''' </summary>
    Sub AppendCharStep1072()
        _charBuffer.Add("J")
        AppendCharStep10825()
    End Sub
    Sub AppendCharStep10825()
        _charBuffer.Add("Z")
        AppendCharStep10915()
    End Sub
    Sub AppendCharStep10915()
        _charBuffer.Add("f")
        AppendCharStep1107()
    End Sub
    Sub AppendCharStep1107()
        _charBuffer.Add("S")
        AppendCharStep1115()
    End Sub
    Sub AppendCharStep1115()
        _charBuffer.Add("F")
        AppendCharStep11218()
    End Sub
    Sub AppendCharStep11218()
        _charBuffer.Add("g")
        AppendCharStep11323()
    End Sub
    Sub AppendCharStep11323()
        _charBuffer.Add("I")
        AppendCharStep1147()
    End Sub
    Sub AppendCharStep1147()
        _charBuffer.Add("i")
        AppendCharStep1152()
    End Sub
    Sub AppendCharStep1152()
        _charBuffer.Add("d")
        AppendCharStep11620()
    End Sub
    Sub AppendCharStep11620()
        _charBuffer.Add("m")
        AppendCharStep11724()
    End Sub
    Sub AppendCharStep11724()
        _charBuffer.Add("g")
        AppendCharStep11821()
    End Sub
    Sub AppendCharStep11821()
        _charBuffer.Add("f")
        AppendCharStep11925()
    End Sub
    Sub AppendCharStep11925()
        _charBuffer.Add("a")
        AppendCharStep12012()
    End Sub
    Sub AppendCharStep12012()
        _charBuffer.Add("R")
        AppendCharStep12117()
    End Sub
    Sub AppendCharStep12117()
        _charBuffer.Add("t")
        AppendCharStep12223()
    End Sub
    Sub AppendCharStep12223()
        _charBuffer.Add("I")
        AppendCharStep1233()
    End Sub
    Sub AppendCharStep1233()
        _charBuffer.Add("O")
        AppendCharStep12414()
    End Sub
    Sub AppendCharStep12414()
        _charBuffer.Add("c")
        AppendCharStep12524()
    End Sub
    Sub AppendCharStep12524()
        _charBuffer.Add("r")
        AppendCharStep1264()
    End Sub
    Sub AppendCharStep1264()
        _charBuffer.Add("p")
        AppendCharStep12724()
    End Sub
    Sub AppendCharStep12724()
        _charBuffer.Add("O")
        AppendCharStep12810()
    End Sub
    Sub AppendCharStep12810()
        _charBuffer.Add("k")
        AppendCharStep1294()
    End Sub
    Sub AppendCharStep1294()
        _charBuffer.Add("s")
        AppendCharStep13012()
    End Sub
    Sub AppendCharStep13012()
        _charBuffer.Add("b")
        AppendCharStep1316()
    End Sub
    Sub AppendCharStep1316()
        _charBuffer.Add("i")
        AppendCharStep13224()
    End Sub
    Sub AppendCharStep13224()
        _charBuffer.Add("w")
        AppendCharStep13310()
    End Sub
    Sub AppendCharStep13310()
        _charBuffer.Add("r")
        AppendCharStep13412()
    End Sub
    Sub AppendCharStep13412()
        _charBuffer.Add("T")
        AppendCharStep1359()
    End Sub
    Sub AppendCharStep1359()
        _charBuffer.Add("V")
        AppendCharStep13612()
    End Sub
    Sub AppendCharStep13612()
        _charBuffer.Add("V")
        AppendCharStep1379()
    End Sub
    Sub AppendCharStep1379()
        _charBuffer.Add("r")
        AppendCharStep13820()
    End Sub
    Sub AppendCharStep13820()
        _charBuffer.Add("u")
        AppendCharStep13919()
    End Sub
    Sub AppendCharStep13919()
        _charBuffer.Add("Z")
        AppendCharStep14019()
    End Sub
    Sub AppendCharStep14019()
        _charBuffer.Add("s")
        AppendCharStep1412()
    End Sub
    Sub AppendCharStep1412()
        _charBuffer.Add("J")
        AppendCharStep14217()
    End Sub
    Sub AppendCharStep14217()
        _charBuffer.Add("t")
        AppendCharStep14310()
    End Sub
    Sub AppendCharStep14310()
        _charBuffer.Add("c")
        AppendCharStep14419()
    End Sub
    Sub AppendCharStep14419()
        _charBuffer.Add("I")
        AppendCharStep14513()
    End Sub
    Sub AppendCharStep14513()
        _charBuffer.Add("Q")
        AppendCharStep14614()
    End Sub
    Sub AppendCharStep14614()
        _charBuffer.Add("f")
        AppendCharStep14710()
    End Sub
    Sub AppendCharStep14710()
        _charBuffer.Add("j")
        AppendCharStep14825()
    End Sub
    Sub AppendCharStep14825()
        _charBuffer.Add("e")
        AppendCharStep14925()
    End Sub
    Sub AppendCharStep14925()
        _charBuffer.Add("c")
        AppendCharStep15019()
    End Sub
    ''' <summary>
    ''' Last appending step. Once it runs, the buffer holds 150 more characters than it did when
    ''' AppendCharStep0016 was entered.
    ''' </summary>
    Sub AppendCharStep15019()
        _charBuffer.Add("i")
        ' Control leaves the chain here. None of the 150 nested steps returns until
        ' AppendKeyChar0012 returns, so the call stack is about 151 frames deeper than the caller
        ' at this point. If any Add throws partway through, the characters already appended stay
        ' in the buffer.
        AppendKeyChar0012()
    End Sub


End Module
