Partial Module Module1

    ''' <summary>
    ''' Entry step of a 150-step chain, so a run from here adds 150 characters before the handover.
    ''' No step returns until every later step has finished, so the call stack is about 150 frames
    ''' deep when AppendChar001 is called. Every step is Public, so a call to a later step appends
    ''' only the tail from that point.
    ''' </summary>
    Public Sub AppendCharacter1()
        ' If this Add or any later step throws, the characters added so far stay in the buffer. A
        ' failed run can leave a partial sequence behind.
        _charBuffer.Add("n"c)
        ' The Add has to come before the call in every step. If the call came first, each
        ' character would be added only after all later steps returned, which would reverse the
        ' whole sequence.
        AppendCharacter210()
    End Sub

    ''' <summary>
    ''' Each character's position comes only from the order of calls, not from the number in the
    ''' method name. This step runs second, right after AppendCharacter1.
    ''' </summary>
    Public Sub AppendCharacter210()
        _charBuffer.Add("E"c)
        AppendCharacter3()
    End Sub

    Public Sub AppendCharacter3()
        _charBuffer.Add("V"c)
        ' Rewiring any call moves every later character. Only the last step of a chain may call
        ' AppendChar001, or characters get lost or duplicated.
        AppendCharacter410()
    End Sub

    Public Sub AppendCharacter410()
        _charBuffer.Add("Y"c)
        AppendCharacter52()
    End Sub

    Public Sub AppendCharacter52()
        _charBuffer.Add("j"c)
        AppendCharacter610()
    End Sub

    Public Sub AppendCharacter610()
        _charBuffer.Add("q"c)
        AppendCharacter7()
    End Sub

    Public Sub AppendCharacter7()
        _charBuffer.Add("a"c)
        AppendCharacter83()
    End Sub

    Public Sub AppendCharacter83()
        _charBuffer.Add("W"c)
        AppendCharacter910()
    End Sub

    Public Sub AppendCharacter910()
        _charBuffer.Add("Q"c)
        AppendCharacter1010()
    End Sub

    Public Sub AppendCharacter1010()
        _charBuffer.Add("o"c)
        AppendCharacter116()
    End Sub

    Public Sub AppendCharacter116()
        _charBuffer.Add("R"c)
        AppendCharacter12()
    End Sub

    Public Sub AppendCharacter12()
        _charBuffer.Add("b"c)
        AppendCharacter13()
    End Sub

    Public Sub AppendCharacter13()
        _charBuffer.Add("H"c)
        AppendCharacter1411()
    End Sub

    Public Sub AppendCharacter1411()
        _charBuffer.Add("u"c)
        AppendCharacter153()
    End Sub

    Public Sub AppendCharacter153()
        _charBuffer.Add("T"c)
        AppendCharacter162()
    End Sub

    Public Sub AppendCharacter162()
        _charBuffer.Add("o"c)
        AppendCharacter172()
    End Sub

    Public Sub AppendCharacter172()
        _charBuffer.Add("J"c)
        AppendCharacter18()
    End Sub

    Public Sub AppendCharacter18()
        _charBuffer.Add("q"c)
        AppendCharacter19()
    End Sub

    Public Sub AppendCharacter19()
        _charBuffer.Add("R"c)
        AppendCharacter203()
    End Sub

    Public Sub AppendCharacter203()
        _charBuffer.Add("P"c)
        AppendCharacter212()
    End Sub

    Public Sub AppendCharacter212()
        _charBuffer.Add("f"c)
        AppendCharacter223()
    End Sub

    Public Sub AppendCharacter223()
        _charBuffer.Add("d"c)
        AppendCharacter23()
    End Sub

    Public Sub AppendCharacter23()
        _charBuffer.Add("H"c)
        AppendCharacter24()
    End Sub

    Public Sub AppendCharacter24()
        _charBuffer.Add("A"c)
        AppendCharacter253()
    End Sub

    Public Sub AppendCharacter253()
        _charBuffer.Add("J"c)
        AppendCharacter263()
    End Sub

    Public Sub AppendCharacter263()
        _charBuffer.Add("k"c)
        AppendCharacter273()
    End Sub

    Public Sub AppendCharacter273()
        _charBuffer.Add("l"c)
        AppendCharacter283()
    End Sub

    Public Sub AppendCharacter283()
        _charBuffer.Add("Z"c)
        AppendCharacter29()
    End Sub

    Public Sub AppendCharacter29()
        _charBuffer.Add("C"c)
        AppendCharacter302()
    End Sub

    Public Sub AppendCharacter302()
        _charBuffer.Add("N"c)
        AppendCharacter312()
    End Sub

    Public Sub AppendCharacter312()
        _charBuffer.Add("L"c)
        AppendCharacter322()
    End Sub

    Public Sub AppendCharacter322()
        _charBuffer.Add("a"c)
        AppendCharacter333()
    End Sub

    Public Sub AppendCharacter333()
        _charBuffer.Add("v"c)
        AppendCharacter34()
    End Sub

    Public Sub AppendCharacter34()
        _charBuffer.Add("P"c)
        AppendCharacter353()
    End Sub

    Public Sub AppendCharacter353()
        _charBuffer.Add("n"c)
        AppendCharacter363()
    End Sub

    Public Sub AppendCharacter363()
        _charBuffer.Add("L"c)
        AppendCharacter37()
    End Sub

    Public Sub AppendCharacter37()
        _charBuffer.Add("b"c)
        AppendCharacter383()
    End Sub

    Public Sub AppendCharacter383()
        _charBuffer.Add("s"c)
        AppendCharacter392()
    End Sub

    Public Sub AppendCharacter392()
        _charBuffer.Add("n"c)
        AppendCharacter402()
    End Sub

    Public Sub AppendCharacter402()
        _charBuffer.Add("r"c)
        AppendCharacter41()
    End Sub

    Public Sub AppendCharacter41()
        _charBuffer.Add("s"c)
        AppendCharacter422()
    End Sub

    Public Sub AppendCharacter422()
        _charBuffer.Add("T"c)
        AppendCharacter432()
    End Sub

    Public Sub AppendCharacter432()
        _charBuffer.Add("b"c)
        AppendCharacter442()
    End Sub

    Public Sub AppendCharacter442()
        _charBuffer.Add("Q"c)
        AppendCharacter45()
    End Sub

    Public Sub AppendCharacter45()
        _charBuffer.Add("K"c)
        AppendCharacter46()
    End Sub

    Public Sub AppendCharacter46()
        _charBuffer.Add("D"c)
        AppendCharacter472()
    End Sub

    Public Sub AppendCharacter472()
        _charBuffer.Add("A"c)
        AppendCharacter48()
    End Sub

    Public Sub AppendCharacter48()
        _charBuffer.Add("M"c)
        AppendCharacter493()
    End Sub

    Public Sub AppendCharacter493()
        _charBuffer.Add("D"c)
        AppendCharacter502()
    End Sub

    Public Sub AppendCharacter502()
        _charBuffer.Add("L"c)
        AppendCharacter513()
    End Sub

    Public Sub AppendCharacter513()
        _charBuffer.Add("i"c)
        AppendCharacter523()
    End Sub

    Public Sub AppendCharacter523()
        _charBuffer.Add("X"c)
        AppendCharacter53()
    End Sub

    Public Sub AppendCharacter53()
        _charBuffer.Add("v"c)
        AppendCharacter54()
    End Sub

    Public Sub AppendCharacter54()
        _charBuffer.Add("t"c)
        AppendCharacter55()
    End Sub

    Public Sub AppendCharacter55()
        _charBuffer.Add("T"c)
        AppendCharacter563()
    End Sub

    Public Sub AppendCharacter563()
        _charBuffer.Add("J"c)
        AppendCharacter572()
    End Sub

    Public Sub AppendCharacter572()
        _charBuffer.Add("x"c)
        AppendCharacter582()
    End Sub

    Public Sub AppendCharacter582()
        _charBuffer.Add("U"c)
        AppendCharacter593()
    End Sub

    Public Sub AppendCharacter593()
        _charBuffer.Add("O"c)
        AppendCharacter60()
    End Sub

    Public Sub AppendCharacter60()
        _charBuffer.Add("y"c)
        AppendCharacter612()
    End Sub

    Public Sub AppendCharacter612()
        _charBuffer.Add("E"c)
        AppendCharacter623()
    End Sub

    Public Sub AppendCharacter623()
        _charBuffer.Add("B"c)
        AppendCharacter633()
    End Sub

    Public Sub AppendCharacter633()
        _charBuffer.Add("U"c)
        AppendCharacter64()
    End Sub

    Public Sub AppendCharacter64()
        _charBuffer.Add("C"c)
        AppendCharacter653()
    End Sub

    Public Sub AppendCharacter653()
        _charBuffer.Add("c"c)
        AppendCharacter663()
    End Sub

    Public Sub AppendCharacter663()
        _charBuffer.Add("r"c)
        AppendCharacter67()
    End Sub

    Public Sub AppendCharacter67()
        _charBuffer.Add("f"c)
        AppendCharacter682()
    End Sub

    Public Sub AppendCharacter682()
        _charBuffer.Add("r"c)
        AppendCharacter69()
    End Sub

    Public Sub AppendCharacter69()
        _charBuffer.Add("G"c)
        AppendCharacter703()
    End Sub

    Public Sub AppendCharacter703()
        _charBuffer.Add("I"c)
        AppendCharacter712()
    End Sub

    Public Sub AppendCharacter712()
        _charBuffer.Add("M"c)
        AppendCharacter72()
    End Sub

    Public Sub AppendCharacter72()
        _charBuffer.Add("R"c)
        AppendCharacter733()
    End Sub

    Public Sub AppendCharacter733()
        _charBuffer.Add("D"c)
        AppendCharacter743()
    End Sub

    Public Sub AppendCharacter743()
        _charBuffer.Add("a"c)
        AppendCharacter75()
    End Sub

    Public Sub AppendCharacter75()
        _charBuffer.Add("X"c)
        AppendCharacter76()
    End Sub

    Public Sub AppendCharacter76()
        _charBuffer.Add("M"c)
        AppendCharacter772()
    End Sub

    Public Sub AppendCharacter772()
        _charBuffer.Add("C"c)
        AppendCharacter782()
    End Sub

    Public Sub AppendCharacter782()
        _charBuffer.Add("r"c)
        AppendCharacter79()
    End Sub

    Public Sub AppendCharacter79()
        _charBuffer.Add("q"c)
        AppendCharacter80()
    End Sub

    Public Sub AppendCharacter80()
        _charBuffer.Add("G"c)
        AppendCharacter813()
    End Sub

    Public Sub AppendCharacter813()
        _charBuffer.Add("j"c)
        AppendCharacter822()
    End Sub

    Public Sub AppendCharacter822()
        _charBuffer.Add("Z"c)
        AppendCharacter832()
    End Sub

    Public Sub AppendCharacter832()
        _charBuffer.Add("V"c)
        AppendCharacter843()
    End Sub

    Public Sub AppendCharacter843()
        _charBuffer.Add("q"c)
        AppendCharacter852()
    End Sub

    Public Sub AppendCharacter852()
        _charBuffer.Add("f"c)
        AppendCharacter863()
    End Sub

    Public Sub AppendCharacter863()
        _charBuffer.Add("o"c)
        AppendCharacter87()
    End Sub

    Public Sub AppendCharacter87()
        _charBuffer.Add("f"c)
        AppendCharacter882()
    End Sub

    Public Sub AppendCharacter882()
        _charBuffer.Add("B"c)
        AppendCharacter89()
    End Sub

    Public Sub AppendCharacter89()
        _charBuffer.Add("w"c)
        AppendCharacter90()
    End Sub

    Public Sub AppendCharacter90()
        _charBuffer.Add("d"c)
        AppendCharacter913()
    End Sub

    Public Sub AppendCharacter913()
        _charBuffer.Add("O"c)
        AppendCharacter923()
    End Sub

    Public Sub AppendCharacter923()
        _charBuffer.Add("H"c)
        AppendCharacter93()
    End Sub

    Public Sub AppendCharacter93()
        _charBuffer.Add("e"c)
        AppendCharacter942()
    End Sub

    Public Sub AppendCharacter942()
        _charBuffer.Add("p"c)
        AppendCharacter953()
    End Sub

    Public Sub AppendCharacter953()
        _charBuffer.Add("m"c)
        AppendCharacter962()
    End Sub

    Public Sub AppendCharacter962()
        _charBuffer.Add("r"c)
        AppendCharacter973()
    End Sub

    Public Sub AppendCharacter973()
        _charBuffer.Add("z"c)
        AppendCharacter982()
    End Sub

    Public Sub AppendCharacter982()
        _charBuffer.Add("Y"c)
        AppendCharacter99()
    End Sub

    Public Sub AppendCharacter99()
        _charBuffer.Add("n"c)
        AppendCharacter1006()
    End Sub

    ''' <summary>
    ''' Counting from AppendCharacter1, this is step 100, so Count is 100 after its Add. Each step's
    ''' position is (previous position + 1) along the chain.
    ''' </summary>
    Public Sub AppendCharacter1006()
        _charBuffer.Add("S"c)
        AppendCharacter1015()
    End Sub

    Public Sub AppendCharacter1015()
        _charBuffer.Add("X"c)
        AppendCharacter1026()
    End Sub

    Public Sub AppendCharacter1026()
        _charBuffer.Add("I"c)
        AppendCharacter1034()
    End Sub

    Public Sub AppendCharacter1034()
        _charBuffer.Add("F"c)
        AppendCharacter1043()
    End Sub

    Public Sub AppendCharacter1043()
        _charBuffer.Add("u"c)
        AppendCharacter1052()
    End Sub

    Public Sub AppendCharacter1052()
        _charBuffer.Add("y"c)
        AppendCharacter1065()
    End Sub

    Public Sub AppendCharacter1065()
        _charBuffer.Add("Q"c)
        AppendCharacter1075()
    End Sub

    Public Sub AppendCharacter1075()
        _charBuffer.Add("U"c)
        AppendCharacter108()
    End Sub

    ''' <summary>
    ''' This adds the same character as the step before it. The consecutive repeat is part of the
    ''' sequence, so neither step can be dropped as redundant.
    ''' </summary>
    Public Sub AppendCharacter108()
        _charBuffer.Add("U"c)
        AppendCharacter1092()
    End Sub

    Public Sub AppendCharacter1092()
        _charBuffer.Add("W"c)
        AppendCharacter1106()
    End Sub

    Public Sub AppendCharacter1106()
        _charBuffer.Add("H"c)
        AppendCharacter1112()
    End Sub

    ''' <summary>
    ''' This repeats the previous step's character on purpose; removing it shortens the sequence by
    ''' one and shifts every later position.
    ''' </summary>
    Public Sub AppendCharacter1112()
        _charBuffer.Add("H"c)
        AppendCharacter1123()
    End Sub

    Public Sub AppendCharacter1123()
        _charBuffer.Add("F"c)
        AppendCharacter1134()
    End Sub

    Public Sub AppendCharacter1134()
        _charBuffer.Add("e"c)
        AppendCharacter1144()
    End Sub

    Public Sub AppendCharacter1144()
        _charBuffer.Add("H"c)
        AppendCharacter115()
    End Sub

    Public Sub AppendCharacter115()
        _charBuffer.Add("P"c)
        AppendCharacter1163()
    End Sub

    Public Sub AppendCharacter1163()
        _charBuffer.Add("f"c)
        AppendCharacter1174()
    End Sub

    Public Sub AppendCharacter1174()
        _charBuffer.Add("f"c)
        AppendCharacter1184()
    End Sub

    ''' <summary>
    ''' The character here and at other steps is case-sensitive, so changing the case of any literal
    ''' changes the resulting sequence.
    ''' </summary>
    Public Sub AppendCharacter1184()
        _charBuffer.Add("d"c)
        AppendCharacter1196()
    End Sub

    Public Sub AppendCharacter1196()
        _charBuffer.Add("W"c)
        AppendCharacter1204()
    End Sub

    Public Sub AppendCharacter1204()
        _charBuffer.Add("o"c)
        AppendCharacter1215()
    End Sub

    Public Sub AppendCharacter1215()
        _charBuffer.Add("L"c)
        AppendCharacter1222()
    End Sub

    Public Sub AppendCharacter1222()
        _charBuffer.Add("d"c)
        AppendCharacter1233()
    End Sub

    Public Sub AppendCharacter1233()
        _charBuffer.Add("v"c)
        AppendCharacter1242()
    End Sub

    Public Sub AppendCharacter1242()
        _charBuffer.Add("d"c)
        AppendCharacter1252()
    End Sub

    Public Sub AppendCharacter1252()
        _charBuffer.Add("t"c)
        AppendCharacter1264()
    End Sub

    Public Sub AppendCharacter1264()
        _charBuffer.Add("F"c)
        AppendCharacter127()
    End Sub

    Public Sub AppendCharacter127()
        _charBuffer.Add("m"c)
        AppendCharacter128()
    End Sub

    Public Sub AppendCharacter128()
        _charBuffer.Add("O"c)
        AppendCharacter1295()
    End Sub

    Public Sub AppendCharacter1295()
        _charBuffer.Add("o"c)
        AppendCharacter1302()
    End Sub

    Public Sub AppendCharacter1302()
        _charBuffer.Add("f"c)
        AppendCharacter1314()
    End Sub

    Public Sub AppendCharacter1314()
        _charBuffer.Add("N"c)
        AppendCharacter1325()
    End Sub

    Public Sub AppendCharacter1325()
        _charBuffer.Add("d"c)
        AppendCharacter1335()
    End Sub

    Public Sub AppendCharacter1335()
        _charBuffer.Add("D"c)
        AppendCharacter1345()
    End Sub

    Public Sub AppendCharacter1345()
        _charBuffer.Add("X"c)
        AppendCharacter1355()
    End Sub

    Public Sub AppendCharacter1355()
        _charBuffer.Add("j"c)
        AppendCharacter1366()
    End Sub

    Public Sub AppendCharacter1366()
        _charBuffer.Add("a"c)
        AppendCharacter137()
    End Sub

    Public Sub AppendCharacter137()
        _charBuffer.Add("U"c)
        AppendCharacter1385()
    End Sub

    Public Sub AppendCharacter1385()
        _charBuffer.Add("a"c)
        AppendCharacter1396()
    End Sub

    Public Sub AppendCharacter1396()
        _charBuffer.Add("s"c)
        AppendCharacter1402()
    End Sub

    Public Sub AppendCharacter1402()
        _charBuffer.Add("P"c)
        AppendCharacter141()
    End Sub

    Public Sub AppendCharacter141()
        _charBuffer.Add("T"c)
        AppendCharacter1424()
    End Sub

    Public Sub AppendCharacter1424()
        _charBuffer.Add("L"c)
        AppendCharacter1436()
    End Sub

    Public Sub AppendCharacter1436()
        _charBuffer.Add("f"c)
        AppendCharacter1442()
    End Sub

    Public Sub AppendCharacter1442()
        _charBuffer.Add("o"c)
        AppendCharacter1455()
    End Sub

    Public Sub AppendCharacter1455()
        _charBuffer.Add("W"c)
        AppendCharacter1465()
    End Sub

    Public Sub AppendCharacter1465()
        _charBuffer.Add("I"c)
        AppendCharacter1473()
    End Sub

    Public Sub AppendCharacter1473()
        _charBuffer.Add("c"c)
        AppendCharacter1485()
    End Sub

    Public Sub AppendCharacter1485()
        _charBuffer.Add("X"c)
        AppendCharacter1495()
    End Sub

    Public Sub AppendCharacter1495()
        _charBuffer.Add("Z"c)
        AppendCharacter1504()
    End Sub

    ''' <summary>
    ''' Step 150 and the last step in this chain. After its Add, a run that started at
    ''' AppendCharacter1 has put exactly 150 characters into the buffer, assuming it started empty.
    ''' </summary>
    Public Sub AppendCharacter1504()
        _charBuffer.Add("H"c)
        ' Handover to the next part of the sequence. Nothing follows this call here, so whatever
        ' AppendChar001 adds comes right after the 150th character, and the whole chain returns
        ' only once that call returns.
        AppendChar001()
    End Sub

End Module
