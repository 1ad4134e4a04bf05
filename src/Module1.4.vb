Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step appends exactly one character and then calls the next
    ''' step. The order of these calls, not the order of the Subs in the file or the digits in their
    ''' names, fixes the order of characters in _charBuffer. Starting at any later step yields only
    ''' a suffix of the sequence.
    ''' </summary>
    Sub AppendCharStep00113()
        _charBuffer.Add("Y")
        ' Each call here nests inside its caller rather than returning first. When the last step
        ' runs, every earlier step is still on the stack, about 150 frames from this one alone. A
        ' step returns only after every later step has finished.
        AppendCharStep0024()
    End Sub
    Sub AppendCharStep0024()
        _charBuffer.Add("g")
        AppendCharStep00314()
    End Sub
    Sub AppendCharStep00314()
        _charBuffer.Add("j")
        AppendCharStep00412()
    End Sub
    Sub AppendCharStep00412()
        _charBuffer.Add("K")
        ' The three digits after "Step" count up by one along the chain (001, 002, 003, ...), and
        ' the digits after them vary with no effect on behavior. To insert a character between two
        ' steps, add a new Sub and point the earlier step's call at it, then have the new Sub call
        ' the old successor. Otherwise the following characters are skipped or the chain breaks.
        AppendCharStep00516()
    End Sub
    Sub AppendCharStep00516()
        _charBuffer.Add("V")
        AppendCharStep00616()
    End Sub
    Sub AppendCharStep00616()
        _charBuffer.Add("c")
        AppendCharStep0079()
    End Sub
    Sub AppendCharStep0079()
        _charBuffer.Add("m")
        AppendCharStep0087()
    End Sub
    Sub AppendCharStep0087()
        _charBuffer.Add("X")
        AppendCharStep00913()
    End Sub
    Sub AppendCharStep00913()
        _charBuffer.Add("O")
        AppendCharStep0105()
    End Sub
    Sub AppendCharStep0105()
        _charBuffer.Add("g")
        AppendCharStep0115()
    End Sub
    Sub AppendCharStep0115()
        _charBuffer.Add("m")
        AppendCharStep012()
    End Sub
    Sub AppendCharStep012()
        _charBuffer.Add("i")
        AppendCharStep0137()
    End Sub
    Sub AppendCharStep0137()
        _charBuffer.Add("B")
        AppendCharStep0144()
    End Sub
    Sub AppendCharStep0144()
        _charBuffer.Add("s")
        AppendCharStep0154()
    End Sub
    Sub AppendCharStep0154()
        _charBuffer.Add("w")
        AppendCharStep0165()
    End Sub
    Sub AppendCharStep0165()
        _charBuffer.Add("d")
        AppendCharStep0177()
    End Sub
    Sub AppendCharStep0177()
        _charBuffer.Add("u")
        AppendCharStep01813()
    End Sub
    Sub AppendCharStep01813()
        _charBuffer.Add("v")
        AppendCharStep01912()
    End Sub
    Sub AppendCharStep01912()
        _charBuffer.Add("x")
        AppendCharStep02012()
    End Sub
    Sub AppendCharStep02012()
        _charBuffer.Add("h")
        AppendCharStep0213()
    End Sub
    Sub AppendCharStep0213()
        _charBuffer.Add("r")
        AppendCharStep0225()
    End Sub
    Sub AppendCharStep0225()
        _charBuffer.Add("b")
        AppendCharStep0238()
    End Sub
    Sub AppendCharStep0238()
        _charBuffer.Add("f")
        AppendCharStep0246()
    End Sub
    Sub AppendCharStep0246()
        _charBuffer.Add("B")
        AppendCharStep0252()
    End Sub
    Sub AppendCharStep0252()
        ' This step and the next each append "S", so the buffer gets two adjacent identical
        ' characters. List(Of Char) keeps duplicates, so both stay and both count toward the
        ' length.
        _charBuffer.Add("S")
        AppendCharStep0266()
    End Sub
    Sub AppendCharStep0266()
        ' Second of the two consecutive "S" appends. Dropping either one shortens the result by
        ' one character and shifts every later character one place left.
        _charBuffer.Add("S")
        AppendCharStep02715()
    End Sub
    Sub AppendCharStep02715()
        _charBuffer.Add("u")
        AppendCharStep0282()
    End Sub
    Sub AppendCharStep0282()
        _charBuffer.Add("J")
        AppendCharStep029()
    End Sub
    Sub AppendCharStep029()
        _charBuffer.Add("v")
        AppendCharStep03016()
    End Sub
    Sub AppendCharStep03016()
        _charBuffer.Add("a")
        AppendCharStep03113()
    End Sub
    Sub AppendCharStep03113()
        _charBuffer.Add("l")
        AppendCharStep0328()
    End Sub
    Sub AppendCharStep0328()
        _charBuffer.Add("Z")
        AppendCharStep03314()
    End Sub
    Sub AppendCharStep03314()
        _charBuffer.Add("v")
        AppendCharStep03414()
    End Sub
    Sub AppendCharStep03414()
        _charBuffer.Add("D")
        AppendCharStep03513()
    End Sub
    Sub AppendCharStep03513()
        _charBuffer.Add("G")
        AppendCharStep0365()
    End Sub
    Sub AppendCharStep0365()
        _charBuffer.Add("y")
        AppendCharStep0378()
    End Sub
    Sub AppendCharStep0378()
        _charBuffer.Add("X")
        AppendCharStep0388()
    End Sub
    Sub AppendCharStep0388()
        _charBuffer.Add("T")
        AppendCharStep03917()
    End Sub
    Sub AppendCharStep03917()
        _charBuffer.Add("b")
        AppendCharStep04015()
    End Sub
    Sub AppendCharStep04015()
        _charBuffer.Add("t")
        AppendCharStep0414()
    End Sub
    Sub AppendCharStep0414()
        _charBuffer.Add("w")
        AppendCharStep04211()
    End Sub
    Sub AppendCharStep04211()
        _charBuffer.Add("R")
        AppendCharStep04310()
    End Sub
    Sub AppendCharStep04310()
        _charBuffer.Add("X")
        AppendCharStep04416()
    End Sub
    Sub AppendCharStep04416()
        _charBuffer.Add("w")
        AppendCharStep045()
    End Sub
    Sub AppendCharStep045()
        _charBuffer.Add("z")
        AppendCharStep04611()
    End Sub
    Sub AppendCharStep04611()
        _charBuffer.Add("U")
        AppendCharStep0475()
    End Sub
    Sub AppendCharStep0475()
        _charBuffer.Add("y")
        AppendCharStep04812()
    End Sub
    Sub AppendCharStep04812()
        _charBuffer.Add("O")
        AppendCharStep04915()
    End Sub
    Sub AppendCharStep04915()
        _charBuffer.Add("U")
        AppendCharStep050()
    End Sub
    Sub AppendCharStep050()
        _charBuffer.Add("R")
        AppendCharStep051()
    End Sub
    Sub AppendCharStep051()
        _charBuffer.Add("n")
        AppendCharStep05215()
    End Sub
    Sub AppendCharStep05215()
        _charBuffer.Add("H")
        AppendCharStep05313()
    End Sub
    Sub AppendCharStep05313()
        _charBuffer.Add("S")
        AppendCharStep0549()
    End Sub
    Sub AppendCharStep0549()
        _charBuffer.Add("g")
        AppendCharStep0554()
    End Sub
    Sub AppendCharStep0554()
        _charBuffer.Add("k")
        AppendCharStep0569()
    End Sub
    Sub AppendCharStep0569()
        _charBuffer.Add("w")
        AppendCharStep0575()
    End Sub
    Sub AppendCharStep0575()
        _charBuffer.Add("A")
        AppendCharStep0583()
    End Sub
    Sub AppendCharStep0583()
        _charBuffer.Add("i")
        AppendCharStep0592()
    End Sub
    Sub AppendCharStep0592()
        _charBuffer.Add("s")
        AppendCharStep06015()
    End Sub
    Sub AppendCharStep06015()
        _charBuffer.Add("D")
        AppendCharStep06110()
    End Sub
    Sub AppendCharStep06110()
        _charBuffer.Add("i")
        AppendCharStep0622()
    End Sub
    Sub AppendCharStep0622()
        _charBuffer.Add("c")
        AppendCharStep0635()
    End Sub
    Sub AppendCharStep0635()
        _charBuffer.Add("b")
        AppendCharStep06414()
    End Sub
    Sub AppendCharStep06414()
        _charBuffer.Add("n")
        AppendCharStep065()
    End Sub
    Sub AppendCharStep065()
        _charBuffer.Add("u")
        AppendCharStep06614()
    End Sub
    Sub AppendCharStep06614()
        _charBuffer.Add("M")
        AppendCharStep0676()
    End Sub
    Sub AppendCharStep0676()
        _charBuffer.Add("m")
        AppendCharStep0682()
    End Sub
    Sub AppendCharStep0682()
        _charBuffer.Add("y")
        AppendCharStep0693()
    End Sub
    Sub AppendCharStep0693()
        _charBuffer.Add("l")
        AppendCharStep07012()
    End Sub
    Sub AppendCharStep07012()
        _charBuffer.Add("x")
        AppendCharStep07115()
    End Sub
    Sub AppendCharStep07115()
        _charBuffer.Add("F")
        AppendCharStep072()
    End Sub
    Sub AppendCharStep072()
        _charBuffer.Add("b")
        AppendCharStep07314()
    End Sub
    Sub AppendCharStep07314()
        _charBuffer.Add("T")
        AppendCharStep0745()
    End Sub
    Sub AppendCharStep0745()
        _charBuffer.Add("E")
        AppendCharStep0757()
    End Sub
    Sub AppendCharStep0757()
        _charBuffer.Add("l")
        AppendCharStep0768()
    End Sub
    Sub AppendCharStep0768()
        _charBuffer.Add("a")
        AppendCharStep0774()
    End Sub
    Sub AppendCharStep0774()
        _charBuffer.Add("D")
        AppendCharStep07810()
    End Sub
    Sub AppendCharStep07810()
        _charBuffer.Add("i")
        AppendCharStep07916()
    End Sub
    Sub AppendCharStep07916()
        _charBuffer.Add("B")
        AppendCharStep08010()
    End Sub
    Sub AppendCharStep08010()
        _charBuffer.Add("y")
        AppendCharStep08114()
    End Sub
    Sub AppendCharStep08114()
        _charBuffer.Add("T")
        AppendCharStep0825()
    End Sub

    ''' <summary>
    ''' A step that throws partway, for example if Add fails, stops the chain there. _charBuffer is
    ''' left holding only the characters appended so far, and none of the later steps run.
    ''' </summary>
    Sub AppendCharStep0825()
        _charBuffer.Add("f")
        AppendCharStep08317()
    End Sub

    Sub AppendCharStep08317()
        _charBuffer.Add("o")
        AppendCharStep08414()
    End Sub
    Sub AppendCharStep08414()
        _charBuffer.Add("d")
        AppendCharStep0859()
    End Sub
    Sub AppendCharStep0859()
        _charBuffer.Add("n")
        AppendCharStep0869()
    End Sub
    Sub AppendCharStep0869()
        _charBuffer.Add("e")
        AppendCharStep08712()
    End Sub
    Sub AppendCharStep08712()
        _charBuffer.Add("H")
        AppendCharStep08816()
    End Sub
    Sub AppendCharStep08816()
        _charBuffer.Add("O")
        AppendCharStep0893()
    End Sub
    Sub AppendCharStep0893()
        _charBuffer.Add("T")
        AppendCharStep09012()
    End Sub
    Sub AppendCharStep09012()
        _charBuffer.Add("K")
        AppendCharStep0914()
    End Sub
    Sub AppendCharStep0914()
        _charBuffer.Add("y")
        AppendCharStep0926()
    End Sub

    ''' <summary>
    ''' Every step has the same two-line shape. The one character passed to Add is the only thing
    ''' that differs, so editing a character means editing only that literal, without touching any
    ''' call.
    ''' </summary>
    Sub AppendCharStep0926()
        _charBuffer.Add("o")
        AppendCharStep09313()
    End Sub
    Sub AppendCharStep09313()
        _charBuffer.Add("b")
        AppendCharStep0943()
    End Sub
    Sub AppendCharStep0943()
        _charBuffer.Add("Y")
        AppendCharStep09517()
    End Sub
    Sub AppendCharStep09517()
        _charBuffer.Add("L")
        AppendCharStep0963()
    End Sub
    Sub AppendCharStep0963()
        _charBuffer.Add("T")
        AppendCharStep0974()
    End Sub
    Sub AppendCharStep0974()
        _charBuffer.Add("p")
        AppendCharStep0986()
    End Sub
    Sub AppendCharStep0986()
        _charBuffer.Add("j")
        AppendCharStep09912()
    End Sub
    Sub AppendCharStep09912()
        _charBuffer.Add("B")
        AppendCharStep10010()
    End Sub
    ''' <summary>
    ''' From step 100 on, the three-digit counter continues past 099 into 100 and up. Names are
    ''' compared only by exact match in calls, so the longer counter has no effect on ordering.
    ''' </summary>
    Sub AppendCharStep10010()
        _charBuffer.Add("n")
        AppendCharStep10111()
    End Sub
    Sub AppendCharStep10111()
        _charBuffer.Add("h")
        AppendCharStep10215()
    End Sub
    Sub AppendCharStep10215()
        _charBuffer.Add("A")
        AppendCharStep1035()
    End Sub
    Sub AppendCharStep1035()
        _charBuffer.Add("c")
        AppendCharStep10417()
    End Sub
    Sub AppendCharStep10417()
        _charBuffer.Add("X")
        AppendCharStep10511()
    End Sub
    Sub AppendCharStep10511()
        _charBuffer.Add("M")
        AppendCharStep1065()
    End Sub
    Sub AppendCharStep1065()
        _charBuffer.Add("L")
        AppendCharStep10720()
    End Sub
    Sub AppendCharStep10720()
        _charBuffer.Add("n")
        AppendCharStep10819()
    End Sub
    Sub AppendCharStep10819()
        _charBuffer.Add("N")
        AppendCharStep1092()
    End Sub
    Sub AppendCharStep1092()
        _charBuffer.Add("v")
        AppendCharStep11012()
    End Sub
    Sub AppendCharStep11012()
        _charBuffer.Add("J")
        AppendCharStep11115()
    End Sub
    Sub AppendCharStep11115()
        _charBuffer.Add("t")
        AppendCharStep1124()
    End Sub
    Sub AppendCharStep1124()
        _charBuffer.Add("R")
        AppendCharStep11311()
    End Sub
    Sub AppendCharStep11311()
        _charBuffer.Add("g")
        AppendCharStep1148()
    End Sub
    Sub AppendCharStep1148()
        _charBuffer.Add("t")
        AppendCharStep1154()
    End Sub
    Sub AppendCharStep1154()
        _charBuffer.Add("k")
        AppendCharStep11622()
    End Sub
    Sub AppendCharStep11622()
        _charBuffer.Add("C")
        AppendCharStep1173()
    End Sub
    Sub AppendCharStep1173()
        _charBuffer.Add("o")
        AppendCharStep1184()
    End Sub
    Sub AppendCharStep1184()
        _charBuffer.Add("y")
        AppendCharStep11915()
    End Sub
    Sub AppendCharStep11915()
        _charBuffer.Add("A")
        AppendCharStep12021()
    End Sub
    Sub AppendCharStep12021()
        _charBuffer.Add("Q")
        AppendCharStep1218()
    End Sub
    Sub AppendCharStep1218()
        _charBuffer.Add("F")
        AppendCharStep1226()
    End Sub
    Sub AppendCharStep1226()
        _charBuffer.Add("X")
        AppendCharStep12310()
    End Sub
    Sub AppendCharStep12310()
        _charBuffer.Add("e")
        AppendCharStep1246()
    End Sub
    Sub AppendCharStep1246()
        _charBuffer.Add("b")
        AppendCharStep1254()
    End Sub
    Sub AppendCharStep1254()
        _charBuffer.Add("z")
        AppendCharStep12622()
    End Sub
    Sub AppendCharStep12622()
        _charBuffer.Add("Q")
        AppendCharStep127()
    End Sub
    Sub AppendCharStep127()
        _charBuffer.Add("A")
        AppendCharStep12817()
    End Sub
    Sub AppendCharStep12817()
        _charBuffer.Add("v")
        AppendCharStep12917()
    End Sub
    Sub AppendCharStep12917()
        _charBuffer.Add("t")
        AppendCharStep13010()
    End Sub
    Sub AppendCharStep13010()
        _charBuffer.Add("R")
        AppendCharStep13113()
    End Sub
    Sub AppendCharStep13113()
        _charBuffer.Add("k")
        AppendCharStep1324()
    End Sub
    Sub AppendCharStep1324()
        _charBuffer.Add("T")
        AppendCharStep13320()
    End Sub
    Sub AppendCharStep13320()
        _charBuffer.Add("g")
        AppendCharStep1349()
    End Sub
    Sub AppendCharStep1349()
        _charBuffer.Add("O")
        AppendCharStep135()
    End Sub
    Sub AppendCharStep135()
        _charBuffer.Add("Q")
        AppendCharStep13622()
    End Sub
    Sub AppendCharStep13622()
        _charBuffer.Add("S")
        AppendCharStep1374()
    End Sub
    Sub AppendCharStep1374()
        _charBuffer.Add("C")
        AppendCharStep1385()
    End Sub
    Sub AppendCharStep1385()
        _charBuffer.Add("R")
        AppendCharStep1399()
    End Sub
    Sub AppendCharStep1399()
        _charBuffer.Add("R")
        AppendCharStep14012()
    End Sub
    Sub AppendCharStep14012()
        _charBuffer.Add("b")
        AppendCharStep1413()
    End Sub
    Sub AppendCharStep1413()
        _charBuffer.Add("q")
        AppendCharStep14218()
    End Sub
    Sub AppendCharStep14218()
        _charBuffer.Add("u")
        AppendCharStep1438()
    End Sub
    Sub AppendCharStep1438()
        _charBuffer.Add("T")
        AppendCharStep14413()
    End Sub
    Sub AppendCharStep14413()
        _charBuffer.Add("J")
        AppendCharStep14511()
    End Sub
    Sub AppendCharStep14511()
        _charBuffer.Add("R")
        AppendCharStep14615()
    End Sub
    Sub AppendCharStep14615()
        _charBuffer.Add("g")
        AppendCharStep1477()
    End Sub
    Sub AppendCharStep1477()
        _charBuffer.Add("I")
        AppendCharStep14813()
    End Sub
    Sub AppendCharStep14813()
        _charBuffer.Add("h")
        AppendCharStep14921()
    End Sub
    Sub AppendCharStep14921()
        _charBuffer.Add("o")
        AppendCharStep1503()
    End Sub
    ''' <summary>
    ''' Final character appended by the steps numbered 001 to 150. At this point the chain has added
    ''' 150 characters, one per step, before control passes on.
    ''' </summary>
    Sub AppendCharStep1503()
        _charBuffer.Add("I")
        ' The chain does not end with step 150. The next link is AppendCharStep0019, which shows
        ' the digits in a name are not a position. Only this call decides what runs next, so
        ' renaming or renumbering steps changes nothing as long as each call still names the
        ' intended Sub.
        AppendCharStep0019()
    End Sub
End Module
