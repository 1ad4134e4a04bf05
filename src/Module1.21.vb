Partial Module Module1

    ''' <summary>
    ''' Entry of the chain. Each step adds one character and then calls the next step, so one call
    ''' here adds 150 characters in this fixed order and then runs AppendKeyChar1. The calls are
    ''' nested, not sequential. The stack holds 150 frames before AppendKeyChar1 starts, and this
    ''' method returns only after AppendKeyChar1 and every step have returned. Calling a later step
    ''' directly adds only the characters from that step onward, then still reaches AppendKeyChar1.
    ''' </summary>
    Sub AppendCharStep0018()
        ' In every step the Add comes before the call to the next step, which keeps the characters
        ' in call order. Swapping the two lines in all steps would reverse the sequence. Swapping
        ' them in one step would move only that character to after everything added downstream,
        ' including anything AppendKeyChar1 adds.
        _charBuffer.Add("c"c)
        AppendCharStep0028()
    End Sub
    Sub AppendCharStep0028()
        _charBuffer.Add("v"c)
        AppendCharStep00313()
    End Sub
    Sub AppendCharStep00313()
        _charBuffer.Add("Z"c)
        AppendCharStep0046()
    End Sub
    Sub AppendCharStep0046()
        _charBuffer.Add("z"c)
        AppendCharStep0054()
    End Sub
    Sub AppendCharStep0054()
        _charBuffer.Add("V"c)
        AppendCharStep00613()
    End Sub
    Sub AppendCharStep00613()
        _charBuffer.Add("P"c)
        AppendCharStep0073()
    End Sub
    Sub AppendCharStep0073()
        _charBuffer.Add("q"c)
        AppendCharStep008()
    End Sub
    Sub AppendCharStep008()
        _charBuffer.Add("h"c)
        AppendCharStep009()
    End Sub
    ''' <summary>
    ''' This adds the same character as the previous step. List(Of Char) keeps duplicates, so both
    ''' stay as separate entries. Merging or dropping either step would shift every later character
    ''' down by one index.
    ''' </summary>
    Sub AppendCharStep009()
        _charBuffer.Add("h"c)
        AppendCharStep0103()
    End Sub
    Sub AppendCharStep0103()
        _charBuffer.Add("z"c)
        AppendCharStep0112()
    End Sub
    Sub AppendCharStep0112()
        _charBuffer.Add("Y"c)
        AppendCharStep01210()
    End Sub
    Sub AppendCharStep01210()
        _charBuffer.Add("k"c)
        AppendCharStep01317()
    End Sub
    Sub AppendCharStep01317()
        _charBuffer.Add("B"c)
        AppendCharStep01410()
    End Sub
    Sub AppendCharStep01410()
        _charBuffer.Add("u"c)
        AppendCharStep0157()
    End Sub
    Sub AppendCharStep0157()
        _charBuffer.Add("U"c)
        AppendCharStep01614()
    End Sub
    Sub AppendCharStep01614()
        _charBuffer.Add("e"c)
        AppendCharStep01717()
    End Sub
    Sub AppendCharStep01717()
        _charBuffer.Add("a"c)
        AppendCharStep01817()
    End Sub
    Sub AppendCharStep01817()
        _charBuffer.Add("j"c)
        AppendCharStep0199()
    End Sub
    Sub AppendCharStep0199()
        _charBuffer.Add("M"c)
        AppendCharStep02017()
    End Sub
    Sub AppendCharStep02017()
        _charBuffer.Add("v"c)
        AppendCharStep0212()
    End Sub
    Sub AppendCharStep0212()
        _charBuffer.Add("E"c)
        AppendCharStep02216()
    End Sub
    Sub AppendCharStep02216()
        _charBuffer.Add("d"c)
        AppendCharStep02314()
    End Sub
    Sub AppendCharStep02314()
        _charBuffer.Add("j"c)
        AppendCharStep02415()
    End Sub
    Sub AppendCharStep02415()
        _charBuffer.Add("D"c)
        AppendCharStep02514()
    End Sub
    Sub AppendCharStep02514()
        _charBuffer.Add("e"c)
        AppendCharStep0265()
    End Sub
    Sub AppendCharStep0265()
        _charBuffer.Add("s"c)
        AppendCharStep02710()
    End Sub
    Sub AppendCharStep02710()
        _charBuffer.Add("y"c)
        AppendCharStep0283()
    End Sub
    Sub AppendCharStep0283()
        _charBuffer.Add("W"c)
        AppendCharStep02910()
    End Sub
    Sub AppendCharStep02910()
        _charBuffer.Add("P"c)
        AppendCharStep03015()
    End Sub
    Sub AppendCharStep03015()
        _charBuffer.Add("H"c)
        AppendCharStep0319()
    End Sub
    Sub AppendCharStep0319()
        _charBuffer.Add("C"c)
        AppendCharStep032()
    End Sub
    Sub AppendCharStep032()
        _charBuffer.Add("b"c)
        AppendCharStep03315()
    End Sub
    Sub AppendCharStep03315()
        _charBuffer.Add("A"c)
        AppendCharStep0347()
    End Sub
    Sub AppendCharStep0347()
        _charBuffer.Add("o"c)
        AppendCharStep03510()
    End Sub
    Sub AppendCharStep03510()
        _charBuffer.Add("t"c)
        AppendCharStep0363()
    End Sub
    Sub AppendCharStep0363()
        _charBuffer.Add("P"c)
        AppendCharStep0375()
    End Sub
    Sub AppendCharStep0375()
        _charBuffer.Add("X"c)
        AppendCharStep0383()
    End Sub
    Sub AppendCharStep0383()
        _charBuffer.Add("E"c)
        AppendCharStep03911()
    End Sub
    Sub AppendCharStep03911()
        _charBuffer.Add("H"c)
        AppendCharStep040()
    End Sub
    Sub AppendCharStep040()
        _charBuffer.Add("Q"c)
        AppendCharStep0416()
    End Sub
    Sub AppendCharStep0416()
        _charBuffer.Add("A"c)
        AppendCharStep04216()
    End Sub
    Sub AppendCharStep04216()
        _charBuffer.Add("b"c)
        AppendCharStep04312()
    End Sub
    Sub AppendCharStep04312()
        _charBuffer.Add("d"c)
        AppendCharStep04410()
    End Sub
    Sub AppendCharStep04410()
        _charBuffer.Add("W"c)
        AppendCharStep04515()
    End Sub
    Sub AppendCharStep04515()
        _charBuffer.Add("N"c)
        AppendCharStep0463()
    End Sub
    Sub AppendCharStep0463()
        _charBuffer.Add("S"c)
        AppendCharStep0478()
    End Sub
    Sub AppendCharStep0478()
        _charBuffer.Add("j"c)
        AppendCharStep04813()
    End Sub
    Sub AppendCharStep04813()
        _charBuffer.Add("f"c)
        AppendCharStep0498()
    End Sub
    Sub AppendCharStep0498()
        _charBuffer.Add("W"c)
        AppendCharStep05010()
    End Sub
    Sub AppendCharStep05010()
        _charBuffer.Add("q"c)
        AppendCharStep05111()
    End Sub
    Sub AppendCharStep05111()
        _charBuffer.Add("L"c)
        AppendCharStep05216()
    End Sub
    Sub AppendCharStep05216()
        _charBuffer.Add("R"c)
        AppendCharStep0537()
    End Sub
    Sub AppendCharStep0537()
        _charBuffer.Add("U"c)
        AppendCharStep05416()
    End Sub
    Sub AppendCharStep05416()
        _charBuffer.Add("M"c)
        AppendCharStep05510()
    End Sub
    Sub AppendCharStep05510()
        _charBuffer.Add("t"c)
        AppendCharStep0562()
    End Sub
    Sub AppendCharStep0562()
        _charBuffer.Add("y"c)
        AppendCharStep05711()
    End Sub
    Sub AppendCharStep05711()
        _charBuffer.Add("L"c)
        AppendCharStep05813()
    End Sub
    Sub AppendCharStep05813()
        _charBuffer.Add("V"c)
        AppendCharStep0597()
    End Sub
    Sub AppendCharStep0597()
        _charBuffer.Add("V"c)
        AppendCharStep0607()
    End Sub
    Sub AppendCharStep0607()
        _charBuffer.Add("c"c)
        AppendCharStep0614()
    End Sub
    Sub AppendCharStep0614()
        _charBuffer.Add("Q"c)
        AppendCharStep06214()
    End Sub
    Sub AppendCharStep06214()
        _charBuffer.Add("U"c)
        AppendCharStep06310()
    End Sub
    Sub AppendCharStep06310()
        _charBuffer.Add("R"c)
        AppendCharStep0646()
    End Sub
    Sub AppendCharStep0646()
        _charBuffer.Add("Z"c)
        AppendCharStep0652()
    End Sub
    Sub AppendCharStep0652()
        _charBuffer.Add("w"c)
        AppendCharStep0662()
    End Sub
    Sub AppendCharStep0662()
        _charBuffer.Add("x"c)
        AppendCharStep06715()
    End Sub
    Sub AppendCharStep06715()
        _charBuffer.Add("j"c)
        AppendCharStep0685()
    End Sub
    Sub AppendCharStep0685()
        _charBuffer.Add("N"c)
        AppendCharStep0692()
    End Sub
    Sub AppendCharStep0692()
        _charBuffer.Add("B"c)
        AppendCharStep0702()
    End Sub
    Sub AppendCharStep0702()
        _charBuffer.Add("F"c)
        AppendCharStep0717()
    End Sub
    Sub AppendCharStep0717()
        _charBuffer.Add("H"c)
        AppendCharStep0722()
    End Sub
    Sub AppendCharStep0722()
        _charBuffer.Add("V"c)
        AppendCharStep0736()
    End Sub
    Sub AppendCharStep0736()
        _charBuffer.Add("c"c)
        AppendCharStep07411()
    End Sub
    Sub AppendCharStep07411()
        _charBuffer.Add("w"c)
        AppendCharStep0756()
    End Sub
    Sub AppendCharStep0756()
        _charBuffer.Add("v"c)
        AppendCharStep07614()
    End Sub
    Sub AppendCharStep07614()
        _charBuffer.Add("d"c)
        AppendCharStep0778()
    End Sub
    Sub AppendCharStep0778()
        _charBuffer.Add("A"c)
        AppendCharStep07811()
    End Sub
    Sub AppendCharStep07811()
        _charBuffer.Add("M"c)
        AppendCharStep07911()
    End Sub
    Sub AppendCharStep07911()
        _charBuffer.Add("q"c)
        AppendCharStep0807()
    End Sub
    Sub AppendCharStep0807()
        _charBuffer.Add("L"c)
        AppendCharStep0813()
    End Sub
    Sub AppendCharStep0813()
        _charBuffer.Add("J"c)
        AppendCharStep0824()
    End Sub
    Sub AppendCharStep0824()
        _charBuffer.Add("T"c)
        AppendCharStep08310()
    End Sub
    Sub AppendCharStep08310()
        _charBuffer.Add("A"c)
        AppendCharStep08410()
    End Sub
    Sub AppendCharStep08410()
        _charBuffer.Add("Z"c)
        AppendCharStep0856()
    End Sub
    Sub AppendCharStep0856()
        _charBuffer.Add("w"c)
        AppendCharStep0865()
    End Sub
    Sub AppendCharStep0865()
        _charBuffer.Add("l"c)
        AppendCharStep0878()
    End Sub
    Sub AppendCharStep0878()
        _charBuffer.Add("H"c)
        AppendCharStep0886()
    End Sub
    Sub AppendCharStep0886()
        _charBuffer.Add("n"c)
        AppendCharStep08912()
    End Sub
    Sub AppendCharStep08912()
        _charBuffer.Add("u"c)
        AppendCharStep090()
    End Sub
    Sub AppendCharStep090()
        _charBuffer.Add("u"c)
        AppendCharStep0917()
    End Sub
    Sub AppendCharStep0917()
        _charBuffer.Add("E"c)
        AppendCharStep0929()
    End Sub
    Sub AppendCharStep0929()
        _charBuffer.Add("C"c)
        AppendCharStep09316()
    End Sub
    Sub AppendCharStep09316()
        _charBuffer.Add("j"c)
        AppendCharStep09414()
    End Sub
    Sub AppendCharStep09414()
        _charBuffer.Add("e"c)
        AppendCharStep0958()
    End Sub
    Sub AppendCharStep0958()
        _charBuffer.Add("z"c)
        AppendCharStep0968()
    End Sub
    Sub AppendCharStep0968()
        _charBuffer.Add("f"c)
        AppendCharStep09711()
    End Sub
    Sub AppendCharStep09711()
        _charBuffer.Add("J"c)
        AppendCharStep09812()
    End Sub
    Sub AppendCharStep09812()
        _charBuffer.Add("D"c)
        AppendCharStep0994()
    End Sub
    Sub AppendCharStep0994()
        _charBuffer.Add("Z"c)
        AppendCharStep1002()
    End Sub
    Sub AppendCharStep1002()
        _charBuffer.Add("P"c)
        AppendCharStep10110()
    End Sub
    Sub AppendCharStep10110()
        _charBuffer.Add("i"c)
        AppendCharStep1022()
    End Sub
    Sub AppendCharStep1022()
        _charBuffer.Add("V"c)
        AppendCharStep1036()
    End Sub
    Sub AppendCharStep1036()
        _charBuffer.Add("e"c)
        AppendCharStep1048()
    End Sub
    Sub AppendCharStep1048()
        _charBuffer.Add("Q"c)
        AppendCharStep10517()
    End Sub
    Sub AppendCharStep10517()
        _charBuffer.Add("j"c)
        AppendCharStep10618()
    End Sub
    Sub AppendCharStep10618()
        _charBuffer.Add("q"c)
        AppendCharStep10712()
    End Sub
    Sub AppendCharStep10712()
        _charBuffer.Add("p"c)
        AppendCharStep1088()
    End Sub
    Sub AppendCharStep1088()
        _charBuffer.Add("X"c)
        AppendCharStep10920()
    End Sub
    Sub AppendCharStep10920()
        _charBuffer.Add("R"c)
        AppendCharStep1105()
    End Sub
    Sub AppendCharStep1105()
        _charBuffer.Add("Q"c)
        AppendCharStep11110()
    End Sub
    Sub AppendCharStep11110()
        _charBuffer.Add("x"c)
        AppendCharStep11223()
    End Sub
    Sub AppendCharStep11223()
        _charBuffer.Add("y"c)
        AppendCharStep11310()
    End Sub
    Sub AppendCharStep11310()
        _charBuffer.Add("e"c)
        AppendCharStep11411()
    End Sub
    Sub AppendCharStep11411()
        _charBuffer.Add("J"c)
        AppendCharStep115()
    End Sub
    Sub AppendCharStep115()
        _charBuffer.Add("S"c)
        AppendCharStep11619()
    End Sub
    Sub AppendCharStep11619()
        _charBuffer.Add("w"c)
        AppendCharStep11714()
    End Sub
    Sub AppendCharStep11714()
        _charBuffer.Add("U"c)
        AppendCharStep11823()
    End Sub
    Sub AppendCharStep11823()
        _charBuffer.Add("s"c)
        AppendCharStep11912()
    End Sub
    Sub AppendCharStep11912()
        _charBuffer.Add("d"c)
        AppendCharStep12015()
    End Sub
    Sub AppendCharStep12015()
        _charBuffer.Add("L"c)
        AppendCharStep1212()
    End Sub
    Sub AppendCharStep1212()
        _charBuffer.Add("q"c)
        AppendCharStep12214()
    End Sub
    Sub AppendCharStep12214()
        _charBuffer.Add("v"c)
        AppendCharStep12322()
    End Sub
    Sub AppendCharStep12322()
        _charBuffer.Add("S"c)
        AppendCharStep1243()
    End Sub
    Sub AppendCharStep1243()
        _charBuffer.Add("H"c)
        AppendCharStep12523()
    End Sub
    Sub AppendCharStep12523()
        _charBuffer.Add("B"c)
        AppendCharStep12624()
    End Sub
    Sub AppendCharStep12624()
        _charBuffer.Add("E"c)
        AppendCharStep1275()
    End Sub
    Sub AppendCharStep1275()
        _charBuffer.Add("l"c)
        AppendCharStep1287()
    End Sub
    Sub AppendCharStep1287()
        _charBuffer.Add("x"c)
        AppendCharStep12922()
    End Sub
    Sub AppendCharStep12922()
        _charBuffer.Add("w"c)
        AppendCharStep1309()
    End Sub
    Sub AppendCharStep1309()
        _charBuffer.Add("P"c)
        AppendCharStep13121()
    End Sub
    Sub AppendCharStep13121()
        _charBuffer.Add("U"c)
        AppendCharStep1323()
    End Sub
    Sub AppendCharStep1323()
        _charBuffer.Add("x"c)
        AppendCharStep1339()
    End Sub
    Sub AppendCharStep1339()
        _charBuffer.Add("n"c)
        AppendCharStep13422()
    End Sub
    Sub AppendCharStep13422()
        _charBuffer.Add("a"c)
        AppendCharStep13515()
    End Sub
    Sub AppendCharStep13515()
        _charBuffer.Add("c"c)
        AppendCharStep1362()
    End Sub
    Sub AppendCharStep1362()
        _charBuffer.Add("n"c)
        AppendCharStep13724()
    End Sub
    Sub AppendCharStep13724()
        _charBuffer.Add("p"c)
        AppendCharStep1389()
    End Sub
    Sub AppendCharStep1389()
        _charBuffer.Add("j"c)
        AppendCharStep13915()
    End Sub
    Sub AppendCharStep13915()
        _charBuffer.Add("p"c)
        AppendCharStep1409()
    End Sub
    Sub AppendCharStep1409()
        _charBuffer.Add("G"c)
        AppendCharStep14123()
    End Sub
    Sub AppendCharStep14123()
        _charBuffer.Add("v"c)
        AppendCharStep14213()
    End Sub
    Sub AppendCharStep14213()
        _charBuffer.Add("j"c)
        AppendCharStep1432()
    End Sub
    Sub AppendCharStep1432()
        _charBuffer.Add("W"c)
        AppendCharStep14412()
    End Sub
    Sub AppendCharStep14412()
        _charBuffer.Add("e"c)
        AppendCharStep1455()
    End Sub
    Sub AppendCharStep1455()
        _charBuffer.Add("w"c)
        AppendCharStep14624()
    End Sub
    Sub AppendCharStep14624()
        _charBuffer.Add("F"c)
        AppendCharStep1474()
    End Sub
    Sub AppendCharStep1474()
        _charBuffer.Add("X"c)
        AppendCharStep14817()
    End Sub
    Sub AppendCharStep14817()
        _charBuffer.Add("Z"c)
        AppendCharStep1493()
    End Sub
    Sub AppendCharStep1493()
        _charBuffer.Add("L"c)
        AppendCharStep15016()
    End Sub
    ''' <summary>
    ''' This is the last step. AppendKeyChar1 is called only after the 150th character of this run
    ''' is in the buffer, so it sees the full sequence at the end of the list. If the list started
    ''' empty, that is Count 150, with this character at index 149.
    ''' </summary>
    Sub AppendCharStep15016()
        _charBuffer.Add("D"c)
        AppendKeyChar1()
    End Sub

End Module
