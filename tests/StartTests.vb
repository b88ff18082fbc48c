Imports System.Diagnostics

Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndKeepsItsMainWindowOpen()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BSC.exe")
        ' Runs the built program under mono and captures its error output.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim ended As Boolean = program.WaitForExit(8000)
            If Not ended Then program.Kill()

            ' Passes only if the program is still running after 8 seconds; otherwise its error
            ' output becomes the failure message.
            Assert.False(ended, program.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
