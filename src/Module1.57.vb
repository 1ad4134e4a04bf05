Partial Module Module1

    ''' <summary>
    ''' Entry point of the chain: it appends the first of 150 characters, and each step then calls
    ''' exactly one successor. The position of a character comes only from this call order, not from
    ''' the digits in a method's name, so renaming or reordering calls changes the built value.
    ''' </summary>
    Public Sub AppendCharacter0012()
        ' The Add must come before the call to the next step. Swapping the two lines would reverse
        ' the order in which the characters land in the buffer.
        _charBuffer.Add("D"c)
        ' Every step calls the next from inside its own body, so the calls nest rather than return
        ' in turn. When the last step runs, about 150 frames of this chain are still on the stack,
        ' plus whatever the serial stage adds.
        AppendCharacter002()
    End Sub

    ''' <summary>
    ''' Every step is Public, so calling one directly starts partway through. That appends only the
    ''' tail of the sequence; calling this one, for example, skips the first character and adds 149.
    ''' </summary>
    Public Sub AppendCharacter002()
        _charBuffer.Add("y"c)
        AppendCharacter0033()
    End Sub

    Public Sub AppendCharacter0033()
        _charBuffer.Add("X"c)
        AppendCharacter0043()
    End Sub

    Public Sub AppendCharacter0043()
        _charBuffer.Add("P"c)
        AppendCharacter005()
    End Sub

    Public Sub AppendCharacter005()
        _charBuffer.Add("f"c)
        AppendCharacter006()
    End Sub

    ''' <summary>
    ''' Neighbouring steps may add the same character, as this one and the one before both add "f".
    ''' Each call is still one separate Add, so merging or dropping an apparent duplicate shortens
    ''' the value by one.
    ''' </summary>
    Public Sub AppendCharacter006()
        _charBuffer.Add("f"c)
        AppendCharacter0072()
    End Sub

    ''' <summary>
    ''' Steps hold no state of their own. Each one's only effect is one Add on the shared list
    ''' followed by one call, so any step can be moved by editing the two calls that link it.
    ''' </summary>
    Public Sub AppendCharacter0072()
        _charBuffer.Add("E"c)
        AppendCharacter0083()
    End Sub

    Public Sub AppendCharacter0083()
        _charBuffer.Add("E"c)
        AppendCharacter0092()
    End Sub

    Public Sub AppendCharacter0092()
        _charBuffer.Add("U"c)
        AppendCharacter010()
    End Sub

    Public Sub AppendCharacter010()
        _charBuffer.Add("j"c)
        AppendCharacter0112()
    End Sub

    Public Sub AppendCharacter0112()
        _charBuffer.Add("b"c)
        AppendCharacter0123()
    End Sub

    Public Sub AppendCharacter0123()
        _charBuffer.Add("o"c)
        AppendCharacter0133()
    End Sub

    Public Sub AppendCharacter0133()
        _charBuffer.Add("m"c)
        AppendCharacter0143()
    End Sub

    Public Sub AppendCharacter0143()
        _charBuffer.Add("t"c)
        AppendCharacter015()
    End Sub

    Public Sub AppendCharacter015()
        _charBuffer.Add("t"c)
        AppendCharacter016()
    End Sub

    Public Sub AppendCharacter016()
        _charBuffer.Add("y"c)
        AppendCharacter0172()
    End Sub

    ''' <summary>
    ''' A step adds a single Char literal, never a string. To insert or remove a character, add or
    ''' remove a whole step and relink the calls on both sides.
    ''' </summary>
    Public Sub AppendCharacter0172()
        _charBuffer.Add("c"c)
        AppendCharacter0182()
    End Sub

    Public Sub AppendCharacter0182()
        _charBuffer.Add("L"c)
        AppendCharacter0192()
    End Sub

    Public Sub AppendCharacter0192()
        _charBuffer.Add("q"c)
        AppendCharacter020()
    End Sub

    Public Sub AppendCharacter020()
        _charBuffer.Add("k"c)
        AppendCharacter0213()
    End Sub

    Public Sub AppendCharacter0213()
        _charBuffer.Add("n"c)
        AppendCharacter022()
    End Sub

    Public Sub AppendCharacter022()
        _charBuffer.Add("I"c)
        AppendCharacter0232()
    End Sub

    ''' <summary>
    ''' List(Of T) does no locking of its own. If two threads run the chain at the same time, their
    ''' Add calls can interleave in the one shared buffer and mix the two sequences.
    ''' </summary>
    Public Sub AppendCharacter0232()
        _charBuffer.Add("z"c)
        AppendCharacter0242()
    End Sub

    Public Sub AppendCharacter0242()
        _charBuffer.Add("O"c)
        AppendCharacter025()
    End Sub

    Public Sub AppendCharacter025()
        _charBuffer.Add("W"c)
        AppendCharacter0262()
    End Sub

    Public Sub AppendCharacter0262()
        _charBuffer.Add("T"c)
        AppendCharacter027()
    End Sub

    Public Sub AppendCharacter027()
        _charBuffer.Add("W"c)
        AppendCharacter028()
    End Sub

    Public Sub AppendCharacter028()
        _charBuffer.Add("L"c)
        AppendCharacter0293()
    End Sub

    Public Sub AppendCharacter0293()
        _charBuffer.Add("V"c)
        AppendCharacter0302()
    End Sub

    Public Sub AppendCharacter0302()
        _charBuffer.Add("t"c)
        AppendCharacter0313()
    End Sub

    Public Sub AppendCharacter0313()
        _charBuffer.Add("N"c)
        AppendCharacter0322()
    End Sub

    Public Sub AppendCharacter0322()
        _charBuffer.Add("w"c)
        AppendCharacter033()
    End Sub

    Public Sub AppendCharacter033()
        _charBuffer.Add("v"c)
        AppendCharacter0342()
    End Sub

    Public Sub AppendCharacter0342()
        _charBuffer.Add("L"c)
        AppendCharacter035()
    End Sub

    Public Sub AppendCharacter035()
        _charBuffer.Add("g"c)
        AppendCharacter036()
    End Sub

    Public Sub AppendCharacter036()
        _charBuffer.Add("w"c)
        AppendCharacter037()
    End Sub

    Public Sub AppendCharacter037()
        _charBuffer.Add("S"c)
        AppendCharacter0383()
    End Sub

    Public Sub AppendCharacter0383()
        _charBuffer.Add("B"c)
        AppendCharacter0393()
    End Sub

    Public Sub AppendCharacter0393()
        _charBuffer.Add("X"c)
        AppendCharacter040()
    End Sub

    Public Sub AppendCharacter040()
        _charBuffer.Add("c"c)
        AppendCharacter041()
    End Sub

    Public Sub AppendCharacter041()
        _charBuffer.Add("T"c)
        AppendCharacter042()
    End Sub

    Public Sub AppendCharacter042()
        _charBuffer.Add("c"c)
        AppendCharacter0432()
    End Sub

    Public Sub AppendCharacter0432()
        _charBuffer.Add("C"c)
        AppendCharacter044()
    End Sub

    Public Sub AppendCharacter044()
        _charBuffer.Add("T"c)
        AppendCharacter0453()
    End Sub

    Public Sub AppendCharacter0453()
        _charBuffer.Add("Z"c)
        AppendCharacter0463()
    End Sub

    Public Sub AppendCharacter0463()
        _charBuffer.Add("z"c)
        AppendCharacter047()
    End Sub

    Public Sub AppendCharacter047()
        _charBuffer.Add("s"c)
        AppendCharacter048()
    End Sub

    Public Sub AppendCharacter048()
        _charBuffer.Add("B"c)
        AppendCharacter0493()
    End Sub

    Public Sub AppendCharacter0493()
        _charBuffer.Add("M"c)
        AppendCharacter050()
    End Sub

    Public Sub AppendCharacter050()
        _charBuffer.Add("O"c)
        AppendCharacter051()
    End Sub

    Public Sub AppendCharacter051()
        _charBuffer.Add("D"c)
        AppendCharacter052()
    End Sub

    Public Sub AppendCharacter052()
        _charBuffer.Add("E"c)
        AppendCharacter0532()
    End Sub

    Public Sub AppendCharacter0532()
        _charBuffer.Add("k"c)
        AppendCharacter0543()
    End Sub

    Public Sub AppendCharacter0543()
        _charBuffer.Add("H"c)
        AppendCharacter055()
    End Sub

    Public Sub AppendCharacter055()
        _charBuffer.Add("F"c)
        AppendCharacter056()
    End Sub

    Public Sub AppendCharacter056()
        _charBuffer.Add("v"c)
        AppendCharacter0572()
    End Sub

    Public Sub AppendCharacter0572()
        _charBuffer.Add("z"c)
        AppendCharacter0583()
    End Sub

    Public Sub AppendCharacter0583()
        _charBuffer.Add("J"c)
        AppendCharacter0593()
    End Sub

    Public Sub AppendCharacter0593()
        _charBuffer.Add("s"c)
        AppendCharacter060()
    End Sub

    Public Sub AppendCharacter060()
        _charBuffer.Add("M"c)
        AppendCharacter0612()
    End Sub

    Public Sub AppendCharacter0612()
        _charBuffer.Add("I"c)
        AppendCharacter0623()
    End Sub

    Public Sub AppendCharacter0623()
        _charBuffer.Add("t"c)
        AppendCharacter0632()
    End Sub

    Public Sub AppendCharacter0632()
        _charBuffer.Add("j"c)
        AppendCharacter0643()
    End Sub

    Public Sub AppendCharacter0643()
        _charBuffer.Add("a"c)
        AppendCharacter065()
    End Sub

    Public Sub AppendCharacter065()
        _charBuffer.Add("V"c)
        AppendCharacter0662()
    End Sub

    Public Sub AppendCharacter0662()
        _charBuffer.Add("e"c)
        AppendCharacter0673()
    End Sub

    Public Sub AppendCharacter0673()
        _charBuffer.Add("t"c)
        AppendCharacter068()
    End Sub

    Public Sub AppendCharacter068()
        _charBuffer.Add("a"c)
        AppendCharacter0693()
    End Sub

    Public Sub AppendCharacter0693()
        _charBuffer.Add("N"c)
        AppendCharacter070()
    End Sub

    Public Sub AppendCharacter070()
        _charBuffer.Add("x"c)
        AppendCharacter0712()
    End Sub

    Public Sub AppendCharacter0712()
        _charBuffer.Add("f"c)
        AppendCharacter0722()
    End Sub

    Public Sub AppendCharacter0722()
        _charBuffer.Add("b"c)
        AppendCharacter0733()
    End Sub

    Public Sub AppendCharacter0733()
        _charBuffer.Add("o"c)
        AppendCharacter074()
    End Sub

    Public Sub AppendCharacter074()
        _charBuffer.Add("O"c)
        AppendCharacter0752()
    End Sub

    Public Sub AppendCharacter0752()
        _charBuffer.Add("Q"c)
        AppendCharacter0763()
    End Sub

    Public Sub AppendCharacter0763()
        _charBuffer.Add("L"c)
        AppendCharacter077()
    End Sub

    Public Sub AppendCharacter077()
        _charBuffer.Add("F"c)
        AppendCharacter0782()
    End Sub

    Public Sub AppendCharacter0782()
        _charBuffer.Add("f"c)
        AppendCharacter0793()
    End Sub

    Public Sub AppendCharacter0793()
        _charBuffer.Add("p"c)
        AppendCharacter0803()
    End Sub

    Public Sub AppendCharacter0803()
        _charBuffer.Add("X"c)
        AppendCharacter0812()
    End Sub

    Public Sub AppendCharacter0812()
        _charBuffer.Add("b"c)
        AppendCharacter0823()
    End Sub

    Public Sub AppendCharacter0823()
        _charBuffer.Add("U"c)
        AppendCharacter083()
    End Sub

    Public Sub AppendCharacter083()
        _charBuffer.Add("y"c)
        AppendCharacter0842()
    End Sub

    Public Sub AppendCharacter0842()
        _charBuffer.Add("H"c)
        AppendCharacter085()
    End Sub

    Public Sub AppendCharacter085()
        _charBuffer.Add("p"c)
        AppendCharacter086()
    End Sub

    Public Sub AppendCharacter086()
        _charBuffer.Add("J"c)
        AppendCharacter0873()
    End Sub

    Public Sub AppendCharacter0873()
        _charBuffer.Add("M"c)
        AppendCharacter0882()
    End Sub

    Public Sub AppendCharacter0882()
        _charBuffer.Add("n"c)
        AppendCharacter0893()
    End Sub

    Public Sub AppendCharacter0893()
        _charBuffer.Add("G"c)
        AppendCharacter0902()
    End Sub

    Public Sub AppendCharacter0902()
        _charBuffer.Add("k"c)
        AppendCharacter0913()
    End Sub

    Public Sub AppendCharacter0913()
        _charBuffer.Add("x"c)
        AppendCharacter0923()
    End Sub

    Public Sub AppendCharacter0923()
        _charBuffer.Add("J"c)
        AppendCharacter0933()
    End Sub

    Public Sub AppendCharacter0933()
        _charBuffer.Add("I"c)
        AppendCharacter094()
    End Sub

    Public Sub AppendCharacter094()
        _charBuffer.Add("L"c)
        AppendCharacter0952()
    End Sub

    Public Sub AppendCharacter0952()
        _charBuffer.Add("T"c)
        AppendCharacter0962()
    End Sub

    Public Sub AppendCharacter0962()
        _charBuffer.Add("a"c)
        AppendCharacter0973()
    End Sub

    Public Sub AppendCharacter0973()
        _charBuffer.Add("t"c)
        AppendCharacter098()
    End Sub

    Public Sub AppendCharacter098()
        _charBuffer.Add("c"c)
        AppendCharacter099()
    End Sub

    Public Sub AppendCharacter099()
        _charBuffer.Add("y"c)
        AppendCharacter1002()
    End Sub

    ''' <summary>
    ''' Past this point the names use four-digit suffixes, but the chain continues in the same way.
    ''' The order still follows the calls, not the numeric sort of the names.
    ''' </summary>
    Public Sub AppendCharacter1002()
        _charBuffer.Add("v"c)
        AppendCharacter1016()
    End Sub

    Public Sub AppendCharacter1016()
        _charBuffer.Add("F"c)
        AppendCharacter1025()
    End Sub

    Public Sub AppendCharacter1025()
        _charBuffer.Add("S"c)
        AppendCharacter1036()
    End Sub

    Public Sub AppendCharacter1036()
        _charBuffer.Add("o"c)
        AppendCharacter1044()
    End Sub

    Public Sub AppendCharacter1044()
        _charBuffer.Add("P"c)
        AppendCharacter1053()
    End Sub

    Public Sub AppendCharacter1053()
        _charBuffer.Add("i"c)
        AppendCharacter106()
    End Sub

    Public Sub AppendCharacter106()
        _charBuffer.Add("c"c)
        AppendCharacter1072()
    End Sub

    Public Sub AppendCharacter1072()
        _charBuffer.Add("Q"c)
        AppendCharacter1085()
    End Sub

    Public Sub AppendCharacter1085()
        _charBuffer.Add("W"c)
        AppendCharacter109()
    End Sub

    Public Sub AppendCharacter109()
        _charBuffer.Add("q"c)
        AppendCharacter1103()
    End Sub

    Public Sub AppendCharacter1103()
        _charBuffer.Add("u"c)
        AppendCharacter111()
    End Sub

    Public Sub AppendCharacter111()
        _charBuffer.Add("q"c)
        AppendCharacter1122()
    End Sub

    Public Sub AppendCharacter1122()
        _charBuffer.Add("T"c)
        AppendCharacter113()
    End Sub

    Public Sub AppendCharacter113()
        _charBuffer.Add("T"c)
        AppendCharacter114()
    End Sub

    Public Sub AppendCharacter114()
        _charBuffer.Add("V"c)
        AppendCharacter1152()
    End Sub

    Public Sub AppendCharacter1152()
        _charBuffer.Add("k"c)
        AppendCharacter1167()
    End Sub

    Public Sub AppendCharacter1167()
        _charBuffer.Add("n"c)
        AppendCharacter1175()
    End Sub

    Public Sub AppendCharacter1175()
        _charBuffer.Add("u"c)
        AppendCharacter1183()
    End Sub

    Public Sub AppendCharacter1183()
        _charBuffer.Add("c"c)
        AppendCharacter1193()
    End Sub

    Public Sub AppendCharacter1193()
        _charBuffer.Add("k"c)
        AppendCharacter120()
    End Sub

    Public Sub AppendCharacter120()
        _charBuffer.Add("M"c)
        AppendCharacter1214()
    End Sub

    Public Sub AppendCharacter1214()
        _charBuffer.Add("R"c)
        AppendCharacter1224()
    End Sub

    Public Sub AppendCharacter1224()
        _charBuffer.Add("F"c)
        AppendCharacter1235()
    End Sub

    Public Sub AppendCharacter1235()
        _charBuffer.Add("T"c)
        AppendCharacter1243()
    End Sub

    Public Sub AppendCharacter1243()
        _charBuffer.Add("c"c)
        AppendCharacter1253()
    End Sub

    Public Sub AppendCharacter1253()
        _charBuffer.Add("z"c)
        AppendCharacter1266()
    End Sub

    Public Sub AppendCharacter1266()
        _charBuffer.Add("W"c)
        AppendCharacter1274()
    End Sub

    Public Sub AppendCharacter1274()
        _charBuffer.Add("S"c)
        AppendCharacter1286()
    End Sub

    Public Sub AppendCharacter1286()
        _charBuffer.Add("d"c)
        AppendCharacter1293()
    End Sub

    Public Sub AppendCharacter1293()
        _charBuffer.Add("u"c)
        AppendCharacter1305()
    End Sub

    Public Sub AppendCharacter1305()
        _charBuffer.Add("q"c)
        AppendCharacter1313()
    End Sub

    Public Sub AppendCharacter1313()
        _charBuffer.Add("S"c)
        AppendCharacter1322()
    End Sub

    Public Sub AppendCharacter1322()
        _charBuffer.Add("d"c)
        AppendCharacter1334()
    End Sub

    Public Sub AppendCharacter1334()
        _charBuffer.Add("h"c)
        AppendCharacter1343()
    End Sub

    Public Sub AppendCharacter1343()
        _charBuffer.Add("u"c)
        AppendCharacter135()
    End Sub

    Public Sub AppendCharacter135()
        _charBuffer.Add("R"c)
        AppendCharacter1364()
    End Sub

    Public Sub AppendCharacter1364()
        _charBuffer.Add("J"c)
        AppendCharacter1376()
    End Sub

    Public Sub AppendCharacter1376()
        _charBuffer.Add("g"c)
        AppendCharacter1386()
    End Sub

    Public Sub AppendCharacter1386()
        _charBuffer.Add("j"c)
        AppendCharacter1393()
    End Sub

    ''' <summary>
    ''' If any Add throws, the chain stops there. The buffer keeps the characters added so far, and
    ''' no later step or the serial stage runs.
    ''' </summary>
    Public Sub AppendCharacter1393()
        _charBuffer.Add("Y"c)
        AppendCharacter1405()
    End Sub

    Public Sub AppendCharacter1405()
        _charBuffer.Add("N"c)
        AppendCharacter1413()
    End Sub

    Public Sub AppendCharacter1413()
        _charBuffer.Add("s"c)
        AppendCharacter142()
    End Sub

    Public Sub AppendCharacter142()
        _charBuffer.Add("q"c)
        AppendCharacter143()
    End Sub

    Public Sub AppendCharacter143()
        _charBuffer.Add("x"c)
        AppendCharacter1446()
    End Sub

    Public Sub AppendCharacter1446()
        _charBuffer.Add("L"c)
        AppendCharacter1454()
    End Sub

    Public Sub AppendCharacter1454()
        _charBuffer.Add("u"c)
        AppendCharacter1463()
    End Sub

    Public Sub AppendCharacter1463()
        _charBuffer.Add("e"c)
        AppendCharacter147()
    End Sub

    Public Sub AppendCharacter147()
        _charBuffer.Add("p"c)
        AppendCharacter1483()
    End Sub

    Public Sub AppendCharacter1483()
        _charBuffer.Add("m"c)
        AppendCharacter149()
    End Sub

    Public Sub AppendCharacter149()
        _charBuffer.Add("a"c)
        AppendCharacter1505()
    End Sub

    ''' <summary>
    ''' Last character step, the 150th counted from AppendCharacter0012. The buffer has grown by
    ''' exactly 150 characters since the chain started, assuming no other code touched it in
    ''' between.
    ''' </summary>
    Public Sub AppendCharacter1505()
        _charBuffer.Add("f"c)
        ' Hands over to the serial stage only after the final Add. Any code in that stage that
        ' reads _charBuffer therefore sees the full sequence, along with anything the list held
        ' before the chain began.
        AppendSerialChar001()
    End Sub

End Module
