' A console program that builds a character buffer through a long chain of nested calls and copies
' that buffer into a list of nested string tuples. It then hands control to a worker thread for
' the prompt, while CheckPassword compares the user's input with one string read back from that
' list. The call order matters. AppendKeyChar01 must run before BuildTables, because BuildTables
' only copies what is already in _charBuffer. BuildTables must run before any check, since
' CheckPassword reads Entries by position. Entries is module-level state shared by the startup
' code and the worker thread, and it only ever grows.
Imports System.Threading
Imports System.Threading.Thread

Partial Module Module1

    ''' <summary>
    ''' Runs the setup in a fixed order: buffer first, then the table, then the prompt thread.
    ''' </summary>
    Sub Main()
        Console.Title = "       +++EasyCrackMe v2.1+++"
        Console.WriteLine("                         +++EasyCrackMe v2.1+++")
        ' Starts the append chain, in which each link adds one character and then calls the next
        ' link. When this call returns, every link reached along the chain has already run.
        AppendKeyChar01()

        ' Reads _charBuffer, so it has to come after the chain above or it would copy an empty
        ' buffer.
        BuildTables()

        ' The prompt runs on its own thread, so Main moves straight on to ReadKey and does not
        ' wait for it.
        StartVerificationThread()
        ' Blocks the main thread until a key is pressed. The worker thread is a foreground thread
        ' by default, so the process also stays alive until that thread finishes.
        Console.ReadKey()
    End Sub

    ''' <summary>
    ''' Wraps PromptForPassword in a new thread and starts it without keeping a reference, so
    ''' nothing here ever joins or stops it.
    ''' </summary>
    Private Sub StartVerificationThread()

        Dim tt As New Threading.Thread(AddressOf PromptForPassword)
        tt.Start()
    End Sub

    ''' <summary>
    ''' Holds the characters appended by the chain, in call order. BuildTables reads it by index.
    ''' </summary>
    Private _charBuffer As New List(Of Char)
    ''' <summary>
    ''' Each entry nests a pair of strings inside two single-item tuples. The shown code reads only
    ''' the innermost Item1 back, as the text used for comparison.
    ''' </summary>
    Private Entries As New List(Of Tuple(Of Tuple(Of Tuple(Of String, String))))

    Private PendingEntries As New List(Of Tuple(Of Tuple(Of Tuple(Of String, String))))


    ''' <summary>
    ''' Fills Entries in a fixed layout: two fixed pairs first, then one pair per buffer character,
    ''' then one trailing pair. With a buffer of N characters this gives N + 3 entries, so buffer
    ''' character k sits at index k + 2.
    ''' </summary>
    Private Sub BuildTables()
        ' Index 0 and index 1 are fixed entries. Both come before the buffer characters and so
        ' shift every later index by two.
        Entries.Add(Tuple.Create(Tuple.Create(Tuple.Create("A", "b"))))

        Entries.Add(Tuple.Create(Tuple.Create(Tuple.Create("<>", "b"))))

        ' Walks the buffer from the first character to the last, keeping the order in which the
        ' chain appended them.
        For i = 0 To _charBuffer.Count - 1


            ' Appending a space and then trimming gives back the same one-character string for any
            ' non-whitespace character. As a result, both strings in the pair equal that
            ' character.
            Entries.Add(Tuple.Create(Tuple.Create(Tuple.Create(_charBuffer(i).ToString(), (_charBuffer(i).ToString() & " ").Trim()))))


        Next

        ' Counts down with a step of minus the buffer length. For a buffer of 128 characters, i
        ' starts at 127 and the next value, 127 - 128 = -1, is already past 0. The body therefore
        ' runs exactly once whenever the buffer is non-empty.
        For i = _charBuffer.Count - 1 To 0 Step -_charBuffer.Count

            ' The join produces the text "0$1$...$99". Skip(40) on a string returns a character
            ' sequence, and ToString on that sequence gives the sequence object's type name, not
            ' the skipped characters. The second string is copied from the entry added just
            ' before, which is the last buffer character.
            Entries.Add(Tuple.Create(Tuple.Create(Tuple.Create(String.Join("$", From s In Enumerable.Range(0, 100) Select s).Skip(40).ToString(),
                Entries(Entries.Count() - 1).Item1.Item1.Item1))))

        Next


    End Sub

    ''' <summary>
    ''' Appends more entries on every call, so Entries keeps growing across repeated checks. It then
    ''' picks one entry by fixed position and returns whether its text equals the input exactly.
    ''' </summary>
    Public Function CheckPassword(ByVal input As String) As Boolean
        ' Takes the ten numbers 10 through 29, filters them with IsEven, and wraps each one that
        ' passes with WrapNumberString. The results are appended after everything BuildTables
        ' added.
        Entries.AddRange(Enumerable.Range(10, 20).Where(AddressOf IsEven).Select(Of Tuple(Of Tuple(Of Tuple(Of String, String))))(AddressOf WrapNumberString).ToArray)
        ' The last entry is dropped, and then index 10001 of what remains is read, so the list
        ' must hold more than 10002 entries. Reversing the characters twice restores their
        ' original order, and joining with an empty separator rebuilds the same string. Trim and
        ' the space removal then strip any whitespace-only padding.
        Dim f = String.Join(String.Empty, Entries.Take(Entries.Count - 1).Skip(0).ToArray()(10001).Item1.Item1.Item1.Reverse().Reverse()).Trim().Replace(" ", String.Empty)

        ' Uses the VB = operator on strings, which compares case-sensitively under the default
        ' Option Compare Binary. Leading or trailing spaces in the input are not removed, so they
        ' make the match fail.
        Return (f = input)

    End Function

#Region "Main Code"
    ''' <summary>
    ''' First link in the chain. Every link in this region appends exactly one character and then
    ''' calls the next link, so the nesting depth grows by one frame per character.
    ''' </summary>
    Sub AppendKeyChar01()
        _charBuffer.Add("w"c)
        AppendKeyChar02()
    End Sub
    Sub AppendKeyChar02()
        _charBuffer.Add("A"c)
        AppendKeyChar03()
    End Sub
    Sub AppendKeyChar03()
        _charBuffer.Add("s"c)
        AppendKeyChar04()
    End Sub
    Sub AppendKeyChar04()
        _charBuffer.Add("Z"c)
        AppendKeyChar05()
    End Sub
    Sub AppendKeyChar05()
        _charBuffer.Add("p"c)
        AppendKeyChar06()
    End Sub
    Sub AppendKeyChar06()
        _charBuffer.Add("Y"c)
        AppendKeyChar07()
    End Sub
    Sub AppendKeyChar07()
        _charBuffer.Add("P"c)
        AppendKeyChar08()
    End Sub
    Sub AppendKeyChar08()
        _charBuffer.Add("Z"c)
        AppendKeyChar09()
    End Sub
    Sub AppendKeyChar09()
        _charBuffer.Add("n"c)
        AppendKeyChar1011()
    End Sub
    ''' <summary>
    ''' The link names are not numbered in order, so follow the call inside each link rather than
    ''' the names to know which link runs next.
    ''' </summary>
    Sub AppendKeyChar1011()
        _charBuffer.Add("I"c)
        AppendKeyChar1111()
    End Sub
    Sub AppendKeyChar1111()
        _charBuffer.Add("z"c)
        AppendKeyChar12()
    End Sub
    Sub AppendKeyChar12()
        _charBuffer.Add("j"c)
        AppendKeyChar1320()
    End Sub
    Sub AppendKeyChar1320()
        _charBuffer.Add("I"c)
        AppendKeyChar14()
    End Sub
    Sub AppendKeyChar14()
        _charBuffer.Add("K"c)
        AppendKeyChar152()
    End Sub
    Sub AppendKeyChar152()
        _charBuffer.Add("N"c)
        AppendKeyChar163()
    End Sub
    Sub AppendKeyChar163()
        _charBuffer.Add("e"c)
        AppendKeyChar172()
    End Sub
    Sub AppendKeyChar172()
        _charBuffer.Add("W"c)
        AppendKeyChar182()
    End Sub
    Sub AppendKeyChar182()
        _charBuffer.Add("A"c)
        AppendKeyChar194()
    End Sub
    Sub AppendKeyChar194()
        _charBuffer.Add("G"c)
        AppendKeyChar203()
    End Sub
    Sub AppendKeyChar203()
        _charBuffer.Add("t"c)
        AppendKeyChar213()
    End Sub
    Sub AppendKeyChar213()
        _charBuffer.Add("V"c)
        AppendKeyChar22()
    End Sub
    Sub AppendKeyChar22()
        _charBuffer.Add("k"c)
        AppendKeyChar233()
    End Sub
    Sub AppendKeyChar233()
        _charBuffer.Add("T"c)
        AppendKeyChar244()
    End Sub
    Sub AppendKeyChar244()
        _charBuffer.Add("y"c)
        AppendKeyChar25()
    End Sub
    Sub AppendKeyChar25()
        _charBuffer.Add("I"c)
        AppendKeyChar263()
    End Sub
    Sub AppendKeyChar263()
        _charBuffer.Add("h"c)
        AppendKeyChar273()
    End Sub
    Sub AppendKeyChar273()
        _charBuffer.Add("w"c)
        AppendKeyChar28()
    End Sub
    Sub AppendKeyChar28()
        _charBuffer.Add("D"c)
        AppendKeyChar293()
    End Sub
    Sub AppendKeyChar293()
        _charBuffer.Add("w"c)
        AppendKeyChar303()
    End Sub
    Sub AppendKeyChar303()
        _charBuffer.Add("l"c)
        AppendKeyChar312()
    End Sub
    Sub AppendKeyChar312()
        _charBuffer.Add("c"c)
        AppendKeyChar32()
    End Sub
    Sub AppendKeyChar32()
        _charBuffer.Add("d"c)
        AppendKeyChar332()
    End Sub
    Sub AppendKeyChar332()
        _charBuffer.Add("p"c)
        AppendKeyChar342()
    End Sub
    Sub AppendKeyChar342()
        _charBuffer.Add("T"c)
        AppendKeyChar354()
    End Sub
    Sub AppendKeyChar354()
        _charBuffer.Add("P"c)
        AppendKeyChar364()
    End Sub
    Sub AppendKeyChar364()
        _charBuffer.Add("f"c)
        AppendKeyChar37()
    End Sub
    Sub AppendKeyChar37()
        _charBuffer.Add("F"c)
        AppendKeyChar384()
    End Sub
    Sub AppendKeyChar384()
        _charBuffer.Add("s"c)
        AppendKeyChar392()
    End Sub
    Sub AppendKeyChar392()
        _charBuffer.Add("t"c)
        AppendKeyChar40()
    End Sub
    Sub AppendKeyChar40()
        _charBuffer.Add("Q"c)
        AppendKeyChar413()
    End Sub
    Sub AppendKeyChar413()
        _charBuffer.Add("c"c)
        AppendKeyChar422()
    End Sub
    Sub AppendKeyChar422()
        _charBuffer.Add("R"c)
        AppendKeyChar43()
    End Sub
    Sub AppendKeyChar43()
        _charBuffer.Add("G"c)
        AppendKeyChar444()
    End Sub
    Sub AppendKeyChar444()
        _charBuffer.Add("B"c)
        AppendKeyChar452()
    End Sub
    Sub AppendKeyChar452()
        _charBuffer.Add("R"c)
        AppendKeyChar464()
    End Sub
    Sub AppendKeyChar464()
        _charBuffer.Add("Y"c)
        AppendKeyChar474()
    End Sub
    Sub AppendKeyChar474()
        _charBuffer.Add("f"c)
        AppendKeyChar482()
    End Sub
    Sub AppendKeyChar482()
        _charBuffer.Add("z"c)
        AppendKeyChar49()
    End Sub
    Sub AppendKeyChar49()
        _charBuffer.Add("t"c)
        AppendKeyChar502()
    End Sub
    Sub AppendKeyChar502()
        _charBuffer.Add("l"c)
        AppendKeyChar512()
    End Sub
    Sub AppendKeyChar512()
        _charBuffer.Add("p"c)
        AppendKeyChar523()
    End Sub
    Sub AppendKeyChar523()
        _charBuffer.Add("R"c)
        AppendKeyChar53()
    End Sub
    Sub AppendKeyChar53()
        _charBuffer.Add("Q"c)
        AppendKeyChar542()
    End Sub
    Sub AppendKeyChar542()
        _charBuffer.Add("X"c)
        AppendKeyChar552()
    End Sub
    Sub AppendKeyChar552()
        _charBuffer.Add("V"c)
        AppendKeyChar563()
    End Sub
    Sub AppendKeyChar563()
        _charBuffer.Add("L"c)
        AppendKeyChar572()
    End Sub
    Sub AppendKeyChar572()
        _charBuffer.Add("h"c)
        AppendKeyChar58()
    End Sub
    ''' <summary>
    ''' Changing or removing any link's character changes the buffer and every Entries index derived
    ''' from it after that point.
    ''' </summary>
    Sub AppendKeyChar58()
        _charBuffer.Add("u"c)
        AppendKeyChar594()
    End Sub
    Sub AppendKeyChar594()
        _charBuffer.Add("R"c)
        AppendKeyChar603()
    End Sub
    Sub AppendKeyChar603()
        _charBuffer.Add("I"c)
        AppendKeyChar61()
    End Sub
    Sub AppendKeyChar61()
        _charBuffer.Add("c"c)
        AppendKeyChar622()
    End Sub
    Sub AppendKeyChar622()
        _charBuffer.Add("M"c)
        AppendKeyChar634()
    End Sub
    Sub AppendKeyChar634()
        _charBuffer.Add("d"c)
        AppendKeyChar642()
    End Sub
    Sub AppendKeyChar642()
        _charBuffer.Add("C"c)
        AppendKeyChar653()
    End Sub
    Sub AppendKeyChar653()
        _charBuffer.Add("f"c)
        AppendKeyChar663()
    End Sub
    Sub AppendKeyChar663()
        _charBuffer.Add("W"c)
        AppendKeyChar673()
    End Sub
    Sub AppendKeyChar673()
        _charBuffer.Add("t"c)
        AppendKeyChar684()
    End Sub
    Sub AppendKeyChar684()
        _charBuffer.Add("p"c)
        AppendKeyChar69()
    End Sub
    Sub AppendKeyChar69()
        _charBuffer.Add("v"c)
        AppendKeyChar702()
    End Sub
    Sub AppendKeyChar702()
        _charBuffer.Add("i"c)
        AppendKeyChar713()
    End Sub
    Sub AppendKeyChar713()
        _charBuffer.Add("Z"c)
        AppendKeyChar724()
    End Sub
    Sub AppendKeyChar724()
        _charBuffer.Add("d"c)
        AppendKeyChar733()
    End Sub
    Sub AppendKeyChar733()
        _charBuffer.Add("G"c)
        AppendKeyChar74()
    End Sub
    Sub AppendKeyChar74()
        _charBuffer.Add("q"c)
        AppendKeyChar754()
    End Sub
    Sub AppendKeyChar754()
        _charBuffer.Add("Q"c)
        AppendKeyChar76()
    End Sub
    Sub AppendKeyChar76()
        _charBuffer.Add("E"c)
        AppendKeyChar773()
    End Sub
    Sub AppendKeyChar773()
        _charBuffer.Add("e"c)
        AppendKeyChar782()
    End Sub
    Sub AppendKeyChar782()
        _charBuffer.Add("R"c)
        AppendKeyChar793()
    End Sub
    Sub AppendKeyChar793()
        _charBuffer.Add("g"c)
        AppendKeyChar802()
    End Sub
    Sub AppendKeyChar802()
        _charBuffer.Add("j"c)
        AppendKeyChar81()
    End Sub
    Sub AppendKeyChar81()
        _charBuffer.Add("B"c)
        AppendKeyChar822()
    End Sub
    Sub AppendKeyChar822()
        _charBuffer.Add("w"c)
        AppendKeyChar834()
    End Sub
    Sub AppendKeyChar834()
        _charBuffer.Add("J"c)
        AppendKeyChar842()
    End Sub
    Sub AppendKeyChar842()
        _charBuffer.Add("K"c)
        AppendKeyChar852()
    End Sub
    Sub AppendKeyChar852()
        _charBuffer.Add("v"c)
        AppendKeyChar864()
    End Sub
    Sub AppendKeyChar864()
        _charBuffer.Add("L"c)
        AppendKeyChar873()
    End Sub
    Sub AppendKeyChar873()
        _charBuffer.Add("N"c)
        AppendKeyChar88()
    End Sub
    Sub AppendKeyChar88()
        _charBuffer.Add("S"c)
        AppendKeyChar893()
    End Sub
    Sub AppendKeyChar893()
        _charBuffer.Add("x"c)
        AppendKeyChar90()
    End Sub
    Sub AppendKeyChar90()
        _charBuffer.Add("D"c)
        AppendKeyChar91()
    End Sub
    Sub AppendKeyChar91()
        _charBuffer.Add("y"c)
        AppendKeyChar924()
    End Sub
    Sub AppendKeyChar924()
        _charBuffer.Add("L"c)
        AppendKeyChar932()
    End Sub
    Sub AppendKeyChar932()
        _charBuffer.Add("b"c)
        AppendKeyChar943()
    End Sub
    Sub AppendKeyChar943()
        _charBuffer.Add("l"c)
        AppendKeyChar954()
    End Sub
    Sub AppendKeyChar954()
        _charBuffer.Add("n"c)
        AppendKeyChar962()
    End Sub
    Sub AppendKeyChar962()
        _charBuffer.Add("Q"c)
        AppendKeyChar97()
    End Sub
    Sub AppendKeyChar97()
        _charBuffer.Add("o"c)
        AppendKeyChar984()
    End Sub
    Sub AppendKeyChar984()
        _charBuffer.Add("E"c)
        AppendKeyChar99()
    End Sub
    Sub AppendKeyChar99()
        _charBuffer.Add("V"c)
        AppendKeyChar10010()
    End Sub
    Sub AppendKeyChar10010()
        _charBuffer.Add("v"c)
        AppendKeyChar1013()
    End Sub
    Sub AppendKeyChar1013()
        _charBuffer.Add("f"c)
        AppendKeyChar1025()
    End Sub
    Sub AppendKeyChar1025()
        _charBuffer.Add("q"c)
        AppendKeyChar10311()
    End Sub
    Sub AppendKeyChar10311()
        _charBuffer.Add("D"c)
        AppendKeyChar10412()
    End Sub
    Sub AppendKeyChar10412()
        _charBuffer.Add("L"c)
        AppendKeyChar1053()
    End Sub
    Sub AppendKeyChar1053()
        _charBuffer.Add("M"c)
        AppendKeyChar106()
    End Sub
    Sub AppendKeyChar106()
        _charBuffer.Add("M"c)
        AppendKeyChar1072()
    End Sub
    Sub AppendKeyChar1072()
        _charBuffer.Add("K"c)
        AppendKeyChar1085()
    End Sub
    Sub AppendKeyChar1085()
        _charBuffer.Add("a"c)
        AppendKeyChar10913()
    End Sub
    Sub AppendKeyChar10913()
        _charBuffer.Add("G"c)
        AppendKeyChar1108()
    End Sub
    Sub AppendKeyChar1108()
        _charBuffer.Add("R"c)
        AppendKeyChar1114()
    End Sub
    Sub AppendKeyChar1114()
        _charBuffer.Add("g"c)
        AppendKeyChar1123()
    End Sub
    Sub AppendKeyChar1123()
        _charBuffer.Add("P"c)
        AppendKeyChar1135()
    End Sub
    Sub AppendKeyChar1135()
        _charBuffer.Add("N"c)
        AppendKeyChar1145()
    End Sub
    Sub AppendKeyChar1145()
        _charBuffer.Add("h"c)
        AppendKeyChar11511()
    End Sub
    Sub AppendKeyChar11511()
        _charBuffer.Add("G"c)
        AppendKeyChar1163()
    End Sub
    Sub AppendKeyChar1163()
        _charBuffer.Add("g"c)
        AppendKeyChar1172()
    End Sub
    Sub AppendKeyChar1172()
        _charBuffer.Add("C"c)
        AppendKeyChar11812()
    End Sub
    Sub AppendKeyChar11812()
        _charBuffer.Add("S"c)
        AppendKeyChar1195()
    End Sub
    Sub AppendKeyChar1195()
        _charBuffer.Add("G"c)
        AppendKeyChar1206()
    End Sub
    Sub AppendKeyChar1206()
        _charBuffer.Add("T"c)
        AppendKeyChar1218()
    End Sub
    Sub AppendKeyChar1218()
        _charBuffer.Add("J"c)
        AppendKeyChar1224()
    End Sub
    Sub AppendKeyChar1224()
        _charBuffer.Add("a"c)
        AppendKeyChar1239()
    End Sub
    Sub AppendKeyChar1239()
        _charBuffer.Add("r"c)
        AppendKeyChar1243()
    End Sub
    Sub AppendKeyChar1243()
        _charBuffer.Add("s"c)
        AppendKeyChar1252()
    End Sub
    Sub AppendKeyChar1252()
        _charBuffer.Add("j"c)
        AppendKeyChar12611()
    End Sub
    Sub AppendKeyChar12611()
        _charBuffer.Add("N"c)
        AppendKeyChar1278()
    End Sub
    Sub AppendKeyChar1278()
        _charBuffer.Add("B"c)
        AppendKeyChar1286()
    End Sub
    ''' <summary>
    ''' The last link in this region, bringing the characters it appends to 128 in total.
    ''' </summary>
    Sub AppendKeyChar1286()
        _charBuffer.Add("V"c)
        ' The chain continues in AppendCharStep00112, so the final buffer length and contents also
        ' depend on what that method adds.
        AppendCharStep00112()
    End Sub
#End Region
End Module
