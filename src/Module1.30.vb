Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Each step adds exactly one character and then calls the next one.
    ''' Starting here adds all 150 characters from this module in order, with this one at index 0 if
    ''' the buffer starts empty. Starting at any later step adds only the tail from that step on.
    ''' </summary>
    Sub AppendChar0019()
        ' The Add comes before the call, so this character lands ahead of everything the rest of
        ' the chain adds. Moving it below the call would put it after all of them rather than
        ' first.
        _charBuffer.Add("K"c)
        ' Each step calls the next from inside itself, so no step returns until everything after
        ' it has run. The stack therefore holds one frame per step, 150 in this module, plus any
        ' below AppendCharacter154.
        AppendChar0028()
    End Sub
    Sub AppendChar0028()
        ' Each literal is a Char, so each Add puts exactly one UTF-16 code unit in the buffer.
        ' Upper and lower case are different values, so "K"c here and the later "k"c are not
        ' interchangeable.
        _charBuffer.Add("p"c)
        AppendChar0034()
    End Sub
    Sub AppendChar0034()
        _charBuffer.Add("U"c)
        AppendChar0047()
    End Sub
    Sub AppendChar0047()
        _charBuffer.Add("n"c)
        AppendChar0052()
    End Sub
    Sub AppendChar0052()
        _charBuffer.Add("g"c)
        AppendChar0065()
    End Sub
    Sub AppendChar0065()
        _charBuffer.Add("r"c)
        AppendChar0075()
    End Sub
    Sub AppendChar0075()
        _charBuffer.Add("Y"c)
        AppendChar0089()
    End Sub
    Sub AppendChar0089()
        _charBuffer.Add("q"c)
        AppendChar0097()
    End Sub
    Sub AppendChar0097()
        _charBuffer.Add("O"c)
        ' A character's position comes from which step calls which, not from the digits in the
        ' names: AppendChar010 runs right after AppendChar0097. Renaming a step leaves the key
        ' unchanged, but changing a call target does not. Dropping or inserting a step shifts
        ' every later character by one index.
        AppendChar010()
    End Sub
    Sub AppendChar010()
        _charBuffer.Add("q"c)
        AppendChar0112()
    End Sub
    Sub AppendChar0112()
        _charBuffer.Add("l"c)
        AppendChar0125()
    End Sub
    Sub AppendChar0125()
        _charBuffer.Add("u"c)
        AppendChar0132()
    End Sub
    Sub AppendChar0132()
        _charBuffer.Add("s"c)
        AppendChar01410()
    End Sub
    Sub AppendChar01410()
        _charBuffer.Add("T"c)
        AppendChar0152()
    End Sub
    Sub AppendChar0152()
        _charBuffer.Add("c"c)
        AppendChar0164()
    End Sub
    Sub AppendChar0164()
        _charBuffer.Add("n"c)
        AppendChar0174()
    End Sub
    Sub AppendChar0174()
        _charBuffer.Add("s"c)
        AppendChar0187()
    End Sub
    Sub AppendChar0187()
        _charBuffer.Add("B"c)
        AppendChar0195()
    End Sub
    Sub AppendChar0195()
        _charBuffer.Add("F"c)
        AppendChar0206()
    End Sub
    Sub AppendChar0206()
        _charBuffer.Add("t"c)
        AppendChar021()
    End Sub
    Sub AppendChar021()
        _charBuffer.Add("i"c)
        AppendChar02210()
    End Sub
    Sub AppendChar02210()
        _charBuffer.Add("p"c)
        AppendChar0233()
    End Sub
    Sub AppendChar0233()
        _charBuffer.Add("a"c)
        AppendChar0243()
    End Sub
    Sub AppendChar0243()
        _charBuffer.Add("a"c)
        AppendChar0256()
    End Sub
    Sub AppendChar0256()
        _charBuffer.Add("g"c)
        AppendChar0262()
    End Sub
    Sub AppendChar0262()
        _charBuffer.Add("L"c)
        AppendChar0273()
    End Sub
    Sub AppendChar0273()
        _charBuffer.Add("k"c)
        AppendChar02810()
    End Sub
    Sub AppendChar02810()
        _charBuffer.Add("d"c)
        AppendChar0298()
    End Sub
    Sub AppendChar0298()
        _charBuffer.Add("N"c)
        AppendChar0304()
    End Sub
    Sub AppendChar0304()
        _charBuffer.Add("k"c)
        AppendChar0317()
    End Sub
    Sub AppendChar0317()
        _charBuffer.Add("h"c)
        AppendChar0328()
    End Sub
    Sub AppendChar0328()
        _charBuffer.Add("r"c)
        AppendChar0338()
    End Sub
    Sub AppendChar0338()
        _charBuffer.Add("x"c)
        AppendChar03411()
    End Sub
    Sub AppendChar03411()
        _charBuffer.Add("I"c)
        AppendChar0352()
    End Sub
    Sub AppendChar0352()
        _charBuffer.Add("G"c)
        AppendChar0363()
    End Sub
    Sub AppendChar0363()
        _charBuffer.Add("J"c)
        AppendChar0375()
    End Sub
    Sub AppendChar0375()
        _charBuffer.Add("Y"c)
        AppendChar0385()
    End Sub
    Sub AppendChar0385()
        _charBuffer.Add("a"c)
        AppendChar03910()
    End Sub
    Sub AppendChar03910()
        _charBuffer.Add("j"c)
        AppendChar0406()
    End Sub
    Sub AppendChar0406()
        _charBuffer.Add("r"c)
        AppendChar0415()
    End Sub
    Sub AppendChar0415()
        _charBuffer.Add("x"c)
        AppendChar0423()
    End Sub
    Sub AppendChar0423()
        _charBuffer.Add("i"c)
        AppendChar04310()
    End Sub
    Sub AppendChar04310()
        _charBuffer.Add("a"c)
        AppendChar0444()
    End Sub
    Sub AppendChar0444()
        _charBuffer.Add("F"c)
        AppendChar0456()
    End Sub
    Sub AppendChar0456()
        _charBuffer.Add("U"c)
        AppendChar0469()
    End Sub
    Sub AppendChar0469()
        _charBuffer.Add("Z"c)
        AppendChar04710()
    End Sub
    Sub AppendChar04710()
        _charBuffer.Add("F"c)
        AppendChar0487()
    End Sub
    Sub AppendChar0487()
        _charBuffer.Add("L"c)
        AppendChar0492()
    End Sub
    Sub AppendChar0492()
        _charBuffer.Add("H"c)
        AppendChar0506()
    End Sub
    Sub AppendChar0506()
        _charBuffer.Add("C"c)
        AppendChar0514()
    End Sub
    Sub AppendChar0514()
        _charBuffer.Add("y"c)
        AppendChar05211()
    End Sub
    Sub AppendChar05211()
        _charBuffer.Add("z"c)
        AppendChar0539()
    End Sub
    Sub AppendChar0539()
        _charBuffer.Add("x"c)
        AppendChar0543()
    End Sub
    Sub AppendChar0543()
        _charBuffer.Add("B"c)
        AppendChar0557()
    End Sub
    Sub AppendChar0557()
        _charBuffer.Add("h"c)
        AppendChar0562()
    End Sub
    Sub AppendChar0562()
        _charBuffer.Add("U"c)
        AppendChar0572()
    End Sub
    Sub AppendChar0572()
        _charBuffer.Add("P"c)
        AppendChar0586()
    End Sub
    Sub AppendChar0586()
        _charBuffer.Add("u"c)
        AppendChar05911()
    End Sub
    Sub AppendChar05911()
        _charBuffer.Add("H"c)
        AppendChar060()
    End Sub
    Sub AppendChar060()
        _charBuffer.Add("V"c)
        AppendChar0615()
    End Sub
    Sub AppendChar0615()
        _charBuffer.Add("G"c)
        AppendChar0625()
    End Sub
    Sub AppendChar0625()
        _charBuffer.Add("u"c)
        AppendChar06310()
    End Sub
    Sub AppendChar06310()
        _charBuffer.Add("c"c)
        AppendChar0645()
    End Sub
    Sub AppendChar0645()
        _charBuffer.Add("d"c)
        AppendChar0653()
    End Sub
    Sub AppendChar0653()
        _charBuffer.Add("I"c)
        AppendChar0667()
    End Sub
    Sub AppendChar0667()
        _charBuffer.Add("u"c)
        AppendChar0676()
    End Sub
    Sub AppendChar0676()
        _charBuffer.Add("w"c)
        AppendChar0689()
    End Sub
    Sub AppendChar0689()
        _charBuffer.Add("k"c)
        AppendChar0692()
    End Sub
    Sub AppendChar0692()
        _charBuffer.Add("N"c)
        AppendChar07010()
    End Sub
    Sub AppendChar07010()
        _charBuffer.Add("S"c)
        AppendChar0714()
    End Sub
    Sub AppendChar0714()
        _charBuffer.Add("O"c)
        AppendChar07211()
    End Sub
    Sub AppendChar07211()
        _charBuffer.Add("S"c)
        AppendChar0737()
    End Sub
    Sub AppendChar0737()
        _charBuffer.Add("S"c)
        AppendChar07411()
    End Sub
    Sub AppendChar07411()
        _charBuffer.Add("N"c)
        AppendChar0754()
    End Sub
    Sub AppendChar0754()
        _charBuffer.Add("w"c)
        AppendChar0767()
    End Sub
    Sub AppendChar0767()
        _charBuffer.Add("z"c)
        AppendChar0778()
    End Sub
    Sub AppendChar0778()
        _charBuffer.Add("P"c)
        AppendChar0783()
    End Sub
    Sub AppendChar0783()
        _charBuffer.Add("V"c)
        AppendChar0792()
    End Sub
    Sub AppendChar0792()
        _charBuffer.Add("G"c)
        AppendChar08011()
    End Sub
    Sub AppendChar08011()
        _charBuffer.Add("G"c)
        AppendChar0812()
    End Sub
    Sub AppendChar0812()
        _charBuffer.Add("F"c)
        AppendChar08210()
    End Sub
    Sub AppendChar08210()
        _charBuffer.Add("Y"c)
        AppendChar0834()
    End Sub
    Sub AppendChar0834()
        _charBuffer.Add("W"c)
        AppendChar0842()
    End Sub
    Sub AppendChar0842()
        _charBuffer.Add("L"c)
        AppendChar0858()
    End Sub
    Sub AppendChar0858()
        _charBuffer.Add("l"c)
        AppendChar0868()
    End Sub
    Sub AppendChar0868()
        _charBuffer.Add("i"c)
        AppendChar08710()
    End Sub
    Sub AppendChar08710()
        _charBuffer.Add("u"c)
        AppendChar0885()
    End Sub
    Sub AppendChar0885()
        _charBuffer.Add("w"c)
        AppendChar0895()
    End Sub
    Sub AppendChar0895()
        _charBuffer.Add("a"c)
        AppendChar09010()
    End Sub
    Sub AppendChar09010()
        _charBuffer.Add("l"c)
        AppendChar0913()
    End Sub
    Sub AppendChar0913()
        _charBuffer.Add("u"c)
        AppendChar0922()
    End Sub
    Sub AppendChar0922()
        _charBuffer.Add("e"c)
        AppendChar0932()
    End Sub
    Sub AppendChar0932()
        _charBuffer.Add("T"c)
        AppendChar09452()
    End Sub
    Sub AppendChar09452()
        _charBuffer.Add("N"c)
        AppendChar095()
    End Sub
    Sub AppendChar095()
        _charBuffer.Add("k"c)
        AppendChar0969()
    End Sub
    Sub AppendChar0969()
        _charBuffer.Add("D"c)
        AppendChar0973()
    End Sub
    Sub AppendChar0973()
        _charBuffer.Add("G"c)
        AppendChar0983()
    End Sub
    Sub AppendChar0983()
        _charBuffer.Add("w"c)
        AppendChar0997()
    End Sub
    Sub AppendChar0997()
        _charBuffer.Add("w"c)
        AppendChar10010()
    End Sub
    Sub AppendChar10010()
        _charBuffer.Add("a"c)
        AppendChar1016()
    End Sub
    Sub AppendChar1016()
        _charBuffer.Add("c"c)
        AppendChar1029()
    End Sub
    Sub AppendChar1029()
        _charBuffer.Add("V"c)
        AppendChar1039()
    End Sub
    Sub AppendChar1039()
        _charBuffer.Add("y"c)
        AppendChar1049()
    End Sub
    Sub AppendChar1049()
        _charBuffer.Add("p"c)
        AppendChar1059()
    End Sub
    Sub AppendChar1059()
        _charBuffer.Add("n"c)
        AppendChar1063()
    End Sub
    Sub AppendChar1063()
        _charBuffer.Add("g"c)
        AppendChar1076()
    End Sub
    Sub AppendChar1076()
        _charBuffer.Add("g"c)
        AppendChar1084()
    End Sub
    Sub AppendChar1084()
        _charBuffer.Add("k"c)
        AppendChar1096()
    End Sub
    Sub AppendChar1096()
        _charBuffer.Add("F"c)
        AppendChar110()
    End Sub
    Sub AppendChar110()
        _charBuffer.Add("i"c)
        AppendChar1119()
    End Sub
    Sub AppendChar1119()
        _charBuffer.Add("E"c)
        AppendChar11210()
    End Sub
    Sub AppendChar11210()
        _charBuffer.Add("u"c)
        AppendChar113()
    End Sub
    Sub AppendChar113()
        _charBuffer.Add("n"c)
        AppendChar1147()
    End Sub
    Sub AppendChar1147()
        _charBuffer.Add("A"c)
        AppendChar1156()
    End Sub
    Sub AppendChar1156()
        _charBuffer.Add("P"c)
        AppendChar1168()
    End Sub
    Sub AppendChar1168()
        _charBuffer.Add("i"c)
        AppendChar1173()
    End Sub
    Sub AppendChar1173()
        _charBuffer.Add("X"c)
        AppendChar118()
    End Sub
    Sub AppendChar118()
        _charBuffer.Add("R"c)
        AppendChar1192()
    End Sub
    Sub AppendChar1192()
        _charBuffer.Add("s"c)
        AppendChar1204()
    End Sub
    Sub AppendChar1204()
        _charBuffer.Add("a"c)
        AppendChar1219()
    End Sub
    Sub AppendChar1219()
        _charBuffer.Add("z"c)
        AppendChar122()
    End Sub
    Sub AppendChar122()
        _charBuffer.Add("A"c)
        AppendChar1235()
    End Sub
    Sub AppendChar1235()
        _charBuffer.Add("J"c)
        AppendChar1247()
    End Sub
    Sub AppendChar1247()
        _charBuffer.Add("b"c)
        AppendChar1259()
    End Sub
    Sub AppendChar1259()
        _charBuffer.Add("X"c)
        AppendChar1263()
    End Sub
    Sub AppendChar1263()
        _charBuffer.Add("k"c)
        AppendChar1275()
    End Sub
    Sub AppendChar1275()
        _charBuffer.Add("y"c)
        AppendChar1282()
    End Sub
    Sub AppendChar1282()
        _charBuffer.Add("E"c)
        AppendChar1295()
    End Sub
    Sub AppendChar1295()
        _charBuffer.Add("c"c)
        AppendChar1303()
    End Sub
    Sub AppendChar1303()
        _charBuffer.Add("t"c)
        AppendChar1319()
    End Sub
    Sub AppendChar1319()
        _charBuffer.Add("t"c)
        AppendChar13211()
    End Sub
    Sub AppendChar13211()
        _charBuffer.Add("T"c)
        AppendChar133()
    End Sub
    Sub AppendChar133()
        _charBuffer.Add("Y"c)
        AppendChar1343()
    End Sub
    Sub AppendChar1343()
        _charBuffer.Add("g"c)
        AppendChar135()
    End Sub
    Sub AppendChar135()
        _charBuffer.Add("e"c)
        AppendChar1362()
    End Sub
    Sub AppendChar1362()
        _charBuffer.Add("j"c)
        AppendChar1377()
    End Sub
    Sub AppendChar1377()
        _charBuffer.Add("Z"c)
        AppendChar1383()
    End Sub
    Sub AppendChar1383()
        _charBuffer.Add("g"c)
        AppendChar1397()
    End Sub
    Sub AppendChar1397()
        _charBuffer.Add("X"c)
        AppendChar14010()
    End Sub
    Sub AppendChar14010()
        _charBuffer.Add("F"c)
        AppendChar1414()
    End Sub
    Sub AppendChar1414()
        _charBuffer.Add("B"c)
        AppendChar1429()
    End Sub
    Sub AppendChar1429()
        _charBuffer.Add("K"c)
        AppendChar143()
    End Sub
    Sub AppendChar143()
        _charBuffer.Add("q"c)
        AppendChar14410()
    End Sub
    Sub AppendChar14410()
        _charBuffer.Add("s"c)
        AppendChar14510()
    End Sub
    Sub AppendChar14510()
        _charBuffer.Add("h"c)
        AppendChar146()
    End Sub
    Sub AppendChar146()
        _charBuffer.Add("A"c)
        AppendChar1473()
    End Sub
    Sub AppendChar1473()
        _charBuffer.Add("q"c)
        AppendChar1488()
    End Sub
    Sub AppendChar1488()
        _charBuffer.Add("S"c)
        AppendChar1498()
    End Sub
    Sub AppendChar1498()
        _charBuffer.Add("x"c)
        AppendChar150()
    End Sub
    ''' <summary>
    ''' This is the 150th step counted from AppendChar0019. If the buffer started empty, its
    ''' character lands at index 149.
    ''' </summary>
    Sub AppendChar150()
        _charBuffer.Add("C"c)
        ' Whatever AppendCharacter154 adds follows index 149. By the time this call returns, every
        ' step beneath it has already run, so the buffer is in its final state for this chain once
        ' AppendChar0019 returns.
        AppendCharacter154()
    End Sub
End Module
