Public Class StartTest
    ' Starts the built program as the README does (mono on its .exe) and checks that it opens its
    ' window and keeps running; it stops at once when frmMain can't be made.
    <Fact>
    Public Sub OpensMainWindowAndKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Using program As Process = Process.Start(info)
            Dim exited As Boolean = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
