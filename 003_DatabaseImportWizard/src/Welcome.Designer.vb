Partial Class Welcome
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents lblIntro As System.Windows.Forms.Label
    Friend WithEvents lblDatabase As System.Windows.Forms.Label
    Friend WithEvents txtDatabase As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblImport As System.Windows.Forms.Label
    Friend WithEvents rbPhonebook As System.Windows.Forms.RadioButton
    Friend WithEvents rbReceiveSend As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lblIntro = New System.Windows.Forms.Label
        Me.lblDatabase = New System.Windows.Forms.Label
        Me.txtDatabase = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.lblImport = New System.Windows.Forms.Label
        Me.rbPhonebook = New System.Windows.Forms.RadioButton
        Me.rbReceiveSend = New System.Windows.Forms.RadioButton
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblIntro.Location = New System.Drawing.Point(12, 12)
        Me.lblIntro.Size = New System.Drawing.Size(376, 20)
        Me.lblIntro.Text = "Import phone numbers or answers from another database."
        Me.lblDatabase.Location = New System.Drawing.Point(12, 47)
        Me.lblDatabase.Size = New System.Drawing.Size(140, 20)
        Me.lblDatabase.Text = "External database file:"
        Me.txtDatabase.Location = New System.Drawing.Point(152, 44)
        Me.txtDatabase.Size = New System.Drawing.Size(236, 20)
        Me.txtDatabase.TabIndex = 0
        Me.lblPassword.Location = New System.Drawing.Point(12, 77)
        Me.lblPassword.Size = New System.Drawing.Size(140, 20)
        Me.lblPassword.Text = "Password:"
        Me.txtPassword.Location = New System.Drawing.Point(152, 74)
        Me.txtPassword.Size = New System.Drawing.Size(236, 20)
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.TabIndex = 1
        Me.lblImport.Location = New System.Drawing.Point(12, 107)
        Me.lblImport.Size = New System.Drawing.Size(140, 20)
        Me.lblImport.Text = "Import:"
        Me.rbPhonebook.Location = New System.Drawing.Point(152, 104)
        Me.rbPhonebook.Size = New System.Drawing.Size(236, 22)
        Me.rbPhonebook.Text = "Phone numbers (phone book)"
        Me.rbPhonebook.Checked = True
        Me.rbPhonebook.TabIndex = 2
        Me.rbReceiveSend.Location = New System.Drawing.Point(152, 128)
        Me.rbReceiveSend.Size = New System.Drawing.Size(236, 22)
        Me.rbReceiveSend.Text = "Answers (receive-send)"
        Me.rbReceiveSend.TabIndex = 3
        Me.btnCancel.Location = New System.Drawing.Point(232, 172)
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TabIndex = 5
        Me.btnNext.Location = New System.Drawing.Point(313, 172)
        Me.btnNext.Size = New System.Drawing.Size(75, 24)
        Me.btnNext.Text = "Next >"
        Me.btnNext.TabIndex = 4
        Me.ClientSize = New System.Drawing.Size(400, 208)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblIntro, Me.lblDatabase, Me.txtDatabase, Me.lblPassword, Me.txtPassword, Me.lblImport, Me.rbPhonebook, Me.rbReceiveSend, Me.btnCancel, Me.btnNext})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Welcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Import Wizard"
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
