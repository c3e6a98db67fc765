Partial Class SelectDataColumns
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lvwDataColumns = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(456, 20)
        Me.Label1.Text = "Check the columns for the phone number, the answer, the question and the joins."
        Me.ColumnHeader1.Text = "Column"
        Me.ColumnHeader1.Width = 280
        Me.ColumnHeader2.Text = "Data type"
        Me.ColumnHeader2.Width = 150
        Me.lvwDataColumns.CheckBoxes = True
        Me.lvwDataColumns.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwDataColumns.FullRowSelect = True
        Me.lvwDataColumns.GridLines = True
        Me.lvwDataColumns.Location = New System.Drawing.Point(12, 40)
        Me.lvwDataColumns.Size = New System.Drawing.Size(456, 270)
        Me.lvwDataColumns.TabIndex = 0
        Me.lvwDataColumns.View = System.Windows.Forms.View.Details
        Me.btnBack.Location = New System.Drawing.Point(204, 325)
        Me.btnBack.Size = New System.Drawing.Size(80, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "< Back"
        Me.btnNext.Location = New System.Drawing.Point(296, 325)
        Me.btnNext.Size = New System.Drawing.Size(80, 23)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "Next >"
        Me.btnCancel.Location = New System.Drawing.Point(388, 325)
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnNext
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.lvwDataColumns, Me.btnBack, Me.btnNext, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SelectDataColumns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Connection Wizard - Columns"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvwDataColumns As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
