''' <summary>
''' Drives the wizard's main form through xUnit facts and checks what it produces: the generated
''' code, the clipboard, the window state, the form's location and the message boxes it opens.
''' TestForm subclasses the form so the tests can raise its protected click and mouse handlers
''' directly. WizardTests sets text boxes and radio buttons, clicks buttons and menu items, then
''' asserts on the result. Message boxes are modal, so BoxOpenedBy starts a WinForms timer before
''' the action runs. The timer's ticks are handled by the modal box's message loop, where they
''' record the box and close it, which lets the action return. One fact instead launches the built
''' program as a separate process under mono.
''' </summary>
Public Class TestForm
    Inherits MessageBox_Wizard.frmMain

    Public Sub New(Optional ByVal shown As Boolean = True)
        If shown Then Show()
    End Sub

    Public Sub ClickOn(ByVal c As Control)
        InvokeOnClick(c, EventArgs.Empty)
    End Sub

    Public Sub Press(ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' The press is raised at client point (x, y) with one click, which becomes the grab offset
        ' in LeftButtonDragsForm.
        OnMouseDown(New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    Public Sub Release(ByVal button As MouseButtons)
        OnMouseUp(New MouseEventArgs(button, 1, 0, 0, 0))
    End Sub

    Public Sub MoveCursorTo(ByVal x As Integer, ByVal y As Integer)
        Cursor.Position = New Point(x, y)
        ' The event carries zero coordinates, so the expected drag result can only come from the
        ' real Cursor.Position set just above.
        OnMouseMove(New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
    End Sub
End Class

Public Class WizardTests

    ' Runs the action, reads the message box that it opens as "caption: buttons", and closes it.
    Private Shared Function BoxOpenedBy(ByVal action As Action) As String
        Dim seen As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied into a list first because closing a box
                               ' changes Application.OpenForms during the loop.
                               For Each box As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                   ' TestForm inherits frmMain, so this skips the wizard form
                                   ' itself and leaves only the box it opened.
                                   If TypeOf box Is MessageBox_Wizard.frmMain Then Continue For
                                   ' A box captioned "Editor" with Yes and No buttons gives
                                   ' "Editor: Yes No".
                                   seen = box.Text & ":" & String.Concat(box.Controls.OfType(Of Button).Select(Function(b) " " & b.Text))
                                   t.Stop()
                                   box.Close()
                               Next
                           End Sub
        t.Start()
        action()
        ' If no box ever appeared, seen is still Nothing and the caller's assertion fails.
        t.Dispose()
        Return seen
    End Function

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MessageBoxWizard.exe")
        ' The path is quoted so a base directory containing spaces stays one argument to mono.
        Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Threading.Thread.Sleep(4000)
            ' A process still alive after four seconds counts as started. It is killed before the
            ' assertion, so a passing run leaves nothing behind.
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
            ' The typed Environment.NewLine becomes "& ControlChars.CrLf &", and every embedded
            ' quote is doubled.
            Assert.Equal("MessageBox.Show(""He said """"hi"""""" & ControlChars.CrLf & ""Bye"", ""My """"Title"""""", MessageBoxButtons.YesNo, MessageBoxIcon.Question)", f.txtCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FirstClickClearsPlaceholderOnly()
        Using f As New TestForm
            For Each box As TextBox In {f.txtMessage, f.txtCaption}
                f.ClickOn(box)
                Assert.Equal("", box.Text)
                Assert.Equal(Color.Black, box.ForeColor)
                box.Text = "typed"
                f.ClickOn(box)
                Assert.Equal("typed", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsChosenBox()
        Using f As New TestForm
            f.txtMessage.Text = "Save changes?"
            f.txtCaption.Text = "Editor"
            f.rdoYesNo.PerformClick()
            f.rdoQuestion.PerformClick()
            Assert.Equal("Editor: Yes No", BoxOpenedBy(Sub() f.btnPreview.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateCodeNamesEachChoice()
        Using f As New TestForm
            f.btnCode.PerformClick()
            ' Before any choice is made, the defaults are OK and None.
            Assert.EndsWith(", MessageBoxButtons.OK, MessageBoxIcon.None)", f.txtCode.Text)
            For Each group As GroupBox In {f.GroupBox1, f.GroupBox2}
                For Each choice As RadioButton In group.Controls.OfType(Of RadioButton)()
                    choice.PerformClick()
                    f.btnCode.PerformClick()
                    ' The group text names the enum and the radio text names the member. The \b
                    ' stops "OK" from also matching inside "OKCancel".
                    Assert.Matches("MessageBox" & group.Text & "\." & choice.Text & "\b", f.txtCode.Text)
                Next
            Next
            f.txtMessage.Text = "Say ""yes"""
            f.txtCaption.Text = "A ""B"""
            f.rdoOKCancel.PerformClick()
            f.rdoExclamation.PerformClick()
            f.btnCode.PerformClick()
            Assert.Equal("MessageBox.Show(""Say """"yes"""""", ""A """"B"""""", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)", f.txtCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CodeMenuSelectsCopiesAndClears()
        Using f As New TestForm
            f.btnCode.PerformClick()
            f.MenuItem8.PerformClick()
            Assert.Equal(f.txtCode.Text, f.txtCode.SelectedText)
            f.MenuItem10.PerformClick()
            Assert.Equal(f.txtCode.Text, Clipboard.GetText())
            f.MenuItem11.PerformClick()
            Assert.Equal("", f.txtCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeftButtonDragsForm()
        Using f As New TestForm
            Dim start As Point = f.Location
            ' A right-button press must not start a drag.
            f.Press(MouseButtons.Right, 50, 10)
            f.MoveCursorTo(400, 300)
            Assert.Equal(start, f.Location)
            f.Press(MouseButtons.Left, 50, 10)
            f.MoveCursorTo(400, 300)
            ' The press offset is subtracted from the cursor: (400, 300) minus (50, 10) gives
            ' (350, 290).
            Dim dragged As New Point(400 - 50, 300 - 10)
            Assert.Equal(dragged, f.Location)
            f.Release(MouseButtons.Left)
            ' After the release, cursor moves no longer carry the form along.
            f.MoveCursorTo(500, 400)
            Assert.Equal(dragged, f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub CloseAndMinimize()
        Using f As New TestForm
            f.ClickOn(f.PictureBox1)
            ' A shown, non-modal form is disposed when it closes, so IsDisposed proves it closed.
            Assert.True(f.IsDisposed)
        End Using
        Using f As New TestForm
            f.MenuItem2.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
        ' Without a window manager a shown form stays Normal under Xvfb, so this form is not shown.
        Using f As New TestForm(shown:=False)
            f.ClickOn(f.PictureBox2)
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
            ' The state is reset to Normal so the menu item's minimize is checked from a fresh
            ' state.
            f.WindowState = FormWindowState.Normal
            f.MenuItem1.PerformClick()
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsBox()
        Using f As New TestForm
            ' The About box is expected to show this caption and a single OK button.
            Assert.Equal("VB.Net Message box wizard: OK", BoxOpenedBy(Sub() f.MenuItem5.PerformClick()))
        End Using
    End Sub
End Class
