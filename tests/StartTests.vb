''' <summary>
''' Starts the built executable under mono and passes only if it is still running five seconds
''' later.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStaysUpWithItsWindows()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "usbShortcutRecover.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim exited = program.WaitForExit(5000)
            ' Kills the surviving process so it does not outlive the test.
            If Not exited Then program.Kill()
            Assert.False(exited, "the program exited with code " & If(exited, program.ExitCode, 0))
        End Using
    End Sub
End Class
