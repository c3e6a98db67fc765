Partial Class frmSend2Many

#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lvwSMSPN As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lvwSend2Many As System.Windows.Forms.ListView
    Friend WithEvents btnClearSend2Many As System.Windows.Forms.Button
    Friend WithEvents btnSMSPNSelAll As System.Windows.Forms.Button
    Friend WithEvents btnSMSPNSelNone As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSMSPNSelInverse As System.Windows.Forms.Button
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents btnMultiSelect As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFilterCreditsSign As System.Windows.Forms.ComboBox
    Friend WithEvents nudFilterCreditsCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbSelect As System.Windows.Forms.RadioButton
    Friend WithEvents rbUnselect As System.Windows.Forms.RadioButton
    Friend WithEvents chkAuthorized As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSend2Many))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lvwSMSPN = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.lvwSend2Many = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClearSend2Many = New System.Windows.Forms.Button
        Me.btnSMSPNSelAll = New System.Windows.Forms.Button
        Me.btnSMSPNSelNone = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSMSPNSelInverse = New System.Windows.Forms.Button
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.rbSelect = New System.Windows.Forms.RadioButton
        Me.rbUnselect = New System.Windows.Forms.RadioButton
        Me.btnMultiSelect = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkAuthorized = New System.Windows.Forms.CheckBox
        Me.cboFilterCreditsSign = New System.Windows.Forms.ComboBox
        Me.nudFilterCreditsCount = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudFilterCreditsCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.ToolTip1.SetToolTip(Me.PictureBox1, resources.GetString("PictureBox1.ToolTip"))
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'lvwSMSPN
        '
        Me.lvwSMSPN.AccessibleDescription = resources.GetString("lvwSMSPN.AccessibleDescription")
        Me.lvwSMSPN.AccessibleName = resources.GetString("lvwSMSPN.AccessibleName")
        Me.lvwSMSPN.Alignment = CType(resources.GetObject("lvwSMSPN.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwSMSPN.AllowDrop = True
        Me.lvwSMSPN.Anchor = CType(resources.GetObject("lvwSMSPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwSMSPN.BackgroundImage = CType(resources.GetObject("lvwSMSPN.BackgroundImage"), System.Drawing.Image)
        Me.lvwSMSPN.CheckBoxes = True
        Me.lvwSMSPN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader7, Me.ColumnHeader4, Me.ColumnHeader9})
        Me.lvwSMSPN.Dock = CType(resources.GetObject("lvwSMSPN.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwSMSPN.Enabled = CType(resources.GetObject("lvwSMSPN.Enabled"), Boolean)
        Me.lvwSMSPN.Font = CType(resources.GetObject("lvwSMSPN.Font"), System.Drawing.Font)
        Me.lvwSMSPN.FullRowSelect = True
        Me.lvwSMSPN.GridLines = True
        Me.lvwSMSPN.ImeMode = CType(resources.GetObject("lvwSMSPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwSMSPN.LabelWrap = CType(resources.GetObject("lvwSMSPN.LabelWrap"), Boolean)
        Me.lvwSMSPN.Location = CType(resources.GetObject("lvwSMSPN.Location"), System.Drawing.Point)
        Me.lvwSMSPN.MultiSelect = False
        Me.lvwSMSPN.Name = "lvwSMSPN"
        Me.lvwSMSPN.RightToLeft = CType(resources.GetObject("lvwSMSPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwSMSPN.Size = CType(resources.GetObject("lvwSMSPN.Size"), System.Drawing.Size)
        Me.lvwSMSPN.TabIndex = CType(resources.GetObject("lvwSMSPN.TabIndex"), Integer)
        Me.lvwSMSPN.TabStop = False
        Me.lvwSMSPN.Text = resources.GetString("lvwSMSPN.Text")
        Me.ToolTip1.SetToolTip(Me.lvwSMSPN, resources.GetString("lvwSMSPN.ToolTip"))
        Me.lvwSMSPN.View = System.Windows.Forms.View.Details
        Me.lvwSMSPN.Visible = CType(resources.GetObject("lvwSMSPN.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = resources.GetString("ColumnHeader6.Text")
        Me.ColumnHeader6.TextAlign = CType(resources.GetObject("ColumnHeader6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader6.Width = CType(resources.GetObject("ColumnHeader6.Width"), Integer)
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = resources.GetString("ColumnHeader8.Text")
        Me.ColumnHeader8.TextAlign = CType(resources.GetObject("ColumnHeader8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader8.Width = CType(resources.GetObject("ColumnHeader8.Width"), Integer)
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = resources.GetString("ColumnHeader7.Text")
        Me.ColumnHeader7.TextAlign = CType(resources.GetObject("ColumnHeader7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader7.Width = CType(resources.GetObject("ColumnHeader7.Width"), Integer)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = resources.GetString("ColumnHeader9.Text")
        Me.ColumnHeader9.TextAlign = CType(resources.GetObject("ColumnHeader9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader9.Width = CType(resources.GetObject("ColumnHeader9.Width"), Integer)
        '
        'lvwSend2Many
        '
        Me.lvwSend2Many.AccessibleDescription = resources.GetString("lvwSend2Many.AccessibleDescription")
        Me.lvwSend2Many.AccessibleName = resources.GetString("lvwSend2Many.AccessibleName")
        Me.lvwSend2Many.Alignment = CType(resources.GetObject("lvwSend2Many.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwSend2Many.AllowDrop = True
        Me.lvwSend2Many.Anchor = CType(resources.GetObject("lvwSend2Many.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwSend2Many.BackgroundImage = CType(resources.GetObject("lvwSend2Many.BackgroundImage"), System.Drawing.Image)
        Me.lvwSend2Many.CheckBoxes = True
        Me.lvwSend2Many.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvwSend2Many.Dock = CType(resources.GetObject("lvwSend2Many.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwSend2Many.Enabled = CType(resources.GetObject("lvwSend2Many.Enabled"), Boolean)
        Me.lvwSend2Many.Font = CType(resources.GetObject("lvwSend2Many.Font"), System.Drawing.Font)
        Me.lvwSend2Many.FullRowSelect = True
        Me.lvwSend2Many.GridLines = True
        Me.lvwSend2Many.HideSelection = False
        Me.lvwSend2Many.ImeMode = CType(resources.GetObject("lvwSend2Many.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwSend2Many.LabelWrap = CType(resources.GetObject("lvwSend2Many.LabelWrap"), Boolean)
        Me.lvwSend2Many.Location = CType(resources.GetObject("lvwSend2Many.Location"), System.Drawing.Point)
        Me.lvwSend2Many.MultiSelect = False
        Me.lvwSend2Many.Name = "lvwSend2Many"
        Me.lvwSend2Many.RightToLeft = CType(resources.GetObject("lvwSend2Many.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwSend2Many.Size = CType(resources.GetObject("lvwSend2Many.Size"), System.Drawing.Size)
        Me.lvwSend2Many.TabIndex = CType(resources.GetObject("lvwSend2Many.TabIndex"), Integer)
        Me.lvwSend2Many.TabStop = False
        Me.lvwSend2Many.Text = resources.GetString("lvwSend2Many.Text")
        Me.ToolTip1.SetToolTip(Me.lvwSend2Many, resources.GetString("lvwSend2Many.ToolTip"))
        Me.lvwSend2Many.View = System.Windows.Forms.View.Details
        Me.lvwSend2Many.Visible = CType(resources.GetObject("lvwSend2Many.Visible"), Boolean)
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
        Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = resources.GetString("ColumnHeader10.Text")
        Me.ColumnHeader10.TextAlign = CType(resources.GetObject("ColumnHeader10.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader10.Width = CType(resources.GetObject("ColumnHeader10.Width"), Integer)
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = resources.GetString("ColumnHeader11.Text")
        Me.ColumnHeader11.TextAlign = CType(resources.GetObject("ColumnHeader11.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader11.Width = CType(resources.GetObject("ColumnHeader11.Width"), Integer)
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = resources.GetString("ColumnHeader12.Text")
        Me.ColumnHeader12.TextAlign = CType(resources.GetObject("ColumnHeader12.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader12.Width = CType(resources.GetObject("ColumnHeader12.Width"), Integer)
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = resources.GetString("ColumnHeader13.Text")
        Me.ColumnHeader13.TextAlign = CType(resources.GetObject("ColumnHeader13.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader13.Width = CType(resources.GetObject("ColumnHeader13.Width"), Integer)
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = resources.GetString("ColumnHeader14.Text")
        Me.ColumnHeader14.TextAlign = CType(resources.GetObject("ColumnHeader14.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader14.Width = CType(resources.GetObject("ColumnHeader14.Width"), Integer)
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = resources.GetString("ColumnHeader15.Text")
        Me.ColumnHeader15.TextAlign = CType(resources.GetObject("ColumnHeader15.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader15.Width = CType(resources.GetObject("ColumnHeader15.Width"), Integer)
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = resources.GetString("ColumnHeader16.Text")
        Me.ColumnHeader16.TextAlign = CType(resources.GetObject("ColumnHeader16.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader16.Width = CType(resources.GetObject("ColumnHeader16.Width"), Integer)
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = resources.GetString("btnOK.AccessibleDescription")
        Me.btnOK.AccessibleName = resources.GetString("btnOK.AccessibleName")
        Me.btnOK.Anchor = CType(resources.GetObject("btnOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Dock = CType(resources.GetObject("btnOK.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOK.Enabled = CType(resources.GetObject("btnOK.Enabled"), Boolean)
        Me.btnOK.FlatStyle = CType(resources.GetObject("btnOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOK.Font = CType(resources.GetObject("btnOK.Font"), System.Drawing.Font)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = CType(resources.GetObject("btnOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.ImageIndex = CType(resources.GetObject("btnOK.ImageIndex"), Integer)
        Me.btnOK.ImeMode = CType(resources.GetObject("btnOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOK.Location = CType(resources.GetObject("btnOK.Location"), System.Drawing.Point)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = CType(resources.GetObject("btnOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOK.Size = CType(resources.GetObject("btnOK.Size"), System.Drawing.Size)
        Me.btnOK.TabIndex = CType(resources.GetObject("btnOK.TabIndex"), Integer)
        Me.btnOK.Text = resources.GetString("btnOK.Text")
        Me.btnOK.TextAlign = CType(resources.GetObject("btnOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnOK, resources.GetString("btnOK.ToolTip"))
        Me.btnOK.Visible = CType(resources.GetObject("btnOK.Visible"), Boolean)
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = CType(resources.GetObject("btnClose.Dock"), System.Windows.Forms.DockStyle)
        Me.btnClose.Enabled = CType(resources.GetObject("btnClose.Enabled"), Boolean)
        Me.btnClose.FlatStyle = CType(resources.GetObject("btnClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnClose.Font = CType(resources.GetObject("btnClose.Font"), System.Drawing.Font)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = CType(resources.GetObject("btnClose.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnClose.ImageIndex = CType(resources.GetObject("btnClose.ImageIndex"), Integer)
        Me.btnClose.ImeMode = CType(resources.GetObject("btnClose.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnClose.Location = CType(resources.GetObject("btnClose.Location"), System.Drawing.Point)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RightToLeft = CType(resources.GetObject("btnClose.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnClose.Size = CType(resources.GetObject("btnClose.Size"), System.Drawing.Size)
        Me.btnClose.TabIndex = CType(resources.GetObject("btnClose.TabIndex"), Integer)
        Me.btnClose.Text = resources.GetString("btnClose.Text")
        Me.btnClose.TextAlign = CType(resources.GetObject("btnClose.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnClose, resources.GetString("btnClose.ToolTip"))
        Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleDescription = resources.GetString("btnRefresh.AccessibleDescription")
        Me.btnRefresh.AccessibleName = resources.GetString("btnRefresh.AccessibleName")
        Me.btnRefresh.Anchor = CType(resources.GetObject("btnRefresh.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRefresh.BackgroundImage = CType(resources.GetObject("btnRefresh.BackgroundImage"), System.Drawing.Image)
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.Dock = CType(resources.GetObject("btnRefresh.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRefresh.Enabled = CType(resources.GetObject("btnRefresh.Enabled"), Boolean)
        Me.btnRefresh.FlatStyle = CType(resources.GetObject("btnRefresh.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRefresh.Font = CType(resources.GetObject("btnRefresh.Font"), System.Drawing.Font)
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageAlign = CType(resources.GetObject("btnRefresh.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRefresh.ImageIndex = CType(resources.GetObject("btnRefresh.ImageIndex"), Integer)
        Me.btnRefresh.ImeMode = CType(resources.GetObject("btnRefresh.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRefresh.Location = CType(resources.GetObject("btnRefresh.Location"), System.Drawing.Point)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.RightToLeft = CType(resources.GetObject("btnRefresh.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRefresh.Size = CType(resources.GetObject("btnRefresh.Size"), System.Drawing.Size)
        Me.btnRefresh.TabIndex = CType(resources.GetObject("btnRefresh.TabIndex"), Integer)
        Me.btnRefresh.Text = resources.GetString("btnRefresh.Text")
        Me.btnRefresh.TextAlign = CType(resources.GetObject("btnRefresh.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnRefresh, resources.GetString("btnRefresh.ToolTip"))
        Me.btnRefresh.Visible = CType(resources.GetObject("btnRefresh.Visible"), Boolean)
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = resources.GetString("btnAdd.AccessibleDescription")
        Me.btnAdd.AccessibleName = resources.GetString("btnAdd.AccessibleName")
        Me.btnAdd.Anchor = CType(resources.GetObject("btnAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnAdd.BackgroundImage = CType(resources.GetObject("btnAdd.BackgroundImage"), System.Drawing.Image)
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Dock = CType(resources.GetObject("btnAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAdd.Enabled = CType(resources.GetObject("btnAdd.Enabled"), Boolean)
        Me.btnAdd.FlatStyle = CType(resources.GetObject("btnAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAdd.Font = CType(resources.GetObject("btnAdd.Font"), System.Drawing.Font)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = CType(resources.GetObject("btnAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAdd.ImageIndex = CType(resources.GetObject("btnAdd.ImageIndex"), Integer)
        Me.btnAdd.ImeMode = CType(resources.GetObject("btnAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAdd.Location = CType(resources.GetObject("btnAdd.Location"), System.Drawing.Point)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = CType(resources.GetObject("btnAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAdd.Size = CType(resources.GetObject("btnAdd.Size"), System.Drawing.Size)
        Me.btnAdd.TabIndex = CType(resources.GetObject("btnAdd.TabIndex"), Integer)
        Me.btnAdd.Text = resources.GetString("btnAdd.Text")
        Me.btnAdd.TextAlign = CType(resources.GetObject("btnAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAdd, resources.GetString("btnAdd.ToolTip"))
        Me.btnAdd.Visible = CType(resources.GetObject("btnAdd.Visible"), Boolean)
        '
        'btnClearSend2Many
        '
        Me.btnClearSend2Many.AccessibleDescription = resources.GetString("btnClearSend2Many.AccessibleDescription")
        Me.btnClearSend2Many.AccessibleName = resources.GetString("btnClearSend2Many.AccessibleName")
        Me.btnClearSend2Many.Anchor = CType(resources.GetObject("btnClearSend2Many.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClearSend2Many.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnClearSend2Many.BackgroundImage = CType(resources.GetObject("btnClearSend2Many.BackgroundImage"), System.Drawing.Image)
        Me.btnClearSend2Many.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearSend2Many.Dock = CType(resources.GetObject("btnClearSend2Many.Dock"), System.Windows.Forms.DockStyle)
        Me.btnClearSend2Many.Enabled = CType(resources.GetObject("btnClearSend2Many.Enabled"), Boolean)
        Me.btnClearSend2Many.FlatStyle = CType(resources.GetObject("btnClearSend2Many.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnClearSend2Many.Font = CType(resources.GetObject("btnClearSend2Many.Font"), System.Drawing.Font)
        Me.btnClearSend2Many.Image = CType(resources.GetObject("btnClearSend2Many.Image"), System.Drawing.Image)
        Me.btnClearSend2Many.ImageAlign = CType(resources.GetObject("btnClearSend2Many.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnClearSend2Many.ImageIndex = CType(resources.GetObject("btnClearSend2Many.ImageIndex"), Integer)
        Me.btnClearSend2Many.ImeMode = CType(resources.GetObject("btnClearSend2Many.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnClearSend2Many.Location = CType(resources.GetObject("btnClearSend2Many.Location"), System.Drawing.Point)
        Me.btnClearSend2Many.Name = "btnClearSend2Many"
        Me.btnClearSend2Many.RightToLeft = CType(resources.GetObject("btnClearSend2Many.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnClearSend2Many.Size = CType(resources.GetObject("btnClearSend2Many.Size"), System.Drawing.Size)
        Me.btnClearSend2Many.TabIndex = CType(resources.GetObject("btnClearSend2Many.TabIndex"), Integer)
        Me.btnClearSend2Many.Text = resources.GetString("btnClearSend2Many.Text")
        Me.btnClearSend2Many.TextAlign = CType(resources.GetObject("btnClearSend2Many.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnClearSend2Many, resources.GetString("btnClearSend2Many.ToolTip"))
        Me.btnClearSend2Many.Visible = CType(resources.GetObject("btnClearSend2Many.Visible"), Boolean)
        '
        'btnSMSPNSelAll
        '
        Me.btnSMSPNSelAll.AccessibleDescription = resources.GetString("btnSMSPNSelAll.AccessibleDescription")
        Me.btnSMSPNSelAll.AccessibleName = resources.GetString("btnSMSPNSelAll.AccessibleName")
        Me.btnSMSPNSelAll.Anchor = CType(resources.GetObject("btnSMSPNSelAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSMSPNSelAll.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSMSPNSelAll.BackgroundImage = CType(resources.GetObject("btnSMSPNSelAll.BackgroundImage"), System.Drawing.Image)
        Me.btnSMSPNSelAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSMSPNSelAll.Dock = CType(resources.GetObject("btnSMSPNSelAll.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSMSPNSelAll.Enabled = CType(resources.GetObject("btnSMSPNSelAll.Enabled"), Boolean)
        Me.btnSMSPNSelAll.FlatStyle = CType(resources.GetObject("btnSMSPNSelAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSMSPNSelAll.Font = CType(resources.GetObject("btnSMSPNSelAll.Font"), System.Drawing.Font)
        Me.btnSMSPNSelAll.Image = CType(resources.GetObject("btnSMSPNSelAll.Image"), System.Drawing.Image)
        Me.btnSMSPNSelAll.ImageAlign = CType(resources.GetObject("btnSMSPNSelAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSMSPNSelAll.ImageIndex = CType(resources.GetObject("btnSMSPNSelAll.ImageIndex"), Integer)
        Me.btnSMSPNSelAll.ImeMode = CType(resources.GetObject("btnSMSPNSelAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSMSPNSelAll.Location = CType(resources.GetObject("btnSMSPNSelAll.Location"), System.Drawing.Point)
        Me.btnSMSPNSelAll.Name = "btnSMSPNSelAll"
        Me.btnSMSPNSelAll.RightToLeft = CType(resources.GetObject("btnSMSPNSelAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSMSPNSelAll.Size = CType(resources.GetObject("btnSMSPNSelAll.Size"), System.Drawing.Size)
        Me.btnSMSPNSelAll.TabIndex = CType(resources.GetObject("btnSMSPNSelAll.TabIndex"), Integer)
        Me.btnSMSPNSelAll.Text = resources.GetString("btnSMSPNSelAll.Text")
        Me.btnSMSPNSelAll.TextAlign = CType(resources.GetObject("btnSMSPNSelAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSMSPNSelAll, resources.GetString("btnSMSPNSelAll.ToolTip"))
        Me.btnSMSPNSelAll.Visible = CType(resources.GetObject("btnSMSPNSelAll.Visible"), Boolean)
        '
        'btnSMSPNSelNone
        '
        Me.btnSMSPNSelNone.AccessibleDescription = resources.GetString("btnSMSPNSelNone.AccessibleDescription")
        Me.btnSMSPNSelNone.AccessibleName = resources.GetString("btnSMSPNSelNone.AccessibleName")
        Me.btnSMSPNSelNone.Anchor = CType(resources.GetObject("btnSMSPNSelNone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSMSPNSelNone.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSMSPNSelNone.BackgroundImage = CType(resources.GetObject("btnSMSPNSelNone.BackgroundImage"), System.Drawing.Image)
        Me.btnSMSPNSelNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSMSPNSelNone.Dock = CType(resources.GetObject("btnSMSPNSelNone.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSMSPNSelNone.Enabled = CType(resources.GetObject("btnSMSPNSelNone.Enabled"), Boolean)
        Me.btnSMSPNSelNone.FlatStyle = CType(resources.GetObject("btnSMSPNSelNone.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSMSPNSelNone.Font = CType(resources.GetObject("btnSMSPNSelNone.Font"), System.Drawing.Font)
        Me.btnSMSPNSelNone.Image = CType(resources.GetObject("btnSMSPNSelNone.Image"), System.Drawing.Image)
        Me.btnSMSPNSelNone.ImageAlign = CType(resources.GetObject("btnSMSPNSelNone.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSMSPNSelNone.ImageIndex = CType(resources.GetObject("btnSMSPNSelNone.ImageIndex"), Integer)
        Me.btnSMSPNSelNone.ImeMode = CType(resources.GetObject("btnSMSPNSelNone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSMSPNSelNone.Location = CType(resources.GetObject("btnSMSPNSelNone.Location"), System.Drawing.Point)
        Me.btnSMSPNSelNone.Name = "btnSMSPNSelNone"
        Me.btnSMSPNSelNone.RightToLeft = CType(resources.GetObject("btnSMSPNSelNone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSMSPNSelNone.Size = CType(resources.GetObject("btnSMSPNSelNone.Size"), System.Drawing.Size)
        Me.btnSMSPNSelNone.TabIndex = CType(resources.GetObject("btnSMSPNSelNone.TabIndex"), Integer)
        Me.btnSMSPNSelNone.Text = resources.GetString("btnSMSPNSelNone.Text")
        Me.btnSMSPNSelNone.TextAlign = CType(resources.GetObject("btnSMSPNSelNone.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSMSPNSelNone, resources.GetString("btnSMSPNSelNone.ToolTip"))
        Me.btnSMSPNSelNone.Visible = CType(resources.GetObject("btnSMSPNSelNone.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.btnSMSPNSelInverse)
        Me.GroupBox1.Controls.Add(Me.btnSMSPNSelAll)
        Me.GroupBox1.Controls.Add(Me.btnSMSPNSelNone)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'btnSMSPNSelInverse
        '
        Me.btnSMSPNSelInverse.AccessibleDescription = resources.GetString("btnSMSPNSelInverse.AccessibleDescription")
        Me.btnSMSPNSelInverse.AccessibleName = resources.GetString("btnSMSPNSelInverse.AccessibleName")
        Me.btnSMSPNSelInverse.Anchor = CType(resources.GetObject("btnSMSPNSelInverse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSMSPNSelInverse.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSMSPNSelInverse.BackgroundImage = CType(resources.GetObject("btnSMSPNSelInverse.BackgroundImage"), System.Drawing.Image)
        Me.btnSMSPNSelInverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSMSPNSelInverse.Dock = CType(resources.GetObject("btnSMSPNSelInverse.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSMSPNSelInverse.Enabled = CType(resources.GetObject("btnSMSPNSelInverse.Enabled"), Boolean)
        Me.btnSMSPNSelInverse.FlatStyle = CType(resources.GetObject("btnSMSPNSelInverse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSMSPNSelInverse.Font = CType(resources.GetObject("btnSMSPNSelInverse.Font"), System.Drawing.Font)
        Me.btnSMSPNSelInverse.Image = CType(resources.GetObject("btnSMSPNSelInverse.Image"), System.Drawing.Image)
        Me.btnSMSPNSelInverse.ImageAlign = CType(resources.GetObject("btnSMSPNSelInverse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSMSPNSelInverse.ImageIndex = CType(resources.GetObject("btnSMSPNSelInverse.ImageIndex"), Integer)
        Me.btnSMSPNSelInverse.ImeMode = CType(resources.GetObject("btnSMSPNSelInverse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSMSPNSelInverse.Location = CType(resources.GetObject("btnSMSPNSelInverse.Location"), System.Drawing.Point)
        Me.btnSMSPNSelInverse.Name = "btnSMSPNSelInverse"
        Me.btnSMSPNSelInverse.RightToLeft = CType(resources.GetObject("btnSMSPNSelInverse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSMSPNSelInverse.Size = CType(resources.GetObject("btnSMSPNSelInverse.Size"), System.Drawing.Size)
        Me.btnSMSPNSelInverse.TabIndex = CType(resources.GetObject("btnSMSPNSelInverse.TabIndex"), Integer)
        Me.btnSMSPNSelInverse.Text = resources.GetString("btnSMSPNSelInverse.Text")
        Me.btnSMSPNSelInverse.TextAlign = CType(resources.GetObject("btnSMSPNSelInverse.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSMSPNSelInverse, resources.GetString("btnSMSPNSelInverse.ToolTip"))
        Me.btnSMSPNSelInverse.Visible = CType(resources.GetObject("btnSMSPNSelInverse.Visible"), Boolean)
        '
        'cboGroup
        '
        Me.cboGroup.AccessibleDescription = resources.GetString("cboGroup.AccessibleDescription")
        Me.cboGroup.AccessibleName = resources.GetString("cboGroup.AccessibleName")
        Me.cboGroup.Anchor = CType(resources.GetObject("cboGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboGroup.BackgroundImage = CType(resources.GetObject("cboGroup.BackgroundImage"), System.Drawing.Image)
        Me.cboGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboGroup.Dock = CType(resources.GetObject("cboGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.cboGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGroup.Enabled = CType(resources.GetObject("cboGroup.Enabled"), Boolean)
        Me.cboGroup.Font = CType(resources.GetObject("cboGroup.Font"), System.Drawing.Font)
        Me.cboGroup.ImeMode = CType(resources.GetObject("cboGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboGroup.IntegralHeight = CType(resources.GetObject("cboGroup.IntegralHeight"), Boolean)
        Me.cboGroup.ItemHeight = CType(resources.GetObject("cboGroup.ItemHeight"), Integer)
        Me.cboGroup.Location = CType(resources.GetObject("cboGroup.Location"), System.Drawing.Point)
        Me.cboGroup.MaxDropDownItems = CType(resources.GetObject("cboGroup.MaxDropDownItems"), Integer)
        Me.cboGroup.MaxLength = CType(resources.GetObject("cboGroup.MaxLength"), Integer)
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.RightToLeft = CType(resources.GetObject("cboGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboGroup.Size = CType(resources.GetObject("cboGroup.Size"), System.Drawing.Size)
        Me.cboGroup.TabIndex = CType(resources.GetObject("cboGroup.TabIndex"), Integer)
        Me.cboGroup.Text = resources.GetString("cboGroup.Text")
        Me.ToolTip1.SetToolTip(Me.cboGroup, resources.GetString("cboGroup.ToolTip"))
        Me.cboGroup.Visible = CType(resources.GetObject("cboGroup.Visible"), Boolean)
        '
        'rbSelect
        '
        Me.rbSelect.AccessibleDescription = resources.GetString("rbSelect.AccessibleDescription")
        Me.rbSelect.AccessibleName = resources.GetString("rbSelect.AccessibleName")
        Me.rbSelect.Anchor = CType(resources.GetObject("rbSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbSelect.Appearance = CType(resources.GetObject("rbSelect.Appearance"), System.Windows.Forms.Appearance)
        Me.rbSelect.BackgroundImage = CType(resources.GetObject("rbSelect.BackgroundImage"), System.Drawing.Image)
        Me.rbSelect.CheckAlign = CType(resources.GetObject("rbSelect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbSelect.Checked = True
        Me.rbSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSelect.Dock = CType(resources.GetObject("rbSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.rbSelect.Enabled = CType(resources.GetObject("rbSelect.Enabled"), Boolean)
        Me.rbSelect.FlatStyle = CType(resources.GetObject("rbSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbSelect.Font = CType(resources.GetObject("rbSelect.Font"), System.Drawing.Font)
        Me.rbSelect.Image = CType(resources.GetObject("rbSelect.Image"), System.Drawing.Image)
        Me.rbSelect.ImageAlign = CType(resources.GetObject("rbSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbSelect.ImageIndex = CType(resources.GetObject("rbSelect.ImageIndex"), Integer)
        Me.rbSelect.ImeMode = CType(resources.GetObject("rbSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbSelect.Location = CType(resources.GetObject("rbSelect.Location"), System.Drawing.Point)
        Me.rbSelect.Name = "rbSelect"
        Me.rbSelect.RightToLeft = CType(resources.GetObject("rbSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbSelect.Size = CType(resources.GetObject("rbSelect.Size"), System.Drawing.Size)
        Me.rbSelect.TabIndex = CType(resources.GetObject("rbSelect.TabIndex"), Integer)
        Me.rbSelect.TabStop = True
        Me.rbSelect.Text = resources.GetString("rbSelect.Text")
        Me.rbSelect.TextAlign = CType(resources.GetObject("rbSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbSelect, resources.GetString("rbSelect.ToolTip"))
        Me.rbSelect.Visible = CType(resources.GetObject("rbSelect.Visible"), Boolean)
        '
        'rbUnselect
        '
        Me.rbUnselect.AccessibleDescription = resources.GetString("rbUnselect.AccessibleDescription")
        Me.rbUnselect.AccessibleName = resources.GetString("rbUnselect.AccessibleName")
        Me.rbUnselect.Anchor = CType(resources.GetObject("rbUnselect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbUnselect.Appearance = CType(resources.GetObject("rbUnselect.Appearance"), System.Windows.Forms.Appearance)
        Me.rbUnselect.BackgroundImage = CType(resources.GetObject("rbUnselect.BackgroundImage"), System.Drawing.Image)
        Me.rbUnselect.CheckAlign = CType(resources.GetObject("rbUnselect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbUnselect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbUnselect.Dock = CType(resources.GetObject("rbUnselect.Dock"), System.Windows.Forms.DockStyle)
        Me.rbUnselect.Enabled = CType(resources.GetObject("rbUnselect.Enabled"), Boolean)
        Me.rbUnselect.FlatStyle = CType(resources.GetObject("rbUnselect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbUnselect.Font = CType(resources.GetObject("rbUnselect.Font"), System.Drawing.Font)
        Me.rbUnselect.Image = CType(resources.GetObject("rbUnselect.Image"), System.Drawing.Image)
        Me.rbUnselect.ImageAlign = CType(resources.GetObject("rbUnselect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbUnselect.ImageIndex = CType(resources.GetObject("rbUnselect.ImageIndex"), Integer)
        Me.rbUnselect.ImeMode = CType(resources.GetObject("rbUnselect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbUnselect.Location = CType(resources.GetObject("rbUnselect.Location"), System.Drawing.Point)
        Me.rbUnselect.Name = "rbUnselect"
        Me.rbUnselect.RightToLeft = CType(resources.GetObject("rbUnselect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbUnselect.Size = CType(resources.GetObject("rbUnselect.Size"), System.Drawing.Size)
        Me.rbUnselect.TabIndex = CType(resources.GetObject("rbUnselect.TabIndex"), Integer)
        Me.rbUnselect.Text = resources.GetString("rbUnselect.Text")
        Me.rbUnselect.TextAlign = CType(resources.GetObject("rbUnselect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbUnselect, resources.GetString("rbUnselect.ToolTip"))
        Me.rbUnselect.Visible = CType(resources.GetObject("rbUnselect.Visible"), Boolean)
        '
        'btnMultiSelect
        '
        Me.btnMultiSelect.AccessibleDescription = resources.GetString("btnMultiSelect.AccessibleDescription")
        Me.btnMultiSelect.AccessibleName = resources.GetString("btnMultiSelect.AccessibleName")
        Me.btnMultiSelect.Anchor = CType(resources.GetObject("btnMultiSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnMultiSelect.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnMultiSelect.BackgroundImage = CType(resources.GetObject("btnMultiSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnMultiSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMultiSelect.Dock = CType(resources.GetObject("btnMultiSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.btnMultiSelect.Enabled = CType(resources.GetObject("btnMultiSelect.Enabled"), Boolean)
        Me.btnMultiSelect.FlatStyle = CType(resources.GetObject("btnMultiSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnMultiSelect.Font = CType(resources.GetObject("btnMultiSelect.Font"), System.Drawing.Font)
        Me.btnMultiSelect.Image = CType(resources.GetObject("btnMultiSelect.Image"), System.Drawing.Image)
        Me.btnMultiSelect.ImageAlign = CType(resources.GetObject("btnMultiSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnMultiSelect.ImageIndex = CType(resources.GetObject("btnMultiSelect.ImageIndex"), Integer)
        Me.btnMultiSelect.ImeMode = CType(resources.GetObject("btnMultiSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnMultiSelect.Location = CType(resources.GetObject("btnMultiSelect.Location"), System.Drawing.Point)
        Me.btnMultiSelect.Name = "btnMultiSelect"
        Me.btnMultiSelect.RightToLeft = CType(resources.GetObject("btnMultiSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnMultiSelect.Size = CType(resources.GetObject("btnMultiSelect.Size"), System.Drawing.Size)
        Me.btnMultiSelect.TabIndex = CType(resources.GetObject("btnMultiSelect.TabIndex"), Integer)
        Me.btnMultiSelect.Text = resources.GetString("btnMultiSelect.Text")
        Me.btnMultiSelect.TextAlign = CType(resources.GetObject("btnMultiSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnMultiSelect, resources.GetString("btnMultiSelect.ToolTip"))
        Me.btnMultiSelect.Visible = CType(resources.GetObject("btnMultiSelect.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.chkAuthorized)
        Me.GroupBox2.Controls.Add(Me.cboFilterCreditsSign)
        Me.GroupBox2.Controls.Add(Me.nudFilterCreditsCount)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cboGroup)
        Me.GroupBox2.Controls.Add(Me.rbSelect)
        Me.GroupBox2.Controls.Add(Me.rbUnselect)
        Me.GroupBox2.Controls.Add(Me.btnMultiSelect)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'chkAuthorized
        '
        Me.chkAuthorized.AccessibleDescription = resources.GetString("chkAuthorized.AccessibleDescription")
        Me.chkAuthorized.AccessibleName = resources.GetString("chkAuthorized.AccessibleName")
        Me.chkAuthorized.Anchor = CType(resources.GetObject("chkAuthorized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkAuthorized.Appearance = CType(resources.GetObject("chkAuthorized.Appearance"), System.Windows.Forms.Appearance)
        Me.chkAuthorized.BackgroundImage = CType(resources.GetObject("chkAuthorized.BackgroundImage"), System.Drawing.Image)
        Me.chkAuthorized.CheckAlign = CType(resources.GetObject("chkAuthorized.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkAuthorized.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAuthorized.Dock = CType(resources.GetObject("chkAuthorized.Dock"), System.Windows.Forms.DockStyle)
        Me.chkAuthorized.Enabled = CType(resources.GetObject("chkAuthorized.Enabled"), Boolean)
        Me.chkAuthorized.FlatStyle = CType(resources.GetObject("chkAuthorized.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkAuthorized.Font = CType(resources.GetObject("chkAuthorized.Font"), System.Drawing.Font)
        Me.chkAuthorized.Image = CType(resources.GetObject("chkAuthorized.Image"), System.Drawing.Image)
        Me.chkAuthorized.ImageAlign = CType(resources.GetObject("chkAuthorized.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkAuthorized.ImageIndex = CType(resources.GetObject("chkAuthorized.ImageIndex"), Integer)
        Me.chkAuthorized.ImeMode = CType(resources.GetObject("chkAuthorized.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkAuthorized.Location = CType(resources.GetObject("chkAuthorized.Location"), System.Drawing.Point)
        Me.chkAuthorized.Name = "chkAuthorized"
        Me.chkAuthorized.RightToLeft = CType(resources.GetObject("chkAuthorized.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkAuthorized.Size = CType(resources.GetObject("chkAuthorized.Size"), System.Drawing.Size)
        Me.chkAuthorized.TabIndex = CType(resources.GetObject("chkAuthorized.TabIndex"), Integer)
        Me.chkAuthorized.Text = resources.GetString("chkAuthorized.Text")
        Me.chkAuthorized.TextAlign = CType(resources.GetObject("chkAuthorized.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkAuthorized, resources.GetString("chkAuthorized.ToolTip"))
        Me.chkAuthorized.Visible = CType(resources.GetObject("chkAuthorized.Visible"), Boolean)
        '
        'cboFilterCreditsSign
        '
        Me.cboFilterCreditsSign.AccessibleDescription = resources.GetString("cboFilterCreditsSign.AccessibleDescription")
        Me.cboFilterCreditsSign.AccessibleName = resources.GetString("cboFilterCreditsSign.AccessibleName")
        Me.cboFilterCreditsSign.Anchor = CType(resources.GetObject("cboFilterCreditsSign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboFilterCreditsSign.BackgroundImage = CType(resources.GetObject("cboFilterCreditsSign.BackgroundImage"), System.Drawing.Image)
        Me.cboFilterCreditsSign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboFilterCreditsSign.Dock = CType(resources.GetObject("cboFilterCreditsSign.Dock"), System.Windows.Forms.DockStyle)
        Me.cboFilterCreditsSign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilterCreditsSign.Enabled = CType(resources.GetObject("cboFilterCreditsSign.Enabled"), Boolean)
        Me.cboFilterCreditsSign.Font = CType(resources.GetObject("cboFilterCreditsSign.Font"), System.Drawing.Font)
        Me.cboFilterCreditsSign.ImeMode = CType(resources.GetObject("cboFilterCreditsSign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboFilterCreditsSign.IntegralHeight = CType(resources.GetObject("cboFilterCreditsSign.IntegralHeight"), Boolean)
        Me.cboFilterCreditsSign.ItemHeight = CType(resources.GetObject("cboFilterCreditsSign.ItemHeight"), Integer)
        Me.cboFilterCreditsSign.Items.AddRange(New Object() {resources.GetString("cboFilterCreditsSign.Items"), resources.GetString("cboFilterCreditsSign.Items1"), resources.GetString("cboFilterCreditsSign.Items2"), resources.GetString("cboFilterCreditsSign.Items3")})
        Me.cboFilterCreditsSign.Location = CType(resources.GetObject("cboFilterCreditsSign.Location"), System.Drawing.Point)
        Me.cboFilterCreditsSign.MaxDropDownItems = CType(resources.GetObject("cboFilterCreditsSign.MaxDropDownItems"), Integer)
        Me.cboFilterCreditsSign.MaxLength = CType(resources.GetObject("cboFilterCreditsSign.MaxLength"), Integer)
        Me.cboFilterCreditsSign.Name = "cboFilterCreditsSign"
        Me.cboFilterCreditsSign.RightToLeft = CType(resources.GetObject("cboFilterCreditsSign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboFilterCreditsSign.Size = CType(resources.GetObject("cboFilterCreditsSign.Size"), System.Drawing.Size)
        Me.cboFilterCreditsSign.TabIndex = CType(resources.GetObject("cboFilterCreditsSign.TabIndex"), Integer)
        Me.cboFilterCreditsSign.Text = resources.GetString("cboFilterCreditsSign.Text")
        Me.ToolTip1.SetToolTip(Me.cboFilterCreditsSign, resources.GetString("cboFilterCreditsSign.ToolTip"))
        Me.cboFilterCreditsSign.Visible = CType(resources.GetObject("cboFilterCreditsSign.Visible"), Boolean)
        '
        'nudFilterCreditsCount
        '
        Me.nudFilterCreditsCount.AccessibleDescription = resources.GetString("nudFilterCreditsCount.AccessibleDescription")
        Me.nudFilterCreditsCount.AccessibleName = resources.GetString("nudFilterCreditsCount.AccessibleName")
        Me.nudFilterCreditsCount.Anchor = CType(resources.GetObject("nudFilterCreditsCount.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudFilterCreditsCount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudFilterCreditsCount.Dock = CType(resources.GetObject("nudFilterCreditsCount.Dock"), System.Windows.Forms.DockStyle)
        Me.nudFilterCreditsCount.Enabled = CType(resources.GetObject("nudFilterCreditsCount.Enabled"), Boolean)
        Me.nudFilterCreditsCount.Font = CType(resources.GetObject("nudFilterCreditsCount.Font"), System.Drawing.Font)
        Me.nudFilterCreditsCount.ImeMode = CType(resources.GetObject("nudFilterCreditsCount.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudFilterCreditsCount.Location = CType(resources.GetObject("nudFilterCreditsCount.Location"), System.Drawing.Point)
        Me.nudFilterCreditsCount.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudFilterCreditsCount.Name = "nudFilterCreditsCount"
        Me.nudFilterCreditsCount.RightToLeft = CType(resources.GetObject("nudFilterCreditsCount.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudFilterCreditsCount.Size = CType(resources.GetObject("nudFilterCreditsCount.Size"), System.Drawing.Size)
        Me.nudFilterCreditsCount.TabIndex = CType(resources.GetObject("nudFilterCreditsCount.TabIndex"), Integer)
        Me.nudFilterCreditsCount.TextAlign = CType(resources.GetObject("nudFilterCreditsCount.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudFilterCreditsCount.ThousandsSeparator = CType(resources.GetObject("nudFilterCreditsCount.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudFilterCreditsCount, resources.GetString("nudFilterCreditsCount.ToolTip"))
        Me.nudFilterCreditsCount.UpDownAlign = CType(resources.GetObject("nudFilterCreditsCount.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudFilterCreditsCount.Visible = CType(resources.GetObject("nudFilterCreditsCount.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'frmSend2Many
        '
        Me.AcceptButton = Me.btnOK
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClearSend2Many)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lvwSend2Many)
        Me.Controls.Add(Me.lvwSMSPN)
        Me.Controls.Add(Me.PictureBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmSend2Many"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.nudFilterCreditsCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
