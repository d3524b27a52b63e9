' The program as its users start it: the built WindowsApplication4.exe run by mono.
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndStaysUp()
        Dim exe = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication4.exe")
        Using program = System.Diagnostics.Process.Start("mono", """" & exe & """")
            Try
                Assert.False(program.WaitForExit(5000), "the program ended by itself")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
