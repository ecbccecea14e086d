''' <summary>
''' Starts the built program under mono and passes only if it is still running after ten seconds,
''' then kills it.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramStartsAndKeepsRunning()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FlexKeyMatrixEditor.exe")
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim exited As Boolean = program.WaitForExit(10000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended at its start")
        End Using
    End Sub
End Class
