' Builds a fixed sequence of characters in the module's shared _charBuffer, runs a console
' password loop, and reads from the buffer through CodeGenerator. The AppendCharStep methods form
' one call chain: each adds a single character and then calls its successor. Starting at
' AppendCharStep158 therefore fills the buffer with all 101 characters in a set order, while
' entering further down adds only the remaining tail. PromptForPassword reads console lines and
' leaves the judgement to CheckPassword. CodeGenerator indexes into the same buffer, so the chain
' has to run before EncodeValue is used with a multiplier that reaches into it.
Imports System.Text

Partial Module Module1

    ''' <summary>
    ''' Head of the chain, where control passes through 101 nested calls that each add one
    ''' character. The numeric suffixes in the method names do not follow the call order, so when
    ''' reordering or inserting a step, follow the call at the end of each body rather than the
    ''' names.
    ''' </summary>
    Sub AppendCharStep158()
        _charBuffer.Add("Z"c)
        ' Each step calls the next only after its own Add, which keeps the characters in call
        ' order. Swapping the Add and the call in every step would reverse the whole sequence.
        AppendCharStep218()
    End Sub

    Sub AppendCharStep218()
        _charBuffer.Add("L"c)
        AppendCharStep315()
    End Sub

    Sub AppendCharStep315()
        _charBuffer.Add("f"c)
        AppendCharStep4()
    End Sub

    Sub AppendCharStep4()
        _charBuffer.Add("S"c)
        AppendCharStep5()
    End Sub

    Sub AppendCharStep5()
        _charBuffer.Add("H"c)
        AppendCharStep620()
    End Sub

    Sub AppendCharStep620()
        _charBuffer.Add("Q"c)
        AppendCharStep711()
    End Sub

    Sub AppendCharStep711()
        _charBuffer.Add("k"c)
        AppendCharStep821()
    End Sub

    Sub AppendCharStep821()
        _charBuffer.Add("t"c)
        AppendCharStep918()
    End Sub

    Sub AppendCharStep918()
        _charBuffer.Add("q"c)
        AppendCharStep1020()
    End Sub

    Sub AppendCharStep1020()
        _charBuffer.Add("L"c)
        AppendCharStep1130()
    End Sub

    Sub AppendCharStep1130()
        _charBuffer.Add("A"c)
        AppendCharStep1220()
    End Sub

    Sub AppendCharStep1220()
        _charBuffer.Add("X"c)
        AppendCharStep134()
    End Sub

    Sub AppendCharStep134()
        _charBuffer.Add("I"c)
        AppendCharStep1430()
    End Sub

    Sub AppendCharStep1430()
        _charBuffer.Add("u"c)
        AppendCharStep1511()
    End Sub

    Sub AppendCharStep1511()
        _charBuffer.Add("H"c)
        AppendCharStep162()
    End Sub

    Sub AppendCharStep162()
        _charBuffer.Add("g"c)
        AppendCharStep176()
    End Sub

    Sub AppendCharStep176()
        _charBuffer.Add("L"c)
        AppendCharStep186()
    End Sub

    Sub AppendCharStep186()
        _charBuffer.Add("T"c)
        AppendCharStep197()
    End Sub

    Sub AppendCharStep197()
        _charBuffer.Add("G"c)
        AppendCharStep202()
    End Sub

    Sub AppendCharStep202()
        _charBuffer.Add("W"c)
        AppendCharStep213()
    End Sub

    Sub AppendCharStep213()
        _charBuffer.Add("k"c)
        AppendCharStep222()
    End Sub

    Sub AppendCharStep222()
        _charBuffer.Add("Q"c)
        AppendCharStep233()
    End Sub

    Sub AppendCharStep233()
        _charBuffer.Add("f"c)
        AppendCharStep242()
    End Sub

    Sub AppendCharStep242()
        _charBuffer.Add("E"c)
        AppendCharStep257()
    End Sub

    Sub AppendCharStep257()
        _charBuffer.Add("Y"c)
        AppendCharStep262()
    End Sub

    Sub AppendCharStep262()
        _charBuffer.Add("s"c)
        AppendCharStep273()
    End Sub

    Sub AppendCharStep273()
        _charBuffer.Add("y"c)
        AppendCharStep283()
    End Sub

    Sub AppendCharStep283()
        _charBuffer.Add("C"c)
        AppendCharStep299()
    End Sub

    Sub AppendCharStep299()
        _charBuffer.Add("y"c)
        AppendCharStep308()
    End Sub

    Sub AppendCharStep308()
        _charBuffer.Add("A"c)
        AppendCharStep319()
    End Sub

    Sub AppendCharStep319()
        _charBuffer.Add("N"c)
        AppendCharStep329()
    End Sub

    Sub AppendCharStep329()
        _charBuffer.Add("n"c)
        AppendCharStep332()
    End Sub

    Sub AppendCharStep332()
        _charBuffer.Add("k"c)
        AppendCharStep3452()
    End Sub

    Sub AppendCharStep3452()
        _charBuffer.Add("q"c)
        AppendCharStep356()
    End Sub

    Sub AppendCharStep356()
        _charBuffer.Add("m"c)
        AppendCharStep369()
    End Sub

    Sub AppendCharStep369()
        _charBuffer.Add("n"c)
        AppendCharStep375()
    End Sub

    Sub AppendCharStep375()
        _charBuffer.Add("U"c)
        AppendCharStep388()
    End Sub

    Sub AppendCharStep388()
        _charBuffer.Add("y"c)
        AppendCharStep398()
    End Sub

    Sub AppendCharStep398()
        _charBuffer.Add("o"c)
        AppendCharStep402()
    End Sub

    Sub AppendCharStep402()
        _charBuffer.Add("P"c)
        AppendCharStep412()
    End Sub

    Sub AppendCharStep412()
        _charBuffer.Add("N"c)
        AppendCharStep422()
    End Sub

    Sub AppendCharStep422()
        _charBuffer.Add("w"c)
        AppendCharStep433()
    End Sub

    Sub AppendCharStep433()
        _charBuffer.Add("Q"c)
        AppendCharStep448()
    End Sub

    Sub AppendCharStep448()
        _charBuffer.Add("c"c)
        AppendCharStep452()
    End Sub

    Sub AppendCharStep452()
        _charBuffer.Add("X"c)
        AppendCharStep464()
    End Sub

    Sub AppendCharStep464()
        _charBuffer.Add("y"c)
        AppendCharStep477()
    End Sub

    Sub AppendCharStep477()
        _charBuffer.Add("E"c)
        AppendCharStep484()
    End Sub

    Sub AppendCharStep484()
        _charBuffer.Add("Y"c)
        AppendCharStep49()
    End Sub

    Sub AppendCharStep49()
        ' Nothing in the chain removes entries, so running it a second time appends another copy
        ' after the first rather than replacing it.
        _charBuffer.Add("T"c)
        AppendCharStep50()
    End Sub

    Sub AppendCharStep50()
        _charBuffer.Add("J"c)
        AppendCharStep512()
    End Sub

    Sub AppendCharStep512()
        _charBuffer.Add("j"c)
        AppendCharStep524()
    End Sub

    Sub AppendCharStep524()
        _charBuffer.Add("q"c)
        AppendCharStep53()
    End Sub

    Sub AppendCharStep53()
        _charBuffer.Add("v"c)
        AppendCharStep5410()
    End Sub

    Sub AppendCharStep5410()
        _charBuffer.Add("o"c)
        AppendCharStep557()
    End Sub

    Sub AppendCharStep557()
        _charBuffer.Add("F"c)
        AppendCharStep563()
    End Sub

    Sub AppendCharStep563()
        _charBuffer.Add("I"c)
        AppendCharStep573()
    End Sub

    Sub AppendCharStep573()
        _charBuffer.Add("g"c)
        AppendCharStep586()
    End Sub

    Sub AppendCharStep586()
        _charBuffer.Add("a"c)
        AppendCharStep598()
    End Sub

    Sub AppendCharStep598()
        _charBuffer.Add("u"c)
        AppendCharStep607()
    End Sub

    Sub AppendCharStep607()
        _charBuffer.Add("P"c)
        AppendCharStep6111()
    End Sub

    Sub AppendCharStep6111()
        _charBuffer.Add("R"c)
        AppendCharStep626()
    End Sub

    Sub AppendCharStep626()
        _charBuffer.Add("h"c)
        AppendCharStep639()
    End Sub

    Sub AppendCharStep639()
        _charBuffer.Add("u"c)
        AppendCharStep647()
    End Sub

    Sub AppendCharStep647()
        _charBuffer.Add("p"c)
        AppendCharStep658()
    End Sub

    Sub AppendCharStep658()
        _charBuffer.Add("x"c)
        AppendCharStep662()
    End Sub

    Sub AppendCharStep662()
        _charBuffer.Add("M"c)
        AppendCharStep673()
    End Sub

    Sub AppendCharStep673()
        _charBuffer.Add("m"c)
        AppendCharStep685()
    End Sub

    Sub AppendCharStep685()
        _charBuffer.Add("R"c)
        AppendCharStep695()
    End Sub

    Sub AppendCharStep695()
        _charBuffer.Add("H"c)
        AppendCharStep707()
    End Sub

    Sub AppendCharStep707()
        _charBuffer.Add("T"c)
        AppendCharStep714()
    End Sub

    Sub AppendCharStep714()
        _charBuffer.Add("L"c)
        AppendCharStep722()
    End Sub

    Sub AppendCharStep722()
        _charBuffer.Add("M"c)
        AppendCharStep734()
    End Sub

    Sub AppendCharStep734()
        _charBuffer.Add("f"c)
        AppendCharStep746()
    End Sub

    Sub AppendCharStep746()
        _charBuffer.Add("r"c)
        AppendCharStep754()
    End Sub

    Sub AppendCharStep754()
        _charBuffer.Add("J"c)
        AppendCharStep764()
    End Sub

    Sub AppendCharStep764()
        _charBuffer.Add("n"c)
        AppendCharStep779()
    End Sub

    Sub AppendCharStep779()
        _charBuffer.Add("A"c)
        AppendCharStep784()
    End Sub

    Sub AppendCharStep784()
        _charBuffer.Add("C"c)
        AppendCharStep794()
    End Sub

    Sub AppendCharStep794()
        _charBuffer.Add("g"c)
        AppendCharStep802()
    End Sub

    Sub AppendCharStep802()
        _charBuffer.Add("Z"c)
        AppendCharStep81()
    End Sub

    Sub AppendCharStep81()
        _charBuffer.Add("n"c)
        AppendCharStep827()
    End Sub

    Sub AppendCharStep827()
        _charBuffer.Add("Z"c)
        AppendCharStep83()
    End Sub

    Sub AppendCharStep83()
        _charBuffer.Add("i"c)
        AppendCharStep846()
    End Sub

    Sub AppendCharStep846()
        _charBuffer.Add("p"c)
        AppendCharStep852()
    End Sub

    Sub AppendCharStep852()
        _charBuffer.Add("R"c)
        AppendCharStep866()
    End Sub

    Sub AppendCharStep866()
        _charBuffer.Add("X"c)
        AppendCharStep874()
    End Sub

    Sub AppendCharStep874()
        _charBuffer.Add("s"c)
        AppendCharStep88()
    End Sub

    Sub AppendCharStep88()
        _charBuffer.Add("w"c)
        AppendCharStep895()
    End Sub

    Sub AppendCharStep895()
        _charBuffer.Add("l"c)
        AppendCharStep907()
    End Sub

    Sub AppendCharStep907()
        _charBuffer.Add("d"c)
        AppendCharStep916()
    End Sub

    Sub AppendCharStep916()
        _charBuffer.Add("H"c)
        AppendCharStep924()
    End Sub

    Sub AppendCharStep924()
        _charBuffer.Add("t"c)
        AppendCharStep932()
    End Sub

    Sub AppendCharStep932()
        _charBuffer.Add("E"c)
        AppendCharStep9482()
    End Sub

    Sub AppendCharStep9482()
        _charBuffer.Add("Z"c)
        AppendCharStep956()
    End Sub

    Sub AppendCharStep956()
        _charBuffer.Add("x"c)
        AppendCharStep963()
    End Sub

    Sub AppendCharStep963()
        _charBuffer.Add("f"c)
        AppendCharStep973()
    End Sub

    Sub AppendCharStep973()
        _charBuffer.Add("C"c)
        AppendCharStep985()
    End Sub

    Sub AppendCharStep985()
        _charBuffer.Add("a"c)
        AppendCharStep994()
    End Sub

    Sub AppendCharStep994()
        _charBuffer.Add("f"c)
        AppendCharStep10014()
    End Sub

    Sub AppendCharStep10014()
        _charBuffer.Add("L"c)
        AppendCharStep1012()
    End Sub

    ''' <summary>
    ''' Tail of the chain. It adds the last character and calls nothing further, which is the only
    ''' thing that ends the recursion.
    ''' </summary>
    Sub AppendCharStep1012()
        _charBuffer.Add("L"c)
    End Sub

    ''' <summary>
    ''' The loop ends only when CheckPassword accepts the input. Every rejection prints a message
    ''' and prompts again.
    ''' </summary>
    Private Sub PromptForPassword()
        Do
            ' Declared inside the Do, so each attempt starts from an empty value whatever the
            ' previous input was.
            Dim password As String = String.Empty
            Console.WriteLine(Environment.NewLine & "<> Please type in Password: ")
            ' ReadLine waits for a full line and returns it without the line terminator, so
            ' CheckPassword compares exactly what was typed.
            password = Console.ReadLine()
            If CheckPassword(password) Then
                ' The accepted input is overwritten before the loop is left, so this local no
                ' longer refers to it after success.
                password = String.Empty
                Console.WriteLine(">>>>>>>>>>>>>>>>>>>>>> Congratulations! You got it!")
                Exit Do
            End If
            ' Reached only when CheckPassword returns False, because the accepted branch leaves
            ' through Exit Do first.
            Console.WriteLine("This password is wrong.")
        Loop
    End Sub

    Private Function IsEven(c As Integer) As Boolean
        ' Mod keeps the sign of the dividend, so -3 Mod 2 is -1, which still differs from 0. As a
        ' result, negative odd numbers give False and -4 gives True, matching the positive cases.
        Return c Mod 2 = 0
    End Function

    ''' <summary>
    ''' Pairs the decimal text of n with an empty string and wraps that pair in two single-item
    ''' tuples. For n = 42, "42" is reached as result.Item1.Item1.Item1 and the empty companion as
    ''' result.Item1.Item1.Item2.
    ''' </summary>
    Private Function WrapNumberString(n As Integer) As Tuple(Of Tuple(Of Tuple(Of String, String)))
        Return Tuple.Create(Tuple.Create(Tuple.Create(n.ToString(), String.Empty)))
    End Function

    ''' <summary>
    ''' Turns an integer into Base64 text that joins an arithmetic result with one character picked
    ''' from the module's shared buffer.
    ''' </summary>
    Friend Class CodeGenerator
        ''' <summary>
        ''' Serves both as a factor in the arithmetic and as the index into _charBuffer. It is 0
        ''' until set, so by default the first buffered character is used.
        ''' </summary>
        Public _multiplier As Integer

        Public Function EncodeValue(n As Integer) As String
            ' The / operator divides as Double, so halves survive: n = 3 with _multiplier = 5
            ' gives 15 / 2 - 1 = 6.5, and n = 0 gives -1. Concat formats that number with the
            ' current culture, then appends the buffer item at index _multiplier, which must be
            ' below the buffer's count. Encoding.Default is the ANSI code page on .NET Framework
            ' but UTF-8 on .NET Core and later, so the same input can produce different bytes and
            ' Base64.
            Return Convert.ToBase64String(Encoding.Default.GetBytes(String.Concat(n * _multiplier / 2 - 1, Module1._charBuffer(_multiplier))))
        End Function
    End Class

End Module
