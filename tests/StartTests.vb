' Starts the built program as its own process, as a user would, and ends it.
Public Class StartTests

    Private Shared Function Run(file As String, arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    ''' <summary>Starts the program, waits for its window and does <paramref name="action"/> on it.</summary>
    Private Shared Sub StartAndEnd(action As String)
        Dim program = Run("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DownloadSpeedCalculator.exe") & """")
        Try
            Dim search = Run("xdotool", "search --sync --onlyvisible --name ""Download Speed Calculator / Estimator""")
            Assert.True(search.WaitForExit(30000), "the window did not open")
            Dim window = search.StandardOutput.ReadLine()
            Run("xdotool", String.Format(action, window)).WaitForExit()
            Assert.True(program.WaitForExit(5000), "the program did not end")
            Assert.Equal(0, program.ExitCode)
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheProgram()
        StartAndEnd("windowfocus --sync {0} key shift+Tab space")
    End Sub

    <Fact>
    Public Sub QuitMenuEndsTheProgram()
        ' Quit is the last item of the menu bar.
        StartAndEnd("mousemove --window {0} 211 14 click 1")
    End Sub
End Class
