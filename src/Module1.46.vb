Partial Module Module1


    ''' <summary>
    ''' This is the entry point of the chain. Each step appends exactly one character and then calls
    ''' the next step, so the call order fixes the order of characters in _charBuffer. A full run
    ''' from here appends 151 characters before control reaches AppendCharStep0017. Nothing here
    ''' clears the buffer. Running the chain twice without a reset leaves two copies back to back,
    ''' and entering at a later step appends only the tail of the sequence.
    ''' </summary>
    Sub AppendCharacterStep001()
        ' Char literals are case-sensitive, so "T"c and "t"c are different characters.
        _charBuffer.Add("T"c)
        ' The call comes after the Add, so this character lands before everything later steps
        ' append. Moving the call above the Add in this step alone would make this character the
        ' 151st instead of the 1st. Each step stays on the call stack while the next one runs, so
        ' a full run nests 151 calls from this chain.
        AppendCharacterStep002()
    End Sub

    Sub AppendCharacterStep002()
        _charBuffer.Add("f"c)
        AppendCharacterStep003()
    End Sub

    Sub AppendCharacterStep003()
        _charBuffer.Add("n"c)
        AppendCharacterStep004()
    End Sub

    Sub AppendCharacterStep004()
        _charBuffer.Add("b"c)
        AppendCharacterStep005()
    End Sub

    Sub AppendCharacterStep005()
        _charBuffer.Add("u"c)
        AppendCharacterStep006()
    End Sub

    Sub AppendCharacterStep006()
        _charBuffer.Add("U"c)
        AppendCharacterStep007()
    End Sub

    Sub AppendCharacterStep007()
        _charBuffer.Add("v"c)
        AppendCharacterStep008()
    End Sub

    Sub AppendCharacterStep008()
        _charBuffer.Add("H"c)
        AppendCharacterStep009()
    End Sub

    Sub AppendCharacterStep009()
        _charBuffer.Add("K"c)
        AppendCharacterStep010()
    End Sub

    Sub AppendCharacterStep010()
        _charBuffer.Add("y"c)
        AppendCharacterStep011()
    End Sub

    Sub AppendCharacterStep011()
        _charBuffer.Add("x"c)
        AppendCharacterStep012()
    End Sub

    Sub AppendCharacterStep012()
        _charBuffer.Add("W"c)
        AppendCharacterStep013()
    End Sub

    Sub AppendCharacterStep013()
        _charBuffer.Add("P"c)
        AppendCharacterStep014()
    End Sub

    Sub AppendCharacterStep014()
        _charBuffer.Add("l"c)
        AppendCharacterStep015()
    End Sub

    Sub AppendCharacterStep015()
        _charBuffer.Add("Q"c)
        AppendCharacterStep016()
    End Sub

    Sub AppendCharacterStep016()
        _charBuffer.Add("z"c)
        AppendCharacterStep017()
    End Sub

    Sub AppendCharacterStep017()
        _charBuffer.Add("u"c)
        AppendCharacterStep018()
    End Sub

    Sub AppendCharacterStep018()
        _charBuffer.Add("z"c)
        AppendCharacterStep019()
    End Sub

    Sub AppendCharacterStep019()
        _charBuffer.Add("e"c)
        AppendCharacterStep020()
    End Sub

    Sub AppendCharacterStep020()
        _charBuffer.Add("W"c)
        AppendCharacterStep021()
    End Sub

    Sub AppendCharacterStep021()
        _charBuffer.Add("b"c)
        AppendCharacterStep022()
    End Sub

    Sub AppendCharacterStep022()
        _charBuffer.Add("m"c)
        AppendCharacterStep023()
    End Sub

    Sub AppendCharacterStep023()
        _charBuffer.Add("u"c)
        AppendCharacterStep024()
    End Sub

    Sub AppendCharacterStep024()
        _charBuffer.Add("H"c)
        AppendCharacterStep025()
    End Sub

    Sub AppendCharacterStep025()
        _charBuffer.Add("X"c)
        AppendCharacterStep026()
    End Sub

    Sub AppendCharacterStep026()
        _charBuffer.Add("d"c)
        AppendCharacterStep027()
    End Sub

    Sub AppendCharacterStep027()
        _charBuffer.Add("a"c)
        AppendCharacterStep028()
    End Sub

    Sub AppendCharacterStep028()
        _charBuffer.Add("e"c)
        AppendCharacterStep029()
    End Sub

    Sub AppendCharacterStep029()
        _charBuffer.Add("G"c)
        AppendCharacterStep030()
    End Sub

    Sub AppendCharacterStep030()
        _charBuffer.Add("Z"c)
        AppendCharacterStep031()
    End Sub

    Sub AppendCharacterStep031()
        _charBuffer.Add("K"c)
        AppendCharacterStep032()
    End Sub

    Sub AppendCharacterStep032()
        _charBuffer.Add("J"c)
        AppendCharacterStep033()
    End Sub

    Sub AppendCharacterStep033()
        _charBuffer.Add("C"c)
        AppendCharacterStep034()
    End Sub

    Sub AppendCharacterStep034()
        _charBuffer.Add("p"c)
        AppendCharacterStep035()
    End Sub

    Sub AppendCharacterStep035()
        _charBuffer.Add("U"c)
        AppendCharacterStep036()
    End Sub

    Sub AppendCharacterStep036()
        _charBuffer.Add("R"c)
        AppendCharacterStep037()
    End Sub

    Sub AppendCharacterStep037()
        _charBuffer.Add("a"c)
        AppendCharacterStep038()
    End Sub

    Sub AppendCharacterStep038()
        _charBuffer.Add("G"c)
        AppendCharacterStep039()
    End Sub

    Sub AppendCharacterStep039()
        _charBuffer.Add("i"c)
        AppendCharacterStep040()
    End Sub

    Sub AppendCharacterStep040()
        _charBuffer.Add("V"c)
        AppendCharacterStep041()
    End Sub

    Sub AppendCharacterStep041()
        _charBuffer.Add("q"c)
        AppendCharacterStep042()
    End Sub

    Sub AppendCharacterStep042()
        _charBuffer.Add("g"c)
        AppendCharacterStep043()
    End Sub

    Sub AppendCharacterStep043()
        _charBuffer.Add("V"c)
        AppendCharacterStep044()
    End Sub

    Sub AppendCharacterStep044()
        _charBuffer.Add("X"c)
        AppendCharacterStep045()
    End Sub

    Sub AppendCharacterStep045()
        _charBuffer.Add("g"c)
        AppendCharacterStep046()
    End Sub

    Sub AppendCharacterStep046()
        _charBuffer.Add("K"c)
        AppendCharacterStep047()
    End Sub

    Sub AppendCharacterStep047()
        _charBuffer.Add("n"c)
        AppendCharacterStep048()
    End Sub

    Sub AppendCharacterStep048()
        _charBuffer.Add("N"c)
        AppendCharacterStep049()
    End Sub

    Sub AppendCharacterStep049()
        _charBuffer.Add("P"c)
        AppendCharacterStep050()
    End Sub

    Sub AppendCharacterStep050()
        _charBuffer.Add("B"c)
        AppendCharacterStep051()
    End Sub

    Sub AppendCharacterStep051()
        _charBuffer.Add("e"c)
        AppendCharacterStep052()
    End Sub

    Sub AppendCharacterStep052()
        _charBuffer.Add("H"c)
        AppendCharacterStep053()
    End Sub

    Sub AppendCharacterStep053()
        _charBuffer.Add("W"c)
        AppendCharacterStep054()
    End Sub

    Sub AppendCharacterStep054()
        _charBuffer.Add("l"c)
        AppendCharacterStep055()
    End Sub

    Sub AppendCharacterStep055()
        _charBuffer.Add("y"c)
        AppendCharacterStep056()
    End Sub

    Sub AppendCharacterStep056()
        _charBuffer.Add("h"c)
        AppendCharacterStep057()
    End Sub

    Sub AppendCharacterStep057()
        _charBuffer.Add("l"c)
        AppendCharacterStep058()
    End Sub

    Sub AppendCharacterStep058()
        _charBuffer.Add("g"c)
        AppendCharacterStep059()
    End Sub

    Sub AppendCharacterStep059()
        _charBuffer.Add("D"c)
        AppendCharacterStep060()
    End Sub

    Sub AppendCharacterStep060()
        _charBuffer.Add("Q"c)
        AppendCharacterStep061()
    End Sub

    Sub AppendCharacterStep061()
        _charBuffer.Add("t"c)
        AppendCharacterStep062()
    End Sub

    Sub AppendCharacterStep062()
        _charBuffer.Add("Q"c)
        AppendCharacterStep063()
    End Sub

    Sub AppendCharacterStep063()
        _charBuffer.Add("B"c)
        AppendCharacterStep064()
    End Sub

    Sub AppendCharacterStep064()
        _charBuffer.Add("k"c)
        AppendCharacterStep065()
    End Sub

    Sub AppendCharacterStep065()
        _charBuffer.Add("n"c)
        AppendCharacterStep066()
    End Sub

    Sub AppendCharacterStep066()
        _charBuffer.Add("o"c)
        AppendCharacterStep067()
    End Sub

    Sub AppendCharacterStep067()
        _charBuffer.Add("T"c)
        AppendCharacterStep068()
    End Sub

    Sub AppendCharacterStep068()
        _charBuffer.Add("a"c)
        AppendCharacterStep069()
    End Sub

    Sub AppendCharacterStep069()
        _charBuffer.Add("R"c)
        AppendCharacterStep070()
    End Sub

    Sub AppendCharacterStep070()
        _charBuffer.Add("y"c)
        AppendCharacterStep071()
    End Sub

    Sub AppendCharacterStep071()
        _charBuffer.Add("Z"c)
        AppendCharacterStep072()
    End Sub

    Sub AppendCharacterStep072()
        _charBuffer.Add("o"c)
        AppendCharacterStep073()
    End Sub

    Sub AppendCharacterStep073()
        _charBuffer.Add("Q"c)
        AppendCharacterStep074()
    End Sub

    Sub AppendCharacterStep074()
        _charBuffer.Add("J"c)
        AppendCharacterStep075()
    End Sub

    Sub AppendCharacterStep075()
        _charBuffer.Add("f"c)
        AppendCharacterStep076()
    End Sub

    Sub AppendCharacterStep076()
        _charBuffer.Add("u"c)
        AppendCharacterStep077()
    End Sub

    Sub AppendCharacterStep077()
        _charBuffer.Add("Q"c)
        AppendCharacterStep078()
    End Sub

    Sub AppendCharacterStep078()
        _charBuffer.Add("W"c)
        AppendCharacterStep079()
    End Sub

    Sub AppendCharacterStep079()
        _charBuffer.Add("b"c)
        AppendCharacterStep080()
    End Sub

    Sub AppendCharacterStep080()
        _charBuffer.Add("N"c)
        AppendCharacterStep081()
    End Sub

    Sub AppendCharacterStep081()
        _charBuffer.Add("p"c)
        AppendCharacterStep082()
    End Sub

    Sub AppendCharacterStep082()
        _charBuffer.Add("N"c)
        AppendCharacterStep083()
    End Sub

    Sub AppendCharacterStep083()
        _charBuffer.Add("P"c)
        AppendCharacterStep084()
    End Sub

    Sub AppendCharacterStep084()
        _charBuffer.Add("E"c)
        AppendCharacterStep085()
    End Sub

    Sub AppendCharacterStep085()
        _charBuffer.Add("v"c)
        AppendCharacterStep086()
    End Sub

    Sub AppendCharacterStep086()
        _charBuffer.Add("D"c)
        AppendCharacterStep087()
    End Sub

    Sub AppendCharacterStep087()
        _charBuffer.Add("m"c)
        AppendCharacterStep088()
    End Sub

    Sub AppendCharacterStep088()
        _charBuffer.Add("R"c)
        AppendCharacterStep089()
    End Sub

    Sub AppendCharacterStep089()
        _charBuffer.Add("q"c)
        AppendCharacterStep090()
    End Sub

    Sub AppendCharacterStep090()
        _charBuffer.Add("m"c)
        AppendCharacterStep091()
    End Sub

    Sub AppendCharacterStep091()
        _charBuffer.Add("g"c)
        AppendCharacterStep092()
    End Sub

    Sub AppendCharacterStep092()
        _charBuffer.Add("t"c)
        AppendCharacterStep093()
    End Sub

    Sub AppendCharacterStep093()
        _charBuffer.Add("C"c)
        AppendCharacterStep094()
    End Sub

    Sub AppendCharacterStep094()
        _charBuffer.Add("R"c)
        AppendCharacterStep095()
    End Sub

    Sub AppendCharacterStep095()
        _charBuffer.Add("b"c)
        AppendCharacterStep096()
    End Sub

    Sub AppendCharacterStep096()
        _charBuffer.Add("a"c)
        AppendCharacterStep097()
    End Sub

    Sub AppendCharacterStep097()
        _charBuffer.Add("f"c)
        AppendCharacterStep098()
    End Sub

    Sub AppendCharacterStep098()
        _charBuffer.Add("l"c)
        AppendCharacterStep099()
    End Sub

    Sub AppendCharacterStep099()
        _charBuffer.Add("k"c)
        AppendCharacterStep100()
    End Sub

    ''' <summary>
    ''' This step appends the 100th character, and up to here the number in each name equals its
    ''' position.
    ''' </summary>
    Sub AppendCharacterStep100()
        _charBuffer.Add("s"c)
        ' From here the names stop matching positions. AppendCharacterStep1012 appends the 101st
        ' character, not the 1012th, and later names mix three- and four-digit forms. For example,
        ' Step110 is the 110th and Step1112 is the 111th. To find a step, follow the calls rather
        ' than the number in its name.
        AppendCharacterStep1012()
    End Sub

    Sub AppendCharacterStep1012()
        _charBuffer.Add("q"c)
        AppendCharacterStep1022()
    End Sub

    Sub AppendCharacterStep1022()
        _charBuffer.Add("N"c)
        AppendCharacterStep1032()
    End Sub

    Sub AppendCharacterStep1032()
        _charBuffer.Add("v"c)
        AppendCharacterStep1042()
    End Sub

    Sub AppendCharacterStep1042()
        _charBuffer.Add("R"c)
        AppendCharacterStep1052()
    End Sub

    Sub AppendCharacterStep1052()
        _charBuffer.Add("c"c)
        AppendCharacterStep1062()
    End Sub

    Sub AppendCharacterStep1062()
        _charBuffer.Add("q"c)
        AppendCharacterStep1072()
    End Sub

    ''' <summary>
    ''' This follows AppendCharacterStep1062, which also appends "q"c, so characters 106 and 107 are
    ''' equal. List.Add keeps duplicates, so both stay in the buffer.
    ''' </summary>
    Sub AppendCharacterStep1072()
        _charBuffer.Add("q"c)
        AppendCharacterStep1082()
    End Sub

    Sub AppendCharacterStep1082()
        _charBuffer.Add("M"c)
        AppendCharacterStep1092()
    End Sub

    Sub AppendCharacterStep1092()
        _charBuffer.Add("F"c)
        AppendCharacterStep110()
    End Sub

    ''' <summary>
    ''' This three-digit name sits between four-digit neighbours, but it is reached from
    ''' AppendCharacterStep1092 and still appends the 110th character.
    ''' </summary>
    Sub AppendCharacterStep110()
        _charBuffer.Add("E"c)
        AppendCharacterStep1112()
    End Sub

    Sub AppendCharacterStep1112()
        _charBuffer.Add("Q"c)
        AppendCharacterStep1122()
    End Sub

    Sub AppendCharacterStep1122()
        _charBuffer.Add("O"c)
        AppendCharacterStep113()
    End Sub

    Sub AppendCharacterStep113()
        _charBuffer.Add("F"c)
        AppendCharacterStep1142()
    End Sub

    Sub AppendCharacterStep1142()
        _charBuffer.Add("q"c)
        AppendCharacterStep1152()
    End Sub

    Sub AppendCharacterStep1152()
        _charBuffer.Add("b"c)
        AppendCharacterStep1162()
    End Sub

    Sub AppendCharacterStep1162()
        _charBuffer.Add("g"c)
        AppendCharacterStep1172()
    End Sub

    Sub AppendCharacterStep1172()
        _charBuffer.Add("B"c)
        AppendCharacterStep1182()
    End Sub

    Sub AppendCharacterStep1182()
        _charBuffer.Add("w"c)
        AppendCharacterStep119()
    End Sub

    Sub AppendCharacterStep119()
        _charBuffer.Add("p"c)
        AppendCharacterStep1202()
    End Sub

    Sub AppendCharacterStep1202()
        _charBuffer.Add("j"c)
        AppendCharacterStep1212()
    End Sub

    Sub AppendCharacterStep1212()
        _charBuffer.Add("B"c)
        AppendCharacterStep1222()
    End Sub

    ''' <summary>
    ''' This repeats the "B"c appended by AppendCharacterStep1212, so characters 121 and 122 are
    ''' equal.
    ''' </summary>
    Sub AppendCharacterStep1222()
        _charBuffer.Add("B"c)
        AppendCharacterStep1232()
    End Sub

    Sub AppendCharacterStep1232()
        _charBuffer.Add("j"c)
        AppendCharacterStep1242()
    End Sub

    Sub AppendCharacterStep1242()
        _charBuffer.Add("e"c)
        AppendCharacterStep1252()
    End Sub

    Sub AppendCharacterStep1252()
        _charBuffer.Add("R"c)
        AppendCharacterStep1262()
    End Sub

    Sub AppendCharacterStep1262()
        _charBuffer.Add("f"c)
        AppendCharacterStep1272()
    End Sub

    Sub AppendCharacterStep1272()
        _charBuffer.Add("l"c)
        AppendCharacterStep1282()
    End Sub

    Sub AppendCharacterStep1282()
        _charBuffer.Add("z"c)
        AppendCharacterStep129()
    End Sub

    Sub AppendCharacterStep129()
        _charBuffer.Add("h"c)
        AppendCharacterStep1302()
    End Sub

    Sub AppendCharacterStep1302()
        _charBuffer.Add("F"c)
        AppendCharacterStep1312()
    End Sub

    Sub AppendCharacterStep1312()
        _charBuffer.Add("P"c)
        AppendCharacterStep1322()
    End Sub

    Sub AppendCharacterStep1322()
        _charBuffer.Add("f"c)
        AppendCharacterStep133()
    End Sub

    Sub AppendCharacterStep133()
        _charBuffer.Add("m"c)
        AppendCharacterStep134()
    End Sub

    Sub AppendCharacterStep134()
        _charBuffer.Add("j"c)
        AppendCharacterStep1352()
    End Sub

    Sub AppendCharacterStep1352()
        _charBuffer.Add("W"c)
        AppendCharacterStep1362()
    End Sub

    Sub AppendCharacterStep1362()
        _charBuffer.Add("b"c)
        AppendCharacterStep137()
    End Sub

    Sub AppendCharacterStep137()
        _charBuffer.Add("R"c)
        AppendCharacterStep138()
    End Sub

    Sub AppendCharacterStep138()
        _charBuffer.Add("x"c)
        AppendCharacterStep139()
    End Sub

    Sub AppendCharacterStep139()
        _charBuffer.Add("c"c)
        AppendCharacterStep1402()
    End Sub

    Sub AppendCharacterStep1402()
        _charBuffer.Add("E"c)
        AppendCharacterStep1412()
    End Sub

    Sub AppendCharacterStep1412()
        _charBuffer.Add("N"c)
        AppendCharacterStep1422()
    End Sub

    Sub AppendCharacterStep1422()
        _charBuffer.Add("Z"c)
        AppendCharacterStep143()
    End Sub

    Sub AppendCharacterStep143()
        _charBuffer.Add("M"c)
        AppendCharacterStep1442()
    End Sub

    Sub AppendCharacterStep1442()
        _charBuffer.Add("m"c)
        AppendCharacterStep1452()
    End Sub

    Sub AppendCharacterStep1452()
        _charBuffer.Add("W"c)
        AppendCharacterStep146()
    End Sub

    Sub AppendCharacterStep146()
        _charBuffer.Add("S"c)
        AppendCharacterStep1472()
    End Sub

    Sub AppendCharacterStep1472()
        _charBuffer.Add("o"c)
        AppendCharacterStep1482()
    End Sub

    Sub AppendCharacterStep1482()
        _charBuffer.Add("L"c)
        AppendCharacterStep1492()
    End Sub

    Sub AppendCharacterStep1492()
        _charBuffer.Add("q"c)
        AppendCharacterStep150()
    End Sub

    Sub AppendCharacterStep150()
        _charBuffer.Add("v"c)
        AppendCharacterStep151()
    End Sub

    ''' <summary>
    ''' This is the last step of this chain, and it appends the 151st character.
    ''' </summary>
    Sub AppendCharacterStep151()
        _charBuffer.Add("Y"c)
        ' The chain continues into a step with a different name prefix instead of returning.
        ' AppendCharStep0017 runs only after all 151 appends above, with the buffer already
        ' holding them.
        AppendCharStep0017()
    End Sub

End Module
