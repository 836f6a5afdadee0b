Imports System.Diagnostics
Imports System.IO
Imports Xunit

Public Class StartTests

    ' Starts the built program as the README does; it ends at once when a resource or the start is missing.
    <Fact>
    Public Sub TheProgramStartsAndStaysUp()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CalbeVanWritPad.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim ended = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended)
        End Using
    End Sub
End Class
