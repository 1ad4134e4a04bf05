Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one Char and then calls the next step. One
    ''' call here therefore appends 151 characters, in the order the calls link them. Calling a
    ''' later step directly appends only the tail from that step onward, and the result has fewer
    ''' than 151 characters.
    ''' </summary>
    Sub AppendCharStep00116()
        ' Char literals are case-sensitive. Swapping "X"c for "x"c changes the result even though
        ' the length stays the same.
        _charBuffer.Add("X"c)
        ' The call has to come after the Add. If it moved above the Add, every later step would
        ' append first, and this character would land at index 150 instead of index 0.
        AppendCharStep00211()
    End Sub
    Sub AppendCharStep00211()
        _charBuffer.Add("N"c)
        AppendCharStep0033()
    End Sub
    Sub AppendCharStep0033()
        _charBuffer.Add("y"c)
        AppendCharStep0044()
    End Sub
    Sub AppendCharStep0044()
        _charBuffer.Add("b"c)
        AppendCharStep00515()
    End Sub
    Sub AppendCharStep00515()
        _charBuffer.Add("I"c)
        AppendCharStep0069()
    End Sub
    Sub AppendCharStep0069()
        _charBuffer.Add("h"c)
        AppendCharStep00710()
    End Sub
    Sub AppendCharStep00710()
        _charBuffer.Add("o"c)
        AppendCharStep0089()
    End Sub
    Sub AppendCharStep0089()
        _charBuffer.Add("d"c)
        AppendCharStep0099()
    End Sub
    Sub AppendCharStep0099()
        _charBuffer.Add("w"c)
        AppendCharStep0106()
    End Sub
    ''' <summary>
    ''' This step and AppendCharStep0099 both add "w"c. A List keeps duplicates in insertion order,
    ''' so the result holds two adjacent w characters. Removing either step shortens the result by
    ''' one and shifts every later character down one index.
    ''' </summary>
    Sub AppendCharStep0106()
        _charBuffer.Add("w"c)
        AppendCharStep01112()
    End Sub
    Sub AppendCharStep01112()
        _charBuffer.Add("P"c)
        AppendCharStep01214()
    End Sub
    Sub AppendCharStep01214()
        _charBuffer.Add("g"c)
        AppendCharStep013()
    End Sub
    Sub AppendCharStep013()
        _charBuffer.Add("R"c)
        AppendCharStep01414()
    End Sub
    Sub AppendCharStep01414()
        _charBuffer.Add("S"c)
        AppendCharStep0152()
    End Sub
    Sub AppendCharStep0152()
        _charBuffer.Add("R"c)
        AppendCharStep0166()
    End Sub
    Sub AppendCharStep0166()
        _charBuffer.Add("z"c)
        AppendCharStep017()
    End Sub
    Sub AppendCharStep017()
        _charBuffer.Add("U"c)
        AppendCharStep018()
    End Sub
    Sub AppendCharStep018()
        _charBuffer.Add("F"c)
        AppendCharStep01916()
    End Sub
    Sub AppendCharStep01916()
        _charBuffer.Add("S"c)
        AppendCharStep02014()
    End Sub
    Sub AppendCharStep02014()
        _charBuffer.Add("d"c)
        AppendCharStep0217()
    End Sub
    Sub AppendCharStep0217()
        _charBuffer.Add("M"c)
        AppendCharStep0227()
    End Sub
    Sub AppendCharStep0227()
        _charBuffer.Add("j"c)
        AppendCharStep0235()
    End Sub
    ''' <summary>
    ''' Each step reaches the next only through its own call. Inserting or removing a step means
    ''' relinking the previous step's call. A step that is left unlinked is never reached, and
    ''' nothing reports it.
    ''' </summary>
    Sub AppendCharStep0235()
        _charBuffer.Add("f"c)
        AppendCharStep024()
    End Sub
    Sub AppendCharStep024()
        _charBuffer.Add("d"c)
        AppendCharStep02517()
    End Sub
    Sub AppendCharStep02517()
        _charBuffer.Add("a"c)
        AppendCharStep02614()
    End Sub
    Sub AppendCharStep02614()
        _charBuffer.Add("I"c)
        AppendCharStep02712()
    End Sub
    Sub AppendCharStep02712()
        _charBuffer.Add("z"c)
        AppendCharStep02810()
    End Sub
    Sub AppendCharStep02810()
        _charBuffer.Add("E"c)
        AppendCharStep02912()
    End Sub
    Sub AppendCharStep02912()
        _charBuffer.Add("B"c)
        AppendCharStep0305()
    End Sub
    Sub AppendCharStep0305()
        _charBuffer.Add("x"c)
        AppendCharStep031()
    End Sub
    Sub AppendCharStep031()
        _charBuffer.Add("K"c)
        AppendCharStep03216()
    End Sub
    Sub AppendCharStep03216()
        _charBuffer.Add("H"c)
        AppendCharStep0339()
    End Sub
    Sub AppendCharStep0339()
        _charBuffer.Add("j"c)
        AppendCharStep0345()
    End Sub
    Sub AppendCharStep0345()
        _charBuffer.Add("w"c)
        AppendCharStep0357()
    End Sub
    Sub AppendCharStep0357()
        _charBuffer.Add("i"c)
        AppendCharStep0369()
    End Sub
    Sub AppendCharStep0369()
        _charBuffer.Add("t"c)
        AppendCharStep0372()
    End Sub
    Sub AppendCharStep0372()
        _charBuffer.Add("G"c)
        AppendCharStep0382()
    End Sub
    Sub AppendCharStep0382()
        _charBuffer.Add("w"c)
        AppendCharStep0394()
    End Sub
    Sub AppendCharStep0394()
        _charBuffer.Add("W"c)
        AppendCharStep0409()
    End Sub
    Sub AppendCharStep0409()
        _charBuffer.Add("p"c)
        AppendCharStep0415()
    End Sub
    Sub AppendCharStep0415()
        _charBuffer.Add("k"c)
        AppendCharStep0425()
    End Sub
    Sub AppendCharStep0425()
        _charBuffer.Add("a"c)
        AppendCharStep0435()
    End Sub
    Sub AppendCharStep0435()
        _charBuffer.Add("a"c)
        AppendCharStep0448()
    End Sub
    Sub AppendCharStep0448()
        _charBuffer.Add("V"c)
        AppendCharStep0457()
    End Sub
    Sub AppendCharStep0457()
        _charBuffer.Add("I"c)
        AppendCharStep04614()
    End Sub
    Sub AppendCharStep04614()
        _charBuffer.Add("E"c)
        AppendCharStep04716()
    End Sub
    Sub AppendCharStep04716()
        _charBuffer.Add("M"c)
        AppendCharStep04814()
    End Sub
    Sub AppendCharStep04814()
        _charBuffer.Add("J"c)
        AppendCharStep049()
    End Sub
    Sub AppendCharStep049()
        _charBuffer.Add("l"c)
        AppendCharStep0502()
    End Sub
    Sub AppendCharStep0502()
        _charBuffer.Add("I"c)
        AppendCharStep0514()
    End Sub
    Sub AppendCharStep0514()
        _charBuffer.Add("a"c)
        AppendCharStep0523()
    End Sub
    Sub AppendCharStep0523()
        _charBuffer.Add("o"c)
        AppendCharStep05310()
    End Sub
    Sub AppendCharStep05310()
        _charBuffer.Add("J"c)
        AppendCharStep0543()
    End Sub
    Sub AppendCharStep0543()
        _charBuffer.Add("D"c)
        AppendCharStep05517()
    End Sub
    Sub AppendCharStep05517()
        _charBuffer.Add("U"c)
        AppendCharStep05611()
    End Sub
    Sub AppendCharStep05611()
        _charBuffer.Add("o"c)
        AppendCharStep0572()
    End Sub
    Sub AppendCharStep0572()
        _charBuffer.Add("h"c)
        AppendCharStep0588()
    End Sub
    Sub AppendCharStep0588()
        _charBuffer.Add("V"c)
        AppendCharStep0593()
    End Sub
    Sub AppendCharStep0593()
        _charBuffer.Add("B"c)
        AppendCharStep06016()
    End Sub
    Sub AppendCharStep06016()
        _charBuffer.Add("z"c)
        AppendCharStep06113()
    End Sub
    Sub AppendCharStep06113()
        _charBuffer.Add("h"c)
        AppendCharStep06217()
    End Sub
    Sub AppendCharStep06217()
        _charBuffer.Add("j"c)
        AppendCharStep0633()
    End Sub
    Sub AppendCharStep0633()
        _charBuffer.Add("c"c)
        AppendCharStep06415()
    End Sub
    Sub AppendCharStep06415()
        _charBuffer.Add("z"c)
        AppendCharStep0654()
    End Sub
    Sub AppendCharStep0654()
        _charBuffer.Add("m"c)
        AppendCharStep066()
    End Sub
    Sub AppendCharStep066()
        _charBuffer.Add("I"c)
        AppendCharStep06710()
    End Sub
    Sub AppendCharStep06710()
        _charBuffer.Add("x"c)
        AppendCharStep0689()
    End Sub
    Sub AppendCharStep0689()
        _charBuffer.Add("U"c)
        AppendCharStep06911()
    End Sub
    Sub AppendCharStep06911()
        _charBuffer.Add("k"c)
        AppendCharStep0707()
    End Sub
    Sub AppendCharStep0707()
        _charBuffer.Add("X"c)
        AppendCharStep0715()
    End Sub
    Sub AppendCharStep0715()
        _charBuffer.Add("s"c)
        AppendCharStep07210()
    End Sub
    Sub AppendCharStep07210()
        _charBuffer.Add("X"c)
        AppendCharStep0735()
    End Sub
    Sub AppendCharStep0735()
        _charBuffer.Add("j"c)
        AppendCharStep07415()
    End Sub
    Sub AppendCharStep07415()
        _charBuffer.Add("d"c)
        AppendCharStep07513()
    End Sub
    Sub AppendCharStep07513()
        _charBuffer.Add("t"c)
        AppendCharStep0762()
    End Sub
    Sub AppendCharStep0762()
        _charBuffer.Add("l"c)
        AppendCharStep0775()
    End Sub
    Sub AppendCharStep0775()
        _charBuffer.Add("I"c)
        AppendCharStep078()
    End Sub
    Sub AppendCharStep078()
        _charBuffer.Add("K"c)
        AppendCharStep0794()
    End Sub
    Sub AppendCharStep0794()
        _charBuffer.Add("U"c)
        AppendCharStep0803()
    End Sub
    Sub AppendCharStep0803()
        _charBuffer.Add("V"c)
        AppendCharStep08113()
    End Sub
    Sub AppendCharStep08113()
        _charBuffer.Add("w"c)
        AppendCharStep08212()
    End Sub
    Sub AppendCharStep08212()
        _charBuffer.Add("p"c)
        AppendCharStep083()
    End Sub
    Sub AppendCharStep083()
        _charBuffer.Add("S"c)
        AppendCharStep0848()
    End Sub
    Sub AppendCharStep0848()
        _charBuffer.Add("t"c)
        AppendCharStep08510()
    End Sub
    Sub AppendCharStep08510()
        _charBuffer.Add("W"c)
        AppendCharStep08616()
    End Sub
    Sub AppendCharStep08616()
        _charBuffer.Add("W"c)
        AppendCharStep0876()
    End Sub
    Sub AppendCharStep0876()
        _charBuffer.Add("x"c)
        AppendCharStep08815()
    End Sub
    Sub AppendCharStep08815()
        _charBuffer.Add("g"c)
        AppendCharStep08913()
    End Sub
    Sub AppendCharStep08913()
        _charBuffer.Add("b"c)
        AppendCharStep0904()
    End Sub
    Sub AppendCharStep0904()
        _charBuffer.Add("t"c)
        AppendCharStep0915()
    End Sub
    Sub AppendCharStep0915()
        _charBuffer.Add("M"c)
        AppendCharStep09214()
    End Sub
    Sub AppendCharStep09214()
        _charBuffer.Add("k"c)
        AppendCharStep09312()
    End Sub
    Sub AppendCharStep09312()
        _charBuffer.Add("v"c)
        AppendCharStep09410()
    End Sub
    Sub AppendCharStep09410()
        _charBuffer.Add("W"c)
        AppendCharStep09514()
    End Sub
    Sub AppendCharStep09514()
        _charBuffer.Add("H"c)
        AppendCharStep0969()
    End Sub
    Sub AppendCharStep0969()
        _charBuffer.Add("A"c)
        AppendCharStep0972()
    End Sub
    Sub AppendCharStep0972()
        _charBuffer.Add("y"c)
        AppendCharStep09816()
    End Sub
    Sub AppendCharStep09816()
        _charBuffer.Add("b"c)
        AppendCharStep09916()
    End Sub
    Sub AppendCharStep09916()
        _charBuffer.Add("j"c)
        AppendCharStep10017()
    End Sub
    Sub AppendCharStep10017()
        _charBuffer.Add("z"c)
        AppendCharStep1019()
    End Sub
    Sub AppendCharStep1019()
        _charBuffer.Add("H"c)
        AppendCharStep10222()
    End Sub
    Sub AppendCharStep10222()
        _charBuffer.Add("r"c)
        AppendCharStep10316()
    End Sub
    Sub AppendCharStep10316()
        _charBuffer.Add("Y"c)
        AppendCharStep10419()
    End Sub
    Sub AppendCharStep10419()
        _charBuffer.Add("O"c)
        AppendCharStep10513()
    End Sub
    Sub AppendCharStep10513()
        _charBuffer.Add("P"c)
        AppendCharStep1062()
    End Sub
    Sub AppendCharStep1062()
        _charBuffer.Add("C"c)
        AppendCharStep10725()
    End Sub
    Sub AppendCharStep10725()
        _charBuffer.Add("E"c)
        AppendCharStep108()
    End Sub
    Sub AppendCharStep108()
        _charBuffer.Add("g"c)
        AppendCharStep10917()
    End Sub
    Sub AppendCharStep10917()
        _charBuffer.Add("K"c)
        AppendCharStep11023()
    End Sub
    Sub AppendCharStep11023()
        _charBuffer.Add("j"c)
        AppendCharStep1112()
    End Sub
    Sub AppendCharStep1112()
        _charBuffer.Add("g"c)
        AppendCharStep1126()
    End Sub
    Sub AppendCharStep1126()
        _charBuffer.Add("X"c)
        AppendCharStep11325()
    End Sub
    Sub AppendCharStep11325()
        _charBuffer.Add("A"c)
        AppendCharStep11424()
    End Sub
    Sub AppendCharStep11424()
        _charBuffer.Add("f"c)
        AppendCharStep11522()
    End Sub
    Sub AppendCharStep11522()
        _charBuffer.Add("D"c)
        AppendCharStep1169()
    End Sub
    Sub AppendCharStep1169()
        _charBuffer.Add("r"c)
        AppendCharStep1175()
    End Sub
    Sub AppendCharStep1175()
        _charBuffer.Add("R"c)
        AppendCharStep118()
    End Sub
    Sub AppendCharStep118()
        _charBuffer.Add("i"c)
        AppendCharStep11923()
    End Sub
    Sub AppendCharStep11923()
        _charBuffer.Add("c"c)
        AppendCharStep1204()
    End Sub
    Sub AppendCharStep1204()
        _charBuffer.Add("P"c)
        AppendCharStep12115()
    End Sub
    Sub AppendCharStep12115()
        _charBuffer.Add("K"c)
        AppendCharStep12224()
    End Sub
    Sub AppendCharStep12224()
        _charBuffer.Add("R"c)
        AppendCharStep12323()
    End Sub
    Sub AppendCharStep12323()
        _charBuffer.Add("t"c)
        AppendCharStep1247()
    End Sub
    Sub AppendCharStep1247()
        _charBuffer.Add("r"c)
        AppendCharStep12514()
    End Sub
    Sub AppendCharStep12514()
        _charBuffer.Add("L"c)
        AppendCharStep12616()
    End Sub
    Sub AppendCharStep12616()
        _charBuffer.Add("H"c)
        AppendCharStep12713()
    End Sub
    Sub AppendCharStep12713()
        _charBuffer.Add("c"c)
        AppendCharStep1289()
    End Sub
    Sub AppendCharStep1289()
        _charBuffer.Add("N"c)
        AppendCharStep12913()
    End Sub
    Sub AppendCharStep12913()
        _charBuffer.Add("V"c)
        AppendCharStep13020()
    End Sub
    Sub AppendCharStep13020()
        _charBuffer.Add("s"c)
        AppendCharStep13115()
    End Sub
    Sub AppendCharStep13115()
        _charBuffer.Add("m"c)
        AppendCharStep13216()
    End Sub
    Sub AppendCharStep13216()
        _charBuffer.Add("g"c)
        AppendCharStep13311()
    End Sub
    Sub AppendCharStep13311()
        _charBuffer.Add("b"c)
        AppendCharStep13417()
    End Sub
    Sub AppendCharStep13417()
        _charBuffer.Add("V"c)
        AppendCharStep1357()
    End Sub
    Sub AppendCharStep1357()
        _charBuffer.Add("O"c)
        AppendCharStep13614()
    End Sub
    Sub AppendCharStep13614()
        _charBuffer.Add("F"c)
        AppendCharStep13725()
    End Sub
    Sub AppendCharStep13725()
        _charBuffer.Add("R"c)
        AppendCharStep138()
    End Sub
    Sub AppendCharStep138()
        _charBuffer.Add("E"c)
        AppendCharStep13914()
    End Sub
    Sub AppendCharStep13914()
        _charBuffer.Add("e"c)
        AppendCharStep14018()
    End Sub
    Sub AppendCharStep14018()
        _charBuffer.Add("U"c)
        AppendCharStep14124()
    End Sub
    Sub AppendCharStep14124()
        _charBuffer.Add("R"c)
        AppendCharStep1425()
    End Sub
    Sub AppendCharStep1425()
        _charBuffer.Add("R"c)
        AppendCharStep14320()
    End Sub
    Sub AppendCharStep14320()
        _charBuffer.Add("V"c)
        AppendCharStep1448()
    End Sub
    Sub AppendCharStep1448()
        _charBuffer.Add("s"c)
        AppendCharStep1454()
    End Sub
    Sub AppendCharStep1454()
        _charBuffer.Add("N"c)
        AppendCharStep1467()
    End Sub
    Sub AppendCharStep1467()
        _charBuffer.Add("o"c)
        AppendCharStep14723()
    End Sub
    Sub AppendCharStep14723()
        _charBuffer.Add("k"c)
        AppendCharStep14821()
    End Sub
    Sub AppendCharStep14821()
        _charBuffer.Add("P"c)
        AppendCharStep1499()
    End Sub
    Sub AppendCharStep1499()
        _charBuffer.Add("T"c)
        AppendCharStep1507()
    End Sub
    Sub AppendCharStep1507()
        _charBuffer.Add("P"c)
        AppendCharStep1515()
    End Sub
    ''' <summary>
    ''' Last step of the chain. After it adds the 151st character, control passes to AppendStep0014,
    ''' which follows a different naming pattern from the steps above. Once the whole chain has run
    ''' from the entry point, index 0 of the list holds "X"c and index 150 holds "j"c.
    ''' </summary>
    Sub AppendCharStep1515()
        _charBuffer.Add("j"c)
        ' The calls nest, so no step returns until AppendStep0014 returns. The call depth here is
        ' 151 frames deep plus whatever AppendStep0014 adds. If an exception comes up from that
        ' call, it unwinds through every step, but the characters already added stay in the list.
        AppendStep0014()
    End Sub

End Module
