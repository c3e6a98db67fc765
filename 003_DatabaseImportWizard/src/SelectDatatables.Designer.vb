Partial Class SelectDatatables
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents lblTables As System.Windows.Forms.Label
    Friend WithEvents lstDatatables As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lblTables = New System.Windows.Forms.Label
        Me.lstDatatables = New System.Windows.Forms.CheckedListBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblTables.Location = New System.Drawing.Point(12, 12)
        Me.lblTables.Size = New System.Drawing.Size(376, 20)
        Me.lblTables.Text = "Tick the tables to import from:"
        Me.lstDatatables.Location = New System.Drawing.Point(12, 36)
        Me.lstDatatables.Size = New System.Drawing.Size(376, 214)
        Me.lstDatatables.CheckOnClick = True
        Me.lstDatatables.TabIndex = 0
        Me.btnCancel.Location = New System.Drawing.Point(232, 264)
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TabIndex = 2
        Me.btnNext.Location = New System.Drawing.Point(313, 264)
        Me.btnNext.Size = New System.Drawing.Size(75, 24)
        Me.btnNext.Text = "Next >"
        Me.btnNext.TabIndex = 1
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTables, Me.lstDatatables, Me.btnCancel, Me.btnNext})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SelectDatatables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Import Wizard - Tables"
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
