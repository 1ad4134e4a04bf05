Partial Module Module1

  ''' <summary>
  ''' Entry point of the chain in this file. It and the 149 steps after it, 150 in all, each add
  ''' exactly one character and then call the next, so a full run adds 150 characters here before
  ''' AppendCharStep0014 continues. Entering at a later step adds only the tail. For example,
  ''' starting at AppendKeyChar0023 adds 149 characters and leaves out the first one.
  ''' </summary>
  Sub AppendKeyChar0012()
    ' The character is added before the next step is called. This keeps the buffer in chain order,
    ' with index 0 of this run holding this step's character. Swapping the two lines in any step
    ' would reverse the order.
    _charBuffer.Add("X"c)
    ' Each step calls the next as a nested call, not in a loop. All 150 frames stay on the stack
    ' until the end of the chain returns. If any Add throws, the characters already added remain
    ' in the buffer and the rest are not added.
    AppendKeyChar0023()
  End Sub

  ''' <summary>
  ''' Steps are tied together only by the call in the step before. Inserting, removing or relinking
  ''' a step changes both the length and the content of the sequence. No other check in this file
  ''' would flag the change.
  ''' </summary>
  Sub AppendKeyChar0023()
    _charBuffer.Add("G"c)
    AppendKeyChar0032()
  End Sub

  Sub AppendKeyChar0032()
    _charBuffer.Add("E"c)
    AppendKeyChar0046()
  End Sub

  Sub AppendKeyChar0046()
    _charBuffer.Add("B"c)
    AppendKeyChar0053()
  End Sub

  Sub AppendKeyChar0053()
    _charBuffer.Add("C"c)
    AppendKeyChar0065()
  End Sub

  Sub AppendKeyChar0065()
    _charBuffer.Add("Q"c)
    AppendKeyChar0078()
  End Sub

  Sub AppendKeyChar0078()
    _charBuffer.Add("a"c)
    AppendKeyChar0082()
  End Sub

  Sub AppendKeyChar0082()
    _charBuffer.Add("U"c)
    AppendKeyChar0092()
  End Sub

  Sub AppendKeyChar0092()
    _charBuffer.Add("x"c)
    AppendKeyChar0103()
  End Sub

  Sub AppendKeyChar0103()
    _charBuffer.Add("O"c)
    AppendKeyChar0112()
  End Sub

  Sub AppendKeyChar0112()
    _charBuffer.Add("u"c)
    AppendKeyChar0124()
  End Sub

  Sub AppendKeyChar0124()
    _charBuffer.Add("Y"c)
    AppendKeyChar013()
  End Sub

  Sub AppendKeyChar013()
    _charBuffer.Add("g"c)
    AppendKeyChar014()
  End Sub

  Sub AppendKeyChar014()
    _charBuffer.Add("D"c)
    AppendKeyChar0156()
  End Sub

  Sub AppendKeyChar0156()
    _charBuffer.Add("j"c)
    AppendKeyChar016()
  End Sub

  Sub AppendKeyChar016()
    _charBuffer.Add("J"c)
    AppendKeyChar0175()
  End Sub

  Sub AppendKeyChar0175()
    _charBuffer.Add("p"c)
    AppendKeyChar0184()
  End Sub

  Sub AppendKeyChar0184()
    _charBuffer.Add("o"c)
    AppendKeyChar019()
  End Sub

  Sub AppendKeyChar019()
    _charBuffer.Add("N"c)
    AppendKeyChar0206()
  End Sub

  Sub AppendKeyChar0206()
    _charBuffer.Add("I"c)
    AppendKeyChar0216()
  End Sub

  Sub AppendKeyChar0216()
    _charBuffer.Add("u"c)
    AppendKeyChar0225()
  End Sub

  Sub AppendKeyChar0225()
    _charBuffer.Add("m"c)
    AppendKeyChar0238()
  End Sub

  Sub AppendKeyChar0238()
    _charBuffer.Add("G"c)
    AppendKeyChar024()
  End Sub

  Sub AppendKeyChar024()
    _charBuffer.Add("h"c)
    AppendKeyChar0255()
  End Sub

  Sub AppendKeyChar0255()
    _charBuffer.Add("I"c)
    AppendKeyChar0263()
  End Sub

  Sub AppendKeyChar0263()
    _charBuffer.Add("z"c)
    AppendKeyChar0272()
  End Sub

  Sub AppendKeyChar0272()
    _charBuffer.Add("f"c)
    AppendKeyChar028()
  End Sub

  Sub AppendKeyChar028()
    _charBuffer.Add("G"c)
    AppendKeyChar0294()
  End Sub

  Sub AppendKeyChar0294()
    _charBuffer.Add("L"c)
    AppendKeyChar030()
  End Sub

  Sub AppendKeyChar030()
    _charBuffer.Add("M"c)
    AppendKeyChar0318()
  End Sub

  Sub AppendKeyChar0318()
    _charBuffer.Add("F"c)
    AppendKeyChar0326()
  End Sub

  Sub AppendKeyChar0326()
    _charBuffer.Add("k"c)
    AppendKeyChar0336()
  End Sub

  Sub AppendKeyChar0336()
    _charBuffer.Add("H"c)
    AppendKeyChar0346()
  End Sub

  Sub AppendKeyChar0346()
    _charBuffer.Add("K"c)
    AppendKeyChar0356()
  End Sub

  Sub AppendKeyChar0356()
    _charBuffer.Add("D"c)
    AppendKeyChar0366()
  End Sub

  Sub AppendKeyChar0366()
    _charBuffer.Add("c"c)
    AppendKeyChar0377()
  End Sub

  Sub AppendKeyChar0377()
    _charBuffer.Add("r"c)
    AppendKeyChar0385()
  End Sub

  Sub AppendKeyChar0385()
    _charBuffer.Add("p"c)
    AppendKeyChar0393()
  End Sub

  Sub AppendKeyChar0393()
    _charBuffer.Add("Q"c)
    AppendKeyChar0403()
  End Sub

  Sub AppendKeyChar0403()
    _charBuffer.Add("E"c)
    AppendKeyChar0415()
  End Sub

  Sub AppendKeyChar0415()
    _charBuffer.Add("u"c)
    AppendKeyChar0422()
  End Sub

  Sub AppendKeyChar0422()
    _charBuffer.Add("X"c)
    AppendKeyChar043()
  End Sub

  Sub AppendKeyChar043()
    _charBuffer.Add("x"c)
    AppendKeyChar0444()
  End Sub

  Sub AppendKeyChar0444()
    _charBuffer.Add("K"c)
    AppendKeyChar0456()
  End Sub

  Sub AppendKeyChar0456()
    _charBuffer.Add("y"c)
    AppendKeyChar0468()
  End Sub

  Sub AppendKeyChar0468()
    _charBuffer.Add("k"c)
    AppendKeyChar0478()
  End Sub

  Sub AppendKeyChar0478()
    _charBuffer.Add("M"c)
    AppendKeyChar0488()
  End Sub

  Sub AppendKeyChar0488()
    _charBuffer.Add("Y"c)
    AppendKeyChar0496()
  End Sub

  Sub AppendKeyChar0496()
    _charBuffer.Add("Y"c)
    AppendKeyChar0505()
  End Sub

  Sub AppendKeyChar0505()
    _charBuffer.Add("H"c)
    AppendKeyChar0517()
  End Sub

  Sub AppendKeyChar0517()
    _charBuffer.Add("q"c)
    AppendKeyChar0523()
  End Sub

  Sub AppendKeyChar0523()
    _charBuffer.Add("v"c)
    AppendKeyChar0532()
  End Sub

  Sub AppendKeyChar0532()
    _charBuffer.Add("Q"c)
    AppendKeyChar0547()
  End Sub

  Sub AppendKeyChar0547()
    _charBuffer.Add("U"c)
    AppendKeyChar0553()
  End Sub

  Sub AppendKeyChar0553()
    _charBuffer.Add("n"c)
    AppendKeyChar0564()
  End Sub

  Sub AppendKeyChar0564()
    _charBuffer.Add("l"c)
    AppendKeyChar0577()
  End Sub

  Sub AppendKeyChar0577()
    _charBuffer.Add("z"c)
    AppendKeyChar0586()
  End Sub

  Sub AppendKeyChar0586()
    _charBuffer.Add("W"c)
    AppendKeyChar0598()
  End Sub

  Sub AppendKeyChar0598()
    _charBuffer.Add("t"c)
    AppendKeyChar0604()
  End Sub

  Sub AppendKeyChar0604()
    _charBuffer.Add("D"c)
    AppendKeyChar0617()
  End Sub

  Sub AppendKeyChar0617()
    _charBuffer.Add("l"c)
    AppendKeyChar062()
  End Sub

  Sub AppendKeyChar062()
    _charBuffer.Add("T"c)
    AppendKeyChar0638()
  End Sub

  Sub AppendKeyChar0638()
    _charBuffer.Add("I"c)
    AppendKeyChar0643()
  End Sub

  Sub AppendKeyChar0643()
    _charBuffer.Add("k"c)
    AppendKeyChar0654()
  End Sub

  Sub AppendKeyChar0654()
    _charBuffer.Add("I"c)
    AppendKeyChar066()
  End Sub

  Sub AppendKeyChar066()
    _charBuffer.Add("J"c)
    AppendKeyChar0675()
  End Sub

  Sub AppendKeyChar0675()
    _charBuffer.Add("R"c)
    AppendKeyChar0686()
  End Sub

  Sub AppendKeyChar0686()
    _charBuffer.Add("W"c)
    AppendKeyChar0698()
  End Sub

  Sub AppendKeyChar0698()
    _charBuffer.Add("A"c)
    AppendKeyChar0706()
  End Sub

  Sub AppendKeyChar0706()
    _charBuffer.Add("H"c)
    AppendKeyChar0717()
  End Sub

  Sub AppendKeyChar0717()
    _charBuffer.Add("R"c)
    AppendKeyChar0723()
  End Sub

  Sub AppendKeyChar0723()
    _charBuffer.Add("z"c)
    AppendKeyChar0734()
  End Sub

  Sub AppendKeyChar0734()
    _charBuffer.Add("X"c)
    AppendKeyChar0742()
  End Sub

  Sub AppendKeyChar0742()
    _charBuffer.Add("I"c)
    AppendKeyChar0753()
  End Sub

  Sub AppendKeyChar0753()
    _charBuffer.Add("N"c)
    AppendKeyChar0767()
  End Sub

  Sub AppendKeyChar0767()
    _charBuffer.Add("X"c)
    AppendKeyChar0772()
  End Sub

  Sub AppendKeyChar0772()
    _charBuffer.Add("p"c)
    AppendKeyChar0782()
  End Sub

  Sub AppendKeyChar0782()
    _charBuffer.Add("w"c)
    AppendKeyChar0795()
  End Sub

  Sub AppendKeyChar0795()
    _charBuffer.Add("j"c)
    AppendKeyChar0808()
  End Sub

  Sub AppendKeyChar0808()
    _charBuffer.Add("X"c)
    AppendKeyChar0817()
  End Sub

  Sub AppendKeyChar0817()
    _charBuffer.Add("m"c)
    AppendKeyChar0825()
  End Sub

  Sub AppendKeyChar0825()
    _charBuffer.Add("G"c)
    AppendKeyChar0836()
  End Sub

  Sub AppendKeyChar0836()
    _charBuffer.Add("i"c)
    AppendKeyChar0848()
  End Sub

  Sub AppendKeyChar0848()
    _charBuffer.Add("E"c)
    AppendKeyChar085()
  End Sub

  Sub AppendKeyChar085()
    _charBuffer.Add("W"c)
    AppendKeyChar0865()
  End Sub

  Sub AppendKeyChar0865()
    _charBuffer.Add("K"c)
    AppendKeyChar0874()
  End Sub

  Sub AppendKeyChar0874()
    _charBuffer.Add("T"c)
    AppendKeyChar0886()
  End Sub

  Sub AppendKeyChar0886()
    _charBuffer.Add("n"c)
    AppendKeyChar089()
  End Sub

  Sub AppendKeyChar089()
    _charBuffer.Add("W"c)
    AppendKeyChar0902()
  End Sub

  Sub AppendKeyChar0902()
    _charBuffer.Add("S"c)
    AppendKeyChar0917()
  End Sub

  Sub AppendKeyChar0917()
    _charBuffer.Add("d"c)
    AppendKeyChar0927()
  End Sub

  Sub AppendKeyChar0927()
    _charBuffer.Add("V"c)
    AppendKeyChar0935()
  End Sub

  Sub AppendKeyChar0935()
    _charBuffer.Add("w"c)
    AppendKeyChar0947()
  End Sub

  Sub AppendKeyChar0947()
    _charBuffer.Add("N"c)
    AppendKeyChar0956()
  End Sub

  Sub AppendKeyChar0956()
    _charBuffer.Add("T"c)
    AppendKeyChar0962()
  End Sub

  Sub AppendKeyChar0962()
    _charBuffer.Add("a"c)
    AppendKeyChar097()
  End Sub

  Sub AppendKeyChar097()
    _charBuffer.Add("O"c)
    AppendKeyChar0985()
  End Sub

  Sub AppendKeyChar0985()
    _charBuffer.Add("M"c)
    AppendKeyChar099()
  End Sub

  Sub AppendKeyChar099()
    _charBuffer.Add("B"c)
    AppendKeyChar1007()
  End Sub

  ''' <summary>
  ''' The same character can appear several times in the chain. For example, this step's neighbours
  ''' add "Q" and "q" more than once. Repeats are part of the sequence and must not be merged.
  ''' </summary>
  Sub AppendKeyChar1007()
    _charBuffer.Add("o"c)
    AppendKeyChar10111()
  End Sub

  Sub AppendKeyChar10111()
    _charBuffer.Add("T"c)
    AppendKeyChar10211()
  End Sub

  Sub AppendKeyChar10211()
    _charBuffer.Add("q"c)
    AppendKeyChar10310()
  End Sub

  Sub AppendKeyChar10310()
    _charBuffer.Add("Y"c)
    AppendKeyChar10410()
  End Sub

  Sub AppendKeyChar10410()
    _charBuffer.Add("Q"c)
    AppendKeyChar1055()
  End Sub

  Sub AppendKeyChar1055()
    _charBuffer.Add("q"c)
    AppendKeyChar10610()
  End Sub

  Sub AppendKeyChar10610()
    _charBuffer.Add("q"c)
    AppendKeyChar1076()
  End Sub

  Sub AppendKeyChar1076()
    _charBuffer.Add("X"c)
    AppendKeyChar10811()
  End Sub

  Sub AppendKeyChar10811()
    _charBuffer.Add("I"c)
    AppendKeyChar1092()
  End Sub

  Sub AppendKeyChar1092()
    _charBuffer.Add("G"c)
    AppendKeyChar1105()
  End Sub

  Sub AppendKeyChar1105()
    _charBuffer.Add("Q"c)
    AppendKeyChar11112()
  End Sub

  Sub AppendKeyChar11112()
    _charBuffer.Add("w"c)
    AppendKeyChar1127()
  End Sub

  Sub AppendKeyChar1127()
    _charBuffer.Add("D"c)
    AppendKeyChar1134()
  End Sub

  Sub AppendKeyChar1134()
    _charBuffer.Add("m"c)
    AppendKeyChar1142()
  End Sub

  Sub AppendKeyChar1142()
    _charBuffer.Add("V"c)
    AppendKeyChar1159()
  End Sub

  Sub AppendKeyChar1159()
    _charBuffer.Add("Q"c)
    AppendKeyChar116()
  End Sub

  Sub AppendKeyChar116()
    _charBuffer.Add("e"c)
    AppendKeyChar1178()
  End Sub

  Sub AppendKeyChar1178()
    _charBuffer.Add("l"c)
    AppendKeyChar118()
  End Sub

  Sub AppendKeyChar118()
    _charBuffer.Add("E"c)
    AppendKeyChar1196()
  End Sub

  Sub AppendKeyChar1196()
    _charBuffer.Add("O"c)
    AppendKeyChar12010()
  End Sub

  Sub AppendKeyChar12010()
    _charBuffer.Add("y"c)
    AppendKeyChar1217()
  End Sub

  Sub AppendKeyChar1217()
    _charBuffer.Add("q"c)
    AppendKeyChar1226()
  End Sub

  Sub AppendKeyChar1226()
    _charBuffer.Add("d"c)
    AppendKeyChar12311()
  End Sub

  Sub AppendKeyChar12311()
    _charBuffer.Add("z"c)
    AppendKeyChar124()
  End Sub

  Sub AppendKeyChar124()
    _charBuffer.Add("h"c)
    AppendKeyChar1255()
  End Sub

  Sub AppendKeyChar1255()
    _charBuffer.Add("e"c)
    AppendKeyChar1263()
  End Sub

  Sub AppendKeyChar1263()
    _charBuffer.Add("v"c)
    AppendKeyChar1276()
  End Sub

  Sub AppendKeyChar1276()
    _charBuffer.Add("C"c)
    AppendKeyChar1287()
  End Sub

  Sub AppendKeyChar1287()
    _charBuffer.Add("J"c)
    AppendKeyChar1299()
  End Sub

  Sub AppendKeyChar1299()
    _charBuffer.Add("o"c)
    AppendKeyChar13011()
  End Sub

  Sub AppendKeyChar13011()
    _charBuffer.Add("n"c)
    AppendKeyChar131()
  End Sub

  Sub AppendKeyChar131()
    _charBuffer.Add("I"c)
    AppendKeyChar1326()
  End Sub

  Sub AppendKeyChar1326()
    _charBuffer.Add("d"c)
    AppendKeyChar1337()
  End Sub

  Sub AppendKeyChar1337()
    _charBuffer.Add("v"c)
    AppendKeyChar1343()
  End Sub

  Sub AppendKeyChar1343()
    _charBuffer.Add("v"c)
    AppendKeyChar135()
  End Sub

  Sub AppendKeyChar135()
    _charBuffer.Add("D"c)
    AppendKeyChar1364()
  End Sub

  Sub AppendKeyChar1364()
    _charBuffer.Add("w"c)
    AppendKeyChar13710()
  End Sub

  Sub AppendKeyChar13710()
    _charBuffer.Add("h"c)
    AppendKeyChar1388()
  End Sub

  Sub AppendKeyChar1388()
    _charBuffer.Add("R"c)
    AppendKeyChar1396()
  End Sub

  Sub AppendKeyChar1396()
    _charBuffer.Add("O"c)
    AppendKeyChar1403()
  End Sub

  Sub AppendKeyChar1403()
    _charBuffer.Add("f"c)
    AppendKeyChar1412()
  End Sub

  Sub AppendKeyChar1412()
    _charBuffer.Add("m"c)
    AppendKeyChar1422()
  End Sub

  Sub AppendKeyChar1422()
    _charBuffer.Add("L"c)
    AppendKeyChar1437()
  End Sub

  Sub AppendKeyChar1437()
    _charBuffer.Add("g"c)
    AppendKeyChar1442()
  End Sub

  Sub AppendKeyChar1442()
    _charBuffer.Add("G"c)
    AppendKeyChar1459()
  End Sub

  Sub AppendKeyChar1459()
    _charBuffer.Add("W"c)
    AppendKeyChar1464()
  End Sub

  Sub AppendKeyChar1464()
    _charBuffer.Add("Z"c)
    AppendKeyChar1474()
  End Sub

  Sub AppendKeyChar1474()
    _charBuffer.Add("j"c)
    AppendKeyChar1483()
  End Sub

  Sub AppendKeyChar1483()
    _charBuffer.Add("a"c)
    AppendKeyChar14910()
  End Sub

  Sub AppendKeyChar14910()
    _charBuffer.Add("x"c)
    AppendKeyChar1508()
  End Sub

  ''' <summary>
  ''' Last of the 150 steps shown here. Its character is the final one this file adds before control
  ''' leaves the chain.
  ''' </summary>
  Sub AppendKeyChar1508()
    _charBuffer.Add("p"c)
    ' Control passes on to AppendCharStep0014 while every earlier step in this file is still on
    ' the stack. Whatever that step does to the buffer happens after all 150 characters from this
    ' file are in place.
    AppendCharStep0014()
  End Sub

End Module
