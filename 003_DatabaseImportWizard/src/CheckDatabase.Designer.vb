Partial Class CheckDatabase
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents lvwSMSPN As System.Windows.Forms.ListView
    Friend WithEvents btnBack As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lvwSMSPN = New System.Windows.Forms.ListView
        Me.btnBack = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lvwSMSPN.Location = New System.Drawing.Point(8, 8)
        Me.lvwSMSPN.Size = New System.Drawing.Size(704, 280)
        Me.lvwSMSPN.FullRowSelect = True
        Me.lvwSMSPN.GridLines = True
        Me.lvwSMSPN.MultiSelect = False
        Me.lvwSMSPN.TabStop = False
        Me.lvwSMSPN.View = System.Windows.Forms.View.Details
        Me.lvwSMSPN.Columns.Add("", 20)
        Me.lvwSMSPN.Columns.Add("No.", 40)
        Me.lvwSMSPN.Columns.Add("Phone", 110)
        Me.lvwSMSPN.Columns.Add("Name", 130)
        Me.lvwSMSPN.Columns.Add("Email", 130)
        Me.lvwSMSPN.Columns.Add("Group", 50)
        Me.lvwSMSPN.Columns.Add("Authorized", 70)
        Me.lvwSMSPN.Columns.Add("Send to many", 80)
        Me.lvwSMSPN.Columns.Add("Credits", 50)
        Me.btnBack.Location = New System.Drawing.Point(637, 296)
        Me.btnBack.Size = New System.Drawing.Size(75, 24)
        Me.btnBack.Text = "< Back"
        Me.btnBack.TabIndex = 0
        Me.ClientSize = New System.Drawing.Size(720, 328)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvwSMSPN, Me.btnBack})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "CheckDatabase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Import Wizard - Test phone numbers"
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
