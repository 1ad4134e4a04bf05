Partial Module Module1

    ''' <summary>
    ''' First step of the chain. Each step adds exactly one character and then calls the next step,
    ''' so there are 150 steps in all. If the buffer starts empty, this step's character lands at
    ''' index 0 and the last step's lands at index 149.
    ''' </summary>
    Sub AppendCharStep00115()
        ' This passes a one-character String where List(Of Char) expects a Char. That compiles
        ' only with Option Strict Off, where Visual Basic converts it to the string's first
        ' character. Using a "x"c literal would keep the same value under Option Strict On.
        _charBuffer.Add("j")
        ' The call order fixes the character order. The numeric suffixes in the step names do not
        ' follow a simple sequence, so follow each body's call rather than sorting by name.
        ' Swapping, skipping or repeating a call shifts every later character by one position.
        AppendCharStep0027()
    End Sub

    ''' <summary>
    ''' Every step has the same shape: add one character, then call the next step. None of them
    ''' returns until the whole chain below it has finished, so the call stack is at least 150
    ''' frames deep by the last step.
    ''' </summary>
    Sub AppendCharStep0027()
        _charBuffer.Add("M")
        AppendCharStep0037()
    End Sub

    Sub AppendCharStep0037()
        _charBuffer.Add("l")
        AppendCharStep00413()
    End Sub

    Sub AppendCharStep00413()
        _charBuffer.Add("N")
        AppendCharStep00513()
    End Sub

    Sub AppendCharStep00513()
        _charBuffer.Add("o")
        AppendCharStep006()
    End Sub

    Sub AppendCharStep006()
        _charBuffer.Add("f")
        AppendCharStep0074()
    End Sub

    Sub AppendCharStep0074()
        _charBuffer.Add("u")
        AppendCharStep0084()
    End Sub

    Sub AppendCharStep0084()
        _charBuffer.Add("V")
        AppendCharStep0097()
    End Sub

    Sub AppendCharStep0097()
        _charBuffer.Add("M")
        AppendCharStep01011()
    End Sub

    ''' <summary>
    ''' The buffer is a list, not a set. Letters that appear more than once (here "B", elsewhere
    ''' "M", "U" and others) each take their own position, and every copy counts.
    ''' </summary>
    Sub AppendCharStep01011()
        _charBuffer.Add("B")
        AppendCharStep01110()
    End Sub

    Sub AppendCharStep01110()
        _charBuffer.Add("U")
        AppendCharStep01211()
    End Sub

    Sub AppendCharStep01211()
        _charBuffer.Add("i")
        AppendCharStep0134()
    End Sub

    Sub AppendCharStep0134()
        _charBuffer.Add("y")
        AppendCharStep01411()
    End Sub

    Sub AppendCharStep01411()
        _charBuffer.Add("J")
        AppendCharStep01516()
    End Sub

    Sub AppendCharStep01516()
        _charBuffer.Add("U")
        AppendCharStep01615()
    End Sub

    Sub AppendCharStep01615()
        _charBuffer.Add("Z")
        AppendCharStep01711()
    End Sub

    Sub AppendCharStep01711()
        _charBuffer.Add("H")
        AppendCharStep0185()
    End Sub

    Sub AppendCharStep0185()
        _charBuffer.Add("x")
        AppendCharStep01917()
    End Sub

    Sub AppendCharStep01917()
        _charBuffer.Add("e")
        AppendCharStep02010()
    End Sub

    Sub AppendCharStep02010()
        _charBuffer.Add("l")
        AppendCharStep0215()
    End Sub

    Sub AppendCharStep0215()
        _charBuffer.Add("m")
        AppendCharStep02217()
    End Sub

    Sub AppendCharStep02217()
        _charBuffer.Add("F")
        AppendCharStep0237()
    End Sub

    Sub AppendCharStep0237()
        _charBuffer.Add("k")
        AppendCharStep0247()
    End Sub

    Sub AppendCharStep0247()
        _charBuffer.Add("O")
        AppendCharStep02516()
    End Sub

    Sub AppendCharStep02516()
        _charBuffer.Add("F")
        AppendCharStep02613()
    End Sub

    Sub AppendCharStep02613()
        _charBuffer.Add("j")
        AppendCharStep02717()
    End Sub

    Sub AppendCharStep02717()
        _charBuffer.Add("y")
        AppendCharStep02811()
    End Sub

    Sub AppendCharStep02811()
        _charBuffer.Add("M")
        AppendCharStep0293()
    End Sub

    Sub AppendCharStep0293()
        _charBuffer.Add("v")
        AppendCharStep0307()
    End Sub

    Sub AppendCharStep0307()
        _charBuffer.Add("B")
        AppendCharStep03111()
    End Sub

    Sub AppendCharStep03111()
        _charBuffer.Add("S")
        AppendCharStep03217()
    End Sub

    Sub AppendCharStep03217()
        _charBuffer.Add("e")
        AppendCharStep0337()
    End Sub

    Sub AppendCharStep0337()
        _charBuffer.Add("z")
        AppendCharStep0349()
    End Sub

    Sub AppendCharStep0349()
        _charBuffer.Add("X")
        AppendCharStep03515()
    End Sub

    Sub AppendCharStep03515()
        _charBuffer.Add("p")
        AppendCharStep0362()
    End Sub

    Sub AppendCharStep0362()
        _charBuffer.Add("t")
        AppendCharStep03711()
    End Sub

    Sub AppendCharStep03711()
        _charBuffer.Add("F")
        AppendCharStep03815()
    End Sub

    Sub AppendCharStep03815()
        _charBuffer.Add("J")
        AppendCharStep0398()
    End Sub

    Sub AppendCharStep0398()
        _charBuffer.Add("d")
        AppendCharStep04014()
    End Sub

    Sub AppendCharStep04014()
        _charBuffer.Add("Q")
        AppendCharStep0419()
    End Sub

    Sub AppendCharStep0419()
        _charBuffer.Add("F")
        AppendCharStep0427()
    End Sub

    Sub AppendCharStep0427()
        _charBuffer.Add("N")
        AppendCharStep04317()
    End Sub

    Sub AppendCharStep04317()
        _charBuffer.Add("M")
        AppendCharStep04413()
    End Sub

    Sub AppendCharStep04413()
        _charBuffer.Add("E")
        AppendCharStep04510()
    End Sub

    Sub AppendCharStep04510()
        _charBuffer.Add("C")
        AppendCharStep04610()
    End Sub

    Sub AppendCharStep04610()
        _charBuffer.Add("l")
        AppendCharStep04712()
    End Sub

    Sub AppendCharStep04712()
        _charBuffer.Add("H")
        AppendCharStep0487()
    End Sub

    Sub AppendCharStep0487()
        _charBuffer.Add("G")
        AppendCharStep0499()
    End Sub

    Sub AppendCharStep0499()
        _charBuffer.Add("k")
        AppendCharStep0508()
    End Sub

    Sub AppendCharStep0508()
        _charBuffer.Add("U")
        AppendCharStep05110()
    End Sub

    Sub AppendCharStep05110()
        _charBuffer.Add("Z")
        AppendCharStep052()
    End Sub

    Sub AppendCharStep052()
        _charBuffer.Add("h")
        AppendCharStep05315()
    End Sub

    Sub AppendCharStep05315()
        _charBuffer.Add("k")
        AppendCharStep0546()
    End Sub

    Sub AppendCharStep0546()
        _charBuffer.Add("D")
        AppendCharStep0558()
    End Sub

    Sub AppendCharStep0558()
        _charBuffer.Add("O")
        AppendCharStep0567()
    End Sub

    Sub AppendCharStep0567()
        _charBuffer.Add("d")
        AppendCharStep05712()
    End Sub

    Sub AppendCharStep05712()
        _charBuffer.Add("b")
        AppendCharStep05811()
    End Sub

    Sub AppendCharStep05811()
        _charBuffer.Add("X")
        AppendCharStep05910()
    End Sub

    Sub AppendCharStep05910()
        _charBuffer.Add("I")
        AppendCharStep060()
    End Sub

    ''' <summary>
    ''' Nothing in the chain clears or trims the buffer. Running the chain a second time without
    ''' resetting the list appends a second copy after the first, so the total grows by 150
    ''' characters on each run.
    ''' </summary>
    Sub AppendCharStep060()
        _charBuffer.Add("E")
        AppendCharStep0619()
    End Sub

    Sub AppendCharStep0619()
        _charBuffer.Add("g")
        AppendCharStep062()
    End Sub

    Sub AppendCharStep062()
        _charBuffer.Add("i")
        AppendCharStep0634()
    End Sub

    Sub AppendCharStep0634()
        _charBuffer.Add("a")
        AppendCharStep0649()
    End Sub

    Sub AppendCharStep0649()
        _charBuffer.Add("K")
        AppendCharStep0655()
    End Sub

    Sub AppendCharStep0655()
        _charBuffer.Add("i")
        AppendCharStep06612()
    End Sub

    Sub AppendCharStep06612()
        _charBuffer.Add("q")
        AppendCharStep067()
    End Sub

    Sub AppendCharStep067()
        _charBuffer.Add("j")
        AppendCharStep06815()
    End Sub

    Sub AppendCharStep06815()
        _charBuffer.Add("a")
        AppendCharStep069()
    End Sub

    Sub AppendCharStep069()
        _charBuffer.Add("U")
        AppendCharStep07016()
    End Sub

    Sub AppendCharStep07016()
        _charBuffer.Add("b")
        AppendCharStep07113()
    End Sub

    Sub AppendCharStep07113()
        _charBuffer.Add("U")
        AppendCharStep07216()
    End Sub

    Sub AppendCharStep07216()
        _charBuffer.Add("x")
        AppendCharStep0738()
    End Sub

    Sub AppendCharStep0738()
        _charBuffer.Add("U")
        AppendCharStep0748()
    End Sub

    Sub AppendCharStep0748()
        _charBuffer.Add("O")
        AppendCharStep0754()
    End Sub

    Sub AppendCharStep0754()
        _charBuffer.Add("g")
        AppendCharStep0765()
    End Sub

    Sub AppendCharStep0765()
        _charBuffer.Add("Z")
        AppendCharStep07711()
    End Sub

    Sub AppendCharStep07711()
        _charBuffer.Add("t")
        AppendCharStep0782()
    End Sub

    Sub AppendCharStep0782()
        _charBuffer.Add("f")
        AppendCharStep0795()
    End Sub

    Sub AppendCharStep0795()
        _charBuffer.Add("L")
        AppendCharStep08016()
    End Sub

    Sub AppendCharStep08016()
        _charBuffer.Add("T")
        AppendCharStep08115()
    End Sub

    Sub AppendCharStep08115()
        _charBuffer.Add("b")
        AppendCharStep08210()
    End Sub

    Sub AppendCharStep08210()
        _charBuffer.Add("s")
        AppendCharStep08315()
    End Sub

    Sub AppendCharStep08315()
        _charBuffer.Add("c")
        AppendCharStep0845()
    End Sub

    Sub AppendCharStep0845()
        _charBuffer.Add("a")
        AppendCharStep08511()
    End Sub

    Sub AppendCharStep08511()
        _charBuffer.Add("c")
        AppendCharStep08615()
    End Sub

    Sub AppendCharStep08615()
        _charBuffer.Add("l")
        AppendCharStep08710()
    End Sub

    Sub AppendCharStep08710()
        _charBuffer.Add("t")
        AppendCharStep088()
    End Sub

    Sub AppendCharStep088()
        _charBuffer.Add("v")
        AppendCharStep0892()
    End Sub

    Sub AppendCharStep0892()
        _charBuffer.Add("J")
        AppendCharStep09011()
    End Sub

    Sub AppendCharStep09011()
        _charBuffer.Add("L")
        AppendCharStep09116()
    End Sub

    Sub AppendCharStep09116()
        _charBuffer.Add("R")
        AppendCharStep0922()
    End Sub

    Sub AppendCharStep0922()
        _charBuffer.Add("h")
        AppendCharStep0936()
    End Sub

    Sub AppendCharStep0936()
        _charBuffer.Add("A")
        AppendCharStep0945()
    End Sub

    Sub AppendCharStep0945()
        _charBuffer.Add("Y")
        AppendCharStep09511()
    End Sub

    Sub AppendCharStep09511()
        _charBuffer.Add("j")
        AppendCharStep09613()
    End Sub

    Sub AppendCharStep09613()
        _charBuffer.Add("W")
        AppendCharStep09716()
    End Sub

    Sub AppendCharStep09716()
        _charBuffer.Add("n")
        AppendCharStep0982()
    End Sub

    Sub AppendCharStep0982()
        _charBuffer.Add("B")
        AppendCharStep09913()
    End Sub

    Sub AppendCharStep09913()
        _charBuffer.Add("W")
        AppendCharStep10026()
    End Sub

    ''' <summary>
    ''' This step sits at position 100 in the chain. If the buffer starts empty, its character goes
    ''' to index 99.
    ''' </summary>
    Sub AppendCharStep10026()
        _charBuffer.Add("M")
        AppendCharStep10121()
    End Sub

    Sub AppendCharStep10121()
        _charBuffer.Add("C")
        AppendCharStep10210()
    End Sub

    Sub AppendCharStep10210()
        _charBuffer.Add("g")
        AppendCharStep1033()
    End Sub

    Sub AppendCharStep1033()
        _charBuffer.Add("l")
        AppendCharStep1046()
    End Sub

    Sub AppendCharStep1046()
        _charBuffer.Add("J")
        AppendCharStep1053()
    End Sub

    Sub AppendCharStep1053()
        _charBuffer.Add("A")
        AppendCharStep10619()
    End Sub

    Sub AppendCharStep10619()
        _charBuffer.Add("b")
        AppendCharStep10718()
    End Sub

    Sub AppendCharStep10718()
        _charBuffer.Add("N")
        AppendCharStep1089()
    End Sub

    Sub AppendCharStep1089()
        _charBuffer.Add("W")
        AppendCharStep109()
    End Sub

    Sub AppendCharStep109()
        _charBuffer.Add("X")
        AppendCharStep11011()
    End Sub

    Sub AppendCharStep11011()
        _charBuffer.Add("o")
        AppendCharStep11122()
    End Sub

    Sub AppendCharStep11122()
        _charBuffer.Add("k")
        AppendCharStep11214()
    End Sub

    Sub AppendCharStep11214()
        _charBuffer.Add("w")
        AppendCharStep11318()
    End Sub

    Sub AppendCharStep11318()
        _charBuffer.Add("M")
        AppendCharStep11425()
    End Sub

    Sub AppendCharStep11425()
        _charBuffer.Add("o")
        AppendCharStep11515()
    End Sub

    Sub AppendCharStep11515()
        _charBuffer.Add("d")
        AppendCharStep11615()
    End Sub

    Sub AppendCharStep11615()
        _charBuffer.Add("n")
        AppendCharStep1174()
    End Sub

    Sub AppendCharStep1174()
        _charBuffer.Add("G")
        AppendCharStep11817()
    End Sub

    Sub AppendCharStep11817()
        _charBuffer.Add("z")
        AppendCharStep1193()
    End Sub

    Sub AppendCharStep1193()
        _charBuffer.Add("i")
        AppendCharStep12020()
    End Sub

    Sub AppendCharStep12020()
        _charBuffer.Add("x")
        AppendCharStep1215()
    End Sub

    Sub AppendCharStep1215()
        _charBuffer.Add("w")
        AppendCharStep1222()
    End Sub

    Sub AppendCharStep1222()
        _charBuffer.Add("n")
        AppendCharStep12312()
    End Sub

    Sub AppendCharStep12312()
        _charBuffer.Add("R")
        AppendCharStep12425()
    End Sub

    Sub AppendCharStep12425()
        _charBuffer.Add("J")
        AppendCharStep12522()
    End Sub

    Sub AppendCharStep12522()
        _charBuffer.Add("J")
        AppendCharStep1263()
    End Sub

    Sub AppendCharStep1263()
        _charBuffer.Add("n")
        AppendCharStep12722()
    End Sub

    Sub AppendCharStep12722()
        _charBuffer.Add("x")
        AppendCharStep12815()
    End Sub

    Sub AppendCharStep12815()
        _charBuffer.Add("v")
        AppendCharStep12918()
    End Sub

    Sub AppendCharStep12918()
        _charBuffer.Add("e")
        AppendCharStep1303()
    End Sub

    Sub AppendCharStep1303()
        _charBuffer.Add("J")
        AppendCharStep13124()
    End Sub

    Sub AppendCharStep13124()
        _charBuffer.Add("l")
        AppendCharStep13221()
    End Sub

    Sub AppendCharStep13221()
        _charBuffer.Add("s")
        AppendCharStep1335()
    End Sub

    Sub AppendCharStep1335()
        _charBuffer.Add("J")
        AppendCharStep1344()
    End Sub

    Sub AppendCharStep1344()
        _charBuffer.Add("y")
        AppendCharStep13524()
    End Sub

    Sub AppendCharStep13524()
        _charBuffer.Add("R")
        AppendCharStep1369()
    End Sub

    Sub AppendCharStep1369()
        _charBuffer.Add("u")
        AppendCharStep13712()
    End Sub

    Sub AppendCharStep13712()
        _charBuffer.Add("H")
        AppendCharStep13821()
    End Sub

    Sub AppendCharStep13821()
        _charBuffer.Add("S")
        AppendCharStep13918()
    End Sub

    Sub AppendCharStep13918()
        _charBuffer.Add("a")
        AppendCharStep14016()
    End Sub

    Sub AppendCharStep14016()
        _charBuffer.Add("A")
        AppendCharStep14125()
    End Sub

    Sub AppendCharStep14125()
        _charBuffer.Add("X")
        AppendCharStep1422()
    End Sub

    Sub AppendCharStep1422()
        _charBuffer.Add("X")
        AppendCharStep1435()
    End Sub

    Sub AppendCharStep1435()
        _charBuffer.Add("Y")
        AppendCharStep14420()
    End Sub

    Sub AppendCharStep14420()
        _charBuffer.Add("U")
        AppendCharStep1459()
    End Sub

    Sub AppendCharStep1459()
        _charBuffer.Add("b")
        AppendCharStep14616()
    End Sub

    Sub AppendCharStep14616()
        _charBuffer.Add("V")
        AppendCharStep14714()
    End Sub

    Sub AppendCharStep14714()
        _charBuffer.Add("U")
        AppendCharStep1486()
    End Sub

    Sub AppendCharStep1486()
        _charBuffer.Add("L")
        AppendCharStep14922()
    End Sub

    Sub AppendCharStep14922()
        _charBuffer.Add("v")
        AppendCharStep1508()
    End Sub

    ''' <summary>
    ''' Last step in this run of single-character steps. After its Add, this chain has added 150
    ''' characters to the buffer.
    ''' </summary>
    Sub AppendCharStep1508()
        _charBuffer.Add("v")
        ' The chain continues into AppendStep0015, which follows a different naming pattern from
        ' the steps above. Whatever that step adds lands after all 150 characters from this chain.
        AppendStep0015()
    End Sub

End Module
