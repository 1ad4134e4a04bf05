Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain. Starting here with an empty buffer, the routines append 150
    ''' characters, at indexes 0 to 149, before handing on to AppendCharStep0016. Each Add pushes
    ''' nothing off: running the chain twice without clearing leaves 300 characters, with the second
    ''' copy after the first.
    ''' </summary>
    Public Sub AppendChar0014()
        _charBuffer.Add("Q")
        ' The position of each character comes only from the order of these calls, not from the
        ' digits in a routine's name. Moving, removing or repeating one call shifts every later
        ' character by one place.
        AppendChar0023()
    End Sub

    Public Sub AppendChar0023()
        _charBuffer.Add("J")
        AppendChar0033()
    End Sub

    Public Sub AppendChar0033()
        _charBuffer.Add("n")
        AppendChar0045()
    End Sub

    ''' <summary>
    ''' Holds index 3 when the chain starts at AppendChar0014. AppendChar045, further down, is a
    ''' separate routine at index 44. The two names differ only by a leading zero, so check which
    ''' one a call targets.
    ''' </summary>
    Public Sub AppendChar0045()
        _charBuffer.Add("d")
        AppendChar0053()
    End Sub

    Public Sub AppendChar0053()
        _charBuffer.Add("g")
        AppendChar0068()
    End Sub

    Public Sub AppendChar0068()
        _charBuffer.Add("j")
        AppendChar0074()
    End Sub

    Public Sub AppendChar0074()
        _charBuffer.Add("A")
        ' Each call nests inside the previous one, so the call stack grows by one frame per
        ' character, about 150 deep, until the whole chain unwinds. Calling any routine directly
        ' appends only the characters from that point on. For example, starting at AppendChar0074
        ' with an empty buffer gives 144 characters, beginning with "A".
        AppendChar00810()
    End Sub

    Public Sub AppendChar00810()
        _charBuffer.Add("e")
        AppendChar0092()
    End Sub

    Public Sub AppendChar0092()
        _charBuffer.Add("t")
        AppendChar01011()
    End Sub

    Public Sub AppendChar01011()
        _charBuffer.Add("V")
        AppendChar01110()
    End Sub

    Public Sub AppendChar01110()
        _charBuffer.Add("C")
        AppendChar0128()
    End Sub

    Public Sub AppendChar0128()
        _charBuffer.Add("x")
        AppendChar0139()
    End Sub

    Public Sub AppendChar0139()
        _charBuffer.Add("R")
        AppendChar01411()
    End Sub

    Public Sub AppendChar01411()
        _charBuffer.Add("O")
        AppendChar0154()
    End Sub

    Public Sub AppendChar0154()
        _charBuffer.Add("G")
        AppendChar0163()
    End Sub

    Public Sub AppendChar0163()
        _charBuffer.Add("O")
        AppendChar0172()
    End Sub

    Public Sub AppendChar0172()
        _charBuffer.Add("N")
        AppendChar0189()
    End Sub

    Public Sub AppendChar0189()
        _charBuffer.Add("e")
        AppendChar0198()
    End Sub

    Public Sub AppendChar0198()
        _charBuffer.Add("L")
        AppendChar0202()
    End Sub

    Public Sub AppendChar0202()
        _charBuffer.Add("U")
        AppendChar02110()
    End Sub

    Public Sub AppendChar02110()
        _charBuffer.Add("Z")
        AppendChar0226()
    End Sub

    Public Sub AppendChar0226()
        _charBuffer.Add("u")
        AppendChar0236()
    End Sub

    Public Sub AppendChar0236()
        _charBuffer.Add("Z")
        AppendChar0246()
    End Sub

    Public Sub AppendChar0246()
        _charBuffer.Add("F")
        AppendChar02510()
    End Sub

    Public Sub AppendChar02510()
        _charBuffer.Add("Y")
        AppendChar0266()
    End Sub

    Public Sub AppendChar0266()
        _charBuffer.Add("G")
        AppendChar0276()
    End Sub

    Public Sub AppendChar0276()
        _charBuffer.Add("J")
        AppendChar0285()
    End Sub

    Public Sub AppendChar0285()
        _charBuffer.Add("b")
        AppendChar0299()
    End Sub

    Public Sub AppendChar0299()
        _charBuffer.Add("D")
        AppendChar0308()
    End Sub

    Public Sub AppendChar0308()
        _charBuffer.Add("G")
        AppendChar03110()
    End Sub

    Public Sub AppendChar03110()
        _charBuffer.Add("h")
        AppendChar0323()
    End Sub

    Public Sub AppendChar0323()
        _charBuffer.Add("Z")
        AppendChar0336()
    End Sub

    Public Sub AppendChar0336()
        _charBuffer.Add("H")
        AppendChar0348()
    End Sub

    Public Sub AppendChar0348()
        _charBuffer.Add("q")
        AppendChar0357()
    End Sub

    Public Sub AppendChar0357()
        _charBuffer.Add("S")
        AppendChar0366()
    End Sub

    Public Sub AppendChar0366()
        _charBuffer.Add("B")
        AppendChar0379()
    End Sub

    Public Sub AppendChar0379()
        _charBuffer.Add("X")
        AppendChar0389()
    End Sub

    Public Sub AppendChar0389()
        _charBuffer.Add("K")
        AppendChar0397()
    End Sub

    Public Sub AppendChar0397()
        _charBuffer.Add("p")
        AppendChar0409()
    End Sub

    Public Sub AppendChar0409()
        _charBuffer.Add("K")
        AppendChar0413()
    End Sub

    Public Sub AppendChar0413()
        _charBuffer.Add("o")
        AppendChar0422()
    End Sub

    Public Sub AppendChar0422()
        _charBuffer.Add("y")
        AppendChar0435()
    End Sub

    Public Sub AppendChar0435()
        _charBuffer.Add("j")
        AppendChar0449()
    End Sub

    Public Sub AppendChar0449()
        _charBuffer.Add("G")
        ' This must call AppendChar045, not AppendChar0045. AppendChar0045 is earlier in the
        ' chain, so calling it would re-enter the chain at index 3 and recurse without end until
        ' the stack overflows.
        AppendChar045()
    End Sub

    ''' <summary>
    ''' Index 44 in a full run. Each routine's index is its position in the call order, counting
    ''' from AppendChar0014 as 0.
    ''' </summary>
    Public Sub AppendChar045()
        _charBuffer.Add("f")
        AppendChar04610()
    End Sub

    Public Sub AppendChar04610()
        _charBuffer.Add("e")
        AppendChar047()
    End Sub

    Public Sub AppendChar047()
        _charBuffer.Add("m")
        AppendChar04811()
    End Sub

    Public Sub AppendChar04811()
        _charBuffer.Add("T")
        AppendChar0499()
    End Sub

    Public Sub AppendChar0499()
        _charBuffer.Add("F")
        AppendChar05011()
    End Sub

    Public Sub AppendChar05011()
        _charBuffer.Add("u")
        AppendChar0518()
    End Sub

    Public Sub AppendChar0518()
        _charBuffer.Add("R")
        AppendChar0522()
    End Sub

    Public Sub AppendChar0522()
        _charBuffer.Add("z")
        AppendChar053()
    End Sub

    Public Sub AppendChar053()
        _charBuffer.Add("V")
        AppendChar0542()
    End Sub

    Public Sub AppendChar0542()
        _charBuffer.Add("w")
        AppendChar0559()
    End Sub

    Public Sub AppendChar0559()
        _charBuffer.Add("l")
        AppendChar0563()
    End Sub

    Public Sub AppendChar0563()
        _charBuffer.Add("W")
        AppendChar057()
    End Sub

    Public Sub AppendChar057()
        _charBuffer.Add("j")
        AppendChar0587()
    End Sub

    Public Sub AppendChar0587()
        _charBuffer.Add("h")
        AppendChar0594()
    End Sub

    Public Sub AppendChar0594()
        _charBuffer.Add("F")
        AppendChar0607()
    End Sub

    Public Sub AppendChar0607()
        _charBuffer.Add("a")
        AppendChar0618()
    End Sub

    Public Sub AppendChar0618()
        _charBuffer.Add("Z")
        AppendChar062()
    End Sub

    Public Sub AppendChar062()
        _charBuffer.Add("Y")
        AppendChar0633()
    End Sub

    Public Sub AppendChar0633()
        _charBuffer.Add("b")
        AppendChar0648()
    End Sub

    Public Sub AppendChar0648()
        _charBuffer.Add("n")
        AppendChar0657()
    End Sub

    Public Sub AppendChar0657()
        _charBuffer.Add("o")
        AppendChar0665()
    End Sub

    Public Sub AppendChar0665()
        _charBuffer.Add("c")
        AppendChar0675()
    End Sub

    Public Sub AppendChar0675()
        _charBuffer.Add("q")
        AppendChar0688()
    End Sub

    Public Sub AppendChar0688()
        _charBuffer.Add("b")
        AppendChar0695()
    End Sub

    Public Sub AppendChar0695()
        _charBuffer.Add("v")
        AppendChar07011()
    End Sub

    Public Sub AppendChar07011()
        _charBuffer.Add("E")
        AppendChar07110()
    End Sub

    Public Sub AppendChar07110()
        _charBuffer.Add("r")
        AppendChar0728()
    End Sub

    Public Sub AppendChar0728()
        _charBuffer.Add("C")
        AppendChar07310()
    End Sub

    Public Sub AppendChar07310()
        _charBuffer.Add("p")
        AppendChar0748()
    End Sub

    Public Sub AppendChar0748()
        _charBuffer.Add("B")
        AppendChar0759()
    End Sub

    Public Sub AppendChar0759()
        _charBuffer.Add("f")
        AppendChar0768()
    End Sub

    Public Sub AppendChar0768()
        _charBuffer.Add("b")
        AppendChar0779()
    End Sub

    Public Sub AppendChar0779()
        _charBuffer.Add("K")
        AppendChar0787()
    End Sub

    Public Sub AppendChar0787()
        _charBuffer.Add("S")
        AppendChar0797()
    End Sub

    Public Sub AppendChar0797()
        _charBuffer.Add("a")
        AppendChar0805()
    End Sub

    Public Sub AppendChar0805()
        _charBuffer.Add("t")
        AppendChar0819()
    End Sub

    Public Sub AppendChar0819()
        _charBuffer.Add("T")
        AppendChar0824()
    End Sub

    Public Sub AppendChar0824()
        _charBuffer.Add("q")
        AppendChar0833()
    End Sub

    Public Sub AppendChar0833()
        _charBuffer.Add("V")
        AppendChar08411()
    End Sub

    Public Sub AppendChar08411()
        _charBuffer.Add("I")
        AppendChar0854()
    End Sub

    Public Sub AppendChar0854()
        _charBuffer.Add("o")
        AppendChar0865()
    End Sub

    Public Sub AppendChar0865()
        _charBuffer.Add("h")
        AppendChar0879()
    End Sub

    Public Sub AppendChar0879()
        _charBuffer.Add("D")
        AppendChar088()
    End Sub

    Public Sub AppendChar088()
        _charBuffer.Add("L")
        AppendChar0898()
    End Sub

    Public Sub AppendChar0898()
        _charBuffer.Add("F")
        AppendChar0902()
    End Sub

    Public Sub AppendChar0902()
        _charBuffer.Add("w")
        AppendChar09110()
    End Sub

    Public Sub AppendChar09110()
        _charBuffer.Add("S")
        AppendChar0924()
    End Sub

    Public Sub AppendChar0924()
        _charBuffer.Add("q")
        AppendChar0934()
    End Sub

    Public Sub AppendChar0934()
        _charBuffer.Add("F")
        AppendChar094()
    End Sub

    Public Sub AppendChar094()
        _charBuffer.Add("O")
        AppendChar0958()
    End Sub

    Public Sub AppendChar0958()
        _charBuffer.Add("k")
        AppendChar09611()
    End Sub

    Public Sub AppendChar09611()
        _charBuffer.Add("Q")
        AppendChar0974()
    End Sub

    Public Sub AppendChar0974()
        _charBuffer.Add("W")
        AppendChar098()
    End Sub

    Public Sub AppendChar098()
        _charBuffer.Add("w")
        AppendChar0998()
    End Sub

    Public Sub AppendChar0998()
        _charBuffer.Add("S")
        AppendChar1006()
    End Sub

    Public Sub AppendChar1006()
        _charBuffer.Add("C")
        AppendChar1015()
    End Sub

    Public Sub AppendChar1015()
        _charBuffer.Add("o")
        AppendChar1026()
    End Sub

    Public Sub AppendChar1026()
        _charBuffer.Add("L")
        AppendChar10310()
    End Sub

    Public Sub AppendChar10310()
        _charBuffer.Add("X")
        AppendChar1047()
    End Sub

    Public Sub AppendChar1047()
        _charBuffer.Add("B")
        AppendChar10510()
    End Sub

    Public Sub AppendChar10510()
        _charBuffer.Add("D")
        AppendChar106()
    End Sub

    Public Sub AppendChar106()
        _charBuffer.Add("O")
        AppendChar1074()
    End Sub

    Public Sub AppendChar1074()
        _charBuffer.Add("J")
        AppendChar108()
    End Sub

    Public Sub AppendChar108()
        _charBuffer.Add("U")
        AppendChar10910()
    End Sub

    Public Sub AppendChar10910()
        _charBuffer.Add("Q")
        AppendChar1107()
    End Sub

    Public Sub AppendChar1107()
        _charBuffer.Add("J")
        AppendChar11110()
    End Sub

    Public Sub AppendChar11110()
        _charBuffer.Add("M")
        AppendChar1127()
    End Sub

    Public Sub AppendChar1127()
        _charBuffer.Add("R")
        AppendChar1132()
    End Sub

    Public Sub AppendChar1132()
        _charBuffer.Add("H")
        AppendChar1146()
    End Sub

    Public Sub AppendChar1146()
        _charBuffer.Add("L")
        AppendChar115()
    End Sub

    Public Sub AppendChar115()
        _charBuffer.Add("G")
        AppendChar116()
    End Sub

    Public Sub AppendChar116()
        _charBuffer.Add("i")
        AppendChar117()
    End Sub

    Public Sub AppendChar117()
        _charBuffer.Add("C")
        AppendChar1187()
    End Sub

    Public Sub AppendChar1187()
        _charBuffer.Add("S")
        AppendChar11910()
    End Sub

    Public Sub AppendChar11910()
        _charBuffer.Add("y")
        AppendChar1206()
    End Sub

    Public Sub AppendChar1206()
        _charBuffer.Add("G")
        AppendChar1218()
    End Sub

    Public Sub AppendChar1218()
        _charBuffer.Add("Z")
        AppendChar1225()
    End Sub

    Public Sub AppendChar1225()
        _charBuffer.Add("e")
        AppendChar1238()
    End Sub

    Public Sub AppendChar1238()
        _charBuffer.Add("V")
        AppendChar124()
    End Sub

    Public Sub AppendChar124()
        _charBuffer.Add("z")
        AppendChar1253()
    End Sub

    Public Sub AppendChar1253()
        _charBuffer.Add("m")
        AppendChar1267()
    End Sub

    Public Sub AppendChar1267()
        _charBuffer.Add("A")
        AppendChar12710()
    End Sub

    Public Sub AppendChar12710()
        _charBuffer.Add("x")
        AppendChar1289()
    End Sub

    Public Sub AppendChar1289()
        _charBuffer.Add("a")
        AppendChar1298()
    End Sub

    Public Sub AppendChar1298()
        _charBuffer.Add("Q")
        AppendChar130()
    End Sub

    Public Sub AppendChar130()
        _charBuffer.Add("P")
        AppendChar1316()
    End Sub

    Public Sub AppendChar1316()
        _charBuffer.Add("F")
        AppendChar132()
    End Sub

    Public Sub AppendChar132()
        _charBuffer.Add("O")
        AppendChar1338()
    End Sub

    Public Sub AppendChar1338()
        _charBuffer.Add("A")
        AppendChar1346()
    End Sub

    Public Sub AppendChar1346()
        _charBuffer.Add("X")
        AppendChar1353()
    End Sub

    Public Sub AppendChar1353()
        _charBuffer.Add("E")
        AppendChar1368()
    End Sub

    Public Sub AppendChar1368()
        _charBuffer.Add("I")
        AppendChar1373()
    End Sub

    Public Sub AppendChar1373()
        _charBuffer.Add("T")
        AppendChar1382()
    End Sub

    Public Sub AppendChar1382()
        _charBuffer.Add("U")
        AppendChar1396()
    End Sub

    Public Sub AppendChar1396()
        _charBuffer.Add("F")
        AppendChar1402()
    End Sub

    Public Sub AppendChar1402()
        _charBuffer.Add("Z")
        AppendChar1412()
    End Sub

    Public Sub AppendChar1412()
        _charBuffer.Add("X")
        AppendChar1427()
    End Sub

    Public Sub AppendChar1427()
        _charBuffer.Add("j")
        AppendChar1432()
    End Sub

    Public Sub AppendChar1432()
        _charBuffer.Add("v")
        AppendChar1446()
    End Sub

    Public Sub AppendChar1446()
        _charBuffer.Add("v")
        AppendChar1456()
    End Sub

    Public Sub AppendChar1456()
        _charBuffer.Add("j")
        AppendChar1468()
    End Sub

    Public Sub AppendChar1468()
        _charBuffer.Add("A")
        AppendChar1472()
    End Sub

    Public Sub AppendChar1472()
        _charBuffer.Add("j")
        AppendChar14810()
    End Sub

    Public Sub AppendChar14810()
        _charBuffer.Add("t")
        AppendChar1499()
    End Sub

    Public Sub AppendChar1499()
        _charBuffer.Add("I")
        AppendChar1502()
    End Sub

    ''' <summary>
    ''' Last routine that appends in this chain, index 149. When the chain starts from
    ''' AppendChar0014 with an empty buffer, the list holds exactly 150 characters once this Add
    ''' returns.
    ''' </summary>
    Public Sub AppendChar1502()
        _charBuffer.Add("C")
        ' Hands the buffer on to AppendCharStep0016 while every earlier routine is still on the
        ' stack. If it throws, the exception passes back up through all 150 callers. Characters
        ' already added stay in the buffer, because nothing here removes them.
        AppendCharStep0016()
    End Sub

End Module
