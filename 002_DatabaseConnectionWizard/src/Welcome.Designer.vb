Partial Class Welcome
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDatabasePath = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(456, 40)
        Me.Label1.Text = "This wizard points School SMS at the Jet database that holds its answers. Choose the database file and type its password."
        Me.Label2.Location = New System.Drawing.Point(12, 70)
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.Text = "Database file:"
        Me.txtDatabasePath.Location = New System.Drawing.Point(12, 90)
        Me.txtDatabasePath.Size = New System.Drawing.Size(410, 20)
        Me.txtDatabasePath.TabIndex = 0
        Me.btnBrowse.Location = New System.Drawing.Point(428, 88)
        Me.btnBrowse.Size = New System.Drawing.Size(40, 23)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "..."
        Me.Label3.Location = New System.Drawing.Point(12, 125)
        Me.Label3.Size = New System.Drawing.Size(200, 18)
        Me.Label3.Text = "Password:"
        Me.txtPassword.Location = New System.Drawing.Point(12, 145)
        Me.txtPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword.PasswordChar = "*"c
        Me.txtPassword.TabIndex = 2
        Me.btnNext.Location = New System.Drawing.Point(296, 325)
        Me.btnNext.Size = New System.Drawing.Size(80, 23)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "Next >"
        Me.btnCancel.Location = New System.Drawing.Point(388, 325)
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnNext
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.txtDatabasePath, Me.btnBrowse, Me.Label3, Me.txtPassword, Me.btnNext, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Welcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Connection Wizard - Welcome"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDatabasePath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
