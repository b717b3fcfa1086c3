''' <summary>Runs the programs themselves, as their start commands do.</summary>
Public Class ProgramTests
    Inherits UiTest

    ''' <summary>
    ''' Closing stdin tells the program that input has ended, and reading all of stdout before
    ''' waiting stops a full output pipe from blocking the exit; the test fails after 30 seconds.
    ''' </summary>
    Private Function Run(program As String, input As String) As String
        Dim info As New ProcessStartInfo(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, program)) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            p.StandardInput.Write(input)
            p.StandardInput.Close()
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(30000))
            Return output
        End Using
    End Function

    <Fact>
    Public Sub FactorialsArePrintedUpTo20()
        ' Given only a newline as input, the program prints 21 lines for 0! to 20!; 20! still fits
        ' in a 64-bit integer.
        Dim lines = Run("exam601.exe", vbLf).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(21, lines.Length)
        Assert.Equal("0! = 1", lines(0))
        Assert.Equal("1! = 1", lines(1))
        Assert.Equal("5! = 120", lines(5))
        Assert.Equal("20! = 2432902008176640000", lines(20))
    End Sub

    <Fact>
    Public Sub EachRoundPrintsAsManyStarsAsTyped()
        ' In five rounds, "0" and "abc" print no stars, while 3, 5 and 2 print that many.
        Dim lines = Run("exam602.exe", "3" & vbLf & "0" & vbLf & "abc" & vbLf & "5" & vbLf & "2" & vbLf & vbLf).
            Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal({"[Round 1] Enter value : ***", "[Round 2] Enter value : ", "[Round 3] Enter value : ",
                      "[Round 4] Enter value : *****", "[Round 5] Enter value : **"}, lines)
    End Sub

    <Fact>
    Public Sub WindowsProgramsStartAndStayOpen()
        Dim programs = {"App.exe", "calculator.exe", "case01.exe", "DateTime.exe", "Exam901.exe", "math.exe", "menu1.exe", "string.exe"}
        ' Any program that has exited within 8 seconds fails the test; the Finally block kills the
        ' ones still running, so none outlives the test.
        Dim started = programs.Select(Function(p) Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, p))).ToArray()
        Threading.Thread.Sleep(8000)
        Try
            Assert.Equal(programs, programs.Where(Function(p, i) Not started(i).HasExited))
        Finally
            For Each p In started.Where(Function(s) Not s.HasExited)
                p.Kill()
            Next
        End Try
    End Sub
End Class
