Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.txtCaption = New System.Windows.Forms.TextBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoYesNoCancel = New System.Windows.Forms.RadioButton
        Me.rdoYesNo = New System.Windows.Forms.RadioButton
        Me.rdoRetryCancel = New System.Windows.Forms.RadioButton
        Me.rdoOKCancel = New System.Windows.Forms.RadioButton
        Me.rdoOK = New System.Windows.Forms.RadioButton
        Me.rdoAbortRetryIgnore = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.rdoQuestion = New System.Windows.Forms.RadioButton
        Me.rdoNone = New System.Windows.Forms.RadioButton
        Me.rdoInformation = New System.Windows.Forms.RadioButton
        Me.rdoExclamation = New System.Windows.Forms.RadioButton
        Me.rdoError = New System.Windows.Forms.RadioButton
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.btnPreview = New System.Windows.Forms.Button
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCode = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCaption
        '
        Me.txtCaption.ForeColor = System.Drawing.Color.Silver
        Me.txtCaption.Location = New System.Drawing.Point(16, 40)
        Me.txtCaption.Name = "txtCaption"
        Me.txtCaption.Size = New System.Drawing.Size(316, 20)
        Me.txtCaption.TabIndex = 1
        Me.txtCaption.Text = "Message Title"
        Me.ToolTips.SetToolTip(Me.txtCaption, "Message box title")
        '
        'txtMessage
        '
        Me.txtMessage.ForeColor = System.Drawing.Color.Silver
        Me.txtMessage.Location = New System.Drawing.Point(16, 72)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMessage.Size = New System.Drawing.Size(317, 96)
        Me.txtMessage.TabIndex = 3
        Me.txtMessage.Text = "Message Text"
        Me.ToolTips.SetToolTip(Me.txtMessage, "Message box text")
        Me.txtMessage.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.rdoYesNoCancel)
        Me.GroupBox1.Controls.Add(Me.rdoYesNo)
        Me.GroupBox1.Controls.Add(Me.rdoRetryCancel)
        Me.GroupBox1.Controls.Add(Me.rdoOKCancel)
        Me.GroupBox1.Controls.Add(Me.rdoOK)
        Me.GroupBox1.Controls.Add(Me.rdoAbortRetryIgnore)
        Me.GroupBox1.Location = New System.Drawing.Point(184, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 176)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buttons"
        '
        'rdoYesNoCancel
        '
        Me.rdoYesNoCancel.Location = New System.Drawing.Point(16, 139)
        Me.rdoYesNoCancel.Name = "rdoYesNoCancel"
        Me.rdoYesNoCancel.Size = New System.Drawing.Size(112, 21)
        Me.rdoYesNoCancel.TabIndex = 5
        Me.rdoYesNoCancel.Text = "YesNoCancel"
        Me.ToolTips.SetToolTip(Me.rdoYesNoCancel, "The message box contains Yes, No, and Cancel buttons.")
        '
        'rdoYesNo
        '
        Me.rdoYesNo.Location = New System.Drawing.Point(16, 114)
        Me.rdoYesNo.Name = "rdoYesNo"
        Me.rdoYesNo.Size = New System.Drawing.Size(112, 22)
        Me.rdoYesNo.TabIndex = 4
        Me.rdoYesNo.Text = "YesNo"
        Me.ToolTips.SetToolTip(Me.rdoYesNo, "The message box contains Yes and No buttons.")
        '
        'rdoRetryCancel
        '
        Me.rdoRetryCancel.Location = New System.Drawing.Point(16, 92)
        Me.rdoRetryCancel.Name = "rdoRetryCancel"
        Me.rdoRetryCancel.Size = New System.Drawing.Size(112, 16)
        Me.rdoRetryCancel.TabIndex = 3
        Me.rdoRetryCancel.Text = "RetryCancel"
        Me.ToolTips.SetToolTip(Me.rdoRetryCancel, "The message box contains Retry and Cancel buttons.")
        '
        'rdoOKCancel
        '
        Me.rdoOKCancel.Location = New System.Drawing.Point(16, 67)
        Me.rdoOKCancel.Name = "rdoOKCancel"
        Me.rdoOKCancel.Size = New System.Drawing.Size(112, 17)
        Me.rdoOKCancel.TabIndex = 2
        Me.rdoOKCancel.Text = "OKCancel"
        Me.ToolTips.SetToolTip(Me.rdoOKCancel, "The message box contains OK and Cancel buttons.")
        '
        'rdoOK
        '
        Me.rdoOK.Checked = True
        Me.rdoOK.Location = New System.Drawing.Point(16, 20)
        Me.rdoOK.Name = "rdoOK"
        Me.rdoOK.Size = New System.Drawing.Size(110, 17)
        Me.rdoOK.TabIndex = 1
        Me.rdoOK.TabStop = True
        Me.rdoOK.Text = "OK"
        Me.ToolTips.SetToolTip(Me.rdoOK, "The message box contains an OK button.")
        '
        'rdoAbortRetryIgnore
        '
        Me.rdoAbortRetryIgnore.Location = New System.Drawing.Point(16, 44)
        Me.rdoAbortRetryIgnore.Name = "rdoAbortRetryIgnore"
        Me.rdoAbortRetryIgnore.Size = New System.Drawing.Size(112, 18)
        Me.rdoAbortRetryIgnore.TabIndex = 0
        Me.rdoAbortRetryIgnore.Text = "AbortRetryIgnore"
        Me.ToolTips.SetToolTip(Me.rdoAbortRetryIgnore, "The message box contains Abort, Retry, and Ignore buttons.")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Controls.Add(Me.rdoQuestion)
        Me.GroupBox2.Controls.Add(Me.rdoNone)
        Me.GroupBox2.Controls.Add(Me.rdoInformation)
        Me.GroupBox2.Controls.Add(Me.rdoExclamation)
        Me.GroupBox2.Controls.Add(Me.rdoError)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(150, 237)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Icon"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 35)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "What type of message box do you wish to create?"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(14, 134)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(14, 108)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(21, 20)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(14, 80)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 19)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(17, 55)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 19)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'rdoQuestion
        '
        Me.rdoQuestion.Location = New System.Drawing.Point(39, 136)
        Me.rdoQuestion.Name = "rdoQuestion"
        Me.rdoQuestion.Size = New System.Drawing.Size(98, 16)
        Me.rdoQuestion.TabIndex = 4
        Me.rdoQuestion.Text = "Question"
        Me.ToolTips.SetToolTip(Me.rdoQuestion, "The message box contains a symbol consisting of a question mark in a circle.")
        '
        'rdoNone
        '
        Me.rdoNone.Checked = True
        Me.rdoNone.Location = New System.Drawing.Point(40, 160)
        Me.rdoNone.Name = "rdoNone"
        Me.rdoNone.Size = New System.Drawing.Size(91, 20)
        Me.rdoNone.TabIndex = 3
        Me.rdoNone.TabStop = True
        Me.rdoNone.Text = "None"
        Me.ToolTips.SetToolTip(Me.rdoNone, "The message box contain no symbols.")
        '
        'rdoInformation
        '
        Me.rdoInformation.Location = New System.Drawing.Point(39, 109)
        Me.rdoInformation.Name = "rdoInformation"
        Me.rdoInformation.Size = New System.Drawing.Size(92, 16)
        Me.rdoInformation.TabIndex = 2
        Me.rdoInformation.Text = "Information"
        Me.ToolTips.SetToolTip(Me.rdoInformation, "The message box contains a symbol consisting of a lowercase letter i in a circle.")
        '
        'rdoExclamation
        '
        Me.rdoExclamation.Location = New System.Drawing.Point(38, 83)
        Me.rdoExclamation.Name = "rdoExclamation"
        Me.rdoExclamation.Size = New System.Drawing.Size(93, 16)
        Me.rdoExclamation.TabIndex = 1
        Me.rdoExclamation.Text = "Exclamation"
        Me.ToolTips.SetToolTip(Me.rdoExclamation, "The message box contains a symbol consisting of an exclamation point in a triangl" & _
                "e with a yellow background.")
        '
        'rdoError
        '
        Me.rdoError.Location = New System.Drawing.Point(37, 55)
        Me.rdoError.Name = "rdoError"
        Me.rdoError.Size = New System.Drawing.Size(94, 17)
        Me.rdoError.TabIndex = 0
        Me.rdoError.Text = "Error"
        Me.ToolTips.SetToolTip(Me.rdoError, "The message box contains a symbol consisting of white X in a circle with a red ba" & _
                "ckground.")
        '
        'txtCode
        '
        Me.txtCode.ContextMenu = Me.ContextMenu2
        Me.txtCode.Location = New System.Drawing.Point(9, 436)
        Me.txtCode.Multiline = True
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCode.Size = New System.Drawing.Size(335, 91)
        Me.txtCode.TabIndex = 9
        Me.txtCode.Text = ""
        Me.ToolTips.SetToolTip(Me.txtCode, "Generated vb.net code")
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8, Me.MenuItem10, Me.MenuItem11})
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Text = "Select all"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "Copy"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = "Clear"
        '
        'btnPreview
        '
        Me.btnPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreview.ForeColor = System.Drawing.Color.Gray
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPreview.Location = New System.Drawing.Point(185, 368)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(146, 24)
        Me.btnPreview.TabIndex = 6
        Me.btnPreview.Text = "Preview Box"
        '
        'btnCode
        '
        Me.btnCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCode.ForeColor = System.Drawing.Color.Gray
        Me.btnCode.Image = CType(resources.GetObject("btnCode.Image"), System.Drawing.Image)
        Me.btnCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCode.Location = New System.Drawing.Point(185, 397)
        Me.btnCode.Name = "btnCode"
        Me.btnCode.Size = New System.Drawing.Size(146, 24)
        Me.btnCode.TabIndex = 7
        Me.btnCode.Text = "Generate Code"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(1, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(350, 520)
        Me.Label4.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(331, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(313, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6, Me.MenuItem7})
        Me.MenuItem3.Text = "Help"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = "About"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "Online Support"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "Lorralor"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "-"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "Minimize"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "Close"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(352, 546)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCode)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.txtCaption)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VB.NET Message Box Wizard"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents rdoAbortRetryIgnore As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOK As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOKCancel As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRetryCancel As System.Windows.Forms.RadioButton
    Friend WithEvents rdoYesNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoYesNoCancel As System.Windows.Forms.RadioButton
    Friend WithEvents rdoError As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExclamation As System.Windows.Forms.RadioButton
    Friend WithEvents rdoInformation As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNone As System.Windows.Forms.RadioButton
    Friend WithEvents rdoQuestion As System.Windows.Forms.RadioButton
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnCode As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem

End Class
