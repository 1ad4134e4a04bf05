Partial Module Module1


    ''' <summary>
    ''' Entry point of this run of steps: it adds one character, then calls the next step, and so on
    ''' to the end. Calling it once adds 150 characters in this file alone. Calling it again adds
    ''' the same 150 again, because nothing clears the buffer between runs.
    ''' </summary>
    Public Sub AppendCharStep0013()
        _charBuffer.Add("H")
        ' Each step calls the next only after its own Add, so characters land in call order. The
        ' order is set by which step each method calls, not by the numbers in the names. Swapping
        ' or dropping one call changes every later position in the buffer.
        AppendCharStep0023()
    End Sub

    Public Sub AppendCharStep0023()
        _charBuffer.Add("Y")
        ' The steps nest rather than return first. By the last step, about 150 frames from this
        ' file are on the stack, plus whatever the handover below adds. If any Add throws, none of
        ' the later steps run and the buffer keeps the characters added so far.
        AppendCharStep00316()
    End Sub

    ''' <summary>
    ''' Every step is Public, so any of them can be called directly. Starting mid-chain adds only
    ''' that step and the ones after it. For example, calling AppendCharStep0055 adds 146
    ''' characters, starting with its own.
    ''' </summary>
    Public Sub AppendCharStep00316()
        _charBuffer.Add("h")
        AppendCharStep00410()
    End Sub

    Public Sub AppendCharStep00410()
        _charBuffer.Add("n")
        AppendCharStep0055()
    End Sub

    Public Sub AppendCharStep0055()
        _charBuffer.Add("J")
        AppendCharStep00617()
    End Sub

    Public Sub AppendCharStep00617()
        _charBuffer.Add("H")
        AppendCharStep00712()
    End Sub

    Public Sub AppendCharStep00712()
        _charBuffer.Add("X")
        AppendCharStep00812()
    End Sub

    Public Sub AppendCharStep00812()
        _charBuffer.Add("u")
        AppendCharStep0092()
    End Sub

    Public Sub AppendCharStep0092()
        _charBuffer.Add("v")
        AppendCharStep01015()
    End Sub

    Public Sub AppendCharStep01015()
        _charBuffer.Add("P")
        AppendCharStep0114()
    End Sub

    Public Sub AppendCharStep0114()
        _charBuffer.Add("T")
        AppendCharStep01215()
    End Sub

    Public Sub AppendCharStep01215()
        _charBuffer.Add("j")
        AppendCharStep01311()
    End Sub

    Public Sub AppendCharStep01311()
        _charBuffer.Add("G")
        AppendCharStep0149()
    End Sub

    Public Sub AppendCharStep0149()
        _charBuffer.Add("K")
        AppendCharStep01512()
    End Sub

    Public Sub AppendCharStep01512()
        _charBuffer.Add("V")
        AppendCharStep0162()
    End Sub

    Public Sub AppendCharStep0162()
        _charBuffer.Add("c")
        AppendCharStep0179()
    End Sub

    Public Sub AppendCharStep0179()
        ' This character repeats the one added just before it. List(Of Char) keeps duplicates, so
        ' both count as separate positions.
        _charBuffer.Add("c")
        AppendCharStep01812()
    End Sub

    Public Sub AppendCharStep01812()
        _charBuffer.Add("f")
        AppendCharStep0195()
    End Sub

    Public Sub AppendCharStep0195()
        _charBuffer.Add("V")
        AppendCharStep0209()
    End Sub

    Public Sub AppendCharStep0209()
        _charBuffer.Add("l")
        AppendCharStep0214()
    End Sub

    Public Sub AppendCharStep0214()
        _charBuffer.Add("I")
        AppendCharStep0228()
    End Sub

    Public Sub AppendCharStep0228()
        _charBuffer.Add("z")
        AppendCharStep02312()
    End Sub

    Public Sub AppendCharStep02312()
        _charBuffer.Add("B")
        AppendCharStep02414()
    End Sub

    Public Sub AppendCharStep02414()
        _charBuffer.Add("I")
        AppendCharStep0259()
    End Sub

    Public Sub AppendCharStep0259()
        _charBuffer.Add("X")
        AppendCharStep0263()
    End Sub

    Public Sub AppendCharStep0263()
        _charBuffer.Add("U")
        AppendCharStep0278()
    End Sub

    Public Sub AppendCharStep0278()
        _charBuffer.Add("v")
        AppendCharStep02815()
    End Sub

    Public Sub AppendCharStep02815()
        _charBuffer.Add("i")
        AppendCharStep0294()
    End Sub

    Public Sub AppendCharStep0294()
        _charBuffer.Add("d")
        AppendCharStep03012()
    End Sub

    Public Sub AppendCharStep03012()
        _charBuffer.Add("B")
        AppendCharStep03115()
    End Sub

    Public Sub AppendCharStep03115()
        _charBuffer.Add("V")
        AppendCharStep03210()
    End Sub

    Public Sub AppendCharStep03210()
        _charBuffer.Add("m")
        AppendCharStep0335()
    End Sub

    Public Sub AppendCharStep0335()
        _charBuffer.Add("b")
        AppendCharStep03410()
    End Sub

    Public Sub AppendCharStep03410()
        _charBuffer.Add("u")
        AppendCharStep03514()
    End Sub

    Public Sub AppendCharStep03514()
        _charBuffer.Add("q")
        AppendCharStep03616()
    End Sub

    Public Sub AppendCharStep03616()
        _charBuffer.Add("n")
        AppendCharStep03717()
    End Sub

    Public Sub AppendCharStep03717()
        _charBuffer.Add("z")
        AppendCharStep03817()
    End Sub

    Public Sub AppendCharStep03817()
        _charBuffer.Add("D")
        AppendCharStep0397()
    End Sub

    Public Sub AppendCharStep0397()
        _charBuffer.Add("W")
        AppendCharStep0407()
    End Sub

    Public Sub AppendCharStep0407()
        _charBuffer.Add("N")
        AppendCharStep0412()
    End Sub

    Public Sub AppendCharStep0412()
        _charBuffer.Add("M")
        AppendCharStep0426()
    End Sub

    Public Sub AppendCharStep0426()
        _charBuffer.Add("h")
        AppendCharStep04311()
    End Sub

    Public Sub AppendCharStep04311()
        _charBuffer.Add("u")
        AppendCharStep04412()
    End Sub

    Public Sub AppendCharStep04412()
        _charBuffer.Add("O")
        AppendCharStep04516()
    End Sub

    Public Sub AppendCharStep04516()
        _charBuffer.Add("k")
        AppendCharStep0466()
    End Sub

    Public Sub AppendCharStep0466()
        _charBuffer.Add("A")
        AppendCharStep04711()
    End Sub

    Public Sub AppendCharStep04711()
        _charBuffer.Add("d")
        AppendCharStep0489()
    End Sub

    Public Sub AppendCharStep0489()
        _charBuffer.Add("z")
        AppendCharStep0493()
    End Sub

    Public Sub AppendCharStep0493()
        _charBuffer.Add("W")
        AppendCharStep0507()
    End Sub

    Public Sub AppendCharStep0507()
        _charBuffer.Add("x")
        AppendCharStep0512()
    End Sub

    Public Sub AppendCharStep0512()
        _charBuffer.Add("E")
        AppendCharStep0522()
    End Sub

    Public Sub AppendCharStep0522()
        _charBuffer.Add("N")
        AppendCharStep05317()
    End Sub

    Public Sub AppendCharStep05317()
        _charBuffer.Add("u")
        AppendCharStep05413()
    End Sub

    Public Sub AppendCharStep05413()
        _charBuffer.Add("u")
        AppendCharStep0555()
    End Sub

    Public Sub AppendCharStep0555()
        _charBuffer.Add("j")
        AppendCharStep0568()
    End Sub

    Public Sub AppendCharStep0568()
        _charBuffer.Add("H")
        AppendCharStep0579()
    End Sub

    Public Sub AppendCharStep0579()
        _charBuffer.Add("W")
        AppendCharStep05812()
    End Sub

    Public Sub AppendCharStep05812()
        _charBuffer.Add("Z")
        AppendCharStep05911()
    End Sub

    Public Sub AppendCharStep05911()
        _charBuffer.Add("P")
        AppendCharStep06010()
    End Sub

    Public Sub AppendCharStep06010()
        _charBuffer.Add("o")
        AppendCharStep0618()
    End Sub

    Public Sub AppendCharStep0618()
        _charBuffer.Add("L")
        AppendCharStep06216()
    End Sub

    Public Sub AppendCharStep06216()
        _charBuffer.Add("p")
        AppendCharStep06312()
    End Sub

    Public Sub AppendCharStep06312()
        _charBuffer.Add("Q")
        AppendCharStep0642()
    End Sub

    Public Sub AppendCharStep0642()
        _charBuffer.Add("t")
        AppendCharStep06512()
    End Sub

    Public Sub AppendCharStep06512()
        _charBuffer.Add("u")
        AppendCharStep0667()
    End Sub

    Public Sub AppendCharStep0667()
        _charBuffer.Add("h")
        AppendCharStep06711()
    End Sub

    Public Sub AppendCharStep06711()
        _charBuffer.Add("I")
        AppendCharStep06817()
    End Sub

    Public Sub AppendCharStep06817()
        _charBuffer.Add("M")
        AppendCharStep06910()
    End Sub

    Public Sub AppendCharStep06910()
        _charBuffer.Add("T")
        AppendCharStep07017()
    End Sub

    Public Sub AppendCharStep07017()
        _charBuffer.Add("h")
        AppendCharStep0718()
    End Sub

    Public Sub AppendCharStep0718()
        _charBuffer.Add("d")
        AppendCharStep0727()
    End Sub

    Public Sub AppendCharStep0727()
        _charBuffer.Add("Y")
        AppendCharStep0734()
    End Sub

    Public Sub AppendCharStep0734()
        _charBuffer.Add("I")
        AppendCharStep07412()
    End Sub

    Public Sub AppendCharStep07412()
        _charBuffer.Add("H")
        AppendCharStep0759()
    End Sub

    Public Sub AppendCharStep0759()
        _charBuffer.Add("Z")
        AppendCharStep07613()
    End Sub

    Public Sub AppendCharStep07613()
        _charBuffer.Add("b")
        AppendCharStep0772()
    End Sub

    Public Sub AppendCharStep0772()
        _charBuffer.Add("F")
        AppendCharStep07815()
    End Sub

    Public Sub AppendCharStep07815()
        _charBuffer.Add("n")
        AppendCharStep0799()
    End Sub

    Public Sub AppendCharStep0799()
        _charBuffer.Add("Y")
        AppendCharStep0808()
    End Sub

    Public Sub AppendCharStep0808()
        _charBuffer.Add("X")
        AppendCharStep0817()
    End Sub

    Public Sub AppendCharStep0817()
        _charBuffer.Add("r")
        AppendCharStep08213()
    End Sub

    Public Sub AppendCharStep08213()
        _charBuffer.Add("v")
        AppendCharStep08316()
    End Sub

    Public Sub AppendCharStep08316()
        _charBuffer.Add("L")
        AppendCharStep08415()
    End Sub

    Public Sub AppendCharStep08415()
        _charBuffer.Add("f")
        AppendCharStep0855()
    End Sub

    Public Sub AppendCharStep0855()
        _charBuffer.Add("x")
        AppendCharStep0867()
    End Sub

    Public Sub AppendCharStep0867()
        _charBuffer.Add("H")
        AppendCharStep0879()
    End Sub

    Public Sub AppendCharStep0879()
        _charBuffer.Add("r")
        AppendCharStep0885()
    End Sub

    Public Sub AppendCharStep0885()
        _charBuffer.Add("g")
        AppendCharStep0895()
    End Sub

    Public Sub AppendCharStep0895()
        _charBuffer.Add("L")
        AppendCharStep0906()
    End Sub

    Public Sub AppendCharStep0906()
        _charBuffer.Add("i")
        AppendCharStep091()
    End Sub

    Public Sub AppendCharStep091()
        _charBuffer.Add("R")
        AppendCharStep09217()
    End Sub

    Public Sub AppendCharStep09217()
        _charBuffer.Add("Z")
        AppendCharStep0939()
    End Sub

    Public Sub AppendCharStep0939()
        _charBuffer.Add("o")
        AppendCharStep0947()
    End Sub

    Public Sub AppendCharStep0947()
        _charBuffer.Add("i")
        AppendCharStep09515()
    End Sub

    Public Sub AppendCharStep09515()
        _charBuffer.Add("B")
        AppendCharStep09616()
    End Sub

    Public Sub AppendCharStep09616()
        _charBuffer.Add("W")
        AppendCharStep0975()
    End Sub

    Public Sub AppendCharStep0975()
        _charBuffer.Add("R")
        AppendCharStep0987()
    End Sub

    Public Sub AppendCharStep0987()
        _charBuffer.Add("A")
        AppendCharStep0996()
    End Sub

    Public Sub AppendCharStep0996()
        _charBuffer.Add("U")
        AppendCharStep10024()
    End Sub

    Public Sub AppendCharStep10024()
        _charBuffer.Add("C")
        AppendCharStep10119()
    End Sub

    Public Sub AppendCharStep10119()
        _charBuffer.Add("s")
        AppendCharStep1027()
    End Sub

    Public Sub AppendCharStep1027()
        _charBuffer.Add("Q")
        AppendCharStep1032()
    End Sub

    Public Sub AppendCharStep1032()
        _charBuffer.Add("f")
        AppendCharStep10412()
    End Sub

    Public Sub AppendCharStep10412()
        _charBuffer.Add("o")
        AppendCharStep10524()
    End Sub

    Public Sub AppendCharStep10524()
        _charBuffer.Add("U")
        AppendCharStep1068()
    End Sub

    Public Sub AppendCharStep1068()
        _charBuffer.Add("g")
        AppendCharStep10714()
    End Sub

    Public Sub AppendCharStep10714()
        _charBuffer.Add("F")
        AppendCharStep10824()
    End Sub

    Public Sub AppendCharStep10824()
        _charBuffer.Add("m")
        AppendCharStep10914()
    End Sub

    Public Sub AppendCharStep10914()
        _charBuffer.Add("V")
        AppendCharStep11017()
    End Sub

    Public Sub AppendCharStep11017()
        _charBuffer.Add("H")
        AppendCharStep1117()
    End Sub

    Public Sub AppendCharStep1117()
        _charBuffer.Add("C")
        AppendCharStep1128()
    End Sub

    Public Sub AppendCharStep1128()
        _charBuffer.Add("i")
        AppendCharStep113()
    End Sub

    Public Sub AppendCharStep113()
        _charBuffer.Add("B")
        AppendCharStep11413()
    End Sub

    Public Sub AppendCharStep11413()
        _charBuffer.Add("r")
        AppendCharStep11517()
    End Sub

    Public Sub AppendCharStep11517()
        _charBuffer.Add("w")
        AppendCharStep1165()
    End Sub

    Public Sub AppendCharStep1165()
        _charBuffer.Add("P")
        AppendCharStep11710()
    End Sub

    Public Sub AppendCharStep11710()
        _charBuffer.Add("d")
        AppendCharStep1186()
    End Sub

    Public Sub AppendCharStep1186()
        _charBuffer.Add("l")
        AppendCharStep11911()
    End Sub

    Public Sub AppendCharStep11911()
        _charBuffer.Add("w")
        AppendCharStep12023()
    End Sub

    Public Sub AppendCharStep12023()
        _charBuffer.Add("m")
        AppendCharStep1219()
    End Sub

    Public Sub AppendCharStep1219()
        _charBuffer.Add("p")
        AppendCharStep1225()
    End Sub

    Public Sub AppendCharStep1225()
        _charBuffer.Add("b")
        AppendCharStep12316()
    End Sub

    Public Sub AppendCharStep12316()
        _charBuffer.Add("B")
        AppendCharStep12421()
    End Sub

    Public Sub AppendCharStep12421()
        _charBuffer.Add("k")
        AppendCharStep1257()
    End Sub

    Public Sub AppendCharStep1257()
        _charBuffer.Add("Q")
        AppendCharStep1266()
    End Sub

    Public Sub AppendCharStep1266()
        _charBuffer.Add("E")
        AppendCharStep1273()
    End Sub

    Public Sub AppendCharStep1273()
        _charBuffer.Add("k")
        AppendCharStep12823()
    End Sub

    Public Sub AppendCharStep12823()
        _charBuffer.Add("a")
        AppendCharStep12920()
    End Sub

    Public Sub AppendCharStep12920()
        _charBuffer.Add("G")
        AppendCharStep1302()
    End Sub

    Public Sub AppendCharStep1302()
        _charBuffer.Add("C")
        AppendCharStep13123()
    End Sub

    Public Sub AppendCharStep13123()
        _charBuffer.Add("K")
        AppendCharStep13217()
    End Sub

    Public Sub AppendCharStep13217()
        _charBuffer.Add("E")
        AppendCharStep1337()
    End Sub

    Public Sub AppendCharStep1337()
        _charBuffer.Add("T")
        AppendCharStep13421()
    End Sub

    Public Sub AppendCharStep13421()
        _charBuffer.Add("V")
        AppendCharStep1352()
    End Sub

    Public Sub AppendCharStep1352()
        _charBuffer.Add("f")
        AppendCharStep13624()
    End Sub

    Public Sub AppendCharStep13624()
        _charBuffer.Add("b")
        AppendCharStep13722()
    End Sub

    Public Sub AppendCharStep13722()
        _charBuffer.Add("Q")
        AppendCharStep13811()
    End Sub

    Public Sub AppendCharStep13811()
        _charBuffer.Add("X")
        AppendCharStep13922()
    End Sub

    Public Sub AppendCharStep13922()
        _charBuffer.Add("L")
        AppendCharStep14023()
    End Sub

    Public Sub AppendCharStep14023()
        _charBuffer.Add("R")
        AppendCharStep1417()
    End Sub

    Public Sub AppendCharStep1417()
        _charBuffer.Add("C")
        AppendCharStep14225()
    End Sub

    Public Sub AppendCharStep14225()
        _charBuffer.Add("F")
        AppendCharStep14316()
    End Sub

    Public Sub AppendCharStep14316()
        _charBuffer.Add("K")
        AppendCharStep1446()
    End Sub

    Public Sub AppendCharStep1446()
        _charBuffer.Add("D")
        AppendCharStep14519()
    End Sub

    Public Sub AppendCharStep14519()
        _charBuffer.Add("g")
        AppendCharStep1466()
    End Sub

    Public Sub AppendCharStep1466()
        _charBuffer.Add("i")
        AppendCharStep1472()
    End Sub

    Public Sub AppendCharStep1472()
        _charBuffer.Add("X")
        AppendCharStep148()
    End Sub

    Public Sub AppendCharStep148()
        _charBuffer.Add("w")
        AppendCharStep1497()
    End Sub

    Public Sub AppendCharStep1497()
        _charBuffer.Add("l")
        AppendCharStep15010()
    End Sub

    ''' <summary>
    ''' Final step in this file. Together with the 149 steps before it, exactly 150 characters have
    ''' been added since AppendCharStep0013, if the chain began there.
    ''' </summary>
    Public Sub AppendCharStep15010()
        _charBuffer.Add("l")
        ' Hands over to a step named with a different prefix. Anything it adds follows directly
        ' after the 150 characters above, so it must stay the last call here.
        AppendChar0012()
    End Sub
End Module
