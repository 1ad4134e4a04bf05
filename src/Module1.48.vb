Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Only a call starting here produces the full sequence. Entering at
    ''' any later method appends only the tail from that point on.
    ''' </summary>
    Sub AppendChar0015()
        ' The "c" suffix makes this a Char literal, which matches List(Of Char).Add. A plain
        ' one-character string would need an implicit String-to-Char conversion, which Option
        ' Strict On rejects. Case matters here, because upper and lower case letters are both used
        ' in the sequence.
        _charBuffer.Add("G"c)
        ' Each step appends exactly one character and then calls the next step. The final order
        ' therefore comes only from which method each one calls, not from the digits in the method
        ' names. Pointing a call at a different method skips or repeats part of the sequence.
        AppendChar0026()
    End Sub
    Sub AppendChar0026()
        _charBuffer.Add("I"c)
        AppendChar0036()
    End Sub
    Sub AppendChar0036()
        _charBuffer.Add("s"c)
        AppendChar0049()
    End Sub
    Sub AppendChar0049()
        _charBuffer.Add("Y"c)
        AppendChar00510()
    End Sub
    Sub AppendChar00510()
        _charBuffer.Add("X"c)
        AppendChar0062()
    End Sub
    Sub AppendChar0062()
        _charBuffer.Add("P"c)
        AppendChar00711()
    End Sub
    Sub AppendChar00711()
        _charBuffer.Add("n"c)
        AppendChar00811()
    End Sub
    Sub AppendChar00811()
        _charBuffer.Add("w"c)
        AppendChar009()
    End Sub
    Sub AppendChar009()
        _charBuffer.Add("H"c)
        AppendChar0109()
    End Sub
    Sub AppendChar0109()
        _charBuffer.Add("R"c)
        AppendChar011()
    End Sub
    Sub AppendChar011()
        _charBuffer.Add("o"c)
        AppendChar0126()
    End Sub
    Sub AppendChar0126()
        _charBuffer.Add("B"c)
        AppendChar01311()
    End Sub
    Sub AppendChar01311()
        _charBuffer.Add("E"c)
        AppendChar0148()
    End Sub
    Sub AppendChar0148()
        _charBuffer.Add("v"c)
        AppendChar01510()
    End Sub
    Sub AppendChar01510()
        _charBuffer.Add("K"c)
        AppendChar0169()
    End Sub
    Sub AppendChar0169()
        _charBuffer.Add("O"c)
        AppendChar0175()
    End Sub
    Sub AppendChar0175()
        _charBuffer.Add("J"c)
        AppendChar0185()
    End Sub
    Sub AppendChar0185()
        _charBuffer.Add("Q"c)
        AppendChar01911()
    End Sub
    Sub AppendChar01911()
        _charBuffer.Add("C"c)
        AppendChar020()
    End Sub
    Sub AppendChar020()
        _charBuffer.Add("p"c)
        AppendChar0215()
    End Sub
    Sub AppendChar0215()
        _charBuffer.Add("W"c)
        AppendChar0228()
    End Sub
    Sub AppendChar0228()
        _charBuffer.Add("x"c)
        AppendChar0239()
    End Sub
    Sub AppendChar0239()
        _charBuffer.Add("g"c)
        AppendChar0248()
    End Sub
    ''' <summary>
    ''' The same character can appear at more than one position, as "x" does here and two steps
    ''' earlier. Each step still adds its own copy, so removing a step that looks like a duplicate
    ''' shortens the sequence by one and shifts every later character.
    ''' </summary>
    Sub AppendChar0248()
        _charBuffer.Add("x"c)
        AppendChar025()
    End Sub
    Sub AppendChar025()
        _charBuffer.Add("T"c)
        AppendChar0268()
    End Sub
    Sub AppendChar0268()
        _charBuffer.Add("n"c)
        AppendChar02711()
    End Sub
    Sub AppendChar02711()
        _charBuffer.Add("y"c)
        AppendChar028()
    End Sub
    Sub AppendChar028()
        _charBuffer.Add("M"c)
        AppendChar0293()
    End Sub
    Sub AppendChar0293()
        _charBuffer.Add("D"c)
        AppendChar03052()
    End Sub
    Sub AppendChar03052()
        _charBuffer.Add("c"c)
        AppendChar03111()
    End Sub
    Sub AppendChar03111()
        _charBuffer.Add("C"c)
        AppendChar0329()
    End Sub
    Sub AppendChar0329()
        _charBuffer.Add("E"c)
        AppendChar033()
    End Sub
    Sub AppendChar033()
        _charBuffer.Add("t"c)
        AppendChar0349()
    End Sub
    Sub AppendChar0349()
        _charBuffer.Add("A"c)
        AppendChar0353()
    End Sub
    Sub AppendChar0353()
        _charBuffer.Add("Q"c)
        AppendChar0368()
    End Sub
    Sub AppendChar0368()
        _charBuffer.Add("x"c)
        AppendChar0372()
    End Sub
    Sub AppendChar0372()
        _charBuffer.Add("U"c)
        AppendChar0388()
    End Sub
    Sub AppendChar0388()
        _charBuffer.Add("r"c)
        AppendChar0393()
    End Sub
    Sub AppendChar0393()
        _charBuffer.Add("p"c)
        AppendChar0408()
    End Sub
    Sub AppendChar0408()
        _charBuffer.Add("P"c)
        AppendChar0419()
    End Sub
    Sub AppendChar0419()
        _charBuffer.Add("u"c)
        AppendChar0426()
    End Sub
    Sub AppendChar0426()
        _charBuffer.Add("N"c)
        AppendChar04311()
    End Sub
    Sub AppendChar04311()
        _charBuffer.Add("f"c)
        AppendChar0446()
    End Sub
    Sub AppendChar0446()
        _charBuffer.Add("s"c)
        AppendChar0455()
    End Sub
    Sub AppendChar0455()
        _charBuffer.Add("u"c)
        AppendChar0468()
    End Sub
    Sub AppendChar0468()
        _charBuffer.Add("b"c)
        AppendChar0472()
    End Sub
    Sub AppendChar0472()
        _charBuffer.Add("Y"c)
        AppendChar0488()
    End Sub
    Sub AppendChar0488()
        _charBuffer.Add("s"c)
        AppendChar0498()
    End Sub
    Sub AppendChar0498()
        _charBuffer.Add("j"c)
        AppendChar0502()
    End Sub
    Sub AppendChar0502()
        _charBuffer.Add("Z"c)
        AppendChar05110()
    End Sub
    Sub AppendChar05110()
        _charBuffer.Add("q"c)
        AppendChar052()
    End Sub
    Sub AppendChar052()
        _charBuffer.Add("O"c)
        AppendChar0538()
    End Sub
    Sub AppendChar0538()
        _charBuffer.Add("s"c)
        AppendChar054()
    End Sub
    Sub AppendChar054()
        _charBuffer.Add("V"c)
        AppendChar0558()
    End Sub
    Sub AppendChar0558()
        _charBuffer.Add("M"c)
        AppendChar0568()
    End Sub
    Sub AppendChar0568()
        _charBuffer.Add("I"c)
        AppendChar0573()
    End Sub
    Sub AppendChar0573()
        _charBuffer.Add("c"c)
        AppendChar0585()
    End Sub
    Sub AppendChar0585()
        _charBuffer.Add("u"c)
        AppendChar059()
    End Sub
    Sub AppendChar059()
        _charBuffer.Add("E"c)
        AppendChar0606()
    End Sub
    Sub AppendChar0606()
        _charBuffer.Add("j"c)
        AppendChar06110()
    End Sub
    Sub AppendChar06110()
        _charBuffer.Add("R"c)
        AppendChar0624()
    End Sub
    Sub AppendChar0624()
        _charBuffer.Add("a"c)
        AppendChar0632()
    End Sub
    Sub AppendChar0632()
        _charBuffer.Add("t"c)
        AppendChar0642()
    End Sub
    Sub AppendChar0642()
        _charBuffer.Add("f"c)
        AppendChar0659()
    End Sub
    Sub AppendChar0659()
        _charBuffer.Add("O"c)
        AppendChar0666()
    End Sub
    Sub AppendChar0666()
        _charBuffer.Add("j"c)
        AppendChar0673()
    End Sub
    Sub AppendChar0673()
        _charBuffer.Add("H"c)
        AppendChar0687()
    End Sub
    Sub AppendChar0687()
        _charBuffer.Add("D"c)
        AppendChar0699()
    End Sub
    Sub AppendChar0699()
        _charBuffer.Add("f"c)
        AppendChar0707()
    End Sub
    Sub AppendChar0707()
        _charBuffer.Add("N"c)
        AppendChar0718()
    End Sub
    Sub AppendChar0718()
        _charBuffer.Add("u"c)
        AppendChar072()
    End Sub
    Sub AppendChar072()
        _charBuffer.Add("R"c)
        AppendChar0736()
    End Sub
    Sub AppendChar0736()
        _charBuffer.Add("b"c)
        AppendChar0744()
    End Sub
    Sub AppendChar0744()
        _charBuffer.Add("n"c)
        AppendChar0757()
    End Sub
    Sub AppendChar0757()
        _charBuffer.Add("v"c)
        AppendChar0763()
    End Sub
    Sub AppendChar0763()
        _charBuffer.Add("J"c)
        AppendChar0774()
    End Sub
    Sub AppendChar0774()
        _charBuffer.Add("R"c)
        AppendChar0786()
    End Sub
    Sub AppendChar0786()
        _charBuffer.Add("o"c)
        AppendChar0799()
    End Sub
    Sub AppendChar0799()
        _charBuffer.Add("C"c)
        AppendChar0808()
    End Sub
    Sub AppendChar0808()
        _charBuffer.Add("r"c)
        AppendChar08111()
    End Sub
    Sub AppendChar08111()
        _charBuffer.Add("P"c)
        AppendChar082()
    End Sub
    Sub AppendChar082()
        _charBuffer.Add("F"c)
        AppendChar083()
    End Sub
    Sub AppendChar083()
        _charBuffer.Add("c"c)
        AppendChar0849()
    End Sub
    Sub AppendChar0849()
        _charBuffer.Add("e"c)
        AppendChar0857()
    End Sub
    Sub AppendChar0857()
        _charBuffer.Add("l"c)
        AppendChar08611()
    End Sub
    Sub AppendChar08611()
        _charBuffer.Add("o"c)
        AppendChar0877()
    End Sub
    Sub AppendChar0877()
        _charBuffer.Add("M"c)
        AppendChar0886()
    End Sub
    Sub AppendChar0886()
        _charBuffer.Add("Y"c)
        AppendChar089()
    End Sub
    Sub AppendChar089()
        _charBuffer.Add("o"c)
        AppendChar090()
    End Sub
    Sub AppendChar090()
        _charBuffer.Add("H"c)
        AppendChar091()
    End Sub
    Sub AppendChar091()
        _charBuffer.Add("U"c)
        AppendChar0925()
    End Sub
    Sub AppendChar0925()
        _charBuffer.Add("Z"c)
        AppendChar093()
    End Sub
    Sub AppendChar093()
        _charBuffer.Add("n"c)
        AppendChar0943()
    End Sub
    Sub AppendChar0943()
        _charBuffer.Add("F"c)
        AppendChar09511()
    End Sub
    Sub AppendChar09511()
        _charBuffer.Add("y"c)
        AppendChar096()
    End Sub
    Sub AppendChar096()
        _charBuffer.Add("T"c)
        AppendChar09711()
    End Sub
    Sub AppendChar09711()
        _charBuffer.Add("U"c)
        AppendChar09811()
    End Sub
    Sub AppendChar09811()
        _charBuffer.Add("A"c)
        AppendChar099()
    End Sub
    Sub AppendChar099()
        _charBuffer.Add("d"c)
        AppendChar1003()
    End Sub
    Sub AppendChar1003()
        _charBuffer.Add("L"c)
        AppendChar1019()
    End Sub
    Sub AppendChar1019()
        _charBuffer.Add("U"c)
        AppendChar10211()
    End Sub
    Sub AppendChar10211()
        _charBuffer.Add("U"c)
        AppendChar1033()
    End Sub
    Sub AppendChar1033()
        _charBuffer.Add("N"c)
        AppendChar1046()
    End Sub
    ''' <summary>
    ''' Calls nest instead of returning, so each step stays on the stack until the whole chain
    ''' finishes. A full run reaches 151 nested append frames before the hand-off. Adding many more
    ''' steps deepens the stack in the same way.
    ''' </summary>
    Sub AppendChar1046()
        _charBuffer.Add("W"c)
        AppendChar1058()
    End Sub
    Sub AppendChar1058()
        _charBuffer.Add("f"c)
        AppendChar10611()
    End Sub
    Sub AppendChar10611()
        _charBuffer.Add("Y"c)
        AppendChar1078()
    End Sub
    Sub AppendChar1078()
        _charBuffer.Add("m"c)
        AppendChar1086()
    End Sub
    Sub AppendChar1086()
        _charBuffer.Add("F"c)
        AppendChar10911()
    End Sub
    Sub AppendChar10911()
        _charBuffer.Add("Z"c)
        AppendChar11011()
    End Sub
    Sub AppendChar11011()
        _charBuffer.Add("D"c)
        AppendChar1117()
    End Sub
    Sub AppendChar1117()
        _charBuffer.Add("q"c)
        AppendChar112()
    End Sub
    Sub AppendChar112()
        _charBuffer.Add("o"c)
        AppendChar1133()
    End Sub
    Sub AppendChar1133()
        _charBuffer.Add("s"c)
        AppendChar11411()
    End Sub
    Sub AppendChar11411()
        _charBuffer.Add("M"c)
        AppendChar11511()
    End Sub
    Sub AppendChar11511()
        _charBuffer.Add("U"c)
        AppendChar11611()
    End Sub
    Sub AppendChar11611()
        _charBuffer.Add("M"c)
        AppendChar1175()
    End Sub
    Sub AppendChar1175()
        _charBuffer.Add("y"c)
        AppendChar1183()
    End Sub
    Sub AppendChar1183()
        _charBuffer.Add("P"c)
        AppendChar1197()
    End Sub
    Sub AppendChar1197()
        _charBuffer.Add("t"c)
        AppendChar12011()
    End Sub
    Sub AppendChar12011()
        _charBuffer.Add("a"c)
        AppendChar12110()
    End Sub
    Sub AppendChar12110()
        _charBuffer.Add("X"c)
        AppendChar1222()
    End Sub
    Sub AppendChar1222()
        _charBuffer.Add("j"c)
        AppendChar12311()
    End Sub
    Sub AppendChar12311()
        _charBuffer.Add("P"c)
        AppendChar1245()
    End Sub
    Sub AppendChar1245()
        _charBuffer.Add("X"c)
        AppendChar1256()
    End Sub
    Sub AppendChar1256()
        _charBuffer.Add("s"c)
        AppendChar12610()
    End Sub
    Sub AppendChar12610()
        _charBuffer.Add("V"c)
        AppendChar1277()
    End Sub
    Sub AppendChar1277()
        _charBuffer.Add("e"c)
        AppendChar12811()
    End Sub
    Sub AppendChar12811()
        _charBuffer.Add("W"c)
        AppendChar1292()
    End Sub
    Sub AppendChar1292()
        _charBuffer.Add("p"c)
        AppendChar1306()
    End Sub
    Sub AppendChar1306()
        _charBuffer.Add("c"c)
        AppendChar1315()
    End Sub
    Sub AppendChar1315()
        _charBuffer.Add("o"c)
        AppendChar1324()
    End Sub
    Sub AppendChar1324()
        _charBuffer.Add("R"c)
        AppendChar1336()
    End Sub
    Sub AppendChar1336()
        _charBuffer.Add("L"c)
        AppendChar134()
    End Sub
    Sub AppendChar134()
        _charBuffer.Add("r"c)
        AppendChar1354()
    End Sub
    Sub AppendChar1354()
        _charBuffer.Add("X"c)
        AppendChar1366()
    End Sub
    Sub AppendChar1366()
        _charBuffer.Add("u"c)
        AppendChar1379()
    End Sub
    Sub AppendChar1379()
        _charBuffer.Add("s"c)
        AppendChar138()
    End Sub
    Sub AppendChar138()
        _charBuffer.Add("G"c)
        AppendChar1392()
    End Sub
    Sub AppendChar1392()
        _charBuffer.Add("y"c)
        AppendChar14011()
    End Sub
    Sub AppendChar14011()
        _charBuffer.Add("N"c)
        AppendChar1418()
    End Sub
    Sub AppendChar1418()
        _charBuffer.Add("B"c)
        AppendChar1424()
    End Sub
    Sub AppendChar1424()
        _charBuffer.Add("G"c)
        AppendChar1434()
    End Sub
    Sub AppendChar1434()
        _charBuffer.Add("y"c)
        AppendChar1448()
    End Sub
    Sub AppendChar1448()
        _charBuffer.Add("k"c)
        AppendChar145()
    End Sub
    Sub AppendChar145()
        _charBuffer.Add("Q"c)
        AppendChar1467()
    End Sub
    Sub AppendChar1467()
        _charBuffer.Add("g"c)
        AppendChar1478()
    End Sub
    Sub AppendChar1478()
        _charBuffer.Add("h"c)
        AppendChar1487()
    End Sub
    Sub AppendChar1487()
        _charBuffer.Add("b"c)
        AppendChar1494()
    End Sub
    Sub AppendChar1494()
        _charBuffer.Add("k"c)
        AppendChar1505()
    End Sub
    Sub AppendChar1505()
        _charBuffer.Add("m"c)
        AppendChar1512()
    End Sub
    ''' <summary>
    ''' This is the last append in this part of the chain, making the buffer 151 characters longer
    ''' than it was at entry. If the buffer started empty, the new characters sit at indexes 0 to
    ''' 150.
    ''' </summary>
    Sub AppendChar1512()
        _charBuffer.Add("U"c)
        ' The hand-off happens only after all 151 characters are in the buffer. The next step can
        ' rely on the full sequence being present. If anything throws before this point, the
        ' buffer keeps whatever was appended so far, because nothing removes those characters.
        AppendCharStep160()
    End Sub

End Module
