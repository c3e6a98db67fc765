Partial Class SelectDatatables
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstDatatables = New System.Windows.Forms.CheckedListBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(456, 20)
        Me.Label1.Text = "Check the tables that hold the phone numbers and the answers."
        Me.lstDatatables.CheckOnClick = True
        Me.lstDatatables.Location = New System.Drawing.Point(12, 40)
        Me.lstDatatables.Size = New System.Drawing.Size(456, 270)
        Me.lstDatatables.TabIndex = 0
        Me.btnNext.Location = New System.Drawing.Point(296, 325)
        Me.btnNext.Size = New System.Drawing.Size(80, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Next >"
        Me.btnCancel.Location = New System.Drawing.Point(388, 325)
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnNext
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.lstDatatables, Me.btnNext, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SelectDatatables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Connection Wizard - Tables"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstDatatables As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
