Imports Xunit

Public Class StartTests

    <Fact>
    Sub TheProgramStaysUpWithItsMainWindow()
        Dim folder As String = FreshFolder()
        ' The program runs under mono in its own process, so an exception during start-up ends
        ' that process instead of the test runner.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", "CDSP.exe") With {.WorkingDirectory = folder, .UseShellExecute = False})
            ' A start that throws ends the process.
            Dim ended As Boolean = program.WaitForExit(8000)
            If Not ended Then program.Kill()
            Assert.False(ended, "CDSP.exe ended at start")
        End Using
    End Sub
End Class
