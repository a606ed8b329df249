Public Class WizardTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MessageBoxWizard.exe")
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Threading.Thread.Sleep(4000)
            Dim running As Boolean = Not p.HasExited
            If running Then p.Kill()
            Assert.True(running)
        End Using
    End Sub
End Class
