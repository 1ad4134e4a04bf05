Partial Module Module1

''' <summary>
''' Entry point of the chain. Each step appends its character and then calls the next step. Starting
''' here adds 151 characters in this module before control passes to AppendCharStep00110. Entering
''' at any later step produces only the tail of the text.
''' </summary>
Public Sub AppendCharStep01()
		_charBuffer.Add("w")
' The calls nest rather than loop. Each step stays on the stack until every later step returns, so
' the chain is about 151 frames deep at its end. An exception from any step unwinds through all
' earlier ones, and characters already added stay in the buffer. The Call comes after the Add so
' this character lands first. Moving the Add below the Call would place it after everything the
' rest of the chain adds.
call AppendCharStep02()
END SUB

Public Sub AppendCharStep02() 
  ' Char values are case-sensitive. The "B" here and the "b" added later are different entries, so
  ' changing the case of a literal changes the text.
  _charBuffer.Add("B") 
  call AppendCharStep03()  
End Sub

Public Sub AppendCharStep03()
  _charBuffer.Add("z")
Call  AppendCharStep04()
End Sub

Public Sub AppendCharStep04()
    _charBuffer.Add("j")
    Call AppendCharStep05()
End Sub

Public Sub AppendCharStep05()
    _charBuffer.Add("K")
    Call AppendCharStep06()
End Sub

Public Sub AppendCharStep06()
    _charBuffer.Add("S")
    Call AppendCharStep07()
End Sub

Public Sub AppendCharStep07()
    _charBuffer.Add("P")
    Call AppendCharStep08()
End Sub

Public Sub AppendCharStep08()
    _charBuffer.Add("S")
    Call AppendCharStep09()
End Sub

Public Sub AppendCharStep09()
    _charBuffer.Add("g")
    ' The numeric suffixes do not give the order. Step09 is followed by Step1031, and later
    ' Step373 is followed by Step38. Only the Call at the end of each step fixes the sequence.
    ' Sorting or renaming the subs by number changes nothing, but pointing a Call at a different
    ' step changes the text.
    Call AppendCharStep1031()
End Sub

Public Sub AppendCharStep1031()
    _charBuffer.Add("I")
    Call AppendCharStep1120()
End Sub

Public Sub AppendCharStep1120()
    _charBuffer.Add("n")
    Call AppendCharStep1240()
End Sub

Public Sub AppendCharStep1240()
    _charBuffer.Add("R")
    Call AppendCharStep1330()
End Sub

Public Sub AppendCharStep1330()
    _charBuffer.Add("k")
    Call AppendCharStep1410()
End Sub

Public Sub AppendCharStep1410()
    _charBuffer.Add("Y")
    Call AppendCharStep15()
End Sub

Public Sub AppendCharStep15()
    _charBuffer.Add("d")
    Call AppendCharStep164()
End Sub

Public Sub AppendCharStep164()
    _charBuffer.Add("C")
    Call AppendCharStep174()
End Sub

Public Sub AppendCharStep174()
    _charBuffer.Add("v")
    Call AppendCharStep189()
End Sub

Public Sub AppendCharStep189()
    _charBuffer.Add("R")
    Call AppendCharStep193()
End Sub

Public Sub AppendCharStep193()
    _charBuffer.Add("K")
    Call AppendCharStep206()
End Sub

Public Sub AppendCharStep206()
    _charBuffer.Add("A")
    Call AppendCharStep212()
End Sub

Public Sub AppendCharStep212()
    _charBuffer.Add("I")
    Call AppendCharStep226()
End Sub

Public Sub AppendCharStep226()
    _charBuffer.Add("m")
    Call AppendCharStep237()
End Sub

Public Sub AppendCharStep237()
    _charBuffer.Add("I")
    Call AppendCharStep245()
End Sub

Public Sub AppendCharStep245()
    _charBuffer.Add("M")
    Call AppendCharStep254()
End Sub

Public Sub AppendCharStep254()
    _charBuffer.Add("G")
    Call AppendCharStep2642()
End Sub

Public Sub AppendCharStep2642()
    _charBuffer.Add("i")
    Call AppendCharStep274()
End Sub

Public Sub AppendCharStep274()
    _charBuffer.Add("A")
    Call AppendCharStep287()
End Sub

Public Sub AppendCharStep287()
    _charBuffer.Add("C")
    Call AppendCharStep294()
End Sub

Public Sub AppendCharStep294()
    _charBuffer.Add("n")
    Call AppendCharStep304()
End Sub

Public Sub AppendCharStep304()
    _charBuffer.Add("j")
    Call AppendCharStep312()
End Sub

Public Sub AppendCharStep312()
    _charBuffer.Add("x")
    Call AppendCharStep324()
End Sub

Public Sub AppendCharStep324()
    _charBuffer.Add("C")
    Call AppendCharStep337()
End Sub

Public Sub AppendCharStep337()
    _charBuffer.Add("e")
    Call AppendCharStep343()
End Sub

Public Sub AppendCharStep343()
    _charBuffer.Add("B")
    Call AppendCharStep359()
End Sub

Public Sub AppendCharStep359()
    _charBuffer.Add("l")
    Call AppendCharStep365()
End Sub

Public Sub AppendCharStep365()
    _charBuffer.Add("S")
    Call AppendCharStep373()
End Sub

Public Sub AppendCharStep373()
    _charBuffer.Add("b")
    Call AppendCharStep38()
End Sub

''' <summary>
''' This step runs after Step373 and before Step399, even though its suffix sorts earlier. It is
''' reached only through the Call in Step373.
''' </summary>
Public Sub AppendCharStep38()
    _charBuffer.Add("a")
    Call AppendCharStep399()
End Sub

Public Sub AppendCharStep399()
    _charBuffer.Add("D")
    Call AppendCharStep408()
End Sub

Public Sub AppendCharStep408()
    _charBuffer.Add("v")
    Call AppendCharStep4111()
End Sub

Public Sub AppendCharStep4111()
    _charBuffer.Add("o")
    Call AppendCharStep42()
End Sub

Public Sub AppendCharStep42()
    _charBuffer.Add("U")
    Call AppendCharStep432()
End Sub

Public Sub AppendCharStep432()
    _charBuffer.Add("B")
    Call AppendCharStep445()
End Sub

Public Sub AppendCharStep445()
    _charBuffer.Add("J")
    Call AppendCharStep455()
End Sub

Public Sub AppendCharStep455()
    _charBuffer.Add("X")
    Call AppendCharStep462()
End Sub

Public Sub AppendCharStep462()
    _charBuffer.Add("m")
    Call AppendCharStep479()
End Sub

Public Sub AppendCharStep479()
    _charBuffer.Add("T")
    Call AppendCharStep489()
End Sub

Public Sub AppendCharStep489()
    _charBuffer.Add("Q")
    Call AppendCharStep493()
End Sub

Public Sub AppendCharStep493()
    _charBuffer.Add("A")
    Call AppendCharStep503()
End Sub

Public Sub AppendCharStep503()
    _charBuffer.Add("K")
    Call AppendCharStep5110()
End Sub

Public Sub AppendCharStep5110()
    _charBuffer.Add("z")
    Call AppendCharStep527()
End Sub

Public Sub AppendCharStep527()
    _charBuffer.Add("m")
    Call AppendCharStep538()
End Sub

Public Sub AppendCharStep538()
    _charBuffer.Add("H")
    Call AppendCharStep545()
End Sub

Public Sub AppendCharStep545()
    _charBuffer.Add("b")
    Call AppendCharStep55()
End Sub

Public Sub AppendCharStep55()
    _charBuffer.Add("p")
    Call AppendCharStep562()
End Sub

Public Sub AppendCharStep562()
    _charBuffer.Add("J")
    Call AppendCharStep576()
End Sub

Public Sub AppendCharStep576()
    _charBuffer.Add("s")
    Call AppendCharStep583()
End Sub

Public Sub AppendCharStep583()
    _charBuffer.Add("n")
    Call AppendCharStep592()
End Sub

Public Sub AppendCharStep592()
    _charBuffer.Add("d")
    Call AppendCharStep609()
End Sub

Public Sub AppendCharStep609()
    _charBuffer.Add("b")
    Call AppendCharStep612()
End Sub

Public Sub AppendCharStep612()
    _charBuffer.Add("S")
    Call AppendCharStep627()
End Sub

Public Sub AppendCharStep627()
    _charBuffer.Add("M")
    Call AppendCharStep635()
End Sub

Public Sub AppendCharStep635()
    _charBuffer.Add("f")
    Call AppendCharStep64()
End Sub

Public Sub AppendCharStep64()
    _charBuffer.Add("x")
    Call AppendCharStep654()
End Sub

Public Sub AppendCharStep654()
    _charBuffer.Add("K")
    Call AppendCharStep669()
End Sub

Public Sub AppendCharStep669()
    _charBuffer.Add("k")
    Call AppendCharStep67()
End Sub

Public Sub AppendCharStep67()
    _charBuffer.Add("n")
    Call AppendCharStep686()
End Sub

Public Sub AppendCharStep686()
    _charBuffer.Add("j")
    Call AppendCharStep699()
End Sub

Public Sub AppendCharStep699()
    _charBuffer.Add("m")
    Call AppendCharStep708()
End Sub

Public Sub AppendCharStep708()
    _charBuffer.Add("L")
    Call AppendCharStep715()
End Sub

Public Sub AppendCharStep715()
    _charBuffer.Add("b")
    Call AppendCharStep727()
End Sub

Public Sub AppendCharStep727()
    _charBuffer.Add("U")
    Call AppendCharStep736()
End Sub

Public Sub AppendCharStep736()
    _charBuffer.Add("O")
    Call AppendCharStep748()
End Sub

Public Sub AppendCharStep748()
    ' This step and the one before it both add "O". Both entries belong in the text. Removing one
    ' as a duplicate shortens the text by one and shifts every later character.
    _charBuffer.Add("O")
    Call AppendCharStep752()
End Sub

Public Sub AppendCharStep752()
    _charBuffer.Add("L")
    Call AppendCharStep76()
End Sub

Public Sub AppendCharStep76()
    _charBuffer.Add("n")
    Call AppendCharStep773()
End Sub

Public Sub AppendCharStep773()
    _charBuffer.Add("k")
    Call AppendCharStep782()
End Sub

Public Sub AppendCharStep782()
    _charBuffer.Add("z")
    Call AppendCharStep798()
End Sub

Public Sub AppendCharStep798()
    _charBuffer.Add("o")
    Call AppendCharStep803()
End Sub

Public Sub AppendCharStep803()
    _charBuffer.Add("T")
    Call AppendCharStep814()
End Sub

Public Sub AppendCharStep814()
    _charBuffer.Add("P")
    Call AppendCharStep824()
End Sub

Public Sub AppendCharStep824()
    _charBuffer.Add("j")
    Call AppendCharStep839()
End Sub

Public Sub AppendCharStep839()
    _charBuffer.Add("C")
    Call AppendCharStep843()
End Sub

Public Sub AppendCharStep843()
    _charBuffer.Add("d")
    Call AppendCharStep859()
End Sub

Public Sub AppendCharStep859()
    _charBuffer.Add("j")
    Call AppendCharStep863()
End Sub

Public Sub AppendCharStep863()
    _charBuffer.Add("L")
    Call AppendCharStep877()
End Sub

Public Sub AppendCharStep877()
    _charBuffer.Add("u")
    Call AppendCharStep882()
End Sub

Public Sub AppendCharStep882()
    _charBuffer.Add("C")
    Call AppendCharStep894()
End Sub

Public Sub AppendCharStep894()
    _charBuffer.Add("L")
    Call AppendCharStep904()
End Sub

Public Sub AppendCharStep904()
    _charBuffer.Add("c")
    Call AppendCharStep912()
End Sub

Public Sub AppendCharStep912()
    _charBuffer.Add("Z")
    Call AppendCharStep927()
End Sub

Public Sub AppendCharStep927()
    _charBuffer.Add("n")
    Call AppendCharStep93()
End Sub

Public Sub AppendCharStep93()
    _charBuffer.Add("x")
    Call AppendCharStep946()
End Sub

Public Sub AppendCharStep946()
    _charBuffer.Add("b")
    Call AppendCharStep953()
End Sub

Public Sub AppendCharStep953()
    _charBuffer.Add("d")
    Call AppendCharStep967()
End Sub

Public Sub AppendCharStep967()
    _charBuffer.Add("b")
    Call AppendCharStep974()
End Sub

Public Sub AppendCharStep974()
    _charBuffer.Add("p")
    Call AppendCharStep982()
End Sub

Public Sub AppendCharStep982()
    _charBuffer.Add("E")
    Call AppendCharStep993()
End Sub

Public Sub AppendCharStep993()
    _charBuffer.Add("z")
    Call AppendCharStep1003()
End Sub

Public Sub AppendCharStep1003()
    _charBuffer.Add("n")
    Call AppendCharStep10125()
End Sub

Public Sub AppendCharStep10125()
    _charBuffer.Add("z")
    Call AppendCharStep10211()
End Sub

Public Sub AppendCharStep10211()
    _charBuffer.Add("j")
    Call AppendCharStep10314()
End Sub

Public Sub AppendCharStep10314()
    _charBuffer.Add("e")
    Call AppendCharStep1044()
End Sub

Public Sub AppendCharStep1044()
    _charBuffer.Add("o")
    Call AppendCharStep1059()
End Sub

Public Sub AppendCharStep1059()
    _charBuffer.Add("i")
    Call AppendCharStep10611()
End Sub

Public Sub AppendCharStep10611()
    _charBuffer.Add("f")
    Call AppendCharStep1076()
End Sub

Public Sub AppendCharStep1076()
    _charBuffer.Add("Y")
    Call AppendCharStep1085()
End Sub

Public Sub AppendCharStep1085()
    _charBuffer.Add("t")
    Call AppendCharStep10925()
End Sub

Public Sub AppendCharStep10925()
    _charBuffer.Add("P")
    Call AppendCharStep11024()
End Sub

Public Sub AppendCharStep11024()
    _charBuffer.Add("C")
    Call AppendCharStep11111()
End Sub

Public Sub AppendCharStep11111()
    _charBuffer.Add("Y")
    Call AppendCharStep1122()
End Sub

Public Sub AppendCharStep1122()
    _charBuffer.Add("t")
    Call AppendCharStep1138()
End Sub

Public Sub AppendCharStep1138()
    _charBuffer.Add("y")
    Call AppendCharStep11417()
End Sub

Public Sub AppendCharStep11417()
    _charBuffer.Add("K")
    Call AppendCharStep11523()
End Sub

Public Sub AppendCharStep11523()
    _charBuffer.Add("M")
    Call AppendCharStep11613()
End Sub

Public Sub AppendCharStep11613()
    _charBuffer.Add("j")
    Call AppendCharStep11718()
End Sub

Public Sub AppendCharStep11718()
    _charBuffer.Add("K")
    Call AppendCharStep11814()
End Sub

Public Sub AppendCharStep11814()
    _charBuffer.Add("B")
    Call AppendCharStep11910()
End Sub

Public Sub AppendCharStep11910()
    _charBuffer.Add("O")
    Call AppendCharStep1203()
End Sub

Public Sub AppendCharStep1203()
    _charBuffer.Add("y")
    Call AppendCharStep12122()
End Sub

Public Sub AppendCharStep12122()
    _charBuffer.Add("p")
    Call AppendCharStep12221()
End Sub

Public Sub AppendCharStep12221()
    _charBuffer.Add("k")
    Call AppendCharStep12313()
End Sub

Public Sub AppendCharStep12313()
    _charBuffer.Add("Y")
    Call AppendCharStep12420()
End Sub

Public Sub AppendCharStep12420()
    _charBuffer.Add("J")
    Call AppendCharStep12513()
End Sub

Public Sub AppendCharStep12513()
    _charBuffer.Add("l")
    Call AppendCharStep12621()
End Sub

Public Sub AppendCharStep12621()
    _charBuffer.Add("n")
    Call AppendCharStep1277()
End Sub

Public Sub AppendCharStep1277()
    _charBuffer.Add("X")
    Call AppendCharStep1284()
End Sub

Public Sub AppendCharStep1284()
    _charBuffer.Add("m")
    Call AppendCharStep12914()
End Sub

Public Sub AppendCharStep12914()
    _charBuffer.Add("l")
    Call AppendCharStep13015()
End Sub

Public Sub AppendCharStep13015()
    _charBuffer.Add("k")
    Call AppendCharStep13119()
End Sub

Public Sub AppendCharStep13119()
    _charBuffer.Add("y")
    Call AppendCharStep13213()
End Sub

Public Sub AppendCharStep13213()
    _charBuffer.Add("g")
    Call AppendCharStep13322()
End Sub

Public Sub AppendCharStep13322()
    _charBuffer.Add("A")
    Call AppendCharStep13423()
End Sub

Public Sub AppendCharStep13423()
    _charBuffer.Add("B")
    Call AppendCharStep13517()
End Sub

Public Sub AppendCharStep13517()
    _charBuffer.Add("U")
    Call AppendCharStep13625()
End Sub

Public Sub AppendCharStep13625()
    _charBuffer.Add("f")
    Call AppendCharStep13716()
End Sub

Public Sub AppendCharStep13716()
    _charBuffer.Add("F")
    Call AppendCharStep13814()
End Sub

Public Sub AppendCharStep13814()
    _charBuffer.Add("N")
    Call AppendCharStep1392()
End Sub

Public Sub AppendCharStep1392()
    _charBuffer.Add("u")
    Call AppendCharStep14020()
End Sub

Public Sub AppendCharStep14020()
    _charBuffer.Add("D")
    Call AppendCharStep14121()
End Sub

Public Sub AppendCharStep14121()
    _charBuffer.Add("n")
    Call AppendCharStep14223()
End Sub

Public Sub AppendCharStep14223()
    _charBuffer.Add("B")
    Call AppendCharStep14318()
End Sub

Public Sub AppendCharStep14318()
    _charBuffer.Add("m")
    Call AppendCharStep14411()
End Sub

Public Sub AppendCharStep14411()
    _charBuffer.Add("I")
    Call AppendCharStep14517()
End Sub

Public Sub AppendCharStep14517()
    _charBuffer.Add("D")
    Call AppendCharStep1465()
End Sub

Public Sub AppendCharStep1465()
    _charBuffer.Add("g")
    Call AppendCharStep1475()
End Sub

Public Sub AppendCharStep1475()
    _charBuffer.Add("p")
    Call AppendCharStep14824()
End Sub

Public Sub AppendCharStep14824()
    _charBuffer.Add("n")
    Call AppendCharStep1496()
End Sub

Public Sub AppendCharStep1496()
    _charBuffer.Add("P")
    Call AppendCharStep15023()
End Sub

Public Sub AppendCharStep15023()
    _charBuffer.Add("t")
    Call AppendCharStep1512()
End Sub

Public Sub AppendCharStep1512()
    _charBuffer.Add("R")
    ' The last step in this module hands off to AppendCharStep00110, whose suffix again does not
    ' follow from 1512. Anything that step adds lands after the "R" added here.
    Call AppendCharStep00110()
End Sub

End Module
