''' <summary>
''' A borderless Windows Forms tool for building MessageBox.Show calls. The user types a message and
''' caption and picks a button set and an icon with two groups of radio buttons. Each radio button's
''' CheckedChanged handler records its choice in ButtonChoice or IconChoice, and the preview and
''' code-generation handlers read those fields. The mouse handlers share mouseOffset and isMouseDown
''' so the window can be dragged by its client area. The menu items and picture boxes minimize or
''' close the window, show an about box, open web pages, and select, copy or clear the generated
''' code.
''' </summary>
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds the negated client point of the left-button press. MouseMove adds it to the cursor's
    ''' screen position to place the form.
    ''' </summary>
    Dim mouseOffset As Point
    ''' <summary>
    ''' Set on left-button down and cleared on left-button up. MouseMove fires even with no button
    ''' held, so this flag decides whether the form follows the cursor.
    ''' </summary>
    Dim isMouseDown As Boolean = False

    ''' <summary>
    ''' OK and None match the radio buttons checked at design time. This lets preview and code work
    ''' before any choice is made.
    ''' </summary>
    Dim ButtonChoice As MessageBoxButtons = MessageBoxButtons.OK
    Dim IconChoice As MessageBoxIcon = MessageBoxIcon.None

    Private Sub rdoAbortRetryIgnore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAbortRetryIgnore.CheckedChanged
        ' CheckedChanged fires both on the radio button being cleared and on the one being
        ' checked. The guard lets only the newly checked button write its value, so the last write
        ' always matches the visible selection. The other nine handlers rely on the same guard.
        If rdoAbortRetryIgnore.Checked = True Then
            ButtonChoice = MessageBoxButtons.AbortRetryIgnore
        End If
    End Sub

    Private Sub rdoOK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOK.CheckedChanged
        If rdoOK.Checked = True Then
            ButtonChoice = MessageBoxButtons.OK
        End If
    End Sub

    Private Sub rdoOKCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoOKCancel.CheckedChanged
        If rdoOKCancel.Checked = True Then
            ButtonChoice = MessageBoxButtons.OKCancel
        End If
    End Sub

    Private Sub rdoRetryCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRetryCancel.CheckedChanged
        If rdoRetryCancel.Checked = True Then
            ButtonChoice = MessageBoxButtons.RetryCancel
        End If
    End Sub

    Private Sub rdoYesNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoYesNo.CheckedChanged
        If rdoYesNo.Checked = True Then
            ButtonChoice = MessageBoxButtons.YesNo
        End If
    End Sub

    Private Sub rdoYesNoCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoYesNoCancel.CheckedChanged
        If rdoYesNoCancel.Checked = True Then
            ButtonChoice = MessageBoxButtons.YesNoCancel
        End If
    End Sub

    Private Sub rdoError_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoError.CheckedChanged
        If rdoError.Checked = True Then
            IconChoice = MessageBoxIcon.Error
        End If
    End Sub

    Private Sub rdoExclamation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoExclamation.CheckedChanged
        If rdoExclamation.Checked = True Then
            IconChoice = MessageBoxIcon.Exclamation
        End If
    End Sub

    Private Sub rdoInformation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoInformation.CheckedChanged
        If rdoInformation.Checked = True Then
            IconChoice = MessageBoxIcon.Information
        End If
    End Sub

    Private Sub rdoNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNone.CheckedChanged
        If rdoNone.Checked = True Then
            IconChoice = MessageBoxIcon.None
        End If
    End Sub

    Private Sub rdoQuestion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoQuestion.CheckedChanged
        If rdoQuestion.Checked = True Then
            IconChoice = MessageBoxIcon.Question
        End If
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' Uses the text boxes exactly as they are. If they were never clicked, the preview shows
        ' the placeholder text.
        MessageBox.Show(txtMessage.Text, txtCaption.Text, ButtonChoice, IconChoice)

    End Sub

    ''' <summary>
    ''' Builds one VB line from the current inputs. Enum ToString gives the buttons' member name. An
    ''' icon value has other names too (Information is also Asterisk), so the icon is named by the text
    ''' of its checked radio button. YesNo with Question yields MessageBoxButtons.YesNo,
    ''' MessageBoxIcon.Question. The caption only has its quotes doubled, since its box is single-line.
    ''' </summary>
    Private Sub btnCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCode.Click
        ' A message of a, newline, b becomes "a" & ControlChars.CrLf & "b" inside the quotes. The
        ' icon name is taken from the first checked radio button in GroupBox2, so one of them must
        ' be checked; the design-time default satisfies this. IconChoice is not read here.
        txtCode.Text = "MessageBox.Show(" & Chr(34) & _
        txtMessage.Text.Replace(Chr(34), Chr(34) & Chr(34)).Replace(Environment.NewLine, Chr(34) & " & ControlChars.CrLf & " & Chr(34)) & _
        Chr(34) & ", " & Chr(34) & txtCaption.Text.Replace(Chr(34), Chr(34) & Chr(34)) & Chr(34) & ", MessageBoxButtons." & ButtonChoice.ToString & ", MessageBoxIcon." & GroupBox2.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked).Text & ")"
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        ' Only the left button starts a drag, so right-clicking the form does not move it.
        If e.Button = MouseButtons.Left Then
            ' The offset is the negated click point, as the borderless form has no frame or
            ' caption. Say a click at (50, 10) gives (-50, -10).
            Me.mouseOffset = New Point(-e.X, -e.Y)
            ' Stays True until a left-button MouseUp reaches the form itself.
            isMouseDown = True
        End If

    End Sub

    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' MousePosition is in screen coordinates, unlike e.X and e.Y, which is why the offset
        ' taken from client coordinates is added to it.
        If isMouseDown Then
            ' Get the new location of the mouse.
            Dim mPos As Point = MousePosition
            ' The cursor's screen position plus the stored offset becomes the new form location.
            ' With the offset above, a cursor at (400, 300) puts the form at (350, 290).
            mPos.Offset(mouseOffset.X, mouseOffset.Y)
            ' Set the location of the form to the new position.
            Me.Location = mPos
        End If
    End Sub

    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Only a left-button release ends the drag, matching the press check in MouseDown.
        If e.Button = MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

    Private Sub txtCaption_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCaption.TextChanged

    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged

    End Sub

    Private Sub txtMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.Click
        ' Clears the box only when its text equals the placeholder exactly, so real user text is
        ' never erased. Any other text, including an empty box, is left alone. The fore color is
        ' switched to black for typed input.
        If txtMessage.Text = "Message Text" Then
            txtMessage.Text = ""
            txtMessage.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    Private Sub txtCaption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCaption.Click
        ' Same placeholder rule as the message box, applied to the caption and its own placeholder
        ' text.
        If txtCaption.Text = "Message Title" Then
            txtCaption.Text = ""
            txtCaption.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Acts as the close button that the borderless window lacks.
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Acts as the minimize button. MenuItem1 does the same from the menu.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Closes the form, like PictureBox1.
        Me.Close()
    End Sub

    Private Sub MenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Shows fixed about and license text in an information box with a single OK button.
        MessageBox.Show("Copyright (C) Lorralor™ 2006" & vbNewLine & "By using this software, you agree to EULA include in the software installation" & vbNewLine & "Lorralor makes no warranties or representations and you assume sole responsibility regarding installation and use of the software." & vbNewLine & vbNewLine & "LORRALOR LTD licenses it's software products, therefore, you do not have any rights to ownership over this SOFTWARE PRODUCT, and the OWNERSHIP rights remain with LORRALOR LTD, therefore, giving us the the right to DISCONTINUE the use of this software." & vbNewLine, "VB.Net Message box wizard", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' Opens the address through the shell, so the system's default handler for the link is
        ' used.
        System.Diagnostics.Process.Start("http://www.lorralor.example")
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Opens the support page the same way, through the shell's default handler.
        System.Diagnostics.Process.Start("http://support.lorralor.example/support_VbNetMessageWizard.htm")
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' Selects the whole generated line so that MenuItem10 copies all of it.
        txtCode.SelectAll()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ' TextBox.Copy copies only the current selection, so with nothing selected the clipboard
        ' is left unchanged.
        txtCode.Copy()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Clears the generated code. The radio choices and the message and caption boxes keep
        ' their values.
        txtCode.ResetText()
    End Sub
End Class
