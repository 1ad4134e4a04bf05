Partial Module Module1

    ''' <summary>
    ''' This is the head of the chain. Each step adds exactly one character and then calls the next
    ''' step. The key order is therefore the call order, not the order of the methods in the file or
    ''' the digits in their names. From here through AppendCharStep151 the chain adds 151
    ''' characters, one per step from 001 to 151. Every step is Public, so a call into the middle
    ''' builds only the tail of the key.
    ''' </summary>
    Public Sub AppendCharStep0012()
        ' The steps are linked by name only. Renaming a step means changing the call in the step
        ' before it. Inserting or removing a step shifts every later character by one position.
        _charBuffer.Add("Y")
        ' Each step calls the next before it returns, so the whole chain runs as nested calls
        ' about 151 frames deep, plus whatever AppendChar0016 adds. If any step throws, the buffer
        ' keeps the characters added so far and none of the later steps run.
        AppendCharStep0022()
    End Sub

    Public Sub AppendCharStep0022()
        _charBuffer.Add("U")
        AppendCharStep00315()
    End Sub

    Public Sub AppendCharStep00315()
        _charBuffer.Add("R")
        AppendCharStep00414()
    End Sub

    Public Sub AppendCharStep00414()
        _charBuffer.Add("g")
        AppendCharStep00512()
    End Sub

    Public Sub AppendCharStep00512()
        _charBuffer.Add("B")
        AppendCharStep00614()
    End Sub

    Public Sub AppendCharStep00614()
        _charBuffer.Add("d")
        AppendCharStep00713()
    End Sub

    Public Sub AppendCharStep00713()
        _charBuffer.Add("L")
        AppendCharStep00811()
    End Sub

    Public Sub AppendCharStep00811()
        _charBuffer.Add("i")
        AppendCharStep00917()
    End Sub

    Public Sub AppendCharStep00917()
        _charBuffer.Add("k")
        AppendCharStep01010()
    End Sub

    Public Sub AppendCharStep01010()
        _charBuffer.Add("J")
        AppendCharStep0116()
    End Sub

    Public Sub AppendCharStep0116()
        _charBuffer.Add("G")
        AppendCharStep0123()
    End Sub

    Public Sub AppendCharStep0123()
        _charBuffer.Add("R")
        AppendCharStep01315()
    End Sub

    Public Sub AppendCharStep01315()
        _charBuffer.Add("i")
        AppendCharStep01415()
    End Sub

    Public Sub AppendCharStep01415()
        _charBuffer.Add("M")
        AppendCharStep01515()
    End Sub

    Public Sub AppendCharStep01515()
        _charBuffer.Add("z")
        AppendCharStep0169()
    End Sub

    Public Sub AppendCharStep0169()
        _charBuffer.Add("D")
        AppendCharStep0176()
    End Sub

    Public Sub AppendCharStep0176()
        _charBuffer.Add("l")
        AppendCharStep01814()
    End Sub

    Public Sub AppendCharStep01814()
        _charBuffer.Add("v")
        AppendCharStep0193()
    End Sub

    Public Sub AppendCharStep0193()
        _charBuffer.Add("y")
        AppendCharStep0202()
    End Sub

    Public Sub AppendCharStep0202()
        _charBuffer.Add("h")
        AppendCharStep02114()
    End Sub

    Public Sub AppendCharStep02114()
        _charBuffer.Add("T")
        AppendCharStep022()
    End Sub

    Public Sub AppendCharStep022()
        _charBuffer.Add("z")
        AppendCharStep02317()
    End Sub

    Public Sub AppendCharStep02317()
        _charBuffer.Add("F")
        AppendCharStep02412()
    End Sub

    Public Sub AppendCharStep02412()
        _charBuffer.Add("K")
        AppendCharStep0254()
    End Sub

    Public Sub AppendCharStep0254()
        _charBuffer.Add("l")
        AppendCharStep02616()
    End Sub

    Public Sub AppendCharStep02616()
        _charBuffer.Add("F")
        AppendCharStep0277()
    End Sub

    Public Sub AppendCharStep0277()
        _charBuffer.Add("A")
        AppendCharStep028()
    End Sub

    Public Sub AppendCharStep028()
        _charBuffer.Add("h")
        AppendCharStep02915()
    End Sub

    Public Sub AppendCharStep02915()
        _charBuffer.Add("c")
        AppendCharStep0309()
    End Sub

    Public Sub AppendCharStep0309()
        _charBuffer.Add("W")
        AppendCharStep0312()
    End Sub

    Public Sub AppendCharStep0312()
        _charBuffer.Add("Z")
        AppendCharStep0329()
    End Sub

    Public Sub AppendCharStep0329()
        _charBuffer.Add("T")
        AppendCharStep0333()
    End Sub

    Public Sub AppendCharStep0333()
        _charBuffer.Add("m")
        AppendCharStep0346()
    End Sub

    Public Sub AppendCharStep0346()
        _charBuffer.Add("G")
        AppendCharStep0355()
    End Sub

    Public Sub AppendCharStep0355()
        _charBuffer.Add("H")
        AppendCharStep03615()
    End Sub

    Public Sub AppendCharStep03615()
        _charBuffer.Add("E")
        AppendCharStep037()
    End Sub

    Public Sub AppendCharStep037()
        _charBuffer.Add("k")
        AppendCharStep038()
    End Sub

    Public Sub AppendCharStep038()
        _charBuffer.Add("Z")
        AppendCharStep0399()
    End Sub

    Public Sub AppendCharStep0399()
        _charBuffer.Add("I")
        AppendCharStep04010()
    End Sub

    Public Sub AppendCharStep04010()
        _charBuffer.Add("g")
        AppendCharStep0417()
    End Sub

    Public Sub AppendCharStep0417()
        _charBuffer.Add("w")
        AppendCharStep04213()
    End Sub

    Public Sub AppendCharStep04213()
        _charBuffer.Add("d")
        AppendCharStep04316()
    End Sub

    Public Sub AppendCharStep04316()
        _charBuffer.Add("l")
        AppendCharStep0445()
    End Sub

    Public Sub AppendCharStep0445()
        _charBuffer.Add("X")
        AppendCharStep0455()
    End Sub

    Public Sub AppendCharStep0455()
        _charBuffer.Add("r")
        AppendCharStep0469()
    End Sub

    Public Sub AppendCharStep0469()
        _charBuffer.Add("D")
        AppendCharStep0472()
    End Sub

    Public Sub AppendCharStep0472()
        _charBuffer.Add("V")
        AppendCharStep048()
    End Sub

    Public Sub AppendCharStep048()
        _charBuffer.Add("r")
        AppendCharStep0494()
    End Sub

    Public Sub AppendCharStep0494()
        _charBuffer.Add("l")
        AppendCharStep05016()
    End Sub

    Public Sub AppendCharStep05016()
        _charBuffer.Add("T")
        AppendCharStep05114()
    End Sub

    Public Sub AppendCharStep05114()
        _charBuffer.Add("s")
        AppendCharStep05212()
    End Sub

    Public Sub AppendCharStep05212()
        _charBuffer.Add("G")
        AppendCharStep0539()
    End Sub

    Public Sub AppendCharStep0539()
        _charBuffer.Add("D")
        AppendCharStep05417()
    End Sub

    Public Sub AppendCharStep05417()
        _charBuffer.Add("q")
        AppendCharStep05516()
    End Sub

    Public Sub AppendCharStep05516()
        _charBuffer.Add("M")
        AppendCharStep05614()
    End Sub

    Public Sub AppendCharStep05614()
        _charBuffer.Add("Z")
        AppendCharStep05715()
    End Sub

    Public Sub AppendCharStep05715()
        _charBuffer.Add("O")
        AppendCharStep0586()
    End Sub

    Public Sub AppendCharStep0586()
        _charBuffer.Add("G")
        AppendCharStep0596()
    End Sub

    Public Sub AppendCharStep0596()
        _charBuffer.Add("u")
        AppendCharStep0608()
    End Sub

    Public Sub AppendCharStep0608()
        _charBuffer.Add("w")
        AppendCharStep06117()
    End Sub

    ''' <summary>
    ''' This step and the next one add the same character. Both are needed. Dropping either one
    ''' shortens the key by one and moves every later character up a position.
    ''' </summary>
    Public Sub AppendCharStep06117()
        _charBuffer.Add("d")
        AppendCharStep0625()
    End Sub

    Public Sub AppendCharStep0625()
        _charBuffer.Add("d")
        AppendCharStep06311()
    End Sub

    Public Sub AppendCharStep06311()
        _charBuffer.Add("F")
        AppendCharStep06411()
    End Sub

    Public Sub AppendCharStep06411()
        _charBuffer.Add("O")
        AppendCharStep0659()
    End Sub

    Public Sub AppendCharStep0659()
        _charBuffer.Add("j")
        AppendCharStep0665()
    End Sub

    Public Sub AppendCharStep0665()
        _charBuffer.Add("m")
        AppendCharStep0673()
    End Sub

    Public Sub AppendCharStep0673()
        _charBuffer.Add("f")
        AppendCharStep0683()
    End Sub

    Public Sub AppendCharStep0683()
        _charBuffer.Add("c")
        AppendCharStep06912()
    End Sub

    Public Sub AppendCharStep06912()
        _charBuffer.Add("F")
        AppendCharStep0706()
    End Sub

    Public Sub AppendCharStep0706()
        _charBuffer.Add("v")
        AppendCharStep0712()
    End Sub

    Public Sub AppendCharStep0712()
        _charBuffer.Add("S")
        AppendCharStep0726()
    End Sub

    Public Sub AppendCharStep0726()
        _charBuffer.Add("L")
        AppendCharStep073()
    End Sub

    Public Sub AppendCharStep073()
        _charBuffer.Add("n")
        AppendCharStep07417()
    End Sub

    Public Sub AppendCharStep07417()
        _charBuffer.Add("R")
        AppendCharStep07511()
    End Sub

    Public Sub AppendCharStep07511()
        _charBuffer.Add("l")
        AppendCharStep0769()
    End Sub

    Public Sub AppendCharStep0769()
        _charBuffer.Add("q")
        AppendCharStep07710()
    End Sub

    Public Sub AppendCharStep07710()
        _charBuffer.Add("O")
        AppendCharStep07812()
    End Sub

    Public Sub AppendCharStep07812()
        _charBuffer.Add("i")
        AppendCharStep079()
    End Sub

    Public Sub AppendCharStep079()
        _charBuffer.Add("T")
        AppendCharStep0809()
    End Sub

    Public Sub AppendCharStep0809()
        _charBuffer.Add("i")
        AppendCharStep08110()
    End Sub

    Public Sub AppendCharStep08110()
        _charBuffer.Add("j")
        AppendCharStep08217()
    End Sub

    Public Sub AppendCharStep08217()
        _charBuffer.Add("J")
        AppendCharStep0838()
    End Sub

    Public Sub AppendCharStep0838()
        _charBuffer.Add("w")
        AppendCharStep08416()
    End Sub

    Public Sub AppendCharStep08416()
        _charBuffer.Add("J")
        AppendCharStep08514()
    End Sub

    Public Sub AppendCharStep08514()
        _charBuffer.Add("d")
        AppendCharStep08614()
    End Sub

    Public Sub AppendCharStep08614()
        _charBuffer.Add("T")
        AppendCharStep08714()
    End Sub

    Public Sub AppendCharStep08714()
        _charBuffer.Add("Q")
        AppendCharStep08814()
    End Sub

    Public Sub AppendCharStep08814()
        _charBuffer.Add("v")
        AppendCharStep08910()
    End Sub

    Public Sub AppendCharStep08910()
        _charBuffer.Add("t")
        AppendCharStep0902()
    End Sub

    Public Sub AppendCharStep0902()
        _charBuffer.Add("i")
        AppendCharStep0916()
    End Sub

    Public Sub AppendCharStep0916()
        _charBuffer.Add("p")
        AppendCharStep09213()
    End Sub

    Public Sub AppendCharStep09213()
        _charBuffer.Add("e")
        AppendCharStep093()
    End Sub

    Public Sub AppendCharStep093()
        _charBuffer.Add("f")
        AppendCharStep0944()
    End Sub

    Public Sub AppendCharStep0944()
        _charBuffer.Add("M")
        AppendCharStep0953()
    End Sub

    Public Sub AppendCharStep0953()
        _charBuffer.Add("D")
        AppendCharStep096()
    End Sub

    Public Sub AppendCharStep096()
        _charBuffer.Add("S")
        AppendCharStep09713()
    End Sub

    Public Sub AppendCharStep09713()
        _charBuffer.Add("X")
        AppendCharStep0989()
    End Sub

    ''' <summary>
    ''' This step repeats the character added by the step before it. The repeat is part of the key,
    ''' not a duplicate to remove. Removing it changes the length and every later position.
    ''' </summary>
    Public Sub AppendCharStep0989()
        _charBuffer.Add("X")
        AppendCharStep0992()
    End Sub

    Public Sub AppendCharStep0992()
        _charBuffer.Add("o")
        AppendCharStep10019()
    End Sub

    Public Sub AppendCharStep10019()
        _charBuffer.Add("E")
        AppendCharStep10122()
    End Sub

    Public Sub AppendCharStep10122()
        _charBuffer.Add("X")
        AppendCharStep1024()
    End Sub

    Public Sub AppendCharStep1024()
        _charBuffer.Add("t")
        AppendCharStep1038()
    End Sub

    Public Sub AppendCharStep1038()
        _charBuffer.Add("m")
        AppendCharStep10415()
    End Sub

    Public Sub AppendCharStep10415()
        _charBuffer.Add("p")
        AppendCharStep10510()
    End Sub

    Public Sub AppendCharStep10510()
        _charBuffer.Add("B")
        AppendCharStep10612()
    End Sub

    Public Sub AppendCharStep10612()
        _charBuffer.Add("g")
        AppendCharStep10711()
    End Sub

    Public Sub AppendCharStep10711()
        _charBuffer.Add("T")
        AppendCharStep10813()
    End Sub

    Public Sub AppendCharStep10813()
        _charBuffer.Add("m")
        AppendCharStep1094()
    End Sub

    Public Sub AppendCharStep1094()
        _charBuffer.Add("E")
        AppendCharStep11015()
    End Sub

    Public Sub AppendCharStep11015()
        _charBuffer.Add("W")
        AppendCharStep111()
    End Sub

    Public Sub AppendCharStep111()
        _charBuffer.Add("L")
        AppendCharStep1125()
    End Sub

    Public Sub AppendCharStep1125()
        _charBuffer.Add("g")
        AppendCharStep11324()
    End Sub

    Public Sub AppendCharStep11324()
        _charBuffer.Add("n")
        AppendCharStep11410()
    End Sub

    Public Sub AppendCharStep11410()
        _charBuffer.Add("L")
        AppendCharStep11510()
    End Sub

    Public Sub AppendCharStep11510()
        _charBuffer.Add("M")
        AppendCharStep11612()
    End Sub

    Public Sub AppendCharStep11612()
        _charBuffer.Add("T")
        AppendCharStep11725()
    End Sub

    Public Sub AppendCharStep11725()
        _charBuffer.Add("h")
        AppendCharStep1188()
    End Sub

    Public Sub AppendCharStep1188()
        _charBuffer.Add("w")
        AppendCharStep1199()
    End Sub

    Public Sub AppendCharStep1199()
        _charBuffer.Add("k")
        AppendCharStep12025()
    End Sub

    Public Sub AppendCharStep12025()
        _charBuffer.Add("Q")
        AppendCharStep12124()
    End Sub

    Public Sub AppendCharStep12124()
        _charBuffer.Add("W")
        AppendCharStep1229()
    End Sub

    Public Sub AppendCharStep1229()
        _charBuffer.Add("j")
        AppendCharStep12324()
    End Sub

    Public Sub AppendCharStep12324()
        _charBuffer.Add("i")
        AppendCharStep12410()
    End Sub

    Public Sub AppendCharStep12410()
        _charBuffer.Add("W")
        AppendCharStep1253()
    End Sub

    Public Sub AppendCharStep1253()
        _charBuffer.Add("F")
        AppendCharStep12618()
    End Sub

    Public Sub AppendCharStep12618()
        _charBuffer.Add("o")
        AppendCharStep12720()
    End Sub

    Public Sub AppendCharStep12720()
        _charBuffer.Add("g")
        AppendCharStep1285()
    End Sub

    Public Sub AppendCharStep1285()
        _charBuffer.Add("b")
        AppendCharStep12921()
    End Sub

    Public Sub AppendCharStep12921()
        _charBuffer.Add("N")
        AppendCharStep1308()
    End Sub

    Public Sub AppendCharStep1308()
        _charBuffer.Add("T")
        AppendCharStep1319()
    End Sub

    Public Sub AppendCharStep1319()
        _charBuffer.Add("S")
        AppendCharStep1326()
    End Sub

    Public Sub AppendCharStep1326()
        _charBuffer.Add("q")
        AppendCharStep1333()
    End Sub

    Public Sub AppendCharStep1333()
        _charBuffer.Add("t")
        AppendCharStep13415()
    End Sub

    Public Sub AppendCharStep13415()
        _charBuffer.Add("P")
        AppendCharStep13511()
    End Sub

    Public Sub AppendCharStep13511()
        _charBuffer.Add("K")
        AppendCharStep13619()
    End Sub

    Public Sub AppendCharStep13619()
        _charBuffer.Add("q")
        AppendCharStep1373()
    End Sub

    Public Sub AppendCharStep1373()
        _charBuffer.Add("W")
        AppendCharStep13822()
    End Sub

    Public Sub AppendCharStep13822()
        _charBuffer.Add("G")
        AppendCharStep13917()
    End Sub

    Public Sub AppendCharStep13917()
        _charBuffer.Add("I")
        AppendCharStep14017()
    End Sub

    Public Sub AppendCharStep14017()
        _charBuffer.Add("x")
        AppendCharStep141()
    End Sub

    Public Sub AppendCharStep141()
        _charBuffer.Add("z")
        AppendCharStep1427()
    End Sub

    Public Sub AppendCharStep1427()
        _charBuffer.Add("d")
        AppendCharStep14319()
    End Sub

    Public Sub AppendCharStep14319()
        _charBuffer.Add("r")
        AppendCharStep14414()
    End Sub

    Public Sub AppendCharStep14414()
        _charBuffer.Add("X")
        AppendCharStep14510()
    End Sub

    Public Sub AppendCharStep14510()
        _charBuffer.Add("W")
        AppendCharStep14623()
    End Sub

    Public Sub AppendCharStep14623()
        _charBuffer.Add("J")
        AppendCharStep14717()
    End Sub

    Public Sub AppendCharStep14717()
        _charBuffer.Add("r")
        AppendCharStep14819()
    End Sub

    Public Sub AppendCharStep14819()
        _charBuffer.Add("T")
        AppendCharStep14914()
    End Sub

    Public Sub AppendCharStep14914()
        _charBuffer.Add("z")
        AppendCharStep15022()
    End Sub

    Public Sub AppendCharStep15022()
        _charBuffer.Add("j")
        AppendCharStep151()
    End Sub

    ''' <summary>
    ''' This is the last numbered step. After it returns control to AppendChar0016, the buffer holds
    ''' the 151 characters from this chain, provided it started empty. AppendChar0016 follows a
    ''' different naming pattern but is still the next link. Anything it adds lands after these
    ''' characters.
    ''' </summary>
    Public Sub AppendCharStep151()
        _charBuffer.Add("k")
        AppendChar0016()
    End Sub

End Module
