''' <summary>
''' Runs the built program as a user does, in a pseudo-terminal made by util-linux script, types
''' lines into it and reads what it prints.
''' </summary>
Public Class ProgramTests

    Private Const Prompt As String = "<> Please type in Password:"
    Private Const Wrong As String = "This password is wrong."

    Private ReadOnly _output As New StringBuilder()
    Private _process As Process

    Private Sub Start()
        Dim dll = Path.Combine(AppContext.BaseDirectory, "EasyCrackMeTwo.dll")
        Dim info As New ProcessStartInfo("script") With {
            .RedirectStandardInput = True,
            .RedirectStandardOutput = True,
            .UseShellExecute = False
        }
        For Each argument In {"-qfec", "dotnet """ & dll & """", "/dev/null"}
            info.ArgumentList.Add(argument)
        Next
        _process = Process.Start(info)
        AddHandler _process.OutputDataReceived,
            Sub(sender, e)
                SyncLock _output
                    _output.AppendLine(e.Data)
                End SyncLock
            End Sub
        _process.BeginOutputReadLine()
    End Sub

    Private Function Output() As String
        SyncLock _output
            Return _output.ToString()
        End SyncLock
    End Function

    Private Function Count(text As String) As Integer
        Dim all = Output()
        Dim found = 0
        Dim at = all.IndexOf(text, StringComparison.Ordinal)
        While at >= 0
            found += 1
            at = all.IndexOf(text, at + text.Length, StringComparison.Ordinal)
        End While
        Return found
    End Function

    ''' <summary>
    ''' Returns as soon as text has been printed times times; fails if the program ends first or
    ''' after 30 seconds.
    ''' </summary>
    Private Sub WaitFor(text As String, times As Integer)
        Dim deadline = Date.UtcNow.AddSeconds(30)
        While Count(text) < times AndAlso Date.UtcNow < deadline AndAlso Not _process.WaitForExit(50)
        End While
        If _process.HasExited Then _process.WaitForExit()
        Assert.True(Count(text) >= times, "Expected " & times & " x '" & text & "' in:" & vbLf & Output())
    End Sub

    Private Sub Type(line As String)
        _process.StandardInput.Write(line & vbLf)
        _process.StandardInput.Flush()
    End Sub

    Private Sub [Stop]()
        If Not _process.HasExited Then _process.Kill(True)
        _process.WaitForExit()
    End Sub

    <Fact>
    Public Sub StartPrintsTitleAndPrompt()
        Start()
        Try
            WaitFor(Prompt, 1)
            Assert.Contains("+++EasyCrackMe v2.1+++", Output())
        Finally
            [Stop]()
        End Try
    End Sub

    <Fact>
    Public Sub WrongPasswordsAndEmptyLineAreRejectedAndPromptedAgain()
        Start()
        Try
            WaitFor(Prompt, 1)
            Dim answers = 0
            For Each attempt In {"hello", "open sesame", ""}
                Type(attempt)
                answers += 1
                WaitFor(Wrong, answers)
                WaitFor(Prompt, answers + 1)
            Next
            Assert.False(_process.HasExited)
            Assert.DoesNotContain("Exception", Output())
        Finally
            [Stop]()
        End Try
    End Sub

End Class
