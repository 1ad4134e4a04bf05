Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. The chain runs straight through from here to AppendCharStep1502,
    ''' adding one character per step, 150 in all, and then hands over to AppendStep0013. If the
    ''' buffer starts empty, characters land at indexes 0 to 149 in call order. Calling any later
    ''' step directly skips the characters added before it.
    ''' </summary>
    Sub AppendCharStep0014()
        _charBuffer.Add("o"c)
' Each step calls the next one as its last action instead of returning first. None of these frames
' unwinds until the rest of the chain has finished. That includes AppendStep0013 and everything it
' calls, which run about 150 frames deep. Moving a call before its Add would reverse the order of
' the characters.
AppendCharStep00212()
    End Sub
    ''' <summary>
    ''' Each step adds exactly one character and calls exactly one successor, so buffer order equals
    ''' call order. The numbers in the method names do not decide the order. To move, insert or drop
    ''' a character, change which step calls which. Renaming or reordering the Sub declarations has
    ''' no effect.
    ''' </summary>
    Sub AppendCharStep00212()
        _charBuffer.Add("K"c)
AppendCharStep00312()
    End Sub
    Sub AppendCharStep00312()
        _charBuffer.Add("x"c)
AppendCharStep0047()
    End Sub
    Sub AppendCharStep0047()
        _charBuffer.Add("D"c)
AppendCharStep0058()
    End Sub
    Sub AppendCharStep0058()
        _charBuffer.Add("y"c)
AppendCharStep0062()
    End Sub
    Sub AppendCharStep0062()
        _charBuffer.Add("p"c)
AppendCharStep00711()
    End Sub
    Sub AppendCharStep00711()
        _charBuffer.Add("r"c)
AppendCharStep0082()
    End Sub
    ''' <summary>
    ''' Repeated characters are normal in this sequence. This step adds the same character as the
    ''' one before it, and List(Of Char) keeps both. Dropping a step because it looks like a
    ''' duplicate shortens the code and shifts every later index by one.
    ''' </summary>
    Sub AppendCharStep0082()
        _charBuffer.Add("r"c)
AppendCharStep0095()
    End Sub
    Sub AppendCharStep0095()
        _charBuffer.Add("m"c)
AppendCharStep01012()
    End Sub
    Sub AppendCharStep01012()
        _charBuffer.Add("u"c)
AppendCharStep01115()
    End Sub
    Sub AppendCharStep01115()
        _charBuffer.Add("o"c)
AppendCharStep0127()
    End Sub
    Sub AppendCharStep0127()
        _charBuffer.Add("O"c)
AppendCharStep01310()
    End Sub
    Sub AppendCharStep01310()
        _charBuffer.Add("U"c)
AppendCharStep01416()
    End Sub
    Sub AppendCharStep01416()
        _charBuffer.Add("T"c)
AppendCharStep01513()
    End Sub
    Sub AppendCharStep01513()
        _charBuffer.Add("I"c)
AppendCharStep016()
    End Sub
    Sub AppendCharStep016()
        _charBuffer.Add("T"c)
AppendCharStep0174()
    End Sub
    Sub AppendCharStep0174()
        _charBuffer.Add("I"c)
AppendCharStep01810()
    End Sub
    Sub AppendCharStep01810()
        _charBuffer.Add("r"c)
AppendCharStep0194()
    End Sub
    Sub AppendCharStep0194()
        _charBuffer.Add("S"c)
AppendCharStep02011()
    End Sub
    Sub AppendCharStep02011()
        _charBuffer.Add("T"c)
AppendCharStep0218()
    End Sub
    Sub AppendCharStep0218()
        _charBuffer.Add("x"c)
AppendCharStep02211()
    End Sub
    Sub AppendCharStep02211()
        _charBuffer.Add("T"c)
AppendCharStep02316()
    End Sub
    Sub AppendCharStep02316()
        _charBuffer.Add("p"c)
AppendCharStep0244()
    End Sub
    Sub AppendCharStep0244()
        _charBuffer.Add("j"c)
AppendCharStep02512()
    End Sub
    Sub AppendCharStep02512()
        _charBuffer.Add("L"c)
AppendCharStep02617()
    End Sub
    Sub AppendCharStep02617()
        _charBuffer.Add("e"c)
AppendCharStep02711()
    End Sub
    Sub AppendCharStep02711()
        _charBuffer.Add("x"c)
AppendCharStep02813()
    End Sub
    Sub AppendCharStep02813()
        _charBuffer.Add("t"c)
AppendCharStep0298()
    End Sub
    Sub AppendCharStep0298()
        _charBuffer.Add("K"c)
AppendCharStep0303()
    End Sub
    Sub AppendCharStep0303()
        _charBuffer.Add("E"c)
AppendCharStep0318()
    End Sub
    Sub AppendCharStep0318()
        _charBuffer.Add("M"c)
AppendCharStep03213()
    End Sub
    Sub AppendCharStep03213()
        _charBuffer.Add("b"c)
AppendCharStep033()
    End Sub
    Sub AppendCharStep033()
        _charBuffer.Add("L"c)
AppendCharStep0343()
    End Sub
    Sub AppendCharStep0343()
        _charBuffer.Add("z"c)
AppendCharStep0354()
    End Sub
    Sub AppendCharStep0354()
        _charBuffer.Add("y"c)
AppendCharStep0364()
    End Sub
    Sub AppendCharStep0364()
        _charBuffer.Add("x"c)
AppendCharStep0373()
    End Sub
    Sub AppendCharStep0373()
        _charBuffer.Add("f"c)
AppendCharStep03812()
    End Sub
    Sub AppendCharStep03812()
        _charBuffer.Add("s"c)
AppendCharStep03913()
    End Sub
    Sub AppendCharStep03913()
        _charBuffer.Add("x"c)
AppendCharStep0405()
    End Sub
    Sub AppendCharStep0405()
        _charBuffer.Add("N"c)
AppendCharStep0413()
    End Sub
    Sub AppendCharStep0413()
        _charBuffer.Add("F"c)
AppendCharStep0424()
    End Sub
    Sub AppendCharStep0424()
        _charBuffer.Add("p"c)
AppendCharStep04313()
    End Sub
    Sub AppendCharStep04313()
        _charBuffer.Add("f"c)
AppendCharStep04415()
    End Sub
    Sub AppendCharStep04415()
        _charBuffer.Add("T"c)
AppendCharStep04517()
    End Sub
    Sub AppendCharStep04517()
        _charBuffer.Add("r"c)
AppendCharStep04617()
    End Sub
    Sub AppendCharStep04617()
        _charBuffer.Add("Y"c)
AppendCharStep04715()
    End Sub
    Sub AppendCharStep04715()
        _charBuffer.Add("r"c)
AppendCharStep0486()
    End Sub
    Sub AppendCharStep0486()
        _charBuffer.Add("N"c)
AppendCharStep04910()
    End Sub
    Sub AppendCharStep04910()
        _charBuffer.Add("y"c)
AppendCharStep05015()
    End Sub
    Sub AppendCharStep05015()
        _charBuffer.Add("D"c)
AppendCharStep0515()
    End Sub
    Sub AppendCharStep0515()
        _charBuffer.Add("R"c)
AppendCharStep05217()
    End Sub
    Sub AppendCharStep05217()
        _charBuffer.Add("s"c)
AppendCharStep05314()
    End Sub
    Sub AppendCharStep05314()
        _charBuffer.Add("I"c)
AppendCharStep0547()
    End Sub
    Sub AppendCharStep0547()
        _charBuffer.Add("d"c)
AppendCharStep05514()
    End Sub
    Sub AppendCharStep05514()
        _charBuffer.Add("r"c)
AppendCharStep05662()
    End Sub
    Sub AppendCharStep05662()
        _charBuffer.Add("V"c)
AppendCharStep05713()
    End Sub
    Sub AppendCharStep05713()
        _charBuffer.Add("U"c)
AppendCharStep0585()
    End Sub
    Sub AppendCharStep0585()
        _charBuffer.Add("N"c)
AppendCharStep0594()
    End Sub
    Sub AppendCharStep0594()
        _charBuffer.Add("r"c)
AppendCharStep0605()
    End Sub
    Sub AppendCharStep0605()
        _charBuffer.Add("T"c)
AppendCharStep061()
    End Sub
    Sub AppendCharStep061()
        _charBuffer.Add("s"c)
AppendCharStep0626()
    End Sub
    Sub AppendCharStep0626()
        _charBuffer.Add("x"c)
AppendCharStep0632()
    End Sub
    Sub AppendCharStep0632()
        _charBuffer.Add("g"c)
AppendCharStep06413()
    End Sub
    Sub AppendCharStep06413()
        _charBuffer.Add("i"c)
AppendCharStep0657()
    End Sub
    Sub AppendCharStep0657()
        _charBuffer.Add("i"c)
AppendCharStep0668()
    End Sub
    Sub AppendCharStep0668()
        _charBuffer.Add("M"c)
AppendCharStep0675()
    End Sub
    Sub AppendCharStep0675()
        _charBuffer.Add("C"c)
AppendCharStep06816()
    End Sub
    Sub AppendCharStep06816()
        _charBuffer.Add("U"c)
AppendCharStep06917()
    End Sub
    Sub AppendCharStep06917()
        _charBuffer.Add("U"c)
AppendCharStep07010()
    End Sub
    Sub AppendCharStep07010()
        _charBuffer.Add("K"c)
AppendCharStep0714()
    End Sub
    Sub AppendCharStep0714()
        _charBuffer.Add("n"c)
AppendCharStep07215()
    End Sub
    Sub AppendCharStep07215()
        _charBuffer.Add("P"c)
AppendCharStep07315()
    End Sub
    Sub AppendCharStep07315()
        _charBuffer.Add("u"c)
AppendCharStep07416()
    End Sub
    Sub AppendCharStep07416()
        _charBuffer.Add("E"c)
AppendCharStep0755()
    End Sub
    Sub AppendCharStep0755()
        _charBuffer.Add("O"c)
AppendCharStep07611()
    End Sub
    Sub AppendCharStep07611()
        _charBuffer.Add("H"c)
AppendCharStep07717()
    End Sub
    Sub AppendCharStep07717()
        _charBuffer.Add("o"c)
AppendCharStep0788()
    End Sub
    Sub AppendCharStep0788()
        _charBuffer.Add("W"c)
AppendCharStep07910()
    End Sub
    Sub AppendCharStep07910()
        _charBuffer.Add("s"c)
AppendCharStep0806()
    End Sub
    Sub AppendCharStep0806()
        _charBuffer.Add("m"c)
AppendCharStep081()
    End Sub
    Sub AppendCharStep081()
        _charBuffer.Add("n"c)
AppendCharStep08214()
    End Sub
    Sub AppendCharStep08214()
        _charBuffer.Add("k"c)
AppendCharStep0835()
    End Sub
    Sub AppendCharStep0835()
        _charBuffer.Add("v"c)
AppendCharStep0847()
    End Sub
    Sub AppendCharStep0847()
        _charBuffer.Add("H"c)
AppendCharStep085()
    End Sub
    Sub AppendCharStep085()
        _charBuffer.Add("m"c)
AppendCharStep086()
    End Sub
    Sub AppendCharStep086()
        _charBuffer.Add("U"c)
AppendCharStep08711()
    End Sub
    Sub AppendCharStep08711()
        _charBuffer.Add("S"c)
AppendCharStep0884()
    End Sub
    Sub AppendCharStep0884()
        _charBuffer.Add("h"c)
AppendCharStep08917()
    End Sub
    Sub AppendCharStep08917()
        _charBuffer.Add("H"c)
AppendCharStep09017()
    End Sub
    Sub AppendCharStep09017()
        _charBuffer.Add("d"c)
AppendCharStep0913()
    End Sub
    Sub AppendCharStep0913()
        _charBuffer.Add("d"c)
AppendCharStep09212()
    End Sub
    Sub AppendCharStep09212()
        _charBuffer.Add("S"c)
AppendCharStep0933()
    End Sub
    Sub AppendCharStep0933()
        _charBuffer.Add("A"c)
AppendCharStep0942()
    End Sub
    Sub AppendCharStep0942()
        _charBuffer.Add("d"c)
AppendCharStep0959()
    End Sub
    Sub AppendCharStep0959()
        _charBuffer.Add("V"c)
AppendCharStep09615()
    End Sub
    Sub AppendCharStep09615()
        _charBuffer.Add("H"c)
AppendCharStep09712()
    End Sub
    Sub AppendCharStep09712()
        _charBuffer.Add("I"c)
AppendCharStep098()
    End Sub
    Sub AppendCharStep098()
        _charBuffer.Add("w"c)
AppendCharStep0993()
    End Sub
    ''' <summary>
    ''' This character is the 99th, at index 98 when the buffer starts empty. The 100th comes from
    ''' AppendCharStep10023.
    ''' </summary>
    Sub AppendCharStep0993()
        _charBuffer.Add("l"c)
AppendCharStep10023()
    End Sub
    Sub AppendCharStep10023()
        _charBuffer.Add("e"c)
AppendCharStep10112()
    End Sub
    Sub AppendCharStep10112()
        _charBuffer.Add("W"c)
AppendCharStep1029()
    End Sub
    Sub AppendCharStep1029()
        _charBuffer.Add("W"c)
AppendCharStep10317()
    End Sub
    Sub AppendCharStep10317()
        _charBuffer.Add("s"c)
AppendCharStep10416()
    End Sub
    Sub AppendCharStep10416()
        _charBuffer.Add("n"c)
AppendCharStep1055()
    End Sub
    Sub AppendCharStep1055()
        _charBuffer.Add("Q"c)
AppendCharStep1069()
    End Sub
    Sub AppendCharStep1069()
        _charBuffer.Add("C"c)
AppendCharStep10724()
    End Sub
    Sub AppendCharStep10724()
        _charBuffer.Add("x"c)
AppendCharStep10814()
    End Sub
    Sub AppendCharStep10814()
        _charBuffer.Add("E"c)
AppendCharStep10910()
    End Sub
    Sub AppendCharStep10910()
        _charBuffer.Add("P"c)
AppendCharStep11021()
    End Sub
    Sub AppendCharStep11021()
        _charBuffer.Add("k"c)
AppendCharStep11118()
    End Sub
    Sub AppendCharStep11118()
        _charBuffer.Add("g"c)
AppendCharStep11219()
    End Sub
    Sub AppendCharStep11219()
        _charBuffer.Add("y"c)
AppendCharStep11314()
    End Sub
    Sub AppendCharStep11314()
        _charBuffer.Add("V"c)
AppendCharStep11418()
    End Sub
    Sub AppendCharStep11418()
        _charBuffer.Add("F"c)
AppendCharStep11521()
    End Sub
    Sub AppendCharStep11521()
        _charBuffer.Add("f"c)
AppendCharStep1162()
    End Sub
    Sub AppendCharStep1162()
        _charBuffer.Add("H"c)
AppendCharStep1172()
    End Sub
    Sub AppendCharStep1172()
        _charBuffer.Add("C"c)
AppendCharStep11822()
    End Sub
    Sub AppendCharStep11822()
        _charBuffer.Add("Z"c)
AppendCharStep11921()
    End Sub
    Sub AppendCharStep11921()
        _charBuffer.Add("v"c)
AppendCharStep12022()
    End Sub
    Sub AppendCharStep12022()
        _charBuffer.Add("O"c)
AppendCharStep12114()
    End Sub
    Sub AppendCharStep12114()
        _charBuffer.Add("t"c)
AppendCharStep12219()
    End Sub
    Sub AppendCharStep12219()
        _charBuffer.Add("U"c)
AppendCharStep12315()
    End Sub
    Sub AppendCharStep12315()
        _charBuffer.Add("N"c)
AppendCharStep1244()
    End Sub
    Sub AppendCharStep1244()
        _charBuffer.Add("r"c)
AppendCharStep12517()
    End Sub
    Sub AppendCharStep12517()
        _charBuffer.Add("h"c)
AppendCharStep12614()
    End Sub
    Sub AppendCharStep12614()
        _charBuffer.Add("V"c)
AppendCharStep12712()
    End Sub
    Sub AppendCharStep12712()
        _charBuffer.Add("P"c)
AppendCharStep12820()
    End Sub
    Sub AppendCharStep12820()
        _charBuffer.Add("Q"c)
AppendCharStep1295()
    End Sub
    Sub AppendCharStep1295()
        _charBuffer.Add("j"c)
AppendCharStep13019()
    End Sub
    Sub AppendCharStep13019()
        _charBuffer.Add("H"c)
AppendCharStep1318()
    End Sub
    Sub AppendCharStep1318()
        _charBuffer.Add("y"c)
AppendCharStep13215()
    End Sub
    Sub AppendCharStep13215()
        _charBuffer.Add("r"c)
AppendCharStep1334()
    End Sub
    Sub AppendCharStep1334()
        _charBuffer.Add("k"c)
AppendCharStep13414()
    End Sub
    Sub AppendCharStep13414()
        _charBuffer.Add("N"c)
AppendCharStep13514()
    End Sub
    Sub AppendCharStep13514()
        _charBuffer.Add("Q"c)
AppendCharStep1366()
    End Sub
    Sub AppendCharStep1366()
        _charBuffer.Add("R"c)
AppendCharStep13720()
    End Sub
    Sub AppendCharStep13720()
        _charBuffer.Add("s"c)
AppendCharStep13818()
    End Sub
    Sub AppendCharStep13818()
        _charBuffer.Add("H"c)
AppendCharStep13921()
    End Sub
    Sub AppendCharStep13921()
        _charBuffer.Add("q"c)
AppendCharStep1403()
    End Sub
    Sub AppendCharStep1403()
        _charBuffer.Add("k"c)
AppendCharStep141212()
    End Sub
    Sub AppendCharStep141212()
        _charBuffer.Add("W"c)
AppendCharStep1429()
    End Sub
    Sub AppendCharStep1429()
        _charBuffer.Add("O"c)
AppendCharStep14325()
    End Sub
    Sub AppendCharStep14325()
        _charBuffer.Add("S"c)
AppendCharStep14423()
    End Sub
    Sub AppendCharStep14423()
        _charBuffer.Add("X"c)
AppendCharStep1453()
    End Sub
    Sub AppendCharStep1453()
        _charBuffer.Add("w"c)
AppendCharStep14619()
    End Sub
    Sub AppendCharStep14619()
        _charBuffer.Add("e"c)
AppendCharStep1476()
    End Sub
    Sub AppendCharStep1476()
        _charBuffer.Add("w"c)
AppendCharStep14820()
    End Sub
    Sub AppendCharStep14820()
        _charBuffer.Add("v"c)
AppendCharStep14918()
    End Sub
    Sub AppendCharStep14918()
        _charBuffer.Add("y"c)
AppendCharStep1502()
    End Sub
    ''' <summary>
    ''' The 150th and final character. After this Add, an initially empty buffer holds Count = 150,
    ''' and control passes to AppendStep0013 with the buffer filled. Any step added after this one
    ''' must call AppendStep0013 itself, or the next stage never runs.
    ''' </summary>
    Sub AppendCharStep1502()
        _charBuffer.Add("N"c)
' The hand-off happens inside this Sub. AppendCharStep1502 and the 149 steps before it return only
' after AppendStep0013 completes. An exception thrown there propagates back through the whole
' chain to whoever called AppendCharStep0014.
AppendStep0013()
    End Sub

End Module
