Partial Module Module1
	''' <summary>
	''' Entry point of the chain. Each step appends exactly one character and then calls the next,
	''' so one call adds all 151 characters in a fixed order. For example, Count goes from 0 to 151,
	''' or from 151 to 302 on a second run. The order comes only from the call at the end of each
	''' step, not from the numbers in the step names. Renaming a step without updating its caller
	''' breaks the build. Moving a call reorders the sequence.
	''' </summary>
	Public Sub AppendKeyChar001()
		' The c suffix makes this a Char literal, which List(Of Char).Add needs. A plain
		' one-letter String literal would not compile under Option Strict On.
		_charBuffer.Add("n"c)
		' The next step is called after the Add. Swapping these two lines would reverse the entire
		' sequence, because each later character would land before this one.
		AppendKeyChar0026()
	End Sub
	''' <summary>
	''' Every step is Public, so a caller can start partway through. Starting here skips only the
	''' first character and appends the remaining 150. The sequence is still built, but the result
	''' is shorter and no longer lines up with a full run.
	''' </summary>
	Public Sub AppendKeyChar0026()
		_charBuffer.Add("I"c)
		AppendKeyChar0033()
	End Sub
	Public Sub AppendKeyChar0033()
		' Characters repeat across steps, and List(Of Char) keeps duplicates. Each step therefore
		' adds one entry even when its character matches an earlier one, and the position in the
		' buffer equals the step's place in the chain.
		_charBuffer.Add("e"c)
		AppendKeyChar0045()
	End Sub
	''' <summary>
	''' The chain nests one call per step instead of looping. A full run holds about 151 stack
	''' frames at its deepest point, plus whatever the final hand-off uses. Each added step adds a
	''' frame.
	''' </summary>
	Public Sub AppendKeyChar0045()
		_charBuffer.Add("i"c)
		AppendKeyChar005()
	End Sub
	''' <summary>
	''' If an Add throws partway through, the later steps never run. Characters added before the
	''' failure stay in the buffer, leaving a partial sequence.
	''' </summary>
	Public Sub AppendKeyChar005()
		_charBuffer.Add("b"c)
		AppendKeyChar0066()
	End Sub
	''' <summary>
	''' List(Of T) is not safe for concurrent writers. Two runs on different threads would
	''' interleave their characters in the shared buffer.
	''' </summary>
	Public Sub AppendKeyChar0066()
		_charBuffer.Add("v"c)
		AppendKeyChar0072()
	End Sub
	Public Sub AppendKeyChar0072()
		_charBuffer.Add("c"c)
		AppendKeyChar0086()
	End Sub
	Public Sub AppendKeyChar0086()
		_charBuffer.Add("i"c)
		AppendKeyChar0095()
	End Sub
	Public Sub AppendKeyChar0095()
		_charBuffer.Add("a"c)
		AppendKeyChar0107()
	End Sub
	Public Sub AppendKeyChar0107()
		_charBuffer.Add("t"c)
		AppendKeyChar0115()
	End Sub
	Public Sub AppendKeyChar0115()
		_charBuffer.Add("X"c)
		AppendKeyChar0125()
	End Sub
	Public Sub AppendKeyChar0125()
		_charBuffer.Add("l"c)
		AppendKeyChar0135()
	End Sub
	Public Sub AppendKeyChar0135()
		_charBuffer.Add("A"c)
		AppendKeyChar0145()
	End Sub
	Public Sub AppendKeyChar0145()
		_charBuffer.Add("w"c)
		AppendKeyChar015()
	End Sub
	Public Sub AppendKeyChar015()
		_charBuffer.Add("n"c)
		AppendKeyChar0165()
	End Sub
	Public Sub AppendKeyChar0165()
		_charBuffer.Add("h"c)
		AppendKeyChar0177()
	End Sub
	Public Sub AppendKeyChar0177()
		_charBuffer.Add("c"c)
		AppendKeyChar0182()
	End Sub
	Public Sub AppendKeyChar0182()
		_charBuffer.Add("q"c)
		AppendKeyChar0193()
	End Sub
	Public Sub AppendKeyChar0193()
		_charBuffer.Add("T"c)
		AppendKeyChar0202()
	End Sub
	Public Sub AppendKeyChar0202()
		_charBuffer.Add("r"c)
		AppendKeyChar0215()
	End Sub
	Public Sub AppendKeyChar0215()
		_charBuffer.Add("D"c)
		AppendKeyChar0222()
	End Sub
	Public Sub AppendKeyChar0222()
		_charBuffer.Add("S"c)
		AppendKeyChar023()
	End Sub
	Public Sub AppendKeyChar023()
		_charBuffer.Add("D"c)
		AppendKeyChar0247()
	End Sub
	Public Sub AppendKeyChar0247()
		_charBuffer.Add("x"c)
		AppendKeyChar0256()
	End Sub
	Public Sub AppendKeyChar0256()
		_charBuffer.Add("E"c)
		AppendKeyChar0268()
	End Sub
	Public Sub AppendKeyChar0268()
		_charBuffer.Add("x"c)
		AppendKeyChar0277()
	End Sub
	Public Sub AppendKeyChar0277()
		_charBuffer.Add("q"c)
		AppendKeyChar0285()
	End Sub
	Public Sub AppendKeyChar0285()
		_charBuffer.Add("K"c)
		AppendKeyChar0296()
	End Sub
	Public Sub AppendKeyChar0296()
		_charBuffer.Add("c"c)
		AppendKeyChar0302()
	End Sub
	Public Sub AppendKeyChar0302()
		_charBuffer.Add("K"c)
		AppendKeyChar0315()
	End Sub
	Public Sub AppendKeyChar0315()
		_charBuffer.Add("S"c)
		AppendKeyChar0327()
	End Sub
	Public Sub AppendKeyChar0327()
		_charBuffer.Add("N"c)
		AppendKeyChar0334()
	End Sub
	Public Sub AppendKeyChar0334()
		_charBuffer.Add("g"c)
		AppendKeyChar0347()
	End Sub
	Public Sub AppendKeyChar0347()
		_charBuffer.Add("O"c)
		AppendKeyChar0352()
	End Sub
	Public Sub AppendKeyChar0352()
		_charBuffer.Add("K"c)
		AppendKeyChar0364()
	End Sub
	Public Sub AppendKeyChar0364()
		_charBuffer.Add("T"c)
		AppendKeyChar0371()
	End Sub
	Public Sub AppendKeyChar0371()
		_charBuffer.Add("W"c)
		AppendKeyChar0383()
	End Sub
	Public Sub AppendKeyChar0383()
		_charBuffer.Add("Q"c)
		AppendKeyChar0397()
	End Sub
	Public Sub AppendKeyChar0397()
		_charBuffer.Add("k"c)
		AppendKeyChar0407()
	End Sub
	Public Sub AppendKeyChar0407()
		_charBuffer.Add("N"c)
		AppendKeyChar0418()
	End Sub
	Public Sub AppendKeyChar0418()
		_charBuffer.Add("c"c)
		AppendKeyChar0426()
	End Sub
	Public Sub AppendKeyChar0426()
		_charBuffer.Add("w"c)
		AppendKeyChar0436()
	End Sub
	Public Sub AppendKeyChar0436()
		_charBuffer.Add("m"c)
		AppendKeyChar0443()
	End Sub
	Public Sub AppendKeyChar0443()
		_charBuffer.Add("k"c)
		AppendKeyChar045()
	End Sub
	Public Sub AppendKeyChar045()
		_charBuffer.Add("K"c)
		AppendKeyChar0466()
	End Sub
	Public Sub AppendKeyChar0466()
		_charBuffer.Add("l"c)
		AppendKeyChar0477()
	End Sub
	Public Sub AppendKeyChar0477()
		_charBuffer.Add("v"c)
		AppendKeyChar0484()
	End Sub
	Public Sub AppendKeyChar0484()
		_charBuffer.Add("l"c)
		AppendKeyChar0495()
	End Sub
	Public Sub AppendKeyChar0495()
		_charBuffer.Add("q"c)
		AppendKeyChar0506()
	End Sub
	Public Sub AppendKeyChar0506()
		_charBuffer.Add("g"c)
		AppendKeyChar0515()
	End Sub
	Public Sub AppendKeyChar0515()
		_charBuffer.Add("B"c)
		AppendKeyChar0525()
	End Sub
	Public Sub AppendKeyChar0525()
		_charBuffer.Add("h"c)
		AppendKeyChar0536()
	End Sub
	Public Sub AppendKeyChar0536()
		_charBuffer.Add("W"c)
		AppendKeyChar0548()
	End Sub
	Public Sub AppendKeyChar0548()
		_charBuffer.Add("X"c)
		AppendKeyChar0557()
	End Sub
	Public Sub AppendKeyChar0557()
		_charBuffer.Add("U"c)
		AppendKeyChar0562()
	End Sub
	Public Sub AppendKeyChar0562()
		_charBuffer.Add("U"c)
		AppendKeyChar0576()
	End Sub
	Public Sub AppendKeyChar0576()
		_charBuffer.Add("F"c)
		AppendKeyChar0582()
	End Sub
	Public Sub AppendKeyChar0582()
		_charBuffer.Add("g"c)
		AppendKeyChar0592()
	End Sub
	Public Sub AppendKeyChar0592()
		_charBuffer.Add("d"c)
		AppendKeyChar0603()
	End Sub
	Public Sub AppendKeyChar0603()
		_charBuffer.Add("e"c)
		AppendKeyChar0614()
	End Sub
	Public Sub AppendKeyChar0614()
		_charBuffer.Add("F"c)
		AppendKeyChar0625()
	End Sub
	Public Sub AppendKeyChar0625()
		_charBuffer.Add("S"c)
		AppendKeyChar063()
	End Sub
	Public Sub AppendKeyChar063()
		_charBuffer.Add("G"c)
		AppendKeyChar0642()
	End Sub
	Public Sub AppendKeyChar0642()
		_charBuffer.Add("Q"c)
		AppendKeyChar0652()
	End Sub
	Public Sub AppendKeyChar0652()
		_charBuffer.Add("a"c)
		AppendKeyChar0663()
	End Sub
	Public Sub AppendKeyChar0663()
		_charBuffer.Add("J"c)
		AppendKeyChar0672()
	End Sub
	Public Sub AppendKeyChar0672()
		_charBuffer.Add("F"c)
		AppendKeyChar0683()
	End Sub
	Public Sub AppendKeyChar0683()
		_charBuffer.Add("m"c)
		AppendKeyChar069()
	End Sub
	Public Sub AppendKeyChar069()
		_charBuffer.Add("m"c)
		AppendKeyChar0702()
	End Sub
	Public Sub AppendKeyChar0702()
		_charBuffer.Add("T"c)
		AppendKeyChar0715()
	End Sub
	Public Sub AppendKeyChar0715()
		_charBuffer.Add("L"c)
		AppendKeyChar0722()
	End Sub
	Public Sub AppendKeyChar0722()
		_charBuffer.Add("L"c)
		AppendKeyChar0735()
	End Sub
	Public Sub AppendKeyChar0735()
		_charBuffer.Add("F"c)
		AppendKeyChar0744()
	End Sub
	Public Sub AppendKeyChar0744()
		_charBuffer.Add("G"c)
		AppendKeyChar075()
	End Sub
	Public Sub AppendKeyChar075()
		_charBuffer.Add("O"c)
		AppendKeyChar0762()
	End Sub
	Public Sub AppendKeyChar0762()
		_charBuffer.Add("H"c)
		AppendKeyChar0775()
	End Sub
	Public Sub AppendKeyChar0775()
		_charBuffer.Add("f"c)
		AppendKeyChar0784()
	End Sub
	Public Sub AppendKeyChar0784()
		_charBuffer.Add("S"c)
		AppendKeyChar0798()
	End Sub
	Public Sub AppendKeyChar0798()
		_charBuffer.Add("m"c)
		AppendKeyChar0806()
	End Sub
	Public Sub AppendKeyChar0806()
		_charBuffer.Add("T"c)
		AppendKeyChar0815()
	End Sub
	Public Sub AppendKeyChar0815()
		_charBuffer.Add("C"c)
		AppendKeyChar0828()
	End Sub
	Public Sub AppendKeyChar0828()
		_charBuffer.Add("F"c)
		AppendKeyChar083()
	End Sub
	Public Sub AppendKeyChar083()
		_charBuffer.Add("U"c)
		AppendKeyChar0842()
	End Sub
	Public Sub AppendKeyChar0842()
		_charBuffer.Add("v"c)
		AppendKeyChar0856()
	End Sub
	Public Sub AppendKeyChar0856()
		_charBuffer.Add("I"c)
		AppendKeyChar0868()
	End Sub
	Public Sub AppendKeyChar0868()
		_charBuffer.Add("l"c)
		AppendKeyChar0878()
	End Sub
	Public Sub AppendKeyChar0878()
		_charBuffer.Add("q"c)
		AppendKeyChar0888()
	End Sub
	Public Sub AppendKeyChar0888()
		_charBuffer.Add("I"c)
		AppendKeyChar0896()
	End Sub
	Public Sub AppendKeyChar0896()
		_charBuffer.Add("t"c)
		AppendKeyChar090()
	End Sub
	Public Sub AppendKeyChar090()
		_charBuffer.Add("p"c)
		AppendKeyChar0915()
	End Sub
	Public Sub AppendKeyChar0915()
		_charBuffer.Add("O"c)
		AppendKeyChar0925()
	End Sub
	Public Sub AppendKeyChar0925()
		_charBuffer.Add("p"c)
		AppendKeyChar0937()
	End Sub
	Public Sub AppendKeyChar0937()
		_charBuffer.Add("n"c)
		AppendKeyChar0942()
	End Sub
	Public Sub AppendKeyChar0942()
		_charBuffer.Add("F"c)
		AppendKeyChar0953()
	End Sub
	Public Sub AppendKeyChar0953()
		_charBuffer.Add("H"c)
		AppendKeyChar0965()
	End Sub
	Public Sub AppendKeyChar0965()
		_charBuffer.Add("K"c)
		AppendKeyChar0976()
	End Sub
	Public Sub AppendKeyChar0976()
		_charBuffer.Add("p"c)
		AppendKeyChar0988()
	End Sub
	Public Sub AppendKeyChar0988()
		_charBuffer.Add("V"c)
		AppendKeyChar0997()
	End Sub
	Public Sub AppendKeyChar0997()
		_charBuffer.Add("K"c)
		AppendKeyChar1002()
	End Sub
	Public Sub AppendKeyChar1002()
		_charBuffer.Add("A"c)
		AppendKeyChar10110()
	End Sub
	Public Sub AppendKeyChar10110()
		_charBuffer.Add("f"c)
		AppendKeyChar1027()
	End Sub
	Public Sub AppendKeyChar1027()
		_charBuffer.Add("I"c)
		AppendKeyChar1039()
	End Sub
	Public Sub AppendKeyChar1039()
		_charBuffer.Add("z"c)
		AppendKeyChar1043()
	End Sub
	Public Sub AppendKeyChar1043()
		_charBuffer.Add("W"c)
		AppendKeyChar10512()
	End Sub
	Public Sub AppendKeyChar10512()
		_charBuffer.Add("V"c)
		AppendKeyChar10612()
	End Sub
	Public Sub AppendKeyChar10612()
		_charBuffer.Add("q"c)
		AppendKeyChar107()
	End Sub
	Public Sub AppendKeyChar107()
		_charBuffer.Add("b"c)
		AppendKeyChar1084()
	End Sub
	Public Sub AppendKeyChar1084()
		_charBuffer.Add("Q"c)
		AppendKeyChar10910()
	End Sub
	Public Sub AppendKeyChar10910()
		_charBuffer.Add("J"c)
		AppendKeyChar1107()
	End Sub
	Public Sub AppendKeyChar1107()
		_charBuffer.Add("N"c)
		AppendKeyChar1112()
	End Sub
	Public Sub AppendKeyChar1112()
		_charBuffer.Add("p"c)
		AppendKeyChar11211()
	End Sub
	Public Sub AppendKeyChar11211()
		_charBuffer.Add("m"c)
		AppendKeyChar1139()
	End Sub
	Public Sub AppendKeyChar1139()
		_charBuffer.Add("u"c)
		AppendKeyChar1144()
	End Sub
	Public Sub AppendKeyChar1144()
		_charBuffer.Add("J"c)
		AppendKeyChar1154()
	End Sub
	Public Sub AppendKeyChar1154()
		_charBuffer.Add("c"c)
		AppendKeyChar11611()
	End Sub
	Public Sub AppendKeyChar11611()
		_charBuffer.Add("A"c)
		AppendKeyChar11710()
	End Sub
	Public Sub AppendKeyChar11710()
		_charBuffer.Add("x"c)
		AppendKeyChar1184()
	End Sub
	Public Sub AppendKeyChar1184()
		_charBuffer.Add("L"c)
		AppendKeyChar1197()
	End Sub
	Public Sub AppendKeyChar1197()
		_charBuffer.Add("I"c)
		AppendKeyChar1202()
	End Sub
	Public Sub AppendKeyChar1202()
		_charBuffer.Add("p"c)
		AppendKeyChar121()
	End Sub
	Public Sub AppendKeyChar121()
		_charBuffer.Add("T"c)
		AppendKeyChar1227()
	End Sub
	Public Sub AppendKeyChar1227()
		_charBuffer.Add("x"c)
		AppendKeyChar12310()
	End Sub
	Public Sub AppendKeyChar12310()
		_charBuffer.Add("s"c)
		AppendKeyChar1244()
	End Sub
	Public Sub AppendKeyChar1244()
		_charBuffer.Add("w"c)
		AppendKeyChar1259()
	End Sub
	Public Sub AppendKeyChar1259()
		_charBuffer.Add("F"c)
		AppendKeyChar1265()
	End Sub
	Public Sub AppendKeyChar1265()
		_charBuffer.Add("V"c)
		AppendKeyChar1279()
	End Sub
	Public Sub AppendKeyChar1279()
		_charBuffer.Add("X"c)
		AppendKeyChar12882()
	End Sub
	Public Sub AppendKeyChar12882()
		_charBuffer.Add("z"c)
		AppendKeyChar1297()
	End Sub
	Public Sub AppendKeyChar1297()
		_charBuffer.Add("y"c)
		AppendKeyChar1307()
	End Sub
	Public Sub AppendKeyChar1307()
		_charBuffer.Add("D"c)
		AppendKeyChar1312()
	End Sub
	Public Sub AppendKeyChar1312()
		_charBuffer.Add("R"c)
		AppendKeyChar1328()
	End Sub
	Public Sub AppendKeyChar1328()
		_charBuffer.Add("J"c)
		AppendKeyChar1332()
	End Sub
	Public Sub AppendKeyChar1332()
		_charBuffer.Add("I"c)
		AppendKeyChar134()
	End Sub
	Public Sub AppendKeyChar134()
		_charBuffer.Add("m"c)
		AppendKeyChar1353()
	End Sub
	Public Sub AppendKeyChar1353()
		_charBuffer.Add("o"c)
		AppendKeyChar1369()
	End Sub
	Public Sub AppendKeyChar1369()
		_charBuffer.Add("t"c)
		AppendKeyChar1379()
	End Sub
	Public Sub AppendKeyChar1379()
		_charBuffer.Add("F"c)
		AppendKeyChar138()
	End Sub
	Public Sub AppendKeyChar138()
		_charBuffer.Add("x"c)
		AppendKeyChar13910()
	End Sub
	Public Sub AppendKeyChar13910()
		_charBuffer.Add("Z"c)
		AppendKeyChar1408()
	End Sub
	Public Sub AppendKeyChar1408()
		_charBuffer.Add("S"c)
		AppendKeyChar1418()
	End Sub
	Public Sub AppendKeyChar1418()
		_charBuffer.Add("J"c)
		AppendKeyChar142()
	End Sub
	Public Sub AppendKeyChar142()
		_charBuffer.Add("a"c)
		AppendKeyChar1435()
	End Sub
	Public Sub AppendKeyChar1435()
		_charBuffer.Add("z"c)
		AppendKeyChar14410()
	End Sub
	Public Sub AppendKeyChar14410()
		_charBuffer.Add("g"c)
		AppendKeyChar14511()
	End Sub
	Public Sub AppendKeyChar14511()
		_charBuffer.Add("A"c)
		AppendKeyChar1467()
	End Sub
	Public Sub AppendKeyChar1467()
		_charBuffer.Add("b"c)
		AppendKeyChar1475()
	End Sub
	Public Sub AppendKeyChar1475()
		_charBuffer.Add("v"c)
		AppendKeyChar1484()
	End Sub
	Public Sub AppendKeyChar1484()
		_charBuffer.Add("e"c)
		AppendKeyChar1495()
	End Sub
	Public Sub AppendKeyChar1495()
		_charBuffer.Add("d"c)
		AppendKeyChar150()
	End Sub
	Public Sub AppendKeyChar150()
		_charBuffer.Add("G"c)
		AppendKeyChar1512()
	End Sub
	''' <summary>
	''' Last character appended by this chain. Count has grown by exactly 151 since the entry step
	''' when this line completes.
	''' </summary>
	Public Sub AppendKeyChar1512()
		_charBuffer.Add("N"c)
		' Last step of this chain. All 151 characters are in the buffer before control passes on.
		' Whatever runs next sees the complete sequence, and the recursion only unwinds after it
		' returns.
		AppendCharacter001()
	End Sub
End Module
