Public Class TestForm
    Inherits MessageBox_Wizard.frmMain

    Public Sub New()
        Show()
    End Sub
End Class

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

    <Fact>
    Public Sub GenerateCodeTurnsTypedLineBreakIntoCrLf()
        Using f As New TestForm
            f.txtMessage.Text = "He said ""hi""" & Environment.NewLine & "Bye"
            f.txtCaption.Text = "My ""Title"""
            f.rdoYesNo.PerformClick()
            f.rdoQuestion.PerformClick()
            f.btnCode.PerformClick()
            Assert.Equal("MessageBox.Show(""He said """"hi"""""" & ControlChars.CrLf & ""Bye"", ""My """"Title"""""", MessageBoxButtons.YesNo, MessageBoxIcon.Question)", f.txtCode.Text)
        End Using
    End Sub
End Class
