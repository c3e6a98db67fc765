Partial Class frmDataPN
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataPN))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtPhoneNo = New System.Windows.Forms.TextBox()
        Me.lvwSMSPN = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.chkAuthorized = New System.Windows.Forms.CheckBox()
        Me.chkSend2Meny = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnChangeGroup = New System.Windows.Forms.Button()
        Me.btnDeleteGroup = New System.Windows.Forms.Button()
        Me.btnAddGroup = New System.Windows.Forms.Button()
        Me.txtGroup = New System.Windows.Forms.TextBox()
        Me.lstGroups = New System.Windows.Forms.ListBox()
        Me.btnMultiSelect = New System.Windows.Forms.Button()
        Me.cboMultiSelect = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboFilterCreditsSign = New System.Windows.Forms.ComboBox()
        Me.nudFilterCreditsCount = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFilterName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFilterPhone = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbSend2Many = New System.Windows.Forms.RadioButton()
        Me.rbAuthorized = New System.Windows.Forms.RadioButton()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtCredits = New System.Windows.Forms.TextBox()
        Me.btnCredits = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnReSync = New System.Windows.Forms.Button()
        Me.rbUpdate = New System.Windows.Forms.RadioButton()
        Me.pbResync = New System.Windows.Forms.ProgressBar()
        Me.rbAddRemove = New System.Windows.Forms.RadioButton()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudFilterCreditsCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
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
        'btnDelete
        '
        Me.btnDelete.AccessibleDescription = resources.GetString("btnDelete.AccessibleDescription")
        Me.btnDelete.AccessibleName = resources.GetString("btnDelete.AccessibleName")
        Me.btnDelete.Anchor = CType(resources.GetObject("btnDelete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Dock = CType(resources.GetObject("btnDelete.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDelete.Enabled = CType(resources.GetObject("btnDelete.Enabled"), Boolean)
        Me.btnDelete.FlatStyle = CType(resources.GetObject("btnDelete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDelete.Font = CType(resources.GetObject("btnDelete.Font"), System.Drawing.Font)
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = CType(resources.GetObject("btnDelete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDelete.ImageIndex = CType(resources.GetObject("btnDelete.ImageIndex"), Integer)
        Me.btnDelete.ImeMode = CType(resources.GetObject("btnDelete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDelete.Location = CType(resources.GetObject("btnDelete.Location"), System.Drawing.Point)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = CType(resources.GetObject("btnDelete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDelete.Size = CType(resources.GetObject("btnDelete.Size"), System.Drawing.Size)
        Me.btnDelete.TabIndex = CType(resources.GetObject("btnDelete.TabIndex"), Integer)
        Me.btnDelete.Text = resources.GetString("btnDelete.Text")
        Me.btnDelete.TextAlign = CType(resources.GetObject("btnDelete.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDelete, resources.GetString("btnDelete.ToolTip"))
        Me.btnDelete.Visible = CType(resources.GetObject("btnDelete.Visible"), Boolean)
        '
        'btnChange
        '
        Me.btnChange.AccessibleDescription = resources.GetString("btnChange.AccessibleDescription")
        Me.btnChange.AccessibleName = resources.GetString("btnChange.AccessibleName")
        Me.btnChange.Anchor = CType(resources.GetObject("btnChange.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnChange.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnChange.BackgroundImage = CType(resources.GetObject("btnChange.BackgroundImage"), System.Drawing.Image)
        Me.btnChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChange.Dock = CType(resources.GetObject("btnChange.Dock"), System.Windows.Forms.DockStyle)
        Me.btnChange.Enabled = CType(resources.GetObject("btnChange.Enabled"), Boolean)
        Me.btnChange.FlatStyle = CType(resources.GetObject("btnChange.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnChange.Font = CType(resources.GetObject("btnChange.Font"), System.Drawing.Font)
        Me.btnChange.Image = CType(resources.GetObject("btnChange.Image"), System.Drawing.Image)
        Me.btnChange.ImageAlign = CType(resources.GetObject("btnChange.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnChange.ImageIndex = CType(resources.GetObject("btnChange.ImageIndex"), Integer)
        Me.btnChange.ImeMode = CType(resources.GetObject("btnChange.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnChange.Location = CType(resources.GetObject("btnChange.Location"), System.Drawing.Point)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.RightToLeft = CType(resources.GetObject("btnChange.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnChange.Size = CType(resources.GetObject("btnChange.Size"), System.Drawing.Size)
        Me.btnChange.TabIndex = CType(resources.GetObject("btnChange.TabIndex"), Integer)
        Me.btnChange.Text = resources.GetString("btnChange.Text")
        Me.btnChange.TextAlign = CType(resources.GetObject("btnChange.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnChange, resources.GetString("btnChange.ToolTip"))
        Me.btnChange.Visible = CType(resources.GetObject("btnChange.Visible"), Boolean)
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
        'txtPhoneNo
        '
        Me.txtPhoneNo.AccessibleDescription = resources.GetString("txtPhoneNo.AccessibleDescription")
        Me.txtPhoneNo.AccessibleName = resources.GetString("txtPhoneNo.AccessibleName")
        Me.txtPhoneNo.Anchor = CType(resources.GetObject("txtPhoneNo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPhoneNo.AutoSize = CType(resources.GetObject("txtPhoneNo.AutoSize"), Boolean)
        Me.txtPhoneNo.BackgroundImage = CType(resources.GetObject("txtPhoneNo.BackgroundImage"), System.Drawing.Image)
        Me.txtPhoneNo.Dock = CType(resources.GetObject("txtPhoneNo.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPhoneNo.Enabled = CType(resources.GetObject("txtPhoneNo.Enabled"), Boolean)
        Me.txtPhoneNo.Font = CType(resources.GetObject("txtPhoneNo.Font"), System.Drawing.Font)
        Me.txtPhoneNo.ImeMode = CType(resources.GetObject("txtPhoneNo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPhoneNo.Location = CType(resources.GetObject("txtPhoneNo.Location"), System.Drawing.Point)
        Me.txtPhoneNo.MaxLength = CType(resources.GetObject("txtPhoneNo.MaxLength"), Integer)
        Me.txtPhoneNo.Multiline = CType(resources.GetObject("txtPhoneNo.Multiline"), Boolean)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.PasswordChar = CType(resources.GetObject("txtPhoneNo.PasswordChar"), Char)
        Me.txtPhoneNo.RightToLeft = CType(resources.GetObject("txtPhoneNo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPhoneNo.ScrollBars = CType(resources.GetObject("txtPhoneNo.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPhoneNo.Size = CType(resources.GetObject("txtPhoneNo.Size"), System.Drawing.Size)
        Me.txtPhoneNo.TabIndex = CType(resources.GetObject("txtPhoneNo.TabIndex"), Integer)
        Me.txtPhoneNo.Text = resources.GetString("txtPhoneNo.Text")
        Me.txtPhoneNo.TextAlign = CType(resources.GetObject("txtPhoneNo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPhoneNo, resources.GetString("txtPhoneNo.ToolTip"))
        Me.txtPhoneNo.Visible = CType(resources.GetObject("txtPhoneNo.Visible"), Boolean)
        Me.txtPhoneNo.WordWrap = CType(resources.GetObject("txtPhoneNo.WordWrap"), Boolean)
        '
        'lvwSMSPN
        '
        Me.lvwSMSPN.AccessibleDescription = resources.GetString("lvwSMSPN.AccessibleDescription")
        Me.lvwSMSPN.AccessibleName = resources.GetString("lvwSMSPN.AccessibleName")
        Me.lvwSMSPN.Alignment = CType(resources.GetObject("lvwSMSPN.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwSMSPN.Anchor = CType(resources.GetObject("lvwSMSPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwSMSPN.BackgroundImage = CType(resources.GetObject("lvwSMSPN.BackgroundImage"), System.Drawing.Image)
        Me.lvwSMSPN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader7, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader9})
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
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
        Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = resources.GetString("ColumnHeader9.Text")
        Me.ColumnHeader9.TextAlign = CType(resources.GetObject("ColumnHeader9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader9.Width = CType(resources.GetObject("ColumnHeader9.Width"), Integer)
        '
        'chkAuthorized
        '
        Me.chkAuthorized.AccessibleDescription = resources.GetString("chkAuthorized.AccessibleDescription")
        Me.chkAuthorized.AccessibleName = resources.GetString("chkAuthorized.AccessibleName")
        Me.chkAuthorized.Anchor = CType(resources.GetObject("chkAuthorized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkAuthorized.Appearance = CType(resources.GetObject("chkAuthorized.Appearance"), System.Windows.Forms.Appearance)
        Me.chkAuthorized.BackColor = System.Drawing.Color.Transparent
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
        'chkSend2Meny
        '
        Me.chkSend2Meny.AccessibleDescription = resources.GetString("chkSend2Meny.AccessibleDescription")
        Me.chkSend2Meny.AccessibleName = resources.GetString("chkSend2Meny.AccessibleName")
        Me.chkSend2Meny.Anchor = CType(resources.GetObject("chkSend2Meny.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkSend2Meny.Appearance = CType(resources.GetObject("chkSend2Meny.Appearance"), System.Windows.Forms.Appearance)
        Me.chkSend2Meny.BackColor = System.Drawing.Color.Transparent
        Me.chkSend2Meny.BackgroundImage = CType(resources.GetObject("chkSend2Meny.BackgroundImage"), System.Drawing.Image)
        Me.chkSend2Meny.CheckAlign = CType(resources.GetObject("chkSend2Meny.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkSend2Meny.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSend2Meny.Dock = CType(resources.GetObject("chkSend2Meny.Dock"), System.Windows.Forms.DockStyle)
        Me.chkSend2Meny.Enabled = CType(resources.GetObject("chkSend2Meny.Enabled"), Boolean)
        Me.chkSend2Meny.FlatStyle = CType(resources.GetObject("chkSend2Meny.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkSend2Meny.Font = CType(resources.GetObject("chkSend2Meny.Font"), System.Drawing.Font)
        Me.chkSend2Meny.Image = CType(resources.GetObject("chkSend2Meny.Image"), System.Drawing.Image)
        Me.chkSend2Meny.ImageAlign = CType(resources.GetObject("chkSend2Meny.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkSend2Meny.ImageIndex = CType(resources.GetObject("chkSend2Meny.ImageIndex"), Integer)
        Me.chkSend2Meny.ImeMode = CType(resources.GetObject("chkSend2Meny.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkSend2Meny.Location = CType(resources.GetObject("chkSend2Meny.Location"), System.Drawing.Point)
        Me.chkSend2Meny.Name = "chkSend2Meny"
        Me.chkSend2Meny.RightToLeft = CType(resources.GetObject("chkSend2Meny.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkSend2Meny.Size = CType(resources.GetObject("chkSend2Meny.Size"), System.Drawing.Size)
        Me.chkSend2Meny.TabIndex = CType(resources.GetObject("chkSend2Meny.TabIndex"), Integer)
        Me.chkSend2Meny.Text = resources.GetString("chkSend2Meny.Text")
        Me.chkSend2Meny.TextAlign = CType(resources.GetObject("chkSend2Meny.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkSend2Meny, resources.GetString("chkSend2Meny.ToolTip"))
        Me.chkSend2Meny.Visible = CType(resources.GetObject("chkSend2Meny.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtName, resources.GetString("txtName.ToolTip"))
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.btnChangeGroup)
        Me.GroupBox2.Controls.Add(Me.btnDeleteGroup)
        Me.GroupBox2.Controls.Add(Me.btnAddGroup)
        Me.GroupBox2.Controls.Add(Me.txtGroup)
        Me.GroupBox2.Controls.Add(Me.lstGroups)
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
        'btnChangeGroup
        '
        Me.btnChangeGroup.AccessibleDescription = resources.GetString("btnChangeGroup.AccessibleDescription")
        Me.btnChangeGroup.AccessibleName = resources.GetString("btnChangeGroup.AccessibleName")
        Me.btnChangeGroup.Anchor = CType(resources.GetObject("btnChangeGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnChangeGroup.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnChangeGroup.BackgroundImage = CType(resources.GetObject("btnChangeGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnChangeGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeGroup.Dock = CType(resources.GetObject("btnChangeGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.btnChangeGroup.Enabled = CType(resources.GetObject("btnChangeGroup.Enabled"), Boolean)
        Me.btnChangeGroup.FlatStyle = CType(resources.GetObject("btnChangeGroup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnChangeGroup.Font = CType(resources.GetObject("btnChangeGroup.Font"), System.Drawing.Font)
        Me.btnChangeGroup.Image = CType(resources.GetObject("btnChangeGroup.Image"), System.Drawing.Image)
        Me.btnChangeGroup.ImageAlign = CType(resources.GetObject("btnChangeGroup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnChangeGroup.ImageIndex = CType(resources.GetObject("btnChangeGroup.ImageIndex"), Integer)
        Me.btnChangeGroup.ImeMode = CType(resources.GetObject("btnChangeGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnChangeGroup.Location = CType(resources.GetObject("btnChangeGroup.Location"), System.Drawing.Point)
        Me.btnChangeGroup.Name = "btnChangeGroup"
        Me.btnChangeGroup.RightToLeft = CType(resources.GetObject("btnChangeGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnChangeGroup.Size = CType(resources.GetObject("btnChangeGroup.Size"), System.Drawing.Size)
        Me.btnChangeGroup.TabIndex = CType(resources.GetObject("btnChangeGroup.TabIndex"), Integer)
        Me.btnChangeGroup.Text = resources.GetString("btnChangeGroup.Text")
        Me.btnChangeGroup.TextAlign = CType(resources.GetObject("btnChangeGroup.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnChangeGroup, resources.GetString("btnChangeGroup.ToolTip"))
        Me.btnChangeGroup.Visible = CType(resources.GetObject("btnChangeGroup.Visible"), Boolean)
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.AccessibleDescription = resources.GetString("btnDeleteGroup.AccessibleDescription")
        Me.btnDeleteGroup.AccessibleName = resources.GetString("btnDeleteGroup.AccessibleName")
        Me.btnDeleteGroup.Anchor = CType(resources.GetObject("btnDeleteGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteGroup.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnDeleteGroup.BackgroundImage = CType(resources.GetObject("btnDeleteGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteGroup.Dock = CType(resources.GetObject("btnDeleteGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDeleteGroup.Enabled = CType(resources.GetObject("btnDeleteGroup.Enabled"), Boolean)
        Me.btnDeleteGroup.FlatStyle = CType(resources.GetObject("btnDeleteGroup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDeleteGroup.Font = CType(resources.GetObject("btnDeleteGroup.Font"), System.Drawing.Font)
        Me.btnDeleteGroup.Image = CType(resources.GetObject("btnDeleteGroup.Image"), System.Drawing.Image)
        Me.btnDeleteGroup.ImageAlign = CType(resources.GetObject("btnDeleteGroup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDeleteGroup.ImageIndex = CType(resources.GetObject("btnDeleteGroup.ImageIndex"), Integer)
        Me.btnDeleteGroup.ImeMode = CType(resources.GetObject("btnDeleteGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDeleteGroup.Location = CType(resources.GetObject("btnDeleteGroup.Location"), System.Drawing.Point)
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.RightToLeft = CType(resources.GetObject("btnDeleteGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDeleteGroup.Size = CType(resources.GetObject("btnDeleteGroup.Size"), System.Drawing.Size)
        Me.btnDeleteGroup.TabIndex = CType(resources.GetObject("btnDeleteGroup.TabIndex"), Integer)
        Me.btnDeleteGroup.Text = resources.GetString("btnDeleteGroup.Text")
        Me.btnDeleteGroup.TextAlign = CType(resources.GetObject("btnDeleteGroup.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDeleteGroup, resources.GetString("btnDeleteGroup.ToolTip"))
        Me.btnDeleteGroup.Visible = CType(resources.GetObject("btnDeleteGroup.Visible"), Boolean)
        '
        'btnAddGroup
        '
        Me.btnAddGroup.AccessibleDescription = resources.GetString("btnAddGroup.AccessibleDescription")
        Me.btnAddGroup.AccessibleName = resources.GetString("btnAddGroup.AccessibleName")
        Me.btnAddGroup.Anchor = CType(resources.GetObject("btnAddGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddGroup.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnAddGroup.BackgroundImage = CType(resources.GetObject("btnAddGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnAddGroup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddGroup.Dock = CType(resources.GetObject("btnAddGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddGroup.Enabled = CType(resources.GetObject("btnAddGroup.Enabled"), Boolean)
        Me.btnAddGroup.FlatStyle = CType(resources.GetObject("btnAddGroup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddGroup.Font = CType(resources.GetObject("btnAddGroup.Font"), System.Drawing.Font)
        Me.btnAddGroup.Image = CType(resources.GetObject("btnAddGroup.Image"), System.Drawing.Image)
        Me.btnAddGroup.ImageAlign = CType(resources.GetObject("btnAddGroup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddGroup.ImageIndex = CType(resources.GetObject("btnAddGroup.ImageIndex"), Integer)
        Me.btnAddGroup.ImeMode = CType(resources.GetObject("btnAddGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddGroup.Location = CType(resources.GetObject("btnAddGroup.Location"), System.Drawing.Point)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.RightToLeft = CType(resources.GetObject("btnAddGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddGroup.Size = CType(resources.GetObject("btnAddGroup.Size"), System.Drawing.Size)
        Me.btnAddGroup.TabIndex = CType(resources.GetObject("btnAddGroup.TabIndex"), Integer)
        Me.btnAddGroup.Text = resources.GetString("btnAddGroup.Text")
        Me.btnAddGroup.TextAlign = CType(resources.GetObject("btnAddGroup.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAddGroup, resources.GetString("btnAddGroup.ToolTip"))
        Me.btnAddGroup.Visible = CType(resources.GetObject("btnAddGroup.Visible"), Boolean)
        '
        'txtGroup
        '
        Me.txtGroup.AccessibleDescription = resources.GetString("txtGroup.AccessibleDescription")
        Me.txtGroup.AccessibleName = resources.GetString("txtGroup.AccessibleName")
        Me.txtGroup.Anchor = CType(resources.GetObject("txtGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtGroup.AutoSize = CType(resources.GetObject("txtGroup.AutoSize"), Boolean)
        Me.txtGroup.BackgroundImage = CType(resources.GetObject("txtGroup.BackgroundImage"), System.Drawing.Image)
        Me.txtGroup.Dock = CType(resources.GetObject("txtGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.txtGroup.Enabled = CType(resources.GetObject("txtGroup.Enabled"), Boolean)
        Me.txtGroup.Font = CType(resources.GetObject("txtGroup.Font"), System.Drawing.Font)
        Me.txtGroup.ImeMode = CType(resources.GetObject("txtGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtGroup.Location = CType(resources.GetObject("txtGroup.Location"), System.Drawing.Point)
        Me.txtGroup.MaxLength = CType(resources.GetObject("txtGroup.MaxLength"), Integer)
        Me.txtGroup.Multiline = CType(resources.GetObject("txtGroup.Multiline"), Boolean)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.PasswordChar = CType(resources.GetObject("txtGroup.PasswordChar"), Char)
        Me.txtGroup.RightToLeft = CType(resources.GetObject("txtGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtGroup.ScrollBars = CType(resources.GetObject("txtGroup.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtGroup.Size = CType(resources.GetObject("txtGroup.Size"), System.Drawing.Size)
        Me.txtGroup.TabIndex = CType(resources.GetObject("txtGroup.TabIndex"), Integer)
        Me.txtGroup.Text = resources.GetString("txtGroup.Text")
        Me.txtGroup.TextAlign = CType(resources.GetObject("txtGroup.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtGroup, resources.GetString("txtGroup.ToolTip"))
        Me.txtGroup.Visible = CType(resources.GetObject("txtGroup.Visible"), Boolean)
        Me.txtGroup.WordWrap = CType(resources.GetObject("txtGroup.WordWrap"), Boolean)
        '
        'lstGroups
        '
        Me.lstGroups.AccessibleDescription = resources.GetString("lstGroups.AccessibleDescription")
        Me.lstGroups.AccessibleName = resources.GetString("lstGroups.AccessibleName")
        Me.lstGroups.Anchor = CType(resources.GetObject("lstGroups.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstGroups.BackgroundImage = CType(resources.GetObject("lstGroups.BackgroundImage"), System.Drawing.Image)
        Me.lstGroups.ColumnWidth = CType(resources.GetObject("lstGroups.ColumnWidth"), Integer)
        Me.lstGroups.Dock = CType(resources.GetObject("lstGroups.Dock"), System.Windows.Forms.DockStyle)
        Me.lstGroups.Enabled = CType(resources.GetObject("lstGroups.Enabled"), Boolean)
        Me.lstGroups.Font = CType(resources.GetObject("lstGroups.Font"), System.Drawing.Font)
        Me.lstGroups.HorizontalExtent = CType(resources.GetObject("lstGroups.HorizontalExtent"), Integer)
        Me.lstGroups.HorizontalScrollbar = CType(resources.GetObject("lstGroups.HorizontalScrollbar"), Boolean)
        Me.lstGroups.ImeMode = CType(resources.GetObject("lstGroups.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstGroups.IntegralHeight = CType(resources.GetObject("lstGroups.IntegralHeight"), Boolean)
        Me.lstGroups.ItemHeight = CType(resources.GetObject("lstGroups.ItemHeight"), Integer)
        Me.lstGroups.Location = CType(resources.GetObject("lstGroups.Location"), System.Drawing.Point)
        Me.lstGroups.Name = "lstGroups"
        Me.lstGroups.RightToLeft = CType(resources.GetObject("lstGroups.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstGroups.ScrollAlwaysVisible = CType(resources.GetObject("lstGroups.ScrollAlwaysVisible"), Boolean)
        Me.lstGroups.Size = CType(resources.GetObject("lstGroups.Size"), System.Drawing.Size)
        Me.lstGroups.TabIndex = CType(resources.GetObject("lstGroups.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstGroups, resources.GetString("lstGroups.ToolTip"))
        Me.lstGroups.Visible = CType(resources.GetObject("lstGroups.Visible"), Boolean)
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
        'cboMultiSelect
        '
        Me.cboMultiSelect.AccessibleDescription = resources.GetString("cboMultiSelect.AccessibleDescription")
        Me.cboMultiSelect.AccessibleName = resources.GetString("cboMultiSelect.AccessibleName")
        Me.cboMultiSelect.Anchor = CType(resources.GetObject("cboMultiSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboMultiSelect.BackgroundImage = CType(resources.GetObject("cboMultiSelect.BackgroundImage"), System.Drawing.Image)
        Me.cboMultiSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboMultiSelect.Dock = CType(resources.GetObject("cboMultiSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.cboMultiSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMultiSelect.Enabled = CType(resources.GetObject("cboMultiSelect.Enabled"), Boolean)
        Me.cboMultiSelect.Font = CType(resources.GetObject("cboMultiSelect.Font"), System.Drawing.Font)
        Me.cboMultiSelect.ImeMode = CType(resources.GetObject("cboMultiSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboMultiSelect.IntegralHeight = CType(resources.GetObject("cboMultiSelect.IntegralHeight"), Boolean)
        Me.cboMultiSelect.ItemHeight = CType(resources.GetObject("cboMultiSelect.ItemHeight"), Integer)
        Me.cboMultiSelect.Items.AddRange(New Object() {resources.GetString("cboMultiSelect.Items"), resources.GetString("cboMultiSelect.Items1"), resources.GetString("cboMultiSelect.Items2"), resources.GetString("cboMultiSelect.Items3")})
        Me.cboMultiSelect.Location = CType(resources.GetObject("cboMultiSelect.Location"), System.Drawing.Point)
        Me.cboMultiSelect.MaxDropDownItems = CType(resources.GetObject("cboMultiSelect.MaxDropDownItems"), Integer)
        Me.cboMultiSelect.MaxLength = CType(resources.GetObject("cboMultiSelect.MaxLength"), Integer)
        Me.cboMultiSelect.Name = "cboMultiSelect"
        Me.cboMultiSelect.RightToLeft = CType(resources.GetObject("cboMultiSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboMultiSelect.Size = CType(resources.GetObject("cboMultiSelect.Size"), System.Drawing.Size)
        Me.cboMultiSelect.TabIndex = CType(resources.GetObject("cboMultiSelect.TabIndex"), Integer)
        Me.cboMultiSelect.Text = resources.GetString("cboMultiSelect.Text")
        Me.ToolTip1.SetToolTip(Me.cboMultiSelect, resources.GetString("cboMultiSelect.ToolTip"))
        Me.cboMultiSelect.Visible = CType(resources.GetObject("cboMultiSelect.Visible"), Boolean)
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
        'btnReport
        '
        Me.btnReport.AccessibleDescription = resources.GetString("btnReport.AccessibleDescription")
        Me.btnReport.AccessibleName = resources.GetString("btnReport.AccessibleName")
        Me.btnReport.Anchor = CType(resources.GetObject("btnReport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnReport.BackgroundImage = CType(resources.GetObject("btnReport.BackgroundImage"), System.Drawing.Image)
        Me.btnReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReport.Dock = CType(resources.GetObject("btnReport.Dock"), System.Windows.Forms.DockStyle)
        Me.btnReport.Enabled = CType(resources.GetObject("btnReport.Enabled"), Boolean)
        Me.btnReport.FlatStyle = CType(resources.GetObject("btnReport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnReport.Font = CType(resources.GetObject("btnReport.Font"), System.Drawing.Font)
        Me.btnReport.Image = CType(resources.GetObject("btnReport.Image"), System.Drawing.Image)
        Me.btnReport.ImageAlign = CType(resources.GetObject("btnReport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnReport.ImageIndex = CType(resources.GetObject("btnReport.ImageIndex"), Integer)
        Me.btnReport.ImeMode = CType(resources.GetObject("btnReport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnReport.Location = CType(resources.GetObject("btnReport.Location"), System.Drawing.Point)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = CType(resources.GetObject("btnReport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnReport.Size = CType(resources.GetObject("btnReport.Size"), System.Drawing.Size)
        Me.btnReport.TabIndex = CType(resources.GetObject("btnReport.TabIndex"), Integer)
        Me.btnReport.Text = resources.GetString("btnReport.Text")
        Me.btnReport.TextAlign = CType(resources.GetObject("btnReport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnReport, resources.GetString("btnReport.ToolTip"))
        Me.btnReport.Visible = CType(resources.GetObject("btnReport.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.cboFilterCreditsSign)
        Me.GroupBox1.Controls.Add(Me.nudFilterCreditsCount)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnFilter)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtFilterName)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtFilterPhone)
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
        'btnFilter
        '
        Me.btnFilter.AccessibleDescription = resources.GetString("btnFilter.AccessibleDescription")
        Me.btnFilter.AccessibleName = resources.GetString("btnFilter.AccessibleName")
        Me.btnFilter.Anchor = CType(resources.GetObject("btnFilter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFilter.BackgroundImage = CType(resources.GetObject("btnFilter.BackgroundImage"), System.Drawing.Image)
        Me.btnFilter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFilter.Dock = CType(resources.GetObject("btnFilter.Dock"), System.Windows.Forms.DockStyle)
        Me.btnFilter.Enabled = CType(resources.GetObject("btnFilter.Enabled"), Boolean)
        Me.btnFilter.FlatStyle = CType(resources.GetObject("btnFilter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnFilter.Font = CType(resources.GetObject("btnFilter.Font"), System.Drawing.Font)
        Me.btnFilter.Image = CType(resources.GetObject("btnFilter.Image"), System.Drawing.Image)
        Me.btnFilter.ImageAlign = CType(resources.GetObject("btnFilter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnFilter.ImageIndex = CType(resources.GetObject("btnFilter.ImageIndex"), Integer)
        Me.btnFilter.ImeMode = CType(resources.GetObject("btnFilter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnFilter.Location = CType(resources.GetObject("btnFilter.Location"), System.Drawing.Point)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.RightToLeft = CType(resources.GetObject("btnFilter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnFilter.Size = CType(resources.GetObject("btnFilter.Size"), System.Drawing.Size)
        Me.btnFilter.TabIndex = CType(resources.GetObject("btnFilter.TabIndex"), Integer)
        Me.btnFilter.Text = resources.GetString("btnFilter.Text")
        Me.btnFilter.TextAlign = CType(resources.GetObject("btnFilter.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnFilter, resources.GetString("btnFilter.ToolTip"))
        Me.btnFilter.Visible = CType(resources.GetObject("btnFilter.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'txtFilterName
        '
        Me.txtFilterName.AccessibleDescription = resources.GetString("txtFilterName.AccessibleDescription")
        Me.txtFilterName.AccessibleName = resources.GetString("txtFilterName.AccessibleName")
        Me.txtFilterName.Anchor = CType(resources.GetObject("txtFilterName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFilterName.AutoSize = CType(resources.GetObject("txtFilterName.AutoSize"), Boolean)
        Me.txtFilterName.BackgroundImage = CType(resources.GetObject("txtFilterName.BackgroundImage"), System.Drawing.Image)
        Me.txtFilterName.Dock = CType(resources.GetObject("txtFilterName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFilterName.Enabled = CType(resources.GetObject("txtFilterName.Enabled"), Boolean)
        Me.txtFilterName.Font = CType(resources.GetObject("txtFilterName.Font"), System.Drawing.Font)
        Me.txtFilterName.ImeMode = CType(resources.GetObject("txtFilterName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFilterName.Location = CType(resources.GetObject("txtFilterName.Location"), System.Drawing.Point)
        Me.txtFilterName.MaxLength = CType(resources.GetObject("txtFilterName.MaxLength"), Integer)
        Me.txtFilterName.Multiline = CType(resources.GetObject("txtFilterName.Multiline"), Boolean)
        Me.txtFilterName.Name = "txtFilterName"
        Me.txtFilterName.PasswordChar = CType(resources.GetObject("txtFilterName.PasswordChar"), Char)
        Me.txtFilterName.RightToLeft = CType(resources.GetObject("txtFilterName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFilterName.ScrollBars = CType(resources.GetObject("txtFilterName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFilterName.Size = CType(resources.GetObject("txtFilterName.Size"), System.Drawing.Size)
        Me.txtFilterName.TabIndex = CType(resources.GetObject("txtFilterName.TabIndex"), Integer)
        Me.txtFilterName.Text = resources.GetString("txtFilterName.Text")
        Me.txtFilterName.TextAlign = CType(resources.GetObject("txtFilterName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtFilterName, resources.GetString("txtFilterName.ToolTip"))
        Me.txtFilterName.Visible = CType(resources.GetObject("txtFilterName.Visible"), Boolean)
        Me.txtFilterName.WordWrap = CType(resources.GetObject("txtFilterName.WordWrap"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'txtFilterPhone
        '
        Me.txtFilterPhone.AccessibleDescription = resources.GetString("txtFilterPhone.AccessibleDescription")
        Me.txtFilterPhone.AccessibleName = resources.GetString("txtFilterPhone.AccessibleName")
        Me.txtFilterPhone.Anchor = CType(resources.GetObject("txtFilterPhone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFilterPhone.AutoSize = CType(resources.GetObject("txtFilterPhone.AutoSize"), Boolean)
        Me.txtFilterPhone.BackgroundImage = CType(resources.GetObject("txtFilterPhone.BackgroundImage"), System.Drawing.Image)
        Me.txtFilterPhone.Dock = CType(resources.GetObject("txtFilterPhone.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFilterPhone.Enabled = CType(resources.GetObject("txtFilterPhone.Enabled"), Boolean)
        Me.txtFilterPhone.Font = CType(resources.GetObject("txtFilterPhone.Font"), System.Drawing.Font)
        Me.txtFilterPhone.ImeMode = CType(resources.GetObject("txtFilterPhone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFilterPhone.Location = CType(resources.GetObject("txtFilterPhone.Location"), System.Drawing.Point)
        Me.txtFilterPhone.MaxLength = CType(resources.GetObject("txtFilterPhone.MaxLength"), Integer)
        Me.txtFilterPhone.Multiline = CType(resources.GetObject("txtFilterPhone.Multiline"), Boolean)
        Me.txtFilterPhone.Name = "txtFilterPhone"
        Me.txtFilterPhone.PasswordChar = CType(resources.GetObject("txtFilterPhone.PasswordChar"), Char)
        Me.txtFilterPhone.RightToLeft = CType(resources.GetObject("txtFilterPhone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFilterPhone.ScrollBars = CType(resources.GetObject("txtFilterPhone.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFilterPhone.Size = CType(resources.GetObject("txtFilterPhone.Size"), System.Drawing.Size)
        Me.txtFilterPhone.TabIndex = CType(resources.GetObject("txtFilterPhone.TabIndex"), Integer)
        Me.txtFilterPhone.Text = resources.GetString("txtFilterPhone.Text")
        Me.txtFilterPhone.TextAlign = CType(resources.GetObject("txtFilterPhone.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtFilterPhone, resources.GetString("txtFilterPhone.ToolTip"))
        Me.txtFilterPhone.Visible = CType(resources.GetObject("txtFilterPhone.Visible"), Boolean)
        Me.txtFilterPhone.WordWrap = CType(resources.GetObject("txtFilterPhone.WordWrap"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.rbSend2Many)
        Me.GroupBox3.Controls.Add(Me.rbAuthorized)
        Me.GroupBox3.Controls.Add(Me.btnMultiSelect)
        Me.GroupBox3.Controls.Add(Me.cboMultiSelect)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'rbSend2Many
        '
        Me.rbSend2Many.AccessibleDescription = resources.GetString("rbSend2Many.AccessibleDescription")
        Me.rbSend2Many.AccessibleName = resources.GetString("rbSend2Many.AccessibleName")
        Me.rbSend2Many.Anchor = CType(resources.GetObject("rbSend2Many.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbSend2Many.Appearance = CType(resources.GetObject("rbSend2Many.Appearance"), System.Windows.Forms.Appearance)
        Me.rbSend2Many.BackgroundImage = CType(resources.GetObject("rbSend2Many.BackgroundImage"), System.Drawing.Image)
        Me.rbSend2Many.CheckAlign = CType(resources.GetObject("rbSend2Many.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbSend2Many.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSend2Many.Dock = CType(resources.GetObject("rbSend2Many.Dock"), System.Windows.Forms.DockStyle)
        Me.rbSend2Many.Enabled = CType(resources.GetObject("rbSend2Many.Enabled"), Boolean)
        Me.rbSend2Many.FlatStyle = CType(resources.GetObject("rbSend2Many.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbSend2Many.Font = CType(resources.GetObject("rbSend2Many.Font"), System.Drawing.Font)
        Me.rbSend2Many.Image = CType(resources.GetObject("rbSend2Many.Image"), System.Drawing.Image)
        Me.rbSend2Many.ImageAlign = CType(resources.GetObject("rbSend2Many.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbSend2Many.ImageIndex = CType(resources.GetObject("rbSend2Many.ImageIndex"), Integer)
        Me.rbSend2Many.ImeMode = CType(resources.GetObject("rbSend2Many.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbSend2Many.Location = CType(resources.GetObject("rbSend2Many.Location"), System.Drawing.Point)
        Me.rbSend2Many.Name = "rbSend2Many"
        Me.rbSend2Many.RightToLeft = CType(resources.GetObject("rbSend2Many.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbSend2Many.Size = CType(resources.GetObject("rbSend2Many.Size"), System.Drawing.Size)
        Me.rbSend2Many.TabIndex = CType(resources.GetObject("rbSend2Many.TabIndex"), Integer)
        Me.rbSend2Many.Text = resources.GetString("rbSend2Many.Text")
        Me.rbSend2Many.TextAlign = CType(resources.GetObject("rbSend2Many.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbSend2Many, resources.GetString("rbSend2Many.ToolTip"))
        Me.rbSend2Many.Visible = CType(resources.GetObject("rbSend2Many.Visible"), Boolean)
        '
        'rbAuthorized
        '
        Me.rbAuthorized.AccessibleDescription = resources.GetString("rbAuthorized.AccessibleDescription")
        Me.rbAuthorized.AccessibleName = resources.GetString("rbAuthorized.AccessibleName")
        Me.rbAuthorized.Anchor = CType(resources.GetObject("rbAuthorized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbAuthorized.Appearance = CType(resources.GetObject("rbAuthorized.Appearance"), System.Windows.Forms.Appearance)
        Me.rbAuthorized.BackgroundImage = CType(resources.GetObject("rbAuthorized.BackgroundImage"), System.Drawing.Image)
        Me.rbAuthorized.CheckAlign = CType(resources.GetObject("rbAuthorized.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbAuthorized.Checked = True
        Me.rbAuthorized.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbAuthorized.Dock = CType(resources.GetObject("rbAuthorized.Dock"), System.Windows.Forms.DockStyle)
        Me.rbAuthorized.Enabled = CType(resources.GetObject("rbAuthorized.Enabled"), Boolean)
        Me.rbAuthorized.FlatStyle = CType(resources.GetObject("rbAuthorized.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbAuthorized.Font = CType(resources.GetObject("rbAuthorized.Font"), System.Drawing.Font)
        Me.rbAuthorized.Image = CType(resources.GetObject("rbAuthorized.Image"), System.Drawing.Image)
        Me.rbAuthorized.ImageAlign = CType(resources.GetObject("rbAuthorized.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbAuthorized.ImageIndex = CType(resources.GetObject("rbAuthorized.ImageIndex"), Integer)
        Me.rbAuthorized.ImeMode = CType(resources.GetObject("rbAuthorized.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbAuthorized.Location = CType(resources.GetObject("rbAuthorized.Location"), System.Drawing.Point)
        Me.rbAuthorized.Name = "rbAuthorized"
        Me.rbAuthorized.RightToLeft = CType(resources.GetObject("rbAuthorized.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbAuthorized.Size = CType(resources.GetObject("rbAuthorized.Size"), System.Drawing.Size)
        Me.rbAuthorized.TabIndex = CType(resources.GetObject("rbAuthorized.TabIndex"), Integer)
        Me.rbAuthorized.TabStop = True
        Me.rbAuthorized.Text = resources.GetString("rbAuthorized.Text")
        Me.rbAuthorized.TextAlign = CType(resources.GetObject("rbAuthorized.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbAuthorized, resources.GetString("rbAuthorized.ToolTip"))
        Me.rbAuthorized.Visible = CType(resources.GetObject("rbAuthorized.Visible"), Boolean)
        '
        'txtEmail
        '
        Me.txtEmail.AccessibleDescription = resources.GetString("txtEmail.AccessibleDescription")
        Me.txtEmail.AccessibleName = resources.GetString("txtEmail.AccessibleName")
        Me.txtEmail.Anchor = CType(resources.GetObject("txtEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.AutoSize = CType(resources.GetObject("txtEmail.AutoSize"), Boolean)
        Me.txtEmail.BackgroundImage = CType(resources.GetObject("txtEmail.BackgroundImage"), System.Drawing.Image)
        Me.txtEmail.Dock = CType(resources.GetObject("txtEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEmail.Enabled = CType(resources.GetObject("txtEmail.Enabled"), Boolean)
        Me.txtEmail.Font = CType(resources.GetObject("txtEmail.Font"), System.Drawing.Font)
        Me.txtEmail.ImeMode = CType(resources.GetObject("txtEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEmail.Location = CType(resources.GetObject("txtEmail.Location"), System.Drawing.Point)
        Me.txtEmail.MaxLength = CType(resources.GetObject("txtEmail.MaxLength"), Integer)
        Me.txtEmail.Multiline = CType(resources.GetObject("txtEmail.Multiline"), Boolean)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.PasswordChar = CType(resources.GetObject("txtEmail.PasswordChar"), Char)
        Me.txtEmail.RightToLeft = CType(resources.GetObject("txtEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEmail.ScrollBars = CType(resources.GetObject("txtEmail.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEmail.Size = CType(resources.GetObject("txtEmail.Size"), System.Drawing.Size)
        Me.txtEmail.TabIndex = CType(resources.GetObject("txtEmail.TabIndex"), Integer)
        Me.txtEmail.Text = resources.GetString("txtEmail.Text")
        Me.txtEmail.TextAlign = CType(resources.GetObject("txtEmail.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtEmail, resources.GetString("txtEmail.ToolTip"))
        Me.txtEmail.Visible = CType(resources.GetObject("txtEmail.Visible"), Boolean)
        Me.txtEmail.WordWrap = CType(resources.GetObject("txtEmail.WordWrap"), Boolean)
        '
        'txtCredits
        '
        Me.txtCredits.AccessibleDescription = resources.GetString("txtCredits.AccessibleDescription")
        Me.txtCredits.AccessibleName = resources.GetString("txtCredits.AccessibleName")
        Me.txtCredits.Anchor = CType(resources.GetObject("txtCredits.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCredits.AutoSize = CType(resources.GetObject("txtCredits.AutoSize"), Boolean)
        Me.txtCredits.BackgroundImage = CType(resources.GetObject("txtCredits.BackgroundImage"), System.Drawing.Image)
        Me.txtCredits.Dock = CType(resources.GetObject("txtCredits.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCredits.Enabled = CType(resources.GetObject("txtCredits.Enabled"), Boolean)
        Me.txtCredits.Font = CType(resources.GetObject("txtCredits.Font"), System.Drawing.Font)
        Me.txtCredits.ImeMode = CType(resources.GetObject("txtCredits.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCredits.Location = CType(resources.GetObject("txtCredits.Location"), System.Drawing.Point)
        Me.txtCredits.MaxLength = CType(resources.GetObject("txtCredits.MaxLength"), Integer)
        Me.txtCredits.Multiline = CType(resources.GetObject("txtCredits.Multiline"), Boolean)
        Me.txtCredits.Name = "txtCredits"
        Me.txtCredits.PasswordChar = CType(resources.GetObject("txtCredits.PasswordChar"), Char)
        Me.txtCredits.ReadOnly = True
        Me.txtCredits.RightToLeft = CType(resources.GetObject("txtCredits.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCredits.ScrollBars = CType(resources.GetObject("txtCredits.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCredits.Size = CType(resources.GetObject("txtCredits.Size"), System.Drawing.Size)
        Me.txtCredits.TabIndex = CType(resources.GetObject("txtCredits.TabIndex"), Integer)
        Me.txtCredits.Text = resources.GetString("txtCredits.Text")
        Me.txtCredits.TextAlign = CType(resources.GetObject("txtCredits.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtCredits, resources.GetString("txtCredits.ToolTip"))
        Me.txtCredits.Visible = CType(resources.GetObject("txtCredits.Visible"), Boolean)
        Me.txtCredits.WordWrap = CType(resources.GetObject("txtCredits.WordWrap"), Boolean)
        '
        'btnCredits
        '
        Me.btnCredits.AccessibleDescription = resources.GetString("btnCredits.AccessibleDescription")
        Me.btnCredits.AccessibleName = resources.GetString("btnCredits.AccessibleName")
        Me.btnCredits.Anchor = CType(resources.GetObject("btnCredits.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCredits.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnCredits.BackgroundImage = CType(resources.GetObject("btnCredits.BackgroundImage"), System.Drawing.Image)
        Me.btnCredits.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCredits.Dock = CType(resources.GetObject("btnCredits.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCredits.Enabled = CType(resources.GetObject("btnCredits.Enabled"), Boolean)
        Me.btnCredits.FlatStyle = CType(resources.GetObject("btnCredits.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCredits.Font = CType(resources.GetObject("btnCredits.Font"), System.Drawing.Font)
        Me.btnCredits.Image = CType(resources.GetObject("btnCredits.Image"), System.Drawing.Image)
        Me.btnCredits.ImageAlign = CType(resources.GetObject("btnCredits.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCredits.ImageIndex = CType(resources.GetObject("btnCredits.ImageIndex"), Integer)
        Me.btnCredits.ImeMode = CType(resources.GetObject("btnCredits.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCredits.Location = CType(resources.GetObject("btnCredits.Location"), System.Drawing.Point)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.RightToLeft = CType(resources.GetObject("btnCredits.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCredits.Size = CType(resources.GetObject("btnCredits.Size"), System.Drawing.Size)
        Me.btnCredits.TabIndex = CType(resources.GetObject("btnCredits.TabIndex"), Integer)
        Me.btnCredits.Text = resources.GetString("btnCredits.Text")
        Me.btnCredits.TextAlign = CType(resources.GetObject("btnCredits.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnCredits, resources.GetString("btnCredits.ToolTip"))
        Me.btnCredits.Visible = CType(resources.GetObject("btnCredits.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.btnReSync)
        Me.GroupBox4.Controls.Add(Me.rbUpdate)
        Me.GroupBox4.Controls.Add(Me.pbResync)
        Me.GroupBox4.Controls.Add(Me.rbAddRemove)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'btnReSync
        '
        Me.btnReSync.AccessibleDescription = resources.GetString("btnReSync.AccessibleDescription")
        Me.btnReSync.AccessibleName = resources.GetString("btnReSync.AccessibleName")
        Me.btnReSync.Anchor = CType(resources.GetObject("btnReSync.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnReSync.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnReSync.BackgroundImage = CType(resources.GetObject("btnReSync.BackgroundImage"), System.Drawing.Image)
        Me.btnReSync.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReSync.Dock = CType(resources.GetObject("btnReSync.Dock"), System.Windows.Forms.DockStyle)
        Me.btnReSync.Enabled = CType(resources.GetObject("btnReSync.Enabled"), Boolean)
        Me.btnReSync.FlatStyle = CType(resources.GetObject("btnReSync.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnReSync.Font = CType(resources.GetObject("btnReSync.Font"), System.Drawing.Font)
        Me.btnReSync.Image = CType(resources.GetObject("btnReSync.Image"), System.Drawing.Image)
        Me.btnReSync.ImageAlign = CType(resources.GetObject("btnReSync.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnReSync.ImageIndex = CType(resources.GetObject("btnReSync.ImageIndex"), Integer)
        Me.btnReSync.ImeMode = CType(resources.GetObject("btnReSync.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnReSync.Location = CType(resources.GetObject("btnReSync.Location"), System.Drawing.Point)
        Me.btnReSync.Name = "btnReSync"
        Me.btnReSync.RightToLeft = CType(resources.GetObject("btnReSync.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnReSync.Size = CType(resources.GetObject("btnReSync.Size"), System.Drawing.Size)
        Me.btnReSync.TabIndex = CType(resources.GetObject("btnReSync.TabIndex"), Integer)
        Me.btnReSync.Text = resources.GetString("btnReSync.Text")
        Me.btnReSync.TextAlign = CType(resources.GetObject("btnReSync.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnReSync, resources.GetString("btnReSync.ToolTip"))
        Me.btnReSync.Visible = CType(resources.GetObject("btnReSync.Visible"), Boolean)
        '
        'rbUpdate
        '
        Me.rbUpdate.AccessibleDescription = resources.GetString("rbUpdate.AccessibleDescription")
        Me.rbUpdate.AccessibleName = resources.GetString("rbUpdate.AccessibleName")
        Me.rbUpdate.Anchor = CType(resources.GetObject("rbUpdate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbUpdate.Appearance = CType(resources.GetObject("rbUpdate.Appearance"), System.Windows.Forms.Appearance)
        Me.rbUpdate.BackgroundImage = CType(resources.GetObject("rbUpdate.BackgroundImage"), System.Drawing.Image)
        Me.rbUpdate.CheckAlign = CType(resources.GetObject("rbUpdate.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbUpdate.Dock = CType(resources.GetObject("rbUpdate.Dock"), System.Windows.Forms.DockStyle)
        Me.rbUpdate.Enabled = CType(resources.GetObject("rbUpdate.Enabled"), Boolean)
        Me.rbUpdate.FlatStyle = CType(resources.GetObject("rbUpdate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbUpdate.Font = CType(resources.GetObject("rbUpdate.Font"), System.Drawing.Font)
        Me.rbUpdate.Image = CType(resources.GetObject("rbUpdate.Image"), System.Drawing.Image)
        Me.rbUpdate.ImageAlign = CType(resources.GetObject("rbUpdate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbUpdate.ImageIndex = CType(resources.GetObject("rbUpdate.ImageIndex"), Integer)
        Me.rbUpdate.ImeMode = CType(resources.GetObject("rbUpdate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbUpdate.Location = CType(resources.GetObject("rbUpdate.Location"), System.Drawing.Point)
        Me.rbUpdate.Name = "rbUpdate"
        Me.rbUpdate.RightToLeft = CType(resources.GetObject("rbUpdate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbUpdate.Size = CType(resources.GetObject("rbUpdate.Size"), System.Drawing.Size)
        Me.rbUpdate.TabIndex = CType(resources.GetObject("rbUpdate.TabIndex"), Integer)
        Me.rbUpdate.Text = resources.GetString("rbUpdate.Text")
        Me.rbUpdate.TextAlign = CType(resources.GetObject("rbUpdate.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbUpdate, resources.GetString("rbUpdate.ToolTip"))
        Me.rbUpdate.Visible = CType(resources.GetObject("rbUpdate.Visible"), Boolean)
        '
        'pbResync
        '
        Me.pbResync.AccessibleDescription = resources.GetString("pbResync.AccessibleDescription")
        Me.pbResync.AccessibleName = resources.GetString("pbResync.AccessibleName")
        Me.pbResync.Anchor = CType(resources.GetObject("pbResync.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbResync.BackgroundImage = CType(resources.GetObject("pbResync.BackgroundImage"), System.Drawing.Image)
        Me.pbResync.Dock = CType(resources.GetObject("pbResync.Dock"), System.Windows.Forms.DockStyle)
        Me.pbResync.Enabled = CType(resources.GetObject("pbResync.Enabled"), Boolean)
        Me.pbResync.Font = CType(resources.GetObject("pbResync.Font"), System.Drawing.Font)
        Me.pbResync.ImeMode = CType(resources.GetObject("pbResync.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbResync.Location = CType(resources.GetObject("pbResync.Location"), System.Drawing.Point)
        Me.pbResync.Name = "pbResync"
        Me.pbResync.RightToLeft = CType(resources.GetObject("pbResync.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbResync.Size = CType(resources.GetObject("pbResync.Size"), System.Drawing.Size)
        Me.pbResync.Step = 1
        Me.pbResync.TabIndex = CType(resources.GetObject("pbResync.TabIndex"), Integer)
        Me.pbResync.Text = resources.GetString("pbResync.Text")
        Me.ToolTip1.SetToolTip(Me.pbResync, resources.GetString("pbResync.ToolTip"))
        Me.pbResync.Visible = CType(resources.GetObject("pbResync.Visible"), Boolean)
        '
        'rbAddRemove
        '
        Me.rbAddRemove.AccessibleDescription = resources.GetString("rbAddRemove.AccessibleDescription")
        Me.rbAddRemove.AccessibleName = resources.GetString("rbAddRemove.AccessibleName")
        Me.rbAddRemove.Anchor = CType(resources.GetObject("rbAddRemove.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbAddRemove.Appearance = CType(resources.GetObject("rbAddRemove.Appearance"), System.Windows.Forms.Appearance)
        Me.rbAddRemove.BackgroundImage = CType(resources.GetObject("rbAddRemove.BackgroundImage"), System.Drawing.Image)
        Me.rbAddRemove.CheckAlign = CType(resources.GetObject("rbAddRemove.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbAddRemove.Checked = True
        Me.rbAddRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbAddRemove.Dock = CType(resources.GetObject("rbAddRemove.Dock"), System.Windows.Forms.DockStyle)
        Me.rbAddRemove.Enabled = CType(resources.GetObject("rbAddRemove.Enabled"), Boolean)
        Me.rbAddRemove.FlatStyle = CType(resources.GetObject("rbAddRemove.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbAddRemove.Font = CType(resources.GetObject("rbAddRemove.Font"), System.Drawing.Font)
        Me.rbAddRemove.Image = CType(resources.GetObject("rbAddRemove.Image"), System.Drawing.Image)
        Me.rbAddRemove.ImageAlign = CType(resources.GetObject("rbAddRemove.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbAddRemove.ImageIndex = CType(resources.GetObject("rbAddRemove.ImageIndex"), Integer)
        Me.rbAddRemove.ImeMode = CType(resources.GetObject("rbAddRemove.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbAddRemove.Location = CType(resources.GetObject("rbAddRemove.Location"), System.Drawing.Point)
        Me.rbAddRemove.Name = "rbAddRemove"
        Me.rbAddRemove.RightToLeft = CType(resources.GetObject("rbAddRemove.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbAddRemove.Size = CType(resources.GetObject("rbAddRemove.Size"), System.Drawing.Size)
        Me.rbAddRemove.TabIndex = CType(resources.GetObject("rbAddRemove.TabIndex"), Integer)
        Me.rbAddRemove.TabStop = True
        Me.rbAddRemove.Text = resources.GetString("rbAddRemove.Text")
        Me.rbAddRemove.TextAlign = CType(resources.GetObject("rbAddRemove.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbAddRemove, resources.GetString("rbAddRemove.ToolTip"))
        Me.rbAddRemove.Visible = CType(resources.GetObject("rbAddRemove.Visible"), Boolean)
        '
        'frmDataPN
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnCredits)
        Me.Controls.Add(Me.txtCredits)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.chkSend2Meny)
        Me.Controls.Add(Me.chkAuthorized)
        Me.Controls.Add(Me.lvwSMSPN)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRefresh)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmDataPN"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.nudFilterCreditsCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
