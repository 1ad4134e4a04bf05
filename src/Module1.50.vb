Partial Module Module1

''' <summary>
''' Head of the chain. Starting here appends 150 characters, one per routine, in the order the calls
''' are nested. Starting at any later routine appends only the tail of that sequence.
''' </summary>
Public Sub AppendKeyChar0014()
'C
_charBuffer.Add(Chr(Asc("C")))
' Each routine hands off as its last step, so all 150 calls stay open until the end of the chain
' is reached. The call stack is 150 frames deeper at that point than at the start.
AppendKeyChar0022()
End Sub
Public Sub AppendKeyChar0022()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0037()
End Sub
Public Sub AppendKeyChar0037()
'C
_charBuffer.Add(Chr(Asc("C")))
AppendKeyChar004()
End Sub
Public Sub AppendKeyChar004()
'A
_charBuffer.Add(Chr(Asc("A")))
AppendKeyChar0056()
End Sub
Public Sub AppendKeyChar0056()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar0063()
End Sub
Public Sub AppendKeyChar0063()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar0075()
End Sub
Public Sub AppendKeyChar0075()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar0084()
End Sub
Public Sub AppendKeyChar0084()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0094()
End Sub
Public Sub AppendKeyChar0094()
'D
_charBuffer.Add(Chr(Asc("D")))
AppendKeyChar0105()
End Sub
Public Sub AppendKeyChar0105()
'r
_charBuffer.Add(Chr(Asc("r")))
' The call order is the only thing that fixes each character's position. Swapping, removing or
' inserting a call shifts every later character in the key.
AppendKeyChar0114()
End Sub
Public Sub AppendKeyChar0114()
'R
_charBuffer.Add(Chr(Asc("R")))
AppendKeyChar0123()
End Sub
Public Sub AppendKeyChar0123()
'Y
_charBuffer.Add(Chr(Asc("Y")))
AppendKeyChar0136()
End Sub
Public Sub AppendKeyChar0136()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0142()
End Sub
Public Sub AppendKeyChar0142()
'D
_charBuffer.Add(Chr(Asc("D")))
AppendKeyChar0155()
End Sub
Public Sub AppendKeyChar0155()
'I
_charBuffer.Add(Chr(Asc("I")))
AppendKeyChar0166()
End Sub
Public Sub AppendKeyChar0166()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0174()
End Sub
Public Sub AppendKeyChar0174()
'Y
_charBuffer.Add(Chr(Asc("Y")))
AppendKeyChar0185()
End Sub
Public Sub AppendKeyChar0185()
'H
_charBuffer.Add(Chr(Asc("H")))
AppendKeyChar0192()
End Sub
Public Sub AppendKeyChar0192()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar0208()
End Sub
Public Sub AppendKeyChar0208()
'r
_charBuffer.Add(Chr(Asc("r")))
AppendKeyChar0218()
End Sub
Public Sub AppendKeyChar0218()
'y
_charBuffer.Add(Chr(Asc("y")))
AppendKeyChar0223()
End Sub
Public Sub AppendKeyChar0223()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar0235()
End Sub
Public Sub AppendKeyChar0235()
'g
_charBuffer.Add(Chr(Asc("g")))
AppendKeyChar0244()
End Sub
Public Sub AppendKeyChar0244()
's
_charBuffer.Add(Chr(Asc("s")))
AppendKeyChar02562()
End Sub
Public Sub AppendKeyChar02562()
'w
_charBuffer.Add(Chr(Asc("w")))
AppendKeyChar026()
End Sub
Public Sub AppendKeyChar026()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0273()
End Sub
Public Sub AppendKeyChar0273()
'r
_charBuffer.Add(Chr(Asc("r")))
AppendKeyChar0284()
End Sub
Public Sub AppendKeyChar0284()
's
_charBuffer.Add(Chr(Asc("s")))
AppendKeyChar0292()
End Sub
Public Sub AppendKeyChar0292()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0306()
End Sub
Public Sub AppendKeyChar0306()
'z
_charBuffer.Add(Chr(Asc("z")))
AppendKeyChar0317()
End Sub
Public Sub AppendKeyChar0317()
'C
_charBuffer.Add(Chr(Asc("C")))
AppendKeyChar0324()
End Sub
Public Sub AppendKeyChar0324()
'k
_charBuffer.Add(Chr(Asc("k")))
AppendKeyChar0337()
End Sub
Public Sub AppendKeyChar0337()
'n
_charBuffer.Add(Chr(Asc("n")))
AppendKeyChar0343()
End Sub
Public Sub AppendKeyChar0343()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar0355()
End Sub
Public Sub AppendKeyChar0355()
'u
_charBuffer.Add(Chr(Asc("u")))
AppendKeyChar036()
End Sub
Public Sub AppendKeyChar036()
'A
_charBuffer.Add(Chr(Asc("A")))
AppendKeyChar0372()
End Sub
Public Sub AppendKeyChar0372()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0382()
End Sub
Public Sub AppendKeyChar0382()
'm
_charBuffer.Add(Chr(Asc("m")))
AppendKeyChar0392()
End Sub
Public Sub AppendKeyChar0392()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar040()
End Sub
Public Sub AppendKeyChar040()
'u
_charBuffer.Add(Chr(Asc("u")))
AppendKeyChar041()
End Sub
Public Sub AppendKeyChar041()
'W
_charBuffer.Add(Chr(Asc("W")))
AppendKeyChar042()
End Sub
Public Sub AppendKeyChar042()
'N
_charBuffer.Add(Chr(Asc("N")))
AppendKeyChar0432()
End Sub
Public Sub AppendKeyChar0432()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar0448()
End Sub
Public Sub AppendKeyChar0448()
'j
_charBuffer.Add(Chr(Asc("j")))
AppendKeyChar0452()
End Sub
Public Sub AppendKeyChar0452()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0463()
End Sub
Public Sub AppendKeyChar0463()
'G
_charBuffer.Add(Chr(Asc("G")))
AppendKeyChar0475()
End Sub
Public Sub AppendKeyChar0475()
'u
_charBuffer.Add(Chr(Asc("u")))
AppendKeyChar0485()
End Sub
Public Sub AppendKeyChar0485()
'g
_charBuffer.Add(Chr(Asc("g")))
AppendKeyChar0497()
End Sub
Public Sub AppendKeyChar0497()
'J
_charBuffer.Add(Chr(Asc("J")))
AppendKeyChar050()
End Sub
Public Sub AppendKeyChar050()
'b
_charBuffer.Add(Chr(Asc("b")))
AppendKeyChar051()
End Sub
Public Sub AppendKeyChar051()
'C
_charBuffer.Add(Chr(Asc("C")))
AppendKeyChar0528()
End Sub
Public Sub AppendKeyChar0528()
'g
_charBuffer.Add(Chr(Asc("g")))
AppendKeyChar0535()
End Sub
Public Sub AppendKeyChar0535()
'f
_charBuffer.Add(Chr(Asc("f")))
AppendKeyChar0544()
End Sub
Public Sub AppendKeyChar0544()
'i
_charBuffer.Add(Chr(Asc("i")))
AppendKeyChar0552()
End Sub
Public Sub AppendKeyChar0552()
'z
_charBuffer.Add(Chr(Asc("z")))
AppendKeyChar0567()
End Sub
Public Sub AppendKeyChar0567()
'V
_charBuffer.Add(Chr(Asc("V")))
AppendKeyChar0574()
End Sub
Public Sub AppendKeyChar0574()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar0583()
End Sub
Public Sub AppendKeyChar0583()
'K
_charBuffer.Add(Chr(Asc("K")))
AppendKeyChar0594()
End Sub
Public Sub AppendKeyChar0594()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0608()
End Sub
Public Sub AppendKeyChar0608()
'w
_charBuffer.Add(Chr(Asc("w")))
AppendKeyChar061()
End Sub
Public Sub AppendKeyChar061()
'K
_charBuffer.Add(Chr(Asc("K")))
AppendKeyChar0627()
End Sub
Public Sub AppendKeyChar0627()
'J
_charBuffer.Add(Chr(Asc("J")))
AppendKeyChar0636()
End Sub
Public Sub AppendKeyChar0636()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar0647()
End Sub
Public Sub AppendKeyChar0647()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0653()
End Sub
Public Sub AppendKeyChar0653()
'p
_charBuffer.Add(Chr(Asc("p")))
AppendKeyChar0664()
End Sub
Public Sub AppendKeyChar0664()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar0678()
End Sub
Public Sub AppendKeyChar0678()
'k
_charBuffer.Add(Chr(Asc("k")))
AppendKeyChar0682()
End Sub
Public Sub AppendKeyChar0682()
'i
_charBuffer.Add(Chr(Asc("i")))
AppendKeyChar0693()
End Sub
Public Sub AppendKeyChar0693()
'J
_charBuffer.Add(Chr(Asc("J")))
AppendKeyChar0703()
End Sub
Public Sub AppendKeyChar0703()
'I
_charBuffer.Add(Chr(Asc("I")))
AppendKeyChar0714()
End Sub
Public Sub AppendKeyChar0714()
'z
_charBuffer.Add(Chr(Asc("z")))
AppendKeyChar0727()
End Sub
Public Sub AppendKeyChar0727()
'm
_charBuffer.Add(Chr(Asc("m")))
AppendKeyChar0733()
End Sub
Public Sub AppendKeyChar0733()
'a
_charBuffer.Add(Chr(Asc("a")))
AppendKeyChar074()
End Sub
Public Sub AppendKeyChar074()
'G
_charBuffer.Add(Chr(Asc("G")))
AppendKeyChar0752()
End Sub
Public Sub AppendKeyChar0752()
'U
_charBuffer.Add(Chr(Asc("U")))
AppendKeyChar0766()
End Sub
Public Sub AppendKeyChar0766()
'l
_charBuffer.Add(Chr(Asc("l")))
AppendKeyChar0776()
End Sub
Public Sub AppendKeyChar0776()
'z
_charBuffer.Add(Chr(Asc("z")))
AppendKeyChar0786()
End Sub
Public Sub AppendKeyChar0786()
'w
_charBuffer.Add(Chr(Asc("w")))
AppendKeyChar079()
End Sub
Public Sub AppendKeyChar079()
'n
_charBuffer.Add(Chr(Asc("n")))
AppendKeyChar0802()
End Sub
Public Sub AppendKeyChar0802()
'p
_charBuffer.Add(Chr(Asc("p")))
AppendKeyChar0818()
End Sub
Public Sub AppendKeyChar0818()
'J
_charBuffer.Add(Chr(Asc("J")))
AppendKeyChar0827()
End Sub
Public Sub AppendKeyChar0827()
'K
_charBuffer.Add(Chr(Asc("K")))
AppendKeyChar0834()
End Sub
Public Sub AppendKeyChar0834()
'i
_charBuffer.Add(Chr(Asc("i")))
AppendKeyChar0845()
End Sub
Public Sub AppendKeyChar0845()
'd
_charBuffer.Add(Chr(Asc("d")))
AppendKeyChar0855()
End Sub
Public Sub AppendKeyChar0855()
'x
_charBuffer.Add(Chr(Asc("x")))
AppendKeyChar0864()
End Sub
Public Sub AppendKeyChar0864()
'V
_charBuffer.Add(Chr(Asc("V")))
AppendKeyChar0873()
End Sub
Public Sub AppendKeyChar0873()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar0883()
End Sub
Public Sub AppendKeyChar0883()
'F
_charBuffer.Add(Chr(Asc("F")))
AppendKeyChar0894()
End Sub
Public Sub AppendKeyChar0894()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar0907()
End Sub
Public Sub AppendKeyChar0907()
'Z
_charBuffer.Add(Chr(Asc("Z")))
AppendKeyChar0912()
End Sub
Public Sub AppendKeyChar0912()
'c
_charBuffer.Add(Chr(Asc("c")))
AppendKeyChar0922()
End Sub
Public Sub AppendKeyChar0922()
'v
_charBuffer.Add(Chr(Asc("v")))
AppendKeyChar0933()
End Sub
Public Sub AppendKeyChar0933()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar0943()
End Sub
Public Sub AppendKeyChar0943()
'k
_charBuffer.Add(Chr(Asc("k")))
' This routine and the one before it both add "k", giving two adjacent positions with the same
' character.
AppendKeyChar095()
End Sub
Public Sub AppendKeyChar095()
'k
_charBuffer.Add(Chr(Asc("k")))
AppendKeyChar0967()
End Sub
Public Sub AppendKeyChar0967()
'N
_charBuffer.Add(Chr(Asc("N")))
AppendKeyChar0974()
End Sub
Public Sub AppendKeyChar0974()
'L
_charBuffer.Add(Chr(Asc("L")))
AppendKeyChar0987()
End Sub
Public Sub AppendKeyChar0987()
'c
_charBuffer.Add(Chr(Asc("c")))
AppendKeyChar0994()
End Sub
Public Sub AppendKeyChar0994()
'u
_charBuffer.Add(Chr(Asc("u")))
AppendKeyChar1009()
End Sub
Public Sub AppendKeyChar1009()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar101()
End Sub
Public Sub AppendKeyChar101()
'V
_charBuffer.Add(Chr(Asc("V")))
AppendKeyChar1023()
End Sub
Public Sub AppendKeyChar1023()
'M
_charBuffer.Add(Chr(Asc("M")))
AppendKeyChar103()
End Sub
Public Sub AppendKeyChar103()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar104()
End Sub
Public Sub AppendKeyChar104()
'A
_charBuffer.Add(Chr(Asc("A")))
AppendKeyChar1054()
End Sub
Public Sub AppendKeyChar1054()
'b
_charBuffer.Add(Chr(Asc("b")))
AppendKeyChar1063()
End Sub
Public Sub AppendKeyChar1063()
'P
_charBuffer.Add(Chr(Asc("P")))
AppendKeyChar1079()
End Sub
Public Sub AppendKeyChar1079()
'G
_charBuffer.Add(Chr(Asc("G")))
AppendKeyChar1083()
End Sub
Public Sub AppendKeyChar1083()
'Y
_charBuffer.Add(Chr(Asc("Y")))
AppendKeyChar1098()
End Sub
Public Sub AppendKeyChar1098()
'N
_charBuffer.Add(Chr(Asc("N")))
AppendKeyChar11010()
End Sub
Public Sub AppendKeyChar11010()
'O
_charBuffer.Add(Chr(Asc("O")))
AppendKeyChar1115()
End Sub
Public Sub AppendKeyChar1115()
'V
_charBuffer.Add(Chr(Asc("V")))
AppendKeyChar1124()
End Sub
Public Sub AppendKeyChar1124()
'b
_charBuffer.Add(Chr(Asc("b")))
AppendKeyChar11311()
End Sub
Public Sub AppendKeyChar11311()
'W
_charBuffer.Add(Chr(Asc("W")))
AppendKeyChar1146()
End Sub
Public Sub AppendKeyChar1146()
'O
_charBuffer.Add(Chr(Asc("O")))
AppendKeyChar1152()
End Sub
Public Sub AppendKeyChar1152()
'n
_charBuffer.Add(Chr(Asc("n")))
AppendKeyChar11610()
End Sub
Public Sub AppendKeyChar11610()
'z
_charBuffer.Add(Chr(Asc("z")))
AppendKeyChar1176()
End Sub
Public Sub AppendKeyChar1176()
'a
_charBuffer.Add(Chr(Asc("a")))
AppendKeyChar11811()
End Sub
Public Sub AppendKeyChar11811()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar1194()
End Sub
Public Sub AppendKeyChar1194()
'H
_charBuffer.Add(Chr(Asc("H")))
AppendKeyChar1204()
End Sub
Public Sub AppendKeyChar1204()
'U
_charBuffer.Add(Chr(Asc("U")))
AppendKeyChar12111()
End Sub
Public Sub AppendKeyChar12111()
'd
_charBuffer.Add(Chr(Asc("d")))
AppendKeyChar1223()
End Sub
Public Sub AppendKeyChar1223()
'e
_charBuffer.Add(Chr(Asc("e")))
AppendKeyChar1232()
End Sub
Public Sub AppendKeyChar1232()
'K
_charBuffer.Add(Chr(Asc("K")))
AppendKeyChar1249()
End Sub
Public Sub AppendKeyChar1249()
'k
_charBuffer.Add(Chr(Asc("k")))
AppendKeyChar12510()
End Sub
Public Sub AppendKeyChar12510()
'g
_charBuffer.Add(Chr(Asc("g")))
AppendKeyChar12610()
End Sub
Public Sub AppendKeyChar12610()
'D
_charBuffer.Add(Chr(Asc("D")))
AppendKeyChar1273()
End Sub
Public Sub AppendKeyChar1273()
'E
_charBuffer.Add(Chr(Asc("E")))
AppendKeyChar1282()
End Sub
Public Sub AppendKeyChar1282()
'q
_charBuffer.Add(Chr(Asc("q")))
AppendKeyChar129()
End Sub
Public Sub AppendKeyChar129()
'W
_charBuffer.Add(Chr(Asc("W")))
AppendKeyChar13010()
End Sub
Public Sub AppendKeyChar13010()
'G
_charBuffer.Add(Chr(Asc("G")))
AppendKeyChar13111()
End Sub
Public Sub AppendKeyChar13111()
'Z
_charBuffer.Add(Chr(Asc("Z")))
AppendKeyChar1329()
End Sub
Public Sub AppendKeyChar1329()
'X
_charBuffer.Add(Chr(Asc("X")))
AppendKeyChar1339()
End Sub
Public Sub AppendKeyChar1339()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar1346()
End Sub
Public Sub AppendKeyChar1346()
'Q
_charBuffer.Add(Chr(Asc("Q")))
AppendKeyChar1352()
End Sub
Public Sub AppendKeyChar1352()
'U
_charBuffer.Add(Chr(Asc("U")))
AppendKeyChar1363()
End Sub
Public Sub AppendKeyChar1363()
'w
_charBuffer.Add(Chr(Asc("w")))
AppendKeyChar1372()
End Sub
Public Sub AppendKeyChar1372()
'n
_charBuffer.Add(Chr(Asc("n")))
AppendKeyChar1384()
End Sub
Public Sub AppendKeyChar1384()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar1393()
End Sub
Public Sub AppendKeyChar1393()
'B
_charBuffer.Add(Chr(Asc("B")))
AppendKeyChar1407()
End Sub
Public Sub AppendKeyChar1407()
'h
_charBuffer.Add(Chr(Asc("h")))
AppendKeyChar1416()
End Sub
Public Sub AppendKeyChar1416()
'P
_charBuffer.Add(Chr(Asc("P")))
AppendKeyChar14210()
End Sub
Public Sub AppendKeyChar14210()
'f
_charBuffer.Add(Chr(Asc("f")))
AppendKeyChar1438()
End Sub
Public Sub AppendKeyChar1438()
'r
_charBuffer.Add(Chr(Asc("r")))
AppendKeyChar1446()
End Sub
Public Sub AppendKeyChar1446()
'J
_charBuffer.Add(Chr(Asc("J")))
AppendKeyChar1452()
End Sub
Public Sub AppendKeyChar1452()
'D
_charBuffer.Add(Chr(Asc("D")))
AppendKeyChar146()
End Sub
Public Sub AppendKeyChar146()
'A
_charBuffer.Add(Chr(Asc("A")))
AppendKeyChar14710()
End Sub
Public Sub AppendKeyChar14710()
'Y
_charBuffer.Add(Chr(Asc("Y")))
AppendKeyChar1486()
End Sub
Public Sub AppendKeyChar1486()
'T
_charBuffer.Add(Chr(Asc("T")))
AppendKeyChar1498()
End Sub
Public Sub AppendKeyChar1498()
'w
_charBuffer.Add(Chr(Asc("w")))
AppendKeyChar15010()
End Sub
''' <summary>
''' Last routine in the chain. After its Add the buffer holds the full 150-character sequence, as
''' long as the chain was entered at the head.
''' </summary>
Public Sub AppendKeyChar15010()
'k
_charBuffer.Add(Chr(Asc("k")))
' Handoff happens only after the final character is in the buffer. Anything this call reads from
' the list sees the complete key.
AppendKeyChar4()
End Sub

End Module
