Partial Class Finish
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtConnectionString = New System.Windows.Forms.TextBox
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnFinish = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(456, 20)
        Me.Label1.Text = "School SMS will read its answers with this query. Click Finish to save it."
        Me.txtConnectionString.Location = New System.Drawing.Point(12, 40)
        Me.txtConnectionString.Multiline = True
        Me.txtConnectionString.ReadOnly = True
        Me.txtConnectionString.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConnectionString.Size = New System.Drawing.Size(456, 270)
        Me.txtConnectionString.TabIndex = 3
        Me.btnBack.Location = New System.Drawing.Point(204, 325)
        Me.btnBack.Size = New System.Drawing.Size(80, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "< Back"
        Me.btnFinish.Location = New System.Drawing.Point(296, 325)
        Me.btnFinish.Size = New System.Drawing.Size(80, 23)
        Me.btnFinish.TabIndex = 0
        Me.btnFinish.Text = "Finish"
        Me.btnCancel.Location = New System.Drawing.Point(388, 325)
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnFinish
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtConnectionString, Me.btnBack, Me.btnFinish, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Finish"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Connection Wizard - Finish"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
