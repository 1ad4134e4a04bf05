Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step appends its one character and then calls the next step
    ''' by name, so calling this method appends all 150 characters in order and then hands the list
    ''' to AppendChar0015. Calling any later step instead appends only the tail from that step
    ''' onward. Every step is Public, so a caller can start partway through.
    ''' </summary>
    Public Sub AppendCharStep0017()
        ' The Add must come before the call to the next step. If the two were swapped, the
        ' characters would land in reverse order, last step first.
        _charBuffer.Add("j"c)
        ' The calls nest rather than return between steps. By the time AppendChar0015 runs, all
        ' 150 step frames are still on the stack, and they unwind only after it returns. Any
        ' exception thrown further down leaves the characters added so far in the list.
        AppendCharStep0029()
    End Sub
    ''' <summary>
    ''' Each step is reached only through the call in the step before it. Removing or renaming a
    ''' step means changing that predecessor's call, or every later character is skipped.
    ''' </summary>
    Public Sub AppendCharStep0029()
        _charBuffer.Add("v"c)
        AppendCharStep00317()
    End Sub
    Public Sub AppendCharStep00317()
        _charBuffer.Add("A"c)
        AppendCharStep0049()
    End Sub
    Public Sub AppendCharStep0049()
        _charBuffer.Add("q"c)
        AppendCharStep005()
    End Sub
    Public Sub AppendCharStep005()
        _charBuffer.Add("o"c)
        AppendCharStep0067()
    End Sub
    Public Sub AppendCharStep0067()
        _charBuffer.Add("e"c)
        AppendCharStep0077()
    End Sub
    Public Sub AppendCharStep0077()
        _charBuffer.Add("R"c)
        AppendCharStep00815()
    End Sub
    Public Sub AppendCharStep00815()
        _charBuffer.Add("z"c)
        AppendCharStep00914()
    End Sub
    Public Sub AppendCharStep00914()
        _charBuffer.Add("w"c)
        AppendCharStep01017()
    End Sub
    Public Sub AppendCharStep01017()
        _charBuffer.Add("E"c)
        AppendCharStep01113()
    End Sub
    Public Sub AppendCharStep01113()
        _charBuffer.Add("r"c)
        AppendCharStep01212()
    End Sub
    Public Sub AppendCharStep01212()
        _charBuffer.Add("f"c)
        AppendCharStep0133()
    End Sub
    Public Sub AppendCharStep0133()
        _charBuffer.Add("z"c)
        AppendCharStep0147()
    End Sub
    Public Sub AppendCharStep0147()
        _charBuffer.Add("o"c)
        AppendCharStep0156()
    End Sub
    Public Sub AppendCharStep0156()
        _charBuffer.Add("l"c)
        AppendCharStep01617()
    End Sub
    Public Sub AppendCharStep01617()
        _charBuffer.Add("c"c)
        AppendCharStep01716()
    End Sub
    Public Sub AppendCharStep01716()
        _charBuffer.Add("W"c)
        AppendCharStep01811()
    End Sub
    Public Sub AppendCharStep01811()
        _charBuffer.Add("U"c)
        AppendCharStep019()
    End Sub
    Public Sub AppendCharStep019()
        _charBuffer.Add("z"c)
        AppendCharStep0204()
    End Sub
    Public Sub AppendCharStep0204()
        _charBuffer.Add("O"c)
        AppendCharStep02116()
    End Sub
    Public Sub AppendCharStep02116()
        _charBuffer.Add("D"c)
        AppendCharStep0229()
    End Sub
    Public Sub AppendCharStep0229()
        _charBuffer.Add("T"c)
        AppendCharStep0236()
    End Sub
    Public Sub AppendCharStep0236()
        _charBuffer.Add("k"c)
        AppendCharStep02410()
    End Sub
    Public Sub AppendCharStep02410()
        _charBuffer.Add("W"c)
        AppendCharStep0253()
    End Sub
    Public Sub AppendCharStep0253()
        _charBuffer.Add("b"c)
        AppendCharStep02611()
    End Sub
    Public Sub AppendCharStep02611()
        _charBuffer.Add("p"c)
        AppendCharStep0274()
    End Sub
    Public Sub AppendCharStep0274()
        _charBuffer.Add("x"c)
        AppendCharStep02817()
    End Sub
    Public Sub AppendCharStep02817()
        _charBuffer.Add("I"c)
        AppendCharStep02911()
    End Sub
    Public Sub AppendCharStep02911()
        _charBuffer.Add("z"c)
        AppendCharStep03014()
    End Sub
    Public Sub AppendCharStep03014()
        _charBuffer.Add("q"c)
        AppendCharStep03117()
    End Sub
    Public Sub AppendCharStep03117()
        _charBuffer.Add("Z"c)
        AppendCharStep03212()
    End Sub
    Public Sub AppendCharStep03212()
        _charBuffer.Add("I"c)
        AppendCharStep0336()
    End Sub
    Public Sub AppendCharStep0336()
        _charBuffer.Add("m"c)
        AppendCharStep03417()
    End Sub
    ''' <summary>
    ''' This step and the next both append the same character. The list keeps duplicates, so both
    ''' count and the key length stays at 150 before the final step.
    ''' </summary>
    Public Sub AppendCharStep03417()
        _charBuffer.Add("g"c)
        AppendCharStep035()
    End Sub
    Public Sub AppendCharStep035()
        _charBuffer.Add("g"c)
        AppendCharStep0367()
    End Sub
    Public Sub AppendCharStep0367()
        _charBuffer.Add("j"c)
        AppendCharStep03710()
    End Sub
    Public Sub AppendCharStep03710()
        _charBuffer.Add("m"c)
        AppendCharStep03814()
    End Sub
    Public Sub AppendCharStep03814()
        _charBuffer.Add("s"c)
        AppendCharStep03910()
    End Sub
    Public Sub AppendCharStep03910()
        _charBuffer.Add("h"c)
        AppendCharStep04012()
    End Sub
    Public Sub AppendCharStep04012()
        _charBuffer.Add("x"c)
        AppendCharStep04116()
    End Sub
    Public Sub AppendCharStep04116()
        _charBuffer.Add("A"c)
        AppendCharStep0428()
    End Sub
    Public Sub AppendCharStep0428()
        _charBuffer.Add("y"c)
        AppendCharStep043()
    End Sub
    Public Sub AppendCharStep043()
        _charBuffer.Add("f"c)
        AppendCharStep04417()
    End Sub
    Public Sub AppendCharStep04417()
        _charBuffer.Add("z"c)
        AppendCharStep0452()
    End Sub
    Public Sub AppendCharStep0452()
        _charBuffer.Add("W"c)
        AppendCharStep0464()
    End Sub
    Public Sub AppendCharStep0464()
        _charBuffer.Add("u"c)
        AppendCharStep04714()
    End Sub
    Public Sub AppendCharStep04714()
        _charBuffer.Add("N"c)
        AppendCharStep0482()
    End Sub
    Public Sub AppendCharStep0482()
        _charBuffer.Add("x"c)
        AppendCharStep04914()
    End Sub
    Public Sub AppendCharStep04914()
        _charBuffer.Add("l"c)
        AppendCharStep05011()
    End Sub
    Public Sub AppendCharStep05011()
        _charBuffer.Add("p"c)
        AppendCharStep0519()
    End Sub
    Public Sub AppendCharStep0519()
        _charBuffer.Add("S"c)
        AppendCharStep05210()
    End Sub
    Public Sub AppendCharStep05210()
        _charBuffer.Add("r"c)
        AppendCharStep05312()
    End Sub
    Public Sub AppendCharStep05312()
        _charBuffer.Add("q"c)
        AppendCharStep05411()
    End Sub
    Public Sub AppendCharStep05411()
        _charBuffer.Add("g"c)
        AppendCharStep0559()
    End Sub
    Public Sub AppendCharStep0559()
        _charBuffer.Add("V"c)
        AppendCharStep056()
    End Sub
    ''' <summary>
    ''' A List(Of Char) does not guard concurrent writes. Two chains running at once on this shared
    ''' field would interleave their characters in one list.
    ''' </summary>
    Public Sub AppendCharStep056()
        _charBuffer.Add("P"c)
        AppendCharStep05717()
    End Sub
    Public Sub AppendCharStep05717()
        _charBuffer.Add("K"c)
        AppendCharStep058()
    End Sub
    Public Sub AppendCharStep058()
        _charBuffer.Add("d"c)
        AppendCharStep05913()
    End Sub
    Public Sub AppendCharStep05913()
        _charBuffer.Add("P"c)
        AppendCharStep06012()
    End Sub
    Public Sub AppendCharStep06012()
        _charBuffer.Add("z"c)
        AppendCharStep0616()
    End Sub
    Public Sub AppendCharStep0616()
        _charBuffer.Add("g"c)
        AppendCharStep06213()
    End Sub
    Public Sub AppendCharStep06213()
        _charBuffer.Add("I"c)
        AppendCharStep0636()
    End Sub
    Public Sub AppendCharStep0636()
        _charBuffer.Add("z"c)
        AppendCharStep0643()
    End Sub
    Public Sub AppendCharStep0643()
        _charBuffer.Add("F"c)
        AppendCharStep0653()
    End Sub
    Public Sub AppendCharStep0653()
        _charBuffer.Add("e"c)
        AppendCharStep06616()
    End Sub
    Public Sub AppendCharStep06616()
        _charBuffer.Add("i"c)
        AppendCharStep0677()
    End Sub
    Public Sub AppendCharStep0677()
        _charBuffer.Add("s"c)
        AppendCharStep06810()
    End Sub
    Public Sub AppendCharStep06810()
        _charBuffer.Add("S"c)
        AppendCharStep0699()
    End Sub
    Public Sub AppendCharStep0699()
        _charBuffer.Add("I"c)
        AppendCharStep0703()
    End Sub
    Public Sub AppendCharStep0703()
        _charBuffer.Add("B"c)
        AppendCharStep071()
    End Sub
    Public Sub AppendCharStep071()
        _charBuffer.Add("q"c)
        AppendCharStep07211()
    End Sub
    Public Sub AppendCharStep07211()
        _charBuffer.Add("d"c)
        AppendCharStep0732()
    End Sub
    Public Sub AppendCharStep0732()
        _charBuffer.Add("m"c)
        AppendCharStep0749()
    End Sub
    Public Sub AppendCharStep0749()
        _charBuffer.Add("B"c)
        AppendCharStep07515()
    End Sub
    Public Sub AppendCharStep07515()
        _charBuffer.Add("O"c)
        AppendCharStep0764()
    End Sub
    Public Sub AppendCharStep0764()
        _charBuffer.Add("E"c)
        AppendCharStep07714()
    End Sub
    Public Sub AppendCharStep07714()
        _charBuffer.Add("n"c)
        AppendCharStep0789()
    End Sub
    Public Sub AppendCharStep0789()
        _charBuffer.Add("k"c)
        AppendCharStep07913()
    End Sub
    Public Sub AppendCharStep07913()
        _charBuffer.Add("A"c)
        AppendCharStep08014()
    End Sub
    Public Sub AppendCharStep08014()
        _charBuffer.Add("h"c)
        AppendCharStep08112()
    End Sub
    Public Sub AppendCharStep08112()
        _charBuffer.Add("c"c)
        AppendCharStep08211()
    End Sub
    Public Sub AppendCharStep08211()
        _charBuffer.Add("z"c)
        AppendCharStep0837()
    End Sub
    Public Sub AppendCharStep0837()
        _charBuffer.Add("X"c)
        AppendCharStep0843()
    End Sub
    Public Sub AppendCharStep0843()
        _charBuffer.Add("J"c)
        AppendCharStep08516()
    End Sub
    Public Sub AppendCharStep08516()
        _charBuffer.Add("Y"c)
        AppendCharStep0866()
    End Sub
    Public Sub AppendCharStep0866()
        _charBuffer.Add("i"c)
        AppendCharStep0877()
    End Sub
    Public Sub AppendCharStep0877()
        _charBuffer.Add("S"c)
        AppendCharStep0883()
    End Sub
    Public Sub AppendCharStep0883()
        _charBuffer.Add("G"c)
        AppendCharStep089()
    End Sub
    Public Sub AppendCharStep089()
        _charBuffer.Add("L"c)
        AppendCharStep0907()
    End Sub
    Public Sub AppendCharStep0907()
        _charBuffer.Add("Q"c)
        AppendCharStep09112()
    End Sub
    Public Sub AppendCharStep09112()
        _charBuffer.Add("Z"c)
        AppendCharStep0928()
    End Sub
    Public Sub AppendCharStep0928()
        _charBuffer.Add("I"c)
        AppendCharStep0937()
    End Sub
    Public Sub AppendCharStep0937()
        _charBuffer.Add("d"c)
        AppendCharStep09415()
    End Sub
    Public Sub AppendCharStep09415()
        _charBuffer.Add("i"c)
        AppendCharStep0956()
    End Sub
    Public Sub AppendCharStep0956()
        _charBuffer.Add("Q"c)
        AppendCharStep09614()
    End Sub
    Public Sub AppendCharStep09614()
        _charBuffer.Add("r"c)
        AppendCharStep0979()
    End Sub
    Public Sub AppendCharStep0979()
        _charBuffer.Add("y"c)
        AppendCharStep0985()
    End Sub
    Public Sub AppendCharStep0985()
        _charBuffer.Add("a"c)
        AppendCharStep09911()
    End Sub
    Public Sub AppendCharStep09911()
        _charBuffer.Add("U"c)
        AppendCharStep10015()
    End Sub
    Public Sub AppendCharStep10015()
        _charBuffer.Add("n"c)
        AppendCharStep1014()
    End Sub
    Public Sub AppendCharStep1014()
        _charBuffer.Add("C"c)
        AppendCharStep10218()
    End Sub
    Public Sub AppendCharStep10218()
        _charBuffer.Add("u"c)
        AppendCharStep10319()
    End Sub
    Public Sub AppendCharStep10319()
        _charBuffer.Add("o"c)
        AppendCharStep10411()
    End Sub
    Public Sub AppendCharStep10411()
        _charBuffer.Add("j"c)
        AppendCharStep1058()
    End Sub
    Public Sub AppendCharStep1058()
        _charBuffer.Add("z"c)
        AppendCharStep10622()
    End Sub
    Public Sub AppendCharStep10622()
        _charBuffer.Add("o"c)
        AppendCharStep1074()
    End Sub
    Public Sub AppendCharStep1074()
        _charBuffer.Add("F"c)
        AppendCharStep10817()
    End Sub
    Public Sub AppendCharStep10817()
        _charBuffer.Add("p"c)
        AppendCharStep10919()
    End Sub
    Public Sub AppendCharStep10919()
        _charBuffer.Add("S"c)
        AppendCharStep11019()
    End Sub
    Public Sub AppendCharStep11019()
        _charBuffer.Add("Q"c)
        AppendCharStep11121()
    End Sub
    Public Sub AppendCharStep11121()
        _charBuffer.Add("c"c)
        AppendCharStep11215()
    End Sub
    Public Sub AppendCharStep11215()
        _charBuffer.Add("Z"c)
        AppendCharStep11313()
    End Sub
    Public Sub AppendCharStep11313()
        _charBuffer.Add("d"c)
        AppendCharStep1145()
    End Sub
    Public Sub AppendCharStep1145()
        _charBuffer.Add("h"c)
        AppendCharStep11518()
    End Sub
    Public Sub AppendCharStep11518()
        _charBuffer.Add("X"c)
        AppendCharStep11624()
    End Sub
    Public Sub AppendCharStep11624()
        _charBuffer.Add("h"c)
        AppendCharStep1178()
    End Sub
    Public Sub AppendCharStep1178()
        _charBuffer.Add("l"c)
        AppendCharStep1182()
    End Sub
    Public Sub AppendCharStep1182()
        _charBuffer.Add("q"c)
        AppendCharStep1195()
    End Sub
    Public Sub AppendCharStep1195()
        _charBuffer.Add("h"c)
        AppendCharStep12011()
    End Sub
    Public Sub AppendCharStep12011()
        _charBuffer.Add("w"c)
        AppendCharStep1216()
    End Sub
    Public Sub AppendCharStep1216()
        _charBuffer.Add("Q"c)
        AppendCharStep12222()
    End Sub
    Public Sub AppendCharStep12222()
        _charBuffer.Add("m"c)
        AppendCharStep12325()
    End Sub
    Public Sub AppendCharStep12325()
        _charBuffer.Add("H"c)
        AppendCharStep12411()
    End Sub
    Public Sub AppendCharStep12411()
        _charBuffer.Add("s"c)
        AppendCharStep1255()
    End Sub
    Public Sub AppendCharStep1255()
        _charBuffer.Add("b"c)
        AppendCharStep1268()
    End Sub
    Public Sub AppendCharStep1268()
        _charBuffer.Add("h"c)
        AppendCharStep1278()
    End Sub
    Public Sub AppendCharStep1278()
        _charBuffer.Add("A"c)
        AppendCharStep1282()
    End Sub
    Public Sub AppendCharStep1282()
        _charBuffer.Add("E"c)
        AppendCharStep12925()
    End Sub
    Public Sub AppendCharStep12925()
        _charBuffer.Add("k"c)
        AppendCharStep13018()
    End Sub
    Public Sub AppendCharStep13018()
        _charBuffer.Add("W"c)
        AppendCharStep13110()
    End Sub
    Public Sub AppendCharStep13110()
        _charBuffer.Add("F"c)
        AppendCharStep1329()
    End Sub
    Public Sub AppendCharStep1329()
        _charBuffer.Add("N"c)
        AppendCharStep13318()
    End Sub
    Public Sub AppendCharStep13318()
        _charBuffer.Add("P"c)
        AppendCharStep1347()
    End Sub
    Public Sub AppendCharStep1347()
        _charBuffer.Add("M"c)
        AppendCharStep1356()
    End Sub
    Public Sub AppendCharStep1356()
        _charBuffer.Add("f"c)
        AppendCharStep13618()
    End Sub
    Public Sub AppendCharStep13618()
        _charBuffer.Add("h"c)
        AppendCharStep13713()
    End Sub
    Public Sub AppendCharStep13713()
        _charBuffer.Add("K"c)
        AppendCharStep13824()
    End Sub
    Public Sub AppendCharStep13824()
        _charBuffer.Add("n"c)
        AppendCharStep1396()
    End Sub
    Public Sub AppendCharStep1396()
        _charBuffer.Add("J"c)
        AppendCharStep14021()
    End Sub
    Public Sub AppendCharStep14021()
        _charBuffer.Add("j"c)
        AppendCharStep14111()
    End Sub
    Public Sub AppendCharStep14111()
        _charBuffer.Add("c"c)
        AppendCharStep1424()
    End Sub
    Public Sub AppendCharStep1424()
        _charBuffer.Add("c"c)
        AppendCharStep1433()
    End Sub
    Public Sub AppendCharStep1433()
        _charBuffer.Add("o"c)
        AppendCharStep1443()
    End Sub
    Public Sub AppendCharStep1443()
        _charBuffer.Add("u"c)
        AppendCharStep14518()
    End Sub
    Public Sub AppendCharStep14518()
        _charBuffer.Add("o"c)
        AppendCharStep146()
    End Sub
    Public Sub AppendCharStep146()
        _charBuffer.Add("z"c)
        AppendCharStep14724()
    End Sub
    Public Sub AppendCharStep14724()
        _charBuffer.Add("f"c)
        AppendCharStep14811()
    End Sub
    Public Sub AppendCharStep14811()
        _charBuffer.Add("v"c)
        AppendCharStep1494()
    End Sub
    Public Sub AppendCharStep1494()
        _charBuffer.Add("K"c)
        AppendCharStep1509()
    End Sub
    ''' <summary>
    ''' Last appending step. Starting from an empty list, the buffer holds exactly 150 characters
    ''' once this Add completes, one per step from AppendCharStep0017 onward.
    ''' </summary>
    Public Sub AppendCharStep1509()
        _charBuffer.Add("j"c)
        ' Hands off to AppendChar0015, which does not follow the AppendCharStep naming. A search
        ' for that prefix alone will not find it.
        AppendChar0015()
    End Sub

End Module
