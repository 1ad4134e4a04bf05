Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each routine appends exactly one character and then calls the
    ''' next, so one call here appends 150 characters, in call order, and then runs
    ''' AppendCharStep157. A character's place in the answer comes only from its position in this
    ''' call order, not from the number in the routine's name.
    ''' </summary>
    Sub AppendKeyChar0013()
        ' Characters are appended as they stand, with no case folding. Upper and lower case count
        ' as different, and repeats such as several "w" and "O" are separate positions, not
        ' duplicates to drop.
        _charBuffer.Add("K")
        ' Dropping or redirecting any one of these tail calls cuts off every character after it.
        ' Inserting a routine shifts all later characters one place right, so each link must name
        ' exactly one successor.
        AppendKeyChar0027()
    End Sub
    ''' <summary>
    ''' Every routine in the chain has the same shape: one Add, then one call. A routine that takes
    ''' no action before the call must still make it, or the rest of the answer is never built.
    ''' </summary>
    Sub AppendKeyChar0027()
        _charBuffer.Add("w")
        AppendKeyChar0036()
    End Sub
    Sub AppendKeyChar0036()
        _charBuffer.Add("g")
        AppendKeyChar0044()
    End Sub
    Sub AppendKeyChar0044()
        _charBuffer.Add("Q")
        AppendKeyChar0057()
    End Sub
    Sub AppendKeyChar0057()
        _charBuffer.Add("w")
        ' The successor's name here has fewer digits than its neighbours. Calls must use the exact
        ' routine names, because similar-looking names are different routines.
        AppendKeyChar006()
    End Sub
    Sub AppendKeyChar006()
        _charBuffer.Add("c")
        AppendKeyChar0073()
    End Sub
    Sub AppendKeyChar0073()
        _charBuffer.Add("S")
        AppendKeyChar0083()
    End Sub
    Sub AppendKeyChar0083()
        _charBuffer.Add("i")
        AppendKeyChar0093()
    End Sub
    Sub AppendKeyChar0093()
        _charBuffer.Add("o")
        AppendKeyChar0108()
    End Sub
    Sub AppendKeyChar0108()
        _charBuffer.Add("N")
        AppendKeyChar0113()
    End Sub
    Sub AppendKeyChar0113()
        _charBuffer.Add("u")
        AppendKeyChar012()
    End Sub
    Sub AppendKeyChar012()
        _charBuffer.Add("L")
        AppendKeyChar0133()
    End Sub
    Sub AppendKeyChar0133()
        _charBuffer.Add("u")
        AppendKeyChar0144()
    End Sub
    Sub AppendKeyChar0144()
        _charBuffer.Add("O")
        AppendKeyChar0157()
    End Sub
    Sub AppendKeyChar0157()
        _charBuffer.Add("M")
        AppendKeyChar0164()
    End Sub
    Sub AppendKeyChar0164()
        _charBuffer.Add("Q")
        AppendKeyChar017()
    End Sub
    Sub AppendKeyChar017()
        _charBuffer.Add("B")
        AppendKeyChar0187()
    End Sub
    Sub AppendKeyChar0187()
        _charBuffer.Add("t")
        AppendKeyChar0197()
    End Sub
    Sub AppendKeyChar0197()
        _charBuffer.Add("o")
        AppendKeyChar0205()
    End Sub
    Sub AppendKeyChar0205()
        _charBuffer.Add("i")
        AppendKeyChar021()
    End Sub
    Sub AppendKeyChar021()
        _charBuffer.Add("f")
        AppendKeyChar0226()
    End Sub
    Sub AppendKeyChar0226()
        _charBuffer.Add("e")
        AppendKeyChar0234()
    End Sub
    Sub AppendKeyChar0234()
        _charBuffer.Add("f")
        AppendKeyChar0245()
    End Sub
    Sub AppendKeyChar0245()
        _charBuffer.Add("X")
        AppendKeyChar0252()
    End Sub
    Sub AppendKeyChar0252()
        _charBuffer.Add("t")
        AppendKeyChar0265()
    End Sub
    Sub AppendKeyChar0265()
        _charBuffer.Add("P")
        AppendKeyChar0278()
    End Sub
    Sub AppendKeyChar0278()
        _charBuffer.Add("k")
        AppendKeyChar0286()
    End Sub
    Sub AppendKeyChar0286()
        _charBuffer.Add("O")
        AppendKeyChar0293()
    End Sub
    Sub AppendKeyChar0293()
        _charBuffer.Add("j")
        AppendKeyChar0307()
    End Sub
    Sub AppendKeyChar0307()
        _charBuffer.Add("m")
        AppendKeyChar0313()
    End Sub
    Sub AppendKeyChar0313()
        _charBuffer.Add("u")
        AppendKeyChar0325()
    End Sub
    Sub AppendKeyChar0325()
        _charBuffer.Add("x")
        AppendKeyChar033()
    End Sub
    Sub AppendKeyChar033()
        _charBuffer.Add("k")
        AppendKeyChar0348()
    End Sub
    Sub AppendKeyChar0348()
        _charBuffer.Add("p")
        AppendKeyChar0354()
    End Sub
    Sub AppendKeyChar0354()
        _charBuffer.Add("a")
        AppendKeyChar0367()
    End Sub
    Sub AppendKeyChar0367()
        _charBuffer.Add("N")
        AppendKeyChar037()
    End Sub
    Sub AppendKeyChar037()
        _charBuffer.Add("X")
        AppendKeyChar0387()
    End Sub
    Sub AppendKeyChar0387()
        _charBuffer.Add("x")
        AppendKeyChar0394()
    End Sub
    Sub AppendKeyChar0394()
        _charBuffer.Add("x")
        AppendKeyChar0405()
    End Sub
    Sub AppendKeyChar0405()
        _charBuffer.Add("n")
        AppendKeyChar0413()
    End Sub
    Sub AppendKeyChar0413()
        _charBuffer.Add("r")
        AppendKeyChar0427()
    End Sub
    Sub AppendKeyChar0427()
        _charBuffer.Add("O")
        AppendKeyChar0433()
    End Sub
    Sub AppendKeyChar0433()
        _charBuffer.Add("b")
        AppendKeyChar0445()
    End Sub
    Sub AppendKeyChar0445()
        _charBuffer.Add("u")
        AppendKeyChar0457()
    End Sub
    Sub AppendKeyChar0457()
        _charBuffer.Add("r")
        AppendKeyChar046()
    End Sub
    Sub AppendKeyChar046()
        _charBuffer.Add("r")
        AppendKeyChar0474()
    End Sub
    Sub AppendKeyChar0474()
        _charBuffer.Add("M")
        AppendKeyChar0486()
    End Sub
    Sub AppendKeyChar0486()
        _charBuffer.Add("c")
        AppendKeyChar0493()
    End Sub
    Sub AppendKeyChar0493()
        _charBuffer.Add("C")
        AppendKeyChar0504()
    End Sub
    Sub AppendKeyChar0504()
        _charBuffer.Add("I")
        AppendKeyChar0512()
    End Sub
    Sub AppendKeyChar0512()
        _charBuffer.Add("F")
        AppendKeyChar0524()
    End Sub
    Sub AppendKeyChar0524()
        _charBuffer.Add("W")
        AppendKeyChar0538()
    End Sub
    Sub AppendKeyChar0538()
        _charBuffer.Add("r")
        AppendKeyChar0542()
    End Sub
    Sub AppendKeyChar0542()
        _charBuffer.Add("W")
        AppendKeyChar0555()
    End Sub
    Sub AppendKeyChar0555()
        _charBuffer.Add("H")
        AppendKeyChar0563()
    End Sub
    Sub AppendKeyChar0563()
        _charBuffer.Add("f")
        AppendKeyChar0578()
    End Sub
    Sub AppendKeyChar0578()
        _charBuffer.Add("Q")
        AppendKeyChar0585()
    End Sub
    Sub AppendKeyChar0585()
        _charBuffer.Add("J")
        AppendKeyChar059()
    End Sub
    Sub AppendKeyChar059()
        _charBuffer.Add("W")
        AppendKeyChar0606()
    End Sub
    Sub AppendKeyChar0606()
        _charBuffer.Add("g")
        AppendKeyChar0612()
    End Sub
    Sub AppendKeyChar0612()
        _charBuffer.Add("r")
        AppendKeyChar0623()
    End Sub
    Sub AppendKeyChar0623()
        _charBuffer.Add("D")
        AppendKeyChar0635()
    End Sub
    Sub AppendKeyChar0635()
        _charBuffer.Add("z")
        AppendKeyChar0644()
    End Sub
    Sub AppendKeyChar0644()
        _charBuffer.Add("C")
        AppendKeyChar0658()
    End Sub
    Sub AppendKeyChar0658()
        _charBuffer.Add("T")
        AppendKeyChar0666()
    End Sub
    Sub AppendKeyChar0666()
        _charBuffer.Add("x")
        AppendKeyChar0676()
    End Sub
    Sub AppendKeyChar0676()
        _charBuffer.Add("b")
        AppendKeyChar0684()
    End Sub
    Sub AppendKeyChar0684()
        _charBuffer.Add("F")
        AppendKeyChar0694()
    End Sub
    Sub AppendKeyChar0694()
        _charBuffer.Add("o")
        AppendKeyChar0707()
    End Sub
    Sub AppendKeyChar0707()
        _charBuffer.Add("y")
        AppendKeyChar0712()
    End Sub
    Sub AppendKeyChar0712()
        _charBuffer.Add("t")
        AppendKeyChar072()
    End Sub
    Sub AppendKeyChar072()
        _charBuffer.Add("D")
        AppendKeyChar073()
    End Sub
    Sub AppendKeyChar073()
        _charBuffer.Add("w")
        AppendKeyChar0746()
    End Sub
    Sub AppendKeyChar0746()
        _charBuffer.Add("A")
        AppendKeyChar0755()
    End Sub
    ''' <summary>
    ''' The chain nests, with no routine returning until the last one does. The deepest point is 150
    ''' frames from this module plus whatever AppendCharStep157 adds, which is well within the
    ''' default stack.
    ''' </summary>
    Sub AppendKeyChar0755()
        _charBuffer.Add("r")
        AppendKeyChar0763()
    End Sub
    Sub AppendKeyChar0763()
        _charBuffer.Add("R")
        AppendKeyChar0773()
    End Sub
    Sub AppendKeyChar0773()
        _charBuffer.Add("D")
        AppendKeyChar0788()
    End Sub
    Sub AppendKeyChar0788()
        _charBuffer.Add("l")
        AppendKeyChar0792()
    End Sub
    Sub AppendKeyChar0792()
        _charBuffer.Add("f")
        AppendKeyChar0805()
    End Sub
    Sub AppendKeyChar0805()
        _charBuffer.Add("B")
        AppendKeyChar0814()
    End Sub
    Sub AppendKeyChar0814()
        _charBuffer.Add("D")
        AppendKeyChar0824()
    End Sub
    Sub AppendKeyChar0824()
        _charBuffer.Add("I")
        AppendKeyChar0837()
    End Sub
    Sub AppendKeyChar0837()
        _charBuffer.Add("L")
        AppendKeyChar0846()
    End Sub
    Sub AppendKeyChar0846()
        _charBuffer.Add("a")
        AppendKeyChar0853()
    End Sub
    Sub AppendKeyChar0853()
        _charBuffer.Add("h")
        AppendKeyChar0862()
    End Sub
    Sub AppendKeyChar0862()
        _charBuffer.Add("Y")
        AppendKeyChar0875()
    End Sub
    Sub AppendKeyChar0875()
        _charBuffer.Add("F")
        AppendKeyChar0885()
    End Sub
    Sub AppendKeyChar0885()
        _charBuffer.Add("O")
        AppendKeyChar0897()
    End Sub
    Sub AppendKeyChar0897()
        _charBuffer.Add("i")
        AppendKeyChar0903()
    End Sub
    Sub AppendKeyChar0903()
        _charBuffer.Add("u")
        AppendKeyChar0918()
    End Sub
    Sub AppendKeyChar0918()
        _charBuffer.Add("w")
        AppendKeyChar0923()
    End Sub
    Sub AppendKeyChar0923()
        _charBuffer.Add("O")
        AppendKeyChar0938()
    End Sub
    Sub AppendKeyChar0938()
        _charBuffer.Add("b")
        AppendKeyChar094()
    End Sub
    Sub AppendKeyChar094()
        _charBuffer.Add("Q")
        AppendKeyChar0955()
    End Sub
    Sub AppendKeyChar0955()
        _charBuffer.Add("w")
        AppendKeyChar0968()
    End Sub
    Sub AppendKeyChar0968()
        _charBuffer.Add("n")
        AppendKeyChar0975()
    End Sub
    Sub AppendKeyChar0975()
        _charBuffer.Add("O")
        AppendKeyChar0983()
    End Sub
    Sub AppendKeyChar0983()
        _charBuffer.Add("Z")
        AppendKeyChar0993()
    End Sub
    Sub AppendKeyChar0993()
        _charBuffer.Add("b")
        AppendKeyChar1003()
    End Sub
    Sub AppendKeyChar1003()
        _charBuffer.Add("t")
        AppendKeyChar1012()
    End Sub
    Sub AppendKeyChar1012()
        _charBuffer.Add("Q")
        AppendKeyChar1022()
    End Sub
    Sub AppendKeyChar1022()
        _charBuffer.Add("H")
        AppendKeyChar1036()
    End Sub
    Sub AppendKeyChar1036()
        _charBuffer.Add("n")
        AppendKeyChar1046()
    End Sub
    Sub AppendKeyChar1046()
        _charBuffer.Add("D")
        AppendKeyChar1052()
    End Sub
    Sub AppendKeyChar1052()
        _charBuffer.Add("P")
        AppendKeyChar1065()
    End Sub
    Sub AppendKeyChar1065()
        _charBuffer.Add("B")
        AppendKeyChar10711()
    End Sub
    ''' <summary>
    ''' From here on some names carry longer suffixes. Only the call in the preceding routine
    ''' decides that this one runs next.
    ''' </summary>
    Sub AppendKeyChar10711()
        _charBuffer.Add("Z")
        AppendKeyChar10812()
    End Sub
    Sub AppendKeyChar10812()
        _charBuffer.Add("q")
        AppendKeyChar1095()
    End Sub
    Sub AppendKeyChar1095()
        _charBuffer.Add("e")
        AppendKeyChar1103()
    End Sub
    Sub AppendKeyChar1103()
        _charBuffer.Add("q")
        AppendKeyChar1117()
    End Sub
    Sub AppendKeyChar1117()
        _charBuffer.Add("c")
        AppendKeyChar1129()
    End Sub
    Sub AppendKeyChar1129()
        _charBuffer.Add("f")
        AppendKeyChar1132()
    End Sub
    Sub AppendKeyChar1132()
        _charBuffer.Add("d")
        AppendKeyChar1148()
    End Sub
    Sub AppendKeyChar1148()
        _charBuffer.Add("V")
        AppendKeyChar11512()
    End Sub
    Sub AppendKeyChar11512()
        _charBuffer.Add("d")
        AppendKeyChar1165()
    End Sub
    Sub AppendKeyChar1165()
        _charBuffer.Add("j")
        AppendKeyChar11711()
    End Sub
    Sub AppendKeyChar11711()
        _charBuffer.Add("s")
        AppendKeyChar11810()
    End Sub
    Sub AppendKeyChar11810()
        _charBuffer.Add("Z")
        AppendKeyChar119()
    End Sub
    Sub AppendKeyChar119()
        _charBuffer.Add("U")
        AppendKeyChar120()
    End Sub
    Sub AppendKeyChar120()
        _charBuffer.Add("u")
        AppendKeyChar1212()
    End Sub
    Sub AppendKeyChar1212()
        _charBuffer.Add("r")
        AppendKeyChar12210()
    End Sub
    Sub AppendKeyChar12210()
        _charBuffer.Add("M")
        AppendKeyChar1233()
    End Sub
    Sub AppendKeyChar1233()
        _charBuffer.Add("X")
        AppendKeyChar12411()
    End Sub
    Sub AppendKeyChar12411()
        _charBuffer.Add("u")
        AppendKeyChar1253()
    End Sub
    Sub AppendKeyChar1253()
        _charBuffer.Add("C")
        AppendKeyChar1262()
    End Sub
    Sub AppendKeyChar1262()
        _charBuffer.Add("e")
        AppendKeyChar12710()
    End Sub
    Sub AppendKeyChar12710()
        _charBuffer.Add("c")
        AppendKeyChar1283()
    End Sub
    Sub AppendKeyChar1283()
        _charBuffer.Add("f")
        AppendKeyChar1293()
    End Sub
    Sub AppendKeyChar1293()
        _charBuffer.Add("E")
        AppendKeyChar1309()
    End Sub
    Sub AppendKeyChar1309()
        _charBuffer.Add("E")
        AppendKeyChar1313()
    End Sub
    Sub AppendKeyChar1313()
        _charBuffer.Add("C")
        AppendKeyChar132()
    End Sub
    Sub AppendKeyChar132()
        _charBuffer.Add("e")
        AppendKeyChar13311()
    End Sub
    Sub AppendKeyChar13311()
        _charBuffer.Add("K")
        AppendKeyChar13411()
    End Sub
    Sub AppendKeyChar13411()
        _charBuffer.Add("l")
        AppendKeyChar1359()
    End Sub
    Sub AppendKeyChar1359()
        _charBuffer.Add("k")
        AppendKeyChar1362()
    End Sub
    Sub AppendKeyChar1362()
        _charBuffer.Add("v")
        AppendKeyChar1378()
    End Sub
    Sub AppendKeyChar1378()
        _charBuffer.Add("U")
        AppendKeyChar1386()
    End Sub
    Sub AppendKeyChar1386()
        _charBuffer.Add("H")
        AppendKeyChar1395()
    End Sub
    Sub AppendKeyChar1395()
        _charBuffer.Add("K")
        AppendKeyChar1406()
    End Sub
    Sub AppendKeyChar1406()
        _charBuffer.Add("f")
        AppendKeyChar141()
    End Sub
    Sub AppendKeyChar141()
        _charBuffer.Add("y")
        AppendKeyChar1425()
    End Sub
    Sub AppendKeyChar1425()
        _charBuffer.Add("P")
        AppendKeyChar14311()
    End Sub
    Sub AppendKeyChar14311()
        _charBuffer.Add("j")
        AppendKeyChar1445()
    End Sub
    Sub AppendKeyChar1445()
        _charBuffer.Add("r")
        AppendKeyChar1454()
    End Sub
    Sub AppendKeyChar1454()
        _charBuffer.Add("R")
        AppendKeyChar1466()
    End Sub
    Sub AppendKeyChar1466()
        _charBuffer.Add("R")
        AppendKeyChar1472()
    End Sub
    Sub AppendKeyChar1472()
        _charBuffer.Add("k")
        AppendKeyChar1487()
    End Sub
    Sub AppendKeyChar1487()
        _charBuffer.Add("F")
        AppendKeyChar1496()
    End Sub
    Sub AppendKeyChar1496()
        _charBuffer.Add("m")
        AppendKeyChar1502()
    End Sub
    ''' <summary>
    ''' Last link in this module. When it returns, the whole chain unwinds back to the caller of
    ''' AppendKeyChar0013.
    ''' </summary>
    Sub AppendKeyChar1502()
        _charBuffer.Add("M")
        ' By this point exactly 150 characters from this module have been added after whatever the
        ' buffer held before the chain started. Work done by AppendCharStep157 sees them already
        ' in place.
        AppendCharStep157()
    End Sub

End Module
