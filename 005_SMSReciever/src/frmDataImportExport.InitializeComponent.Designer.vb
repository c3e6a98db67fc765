Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataImportExport))
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.ListBoxImport = New System.Windows.Forms.ListBox
        Me.btnImport = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtExportFileName = New System.Windows.Forms.TextBox
        Me.btnExport = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.chkIPresetMsg = New System.Windows.Forms.CheckBox
        Me.chkICreditsTrans = New System.Windows.Forms.CheckBox
        Me.chkIMisc = New System.Windows.Forms.CheckBox
        Me.chkIAdminCtrl = New System.Windows.Forms.CheckBox
        Me.chkIUserCtrl = New System.Windows.Forms.CheckBox
        Me.chkISmsTimer = New System.Windows.Forms.CheckBox
        Me.chkIPhoneNumbers = New System.Windows.Forms.CheckBox
        Me.chkIReceiveSend = New System.Windows.Forms.CheckBox
        Me.chkILog = New System.Windows.Forms.CheckBox
        Me.btnISelAll = New System.Windows.Forms.Button
        Me.btnISelNone = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbExportExcel = New System.Windows.Forms.RadioButton
        Me.rbExportXml = New System.Windows.Forms.RadioButton
        Me.rbExportText = New System.Windows.Forms.RadioButton
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblLatestBackup = New System.Windows.Forms.Label
        Me.btnRestore = New System.Windows.Forms.Button
        Me.btnBackup = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.btnDeleteData = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkDAdminCtrl = New System.Windows.Forms.CheckBox
        Me.chkDUserCtrl = New System.Windows.Forms.CheckBox
        Me.chkDSmsTimer = New System.Windows.Forms.CheckBox
        Me.chkDPhoneNumbers = New System.Windows.Forms.CheckBox
        Me.chkDReceiveSend = New System.Windows.Forms.CheckBox
        Me.chkDLog = New System.Windows.Forms.CheckBox
        Me.btnDSelAll = New System.Windows.Forms.Button
        Me.btnDSelNone = New System.Windows.Forms.Button
        Me.chkDPresetMsg = New System.Windows.Forms.CheckBox
        Me.chkDCreditsTrans = New System.Windows.Forms.CheckBox
        Me.chkDMisc = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.ListBoxImport)
        Me.GroupBox1.Controls.Add(Me.btnImport)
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
        'ListBoxImport
        '
        Me.ListBoxImport.AccessibleDescription = resources.GetString("ListBoxImport.AccessibleDescription")
        Me.ListBoxImport.AccessibleName = resources.GetString("ListBoxImport.AccessibleName")
        Me.ListBoxImport.Anchor = CType(resources.GetObject("ListBoxImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxImport.BackgroundImage = CType(resources.GetObject("ListBoxImport.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxImport.ColumnWidth = CType(resources.GetObject("ListBoxImport.ColumnWidth"), Integer)
        Me.ListBoxImport.Dock = CType(resources.GetObject("ListBoxImport.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxImport.Enabled = CType(resources.GetObject("ListBoxImport.Enabled"), Boolean)
        Me.ListBoxImport.Font = CType(resources.GetObject("ListBoxImport.Font"), System.Drawing.Font)
        Me.ListBoxImport.HorizontalExtent = CType(resources.GetObject("ListBoxImport.HorizontalExtent"), Integer)
        Me.ListBoxImport.HorizontalScrollbar = CType(resources.GetObject("ListBoxImport.HorizontalScrollbar"), Boolean)
        Me.ListBoxImport.ImeMode = CType(resources.GetObject("ListBoxImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxImport.IntegralHeight = CType(resources.GetObject("ListBoxImport.IntegralHeight"), Boolean)
        Me.ListBoxImport.ItemHeight = CType(resources.GetObject("ListBoxImport.ItemHeight"), Integer)
        Me.ListBoxImport.Location = CType(resources.GetObject("ListBoxImport.Location"), System.Drawing.Point)
        Me.ListBoxImport.Name = "ListBoxImport"
        Me.ListBoxImport.RightToLeft = CType(resources.GetObject("ListBoxImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxImport.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxImport.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxImport.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBoxImport.Size = CType(resources.GetObject("ListBoxImport.Size"), System.Drawing.Size)
        Me.ListBoxImport.Sorted = True
        Me.ListBoxImport.TabIndex = CType(resources.GetObject("ListBoxImport.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.ListBoxImport, resources.GetString("ListBoxImport.ToolTip"))
        Me.ListBoxImport.Visible = CType(resources.GetObject("ListBoxImport.Visible"), Boolean)
        '
        'btnImport
        '
        Me.btnImport.AccessibleDescription = resources.GetString("btnImport.AccessibleDescription")
        Me.btnImport.AccessibleName = resources.GetString("btnImport.AccessibleName")
        Me.btnImport.Anchor = CType(resources.GetObject("btnImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnImport.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnImport.BackgroundImage = CType(resources.GetObject("btnImport.BackgroundImage"), System.Drawing.Image)
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImport.Dock = CType(resources.GetObject("btnImport.Dock"), System.Windows.Forms.DockStyle)
        Me.btnImport.Enabled = CType(resources.GetObject("btnImport.Enabled"), Boolean)
        Me.btnImport.FlatStyle = CType(resources.GetObject("btnImport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnImport.Font = CType(resources.GetObject("btnImport.Font"), System.Drawing.Font)
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.ImageAlign = CType(resources.GetObject("btnImport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnImport.ImageIndex = CType(resources.GetObject("btnImport.ImageIndex"), Integer)
        Me.btnImport.ImeMode = CType(resources.GetObject("btnImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnImport.Location = CType(resources.GetObject("btnImport.Location"), System.Drawing.Point)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.RightToLeft = CType(resources.GetObject("btnImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnImport.Size = CType(resources.GetObject("btnImport.Size"), System.Drawing.Size)
        Me.btnImport.TabIndex = CType(resources.GetObject("btnImport.TabIndex"), Integer)
        Me.btnImport.Text = resources.GetString("btnImport.Text")
        Me.btnImport.TextAlign = CType(resources.GetObject("btnImport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnImport, resources.GetString("btnImport.ToolTip"))
        Me.btnImport.Visible = CType(resources.GetObject("btnImport.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtExportFileName)
        Me.GroupBox2.Controls.Add(Me.btnExport)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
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
        'txtExportFileName
        '
        Me.txtExportFileName.AccessibleDescription = resources.GetString("txtExportFileName.AccessibleDescription")
        Me.txtExportFileName.AccessibleName = resources.GetString("txtExportFileName.AccessibleName")
        Me.txtExportFileName.Anchor = CType(resources.GetObject("txtExportFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtExportFileName.AutoSize = CType(resources.GetObject("txtExportFileName.AutoSize"), Boolean)
        Me.txtExportFileName.BackgroundImage = CType(resources.GetObject("txtExportFileName.BackgroundImage"), System.Drawing.Image)
        Me.txtExportFileName.Dock = CType(resources.GetObject("txtExportFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtExportFileName.Enabled = CType(resources.GetObject("txtExportFileName.Enabled"), Boolean)
        Me.txtExportFileName.Font = CType(resources.GetObject("txtExportFileName.Font"), System.Drawing.Font)
        Me.txtExportFileName.ImeMode = CType(resources.GetObject("txtExportFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtExportFileName.Location = CType(resources.GetObject("txtExportFileName.Location"), System.Drawing.Point)
        Me.txtExportFileName.MaxLength = CType(resources.GetObject("txtExportFileName.MaxLength"), Integer)
        Me.txtExportFileName.Multiline = CType(resources.GetObject("txtExportFileName.Multiline"), Boolean)
        Me.txtExportFileName.Name = "txtExportFileName"
        Me.txtExportFileName.PasswordChar = CType(resources.GetObject("txtExportFileName.PasswordChar"), Char)
        Me.txtExportFileName.RightToLeft = CType(resources.GetObject("txtExportFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtExportFileName.ScrollBars = CType(resources.GetObject("txtExportFileName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtExportFileName.Size = CType(resources.GetObject("txtExportFileName.Size"), System.Drawing.Size)
        Me.txtExportFileName.TabIndex = CType(resources.GetObject("txtExportFileName.TabIndex"), Integer)
        Me.txtExportFileName.Text = resources.GetString("txtExportFileName.Text")
        Me.txtExportFileName.TextAlign = CType(resources.GetObject("txtExportFileName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtExportFileName, resources.GetString("txtExportFileName.ToolTip"))
        Me.txtExportFileName.Visible = CType(resources.GetObject("txtExportFileName.Visible"), Boolean)
        Me.txtExportFileName.WordWrap = CType(resources.GetObject("txtExportFileName.WordWrap"), Boolean)
        '
        'btnExport
        '
        Me.btnExport.AccessibleDescription = resources.GetString("btnExport.AccessibleDescription")
        Me.btnExport.AccessibleName = resources.GetString("btnExport.AccessibleName")
        Me.btnExport.Anchor = CType(resources.GetObject("btnExport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnExport.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnExport.BackgroundImage = CType(resources.GetObject("btnExport.BackgroundImage"), System.Drawing.Image)
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.Dock = CType(resources.GetObject("btnExport.Dock"), System.Windows.Forms.DockStyle)
        Me.btnExport.Enabled = CType(resources.GetObject("btnExport.Enabled"), Boolean)
        Me.btnExport.FlatStyle = CType(resources.GetObject("btnExport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnExport.Font = CType(resources.GetObject("btnExport.Font"), System.Drawing.Font)
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.ImageAlign = CType(resources.GetObject("btnExport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnExport.ImageIndex = CType(resources.GetObject("btnExport.ImageIndex"), Integer)
        Me.btnExport.ImeMode = CType(resources.GetObject("btnExport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnExport.Location = CType(resources.GetObject("btnExport.Location"), System.Drawing.Point)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.RightToLeft = CType(resources.GetObject("btnExport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnExport.Size = CType(resources.GetObject("btnExport.Size"), System.Drawing.Size)
        Me.btnExport.TabIndex = CType(resources.GetObject("btnExport.TabIndex"), Integer)
        Me.btnExport.Text = resources.GetString("btnExport.Text")
        Me.btnExport.TextAlign = CType(resources.GetObject("btnExport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnExport, resources.GetString("btnExport.ToolTip"))
        Me.btnExport.Visible = CType(resources.GetObject("btnExport.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.chkIPresetMsg)
        Me.GroupBox5.Controls.Add(Me.chkICreditsTrans)
        Me.GroupBox5.Controls.Add(Me.chkIMisc)
        Me.GroupBox5.Controls.Add(Me.chkIAdminCtrl)
        Me.GroupBox5.Controls.Add(Me.chkIUserCtrl)
        Me.GroupBox5.Controls.Add(Me.chkISmsTimer)
        Me.GroupBox5.Controls.Add(Me.chkIPhoneNumbers)
        Me.GroupBox5.Controls.Add(Me.chkIReceiveSend)
        Me.GroupBox5.Controls.Add(Me.chkILog)
        Me.GroupBox5.Controls.Add(Me.btnISelAll)
        Me.GroupBox5.Controls.Add(Me.btnISelNone)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'chkIPresetMsg
        '
        Me.chkIPresetMsg.AccessibleDescription = resources.GetString("chkIPresetMsg.AccessibleDescription")
        Me.chkIPresetMsg.AccessibleName = resources.GetString("chkIPresetMsg.AccessibleName")
        Me.chkIPresetMsg.Anchor = CType(resources.GetObject("chkIPresetMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIPresetMsg.Appearance = CType(resources.GetObject("chkIPresetMsg.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIPresetMsg.BackgroundImage = CType(resources.GetObject("chkIPresetMsg.BackgroundImage"), System.Drawing.Image)
        Me.chkIPresetMsg.CheckAlign = CType(resources.GetObject("chkIPresetMsg.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIPresetMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIPresetMsg.Dock = CType(resources.GetObject("chkIPresetMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIPresetMsg.Enabled = CType(resources.GetObject("chkIPresetMsg.Enabled"), Boolean)
        Me.chkIPresetMsg.FlatStyle = CType(resources.GetObject("chkIPresetMsg.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIPresetMsg.Font = CType(resources.GetObject("chkIPresetMsg.Font"), System.Drawing.Font)
        Me.chkIPresetMsg.Image = CType(resources.GetObject("chkIPresetMsg.Image"), System.Drawing.Image)
        Me.chkIPresetMsg.ImageAlign = CType(resources.GetObject("chkIPresetMsg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIPresetMsg.ImageIndex = CType(resources.GetObject("chkIPresetMsg.ImageIndex"), Integer)
        Me.chkIPresetMsg.ImeMode = CType(resources.GetObject("chkIPresetMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIPresetMsg.Location = CType(resources.GetObject("chkIPresetMsg.Location"), System.Drawing.Point)
        Me.chkIPresetMsg.Name = "chkIPresetMsg"
        Me.chkIPresetMsg.RightToLeft = CType(resources.GetObject("chkIPresetMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIPresetMsg.Size = CType(resources.GetObject("chkIPresetMsg.Size"), System.Drawing.Size)
        Me.chkIPresetMsg.TabIndex = CType(resources.GetObject("chkIPresetMsg.TabIndex"), Integer)
        Me.chkIPresetMsg.Text = resources.GetString("chkIPresetMsg.Text")
        Me.chkIPresetMsg.TextAlign = CType(resources.GetObject("chkIPresetMsg.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIPresetMsg, resources.GetString("chkIPresetMsg.ToolTip"))
        Me.chkIPresetMsg.Visible = CType(resources.GetObject("chkIPresetMsg.Visible"), Boolean)
        '
        'chkICreditsTrans
        '
        Me.chkICreditsTrans.AccessibleDescription = resources.GetString("chkICreditsTrans.AccessibleDescription")
        Me.chkICreditsTrans.AccessibleName = resources.GetString("chkICreditsTrans.AccessibleName")
        Me.chkICreditsTrans.Anchor = CType(resources.GetObject("chkICreditsTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkICreditsTrans.Appearance = CType(resources.GetObject("chkICreditsTrans.Appearance"), System.Windows.Forms.Appearance)
        Me.chkICreditsTrans.BackgroundImage = CType(resources.GetObject("chkICreditsTrans.BackgroundImage"), System.Drawing.Image)
        Me.chkICreditsTrans.CheckAlign = CType(resources.GetObject("chkICreditsTrans.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkICreditsTrans.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkICreditsTrans.Dock = CType(resources.GetObject("chkICreditsTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.chkICreditsTrans.Enabled = CType(resources.GetObject("chkICreditsTrans.Enabled"), Boolean)
        Me.chkICreditsTrans.FlatStyle = CType(resources.GetObject("chkICreditsTrans.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkICreditsTrans.Font = CType(resources.GetObject("chkICreditsTrans.Font"), System.Drawing.Font)
        Me.chkICreditsTrans.Image = CType(resources.GetObject("chkICreditsTrans.Image"), System.Drawing.Image)
        Me.chkICreditsTrans.ImageAlign = CType(resources.GetObject("chkICreditsTrans.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkICreditsTrans.ImageIndex = CType(resources.GetObject("chkICreditsTrans.ImageIndex"), Integer)
        Me.chkICreditsTrans.ImeMode = CType(resources.GetObject("chkICreditsTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkICreditsTrans.Location = CType(resources.GetObject("chkICreditsTrans.Location"), System.Drawing.Point)
        Me.chkICreditsTrans.Name = "chkICreditsTrans"
        Me.chkICreditsTrans.RightToLeft = CType(resources.GetObject("chkICreditsTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkICreditsTrans.Size = CType(resources.GetObject("chkICreditsTrans.Size"), System.Drawing.Size)
        Me.chkICreditsTrans.TabIndex = CType(resources.GetObject("chkICreditsTrans.TabIndex"), Integer)
        Me.chkICreditsTrans.Text = resources.GetString("chkICreditsTrans.Text")
        Me.chkICreditsTrans.TextAlign = CType(resources.GetObject("chkICreditsTrans.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkICreditsTrans, resources.GetString("chkICreditsTrans.ToolTip"))
        Me.chkICreditsTrans.Visible = CType(resources.GetObject("chkICreditsTrans.Visible"), Boolean)
        '
        'chkIMisc
        '
        Me.chkIMisc.AccessibleDescription = resources.GetString("chkIMisc.AccessibleDescription")
        Me.chkIMisc.AccessibleName = resources.GetString("chkIMisc.AccessibleName")
        Me.chkIMisc.Anchor = CType(resources.GetObject("chkIMisc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIMisc.Appearance = CType(resources.GetObject("chkIMisc.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIMisc.BackgroundImage = CType(resources.GetObject("chkIMisc.BackgroundImage"), System.Drawing.Image)
        Me.chkIMisc.CheckAlign = CType(resources.GetObject("chkIMisc.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIMisc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIMisc.Dock = CType(resources.GetObject("chkIMisc.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIMisc.Enabled = CType(resources.GetObject("chkIMisc.Enabled"), Boolean)
        Me.chkIMisc.FlatStyle = CType(resources.GetObject("chkIMisc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIMisc.Font = CType(resources.GetObject("chkIMisc.Font"), System.Drawing.Font)
        Me.chkIMisc.Image = CType(resources.GetObject("chkIMisc.Image"), System.Drawing.Image)
        Me.chkIMisc.ImageAlign = CType(resources.GetObject("chkIMisc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIMisc.ImageIndex = CType(resources.GetObject("chkIMisc.ImageIndex"), Integer)
        Me.chkIMisc.ImeMode = CType(resources.GetObject("chkIMisc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIMisc.Location = CType(resources.GetObject("chkIMisc.Location"), System.Drawing.Point)
        Me.chkIMisc.Name = "chkIMisc"
        Me.chkIMisc.RightToLeft = CType(resources.GetObject("chkIMisc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIMisc.Size = CType(resources.GetObject("chkIMisc.Size"), System.Drawing.Size)
        Me.chkIMisc.TabIndex = CType(resources.GetObject("chkIMisc.TabIndex"), Integer)
        Me.chkIMisc.Text = resources.GetString("chkIMisc.Text")
        Me.chkIMisc.TextAlign = CType(resources.GetObject("chkIMisc.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIMisc, resources.GetString("chkIMisc.ToolTip"))
        Me.chkIMisc.Visible = CType(resources.GetObject("chkIMisc.Visible"), Boolean)
        '
        'chkIAdminCtrl
        '
        Me.chkIAdminCtrl.AccessibleDescription = resources.GetString("chkIAdminCtrl.AccessibleDescription")
        Me.chkIAdminCtrl.AccessibleName = resources.GetString("chkIAdminCtrl.AccessibleName")
        Me.chkIAdminCtrl.Anchor = CType(resources.GetObject("chkIAdminCtrl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIAdminCtrl.Appearance = CType(resources.GetObject("chkIAdminCtrl.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIAdminCtrl.BackgroundImage = CType(resources.GetObject("chkIAdminCtrl.BackgroundImage"), System.Drawing.Image)
        Me.chkIAdminCtrl.CheckAlign = CType(resources.GetObject("chkIAdminCtrl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIAdminCtrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIAdminCtrl.Dock = CType(resources.GetObject("chkIAdminCtrl.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIAdminCtrl.Enabled = CType(resources.GetObject("chkIAdminCtrl.Enabled"), Boolean)
        Me.chkIAdminCtrl.FlatStyle = CType(resources.GetObject("chkIAdminCtrl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIAdminCtrl.Font = CType(resources.GetObject("chkIAdminCtrl.Font"), System.Drawing.Font)
        Me.chkIAdminCtrl.Image = CType(resources.GetObject("chkIAdminCtrl.Image"), System.Drawing.Image)
        Me.chkIAdminCtrl.ImageAlign = CType(resources.GetObject("chkIAdminCtrl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIAdminCtrl.ImageIndex = CType(resources.GetObject("chkIAdminCtrl.ImageIndex"), Integer)
        Me.chkIAdminCtrl.ImeMode = CType(resources.GetObject("chkIAdminCtrl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIAdminCtrl.Location = CType(resources.GetObject("chkIAdminCtrl.Location"), System.Drawing.Point)
        Me.chkIAdminCtrl.Name = "chkIAdminCtrl"
        Me.chkIAdminCtrl.RightToLeft = CType(resources.GetObject("chkIAdminCtrl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIAdminCtrl.Size = CType(resources.GetObject("chkIAdminCtrl.Size"), System.Drawing.Size)
        Me.chkIAdminCtrl.TabIndex = CType(resources.GetObject("chkIAdminCtrl.TabIndex"), Integer)
        Me.chkIAdminCtrl.Text = resources.GetString("chkIAdminCtrl.Text")
        Me.chkIAdminCtrl.TextAlign = CType(resources.GetObject("chkIAdminCtrl.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIAdminCtrl, resources.GetString("chkIAdminCtrl.ToolTip"))
        Me.chkIAdminCtrl.Visible = CType(resources.GetObject("chkIAdminCtrl.Visible"), Boolean)
        '
        'chkIUserCtrl
        '
        Me.chkIUserCtrl.AccessibleDescription = resources.GetString("chkIUserCtrl.AccessibleDescription")
        Me.chkIUserCtrl.AccessibleName = resources.GetString("chkIUserCtrl.AccessibleName")
        Me.chkIUserCtrl.Anchor = CType(resources.GetObject("chkIUserCtrl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIUserCtrl.Appearance = CType(resources.GetObject("chkIUserCtrl.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIUserCtrl.BackgroundImage = CType(resources.GetObject("chkIUserCtrl.BackgroundImage"), System.Drawing.Image)
        Me.chkIUserCtrl.CheckAlign = CType(resources.GetObject("chkIUserCtrl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIUserCtrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIUserCtrl.Dock = CType(resources.GetObject("chkIUserCtrl.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIUserCtrl.Enabled = CType(resources.GetObject("chkIUserCtrl.Enabled"), Boolean)
        Me.chkIUserCtrl.FlatStyle = CType(resources.GetObject("chkIUserCtrl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIUserCtrl.Font = CType(resources.GetObject("chkIUserCtrl.Font"), System.Drawing.Font)
        Me.chkIUserCtrl.Image = CType(resources.GetObject("chkIUserCtrl.Image"), System.Drawing.Image)
        Me.chkIUserCtrl.ImageAlign = CType(resources.GetObject("chkIUserCtrl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIUserCtrl.ImageIndex = CType(resources.GetObject("chkIUserCtrl.ImageIndex"), Integer)
        Me.chkIUserCtrl.ImeMode = CType(resources.GetObject("chkIUserCtrl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIUserCtrl.Location = CType(resources.GetObject("chkIUserCtrl.Location"), System.Drawing.Point)
        Me.chkIUserCtrl.Name = "chkIUserCtrl"
        Me.chkIUserCtrl.RightToLeft = CType(resources.GetObject("chkIUserCtrl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIUserCtrl.Size = CType(resources.GetObject("chkIUserCtrl.Size"), System.Drawing.Size)
        Me.chkIUserCtrl.TabIndex = CType(resources.GetObject("chkIUserCtrl.TabIndex"), Integer)
        Me.chkIUserCtrl.Text = resources.GetString("chkIUserCtrl.Text")
        Me.chkIUserCtrl.TextAlign = CType(resources.GetObject("chkIUserCtrl.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIUserCtrl, resources.GetString("chkIUserCtrl.ToolTip"))
        Me.chkIUserCtrl.Visible = CType(resources.GetObject("chkIUserCtrl.Visible"), Boolean)
        '
        'chkISmsTimer
        '
        Me.chkISmsTimer.AccessibleDescription = resources.GetString("chkISmsTimer.AccessibleDescription")
        Me.chkISmsTimer.AccessibleName = resources.GetString("chkISmsTimer.AccessibleName")
        Me.chkISmsTimer.Anchor = CType(resources.GetObject("chkISmsTimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkISmsTimer.Appearance = CType(resources.GetObject("chkISmsTimer.Appearance"), System.Windows.Forms.Appearance)
        Me.chkISmsTimer.BackgroundImage = CType(resources.GetObject("chkISmsTimer.BackgroundImage"), System.Drawing.Image)
        Me.chkISmsTimer.CheckAlign = CType(resources.GetObject("chkISmsTimer.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkISmsTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkISmsTimer.Dock = CType(resources.GetObject("chkISmsTimer.Dock"), System.Windows.Forms.DockStyle)
        Me.chkISmsTimer.Enabled = CType(resources.GetObject("chkISmsTimer.Enabled"), Boolean)
        Me.chkISmsTimer.FlatStyle = CType(resources.GetObject("chkISmsTimer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkISmsTimer.Font = CType(resources.GetObject("chkISmsTimer.Font"), System.Drawing.Font)
        Me.chkISmsTimer.Image = CType(resources.GetObject("chkISmsTimer.Image"), System.Drawing.Image)
        Me.chkISmsTimer.ImageAlign = CType(resources.GetObject("chkISmsTimer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkISmsTimer.ImageIndex = CType(resources.GetObject("chkISmsTimer.ImageIndex"), Integer)
        Me.chkISmsTimer.ImeMode = CType(resources.GetObject("chkISmsTimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkISmsTimer.Location = CType(resources.GetObject("chkISmsTimer.Location"), System.Drawing.Point)
        Me.chkISmsTimer.Name = "chkISmsTimer"
        Me.chkISmsTimer.RightToLeft = CType(resources.GetObject("chkISmsTimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkISmsTimer.Size = CType(resources.GetObject("chkISmsTimer.Size"), System.Drawing.Size)
        Me.chkISmsTimer.TabIndex = CType(resources.GetObject("chkISmsTimer.TabIndex"), Integer)
        Me.chkISmsTimer.Text = resources.GetString("chkISmsTimer.Text")
        Me.chkISmsTimer.TextAlign = CType(resources.GetObject("chkISmsTimer.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkISmsTimer, resources.GetString("chkISmsTimer.ToolTip"))
        Me.chkISmsTimer.Visible = CType(resources.GetObject("chkISmsTimer.Visible"), Boolean)
        '
        'chkIPhoneNumbers
        '
        Me.chkIPhoneNumbers.AccessibleDescription = resources.GetString("chkIPhoneNumbers.AccessibleDescription")
        Me.chkIPhoneNumbers.AccessibleName = resources.GetString("chkIPhoneNumbers.AccessibleName")
        Me.chkIPhoneNumbers.Anchor = CType(resources.GetObject("chkIPhoneNumbers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIPhoneNumbers.Appearance = CType(resources.GetObject("chkIPhoneNumbers.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIPhoneNumbers.BackgroundImage = CType(resources.GetObject("chkIPhoneNumbers.BackgroundImage"), System.Drawing.Image)
        Me.chkIPhoneNumbers.CheckAlign = CType(resources.GetObject("chkIPhoneNumbers.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIPhoneNumbers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIPhoneNumbers.Dock = CType(resources.GetObject("chkIPhoneNumbers.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIPhoneNumbers.Enabled = CType(resources.GetObject("chkIPhoneNumbers.Enabled"), Boolean)
        Me.chkIPhoneNumbers.FlatStyle = CType(resources.GetObject("chkIPhoneNumbers.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIPhoneNumbers.Font = CType(resources.GetObject("chkIPhoneNumbers.Font"), System.Drawing.Font)
        Me.chkIPhoneNumbers.Image = CType(resources.GetObject("chkIPhoneNumbers.Image"), System.Drawing.Image)
        Me.chkIPhoneNumbers.ImageAlign = CType(resources.GetObject("chkIPhoneNumbers.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIPhoneNumbers.ImageIndex = CType(resources.GetObject("chkIPhoneNumbers.ImageIndex"), Integer)
        Me.chkIPhoneNumbers.ImeMode = CType(resources.GetObject("chkIPhoneNumbers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIPhoneNumbers.Location = CType(resources.GetObject("chkIPhoneNumbers.Location"), System.Drawing.Point)
        Me.chkIPhoneNumbers.Name = "chkIPhoneNumbers"
        Me.chkIPhoneNumbers.RightToLeft = CType(resources.GetObject("chkIPhoneNumbers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIPhoneNumbers.Size = CType(resources.GetObject("chkIPhoneNumbers.Size"), System.Drawing.Size)
        Me.chkIPhoneNumbers.TabIndex = CType(resources.GetObject("chkIPhoneNumbers.TabIndex"), Integer)
        Me.chkIPhoneNumbers.Text = resources.GetString("chkIPhoneNumbers.Text")
        Me.chkIPhoneNumbers.TextAlign = CType(resources.GetObject("chkIPhoneNumbers.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIPhoneNumbers, resources.GetString("chkIPhoneNumbers.ToolTip"))
        Me.chkIPhoneNumbers.Visible = CType(resources.GetObject("chkIPhoneNumbers.Visible"), Boolean)
        '
        'chkIReceiveSend
        '
        Me.chkIReceiveSend.AccessibleDescription = resources.GetString("chkIReceiveSend.AccessibleDescription")
        Me.chkIReceiveSend.AccessibleName = resources.GetString("chkIReceiveSend.AccessibleName")
        Me.chkIReceiveSend.Anchor = CType(resources.GetObject("chkIReceiveSend.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkIReceiveSend.Appearance = CType(resources.GetObject("chkIReceiveSend.Appearance"), System.Windows.Forms.Appearance)
        Me.chkIReceiveSend.BackgroundImage = CType(resources.GetObject("chkIReceiveSend.BackgroundImage"), System.Drawing.Image)
        Me.chkIReceiveSend.CheckAlign = CType(resources.GetObject("chkIReceiveSend.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkIReceiveSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIReceiveSend.Dock = CType(resources.GetObject("chkIReceiveSend.Dock"), System.Windows.Forms.DockStyle)
        Me.chkIReceiveSend.Enabled = CType(resources.GetObject("chkIReceiveSend.Enabled"), Boolean)
        Me.chkIReceiveSend.FlatStyle = CType(resources.GetObject("chkIReceiveSend.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkIReceiveSend.Font = CType(resources.GetObject("chkIReceiveSend.Font"), System.Drawing.Font)
        Me.chkIReceiveSend.Image = CType(resources.GetObject("chkIReceiveSend.Image"), System.Drawing.Image)
        Me.chkIReceiveSend.ImageAlign = CType(resources.GetObject("chkIReceiveSend.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkIReceiveSend.ImageIndex = CType(resources.GetObject("chkIReceiveSend.ImageIndex"), Integer)
        Me.chkIReceiveSend.ImeMode = CType(resources.GetObject("chkIReceiveSend.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkIReceiveSend.Location = CType(resources.GetObject("chkIReceiveSend.Location"), System.Drawing.Point)
        Me.chkIReceiveSend.Name = "chkIReceiveSend"
        Me.chkIReceiveSend.RightToLeft = CType(resources.GetObject("chkIReceiveSend.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkIReceiveSend.Size = CType(resources.GetObject("chkIReceiveSend.Size"), System.Drawing.Size)
        Me.chkIReceiveSend.TabIndex = CType(resources.GetObject("chkIReceiveSend.TabIndex"), Integer)
        Me.chkIReceiveSend.Text = resources.GetString("chkIReceiveSend.Text")
        Me.chkIReceiveSend.TextAlign = CType(resources.GetObject("chkIReceiveSend.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkIReceiveSend, resources.GetString("chkIReceiveSend.ToolTip"))
        Me.chkIReceiveSend.Visible = CType(resources.GetObject("chkIReceiveSend.Visible"), Boolean)
        '
        'chkILog
        '
        Me.chkILog.AccessibleDescription = resources.GetString("chkILog.AccessibleDescription")
        Me.chkILog.AccessibleName = resources.GetString("chkILog.AccessibleName")
        Me.chkILog.Anchor = CType(resources.GetObject("chkILog.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkILog.Appearance = CType(resources.GetObject("chkILog.Appearance"), System.Windows.Forms.Appearance)
        Me.chkILog.BackgroundImage = CType(resources.GetObject("chkILog.BackgroundImage"), System.Drawing.Image)
        Me.chkILog.CheckAlign = CType(resources.GetObject("chkILog.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkILog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkILog.Dock = CType(resources.GetObject("chkILog.Dock"), System.Windows.Forms.DockStyle)
        Me.chkILog.Enabled = CType(resources.GetObject("chkILog.Enabled"), Boolean)
        Me.chkILog.FlatStyle = CType(resources.GetObject("chkILog.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkILog.Font = CType(resources.GetObject("chkILog.Font"), System.Drawing.Font)
        Me.chkILog.Image = CType(resources.GetObject("chkILog.Image"), System.Drawing.Image)
        Me.chkILog.ImageAlign = CType(resources.GetObject("chkILog.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkILog.ImageIndex = CType(resources.GetObject("chkILog.ImageIndex"), Integer)
        Me.chkILog.ImeMode = CType(resources.GetObject("chkILog.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkILog.Location = CType(resources.GetObject("chkILog.Location"), System.Drawing.Point)
        Me.chkILog.Name = "chkILog"
        Me.chkILog.RightToLeft = CType(resources.GetObject("chkILog.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkILog.Size = CType(resources.GetObject("chkILog.Size"), System.Drawing.Size)
        Me.chkILog.TabIndex = CType(resources.GetObject("chkILog.TabIndex"), Integer)
        Me.chkILog.Text = resources.GetString("chkILog.Text")
        Me.chkILog.TextAlign = CType(resources.GetObject("chkILog.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkILog, resources.GetString("chkILog.ToolTip"))
        Me.chkILog.Visible = CType(resources.GetObject("chkILog.Visible"), Boolean)
        '
        'btnISelAll
        '
        Me.btnISelAll.AccessibleDescription = resources.GetString("btnISelAll.AccessibleDescription")
        Me.btnISelAll.AccessibleName = resources.GetString("btnISelAll.AccessibleName")
        Me.btnISelAll.Anchor = CType(resources.GetObject("btnISelAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnISelAll.BackgroundImage = CType(resources.GetObject("btnISelAll.BackgroundImage"), System.Drawing.Image)
        Me.btnISelAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnISelAll.Dock = CType(resources.GetObject("btnISelAll.Dock"), System.Windows.Forms.DockStyle)
        Me.btnISelAll.Enabled = CType(resources.GetObject("btnISelAll.Enabled"), Boolean)
        Me.btnISelAll.FlatStyle = CType(resources.GetObject("btnISelAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnISelAll.Font = CType(resources.GetObject("btnISelAll.Font"), System.Drawing.Font)
        Me.btnISelAll.Image = CType(resources.GetObject("btnISelAll.Image"), System.Drawing.Image)
        Me.btnISelAll.ImageAlign = CType(resources.GetObject("btnISelAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnISelAll.ImageIndex = CType(resources.GetObject("btnISelAll.ImageIndex"), Integer)
        Me.btnISelAll.ImeMode = CType(resources.GetObject("btnISelAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnISelAll.Location = CType(resources.GetObject("btnISelAll.Location"), System.Drawing.Point)
        Me.btnISelAll.Name = "btnISelAll"
        Me.btnISelAll.RightToLeft = CType(resources.GetObject("btnISelAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnISelAll.Size = CType(resources.GetObject("btnISelAll.Size"), System.Drawing.Size)
        Me.btnISelAll.TabIndex = CType(resources.GetObject("btnISelAll.TabIndex"), Integer)
        Me.btnISelAll.Text = resources.GetString("btnISelAll.Text")
        Me.btnISelAll.TextAlign = CType(resources.GetObject("btnISelAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnISelAll, resources.GetString("btnISelAll.ToolTip"))
        Me.btnISelAll.Visible = CType(resources.GetObject("btnISelAll.Visible"), Boolean)
        '
        'btnISelNone
        '
        Me.btnISelNone.AccessibleDescription = resources.GetString("btnISelNone.AccessibleDescription")
        Me.btnISelNone.AccessibleName = resources.GetString("btnISelNone.AccessibleName")
        Me.btnISelNone.Anchor = CType(resources.GetObject("btnISelNone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnISelNone.BackgroundImage = CType(resources.GetObject("btnISelNone.BackgroundImage"), System.Drawing.Image)
        Me.btnISelNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnISelNone.Dock = CType(resources.GetObject("btnISelNone.Dock"), System.Windows.Forms.DockStyle)
        Me.btnISelNone.Enabled = CType(resources.GetObject("btnISelNone.Enabled"), Boolean)
        Me.btnISelNone.FlatStyle = CType(resources.GetObject("btnISelNone.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnISelNone.Font = CType(resources.GetObject("btnISelNone.Font"), System.Drawing.Font)
        Me.btnISelNone.Image = CType(resources.GetObject("btnISelNone.Image"), System.Drawing.Image)
        Me.btnISelNone.ImageAlign = CType(resources.GetObject("btnISelNone.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnISelNone.ImageIndex = CType(resources.GetObject("btnISelNone.ImageIndex"), Integer)
        Me.btnISelNone.ImeMode = CType(resources.GetObject("btnISelNone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnISelNone.Location = CType(resources.GetObject("btnISelNone.Location"), System.Drawing.Point)
        Me.btnISelNone.Name = "btnISelNone"
        Me.btnISelNone.RightToLeft = CType(resources.GetObject("btnISelNone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnISelNone.Size = CType(resources.GetObject("btnISelNone.Size"), System.Drawing.Size)
        Me.btnISelNone.TabIndex = CType(resources.GetObject("btnISelNone.TabIndex"), Integer)
        Me.btnISelNone.Text = resources.GetString("btnISelNone.Text")
        Me.btnISelNone.TextAlign = CType(resources.GetObject("btnISelNone.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnISelNone, resources.GetString("btnISelNone.ToolTip"))
        Me.btnISelNone.Visible = CType(resources.GetObject("btnISelNone.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.rbExportExcel)
        Me.GroupBox4.Controls.Add(Me.rbExportXml)
        Me.GroupBox4.Controls.Add(Me.rbExportText)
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
        'rbExportExcel
        '
        Me.rbExportExcel.AccessibleDescription = resources.GetString("rbExportExcel.AccessibleDescription")
        Me.rbExportExcel.AccessibleName = resources.GetString("rbExportExcel.AccessibleName")
        Me.rbExportExcel.Anchor = CType(resources.GetObject("rbExportExcel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbExportExcel.Appearance = CType(resources.GetObject("rbExportExcel.Appearance"), System.Windows.Forms.Appearance)
        Me.rbExportExcel.BackgroundImage = CType(resources.GetObject("rbExportExcel.BackgroundImage"), System.Drawing.Image)
        Me.rbExportExcel.CheckAlign = CType(resources.GetObject("rbExportExcel.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbExportExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbExportExcel.Dock = CType(resources.GetObject("rbExportExcel.Dock"), System.Windows.Forms.DockStyle)
        Me.rbExportExcel.Enabled = CType(resources.GetObject("rbExportExcel.Enabled"), Boolean)
        Me.rbExportExcel.FlatStyle = CType(resources.GetObject("rbExportExcel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbExportExcel.Font = CType(resources.GetObject("rbExportExcel.Font"), System.Drawing.Font)
        Me.rbExportExcel.Image = CType(resources.GetObject("rbExportExcel.Image"), System.Drawing.Image)
        Me.rbExportExcel.ImageAlign = CType(resources.GetObject("rbExportExcel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbExportExcel.ImageIndex = CType(resources.GetObject("rbExportExcel.ImageIndex"), Integer)
        Me.rbExportExcel.ImeMode = CType(resources.GetObject("rbExportExcel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbExportExcel.Location = CType(resources.GetObject("rbExportExcel.Location"), System.Drawing.Point)
        Me.rbExportExcel.Name = "rbExportExcel"
        Me.rbExportExcel.RightToLeft = CType(resources.GetObject("rbExportExcel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbExportExcel.Size = CType(resources.GetObject("rbExportExcel.Size"), System.Drawing.Size)
        Me.rbExportExcel.TabIndex = CType(resources.GetObject("rbExportExcel.TabIndex"), Integer)
        Me.rbExportExcel.Text = resources.GetString("rbExportExcel.Text")
        Me.rbExportExcel.TextAlign = CType(resources.GetObject("rbExportExcel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbExportExcel, resources.GetString("rbExportExcel.ToolTip"))
        Me.rbExportExcel.Visible = CType(resources.GetObject("rbExportExcel.Visible"), Boolean)
        '
        'rbExportXml
        '
        Me.rbExportXml.AccessibleDescription = resources.GetString("rbExportXml.AccessibleDescription")
        Me.rbExportXml.AccessibleName = resources.GetString("rbExportXml.AccessibleName")
        Me.rbExportXml.Anchor = CType(resources.GetObject("rbExportXml.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbExportXml.Appearance = CType(resources.GetObject("rbExportXml.Appearance"), System.Windows.Forms.Appearance)
        Me.rbExportXml.BackgroundImage = CType(resources.GetObject("rbExportXml.BackgroundImage"), System.Drawing.Image)
        Me.rbExportXml.CheckAlign = CType(resources.GetObject("rbExportXml.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbExportXml.Checked = True
        Me.rbExportXml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbExportXml.Dock = CType(resources.GetObject("rbExportXml.Dock"), System.Windows.Forms.DockStyle)
        Me.rbExportXml.Enabled = CType(resources.GetObject("rbExportXml.Enabled"), Boolean)
        Me.rbExportXml.FlatStyle = CType(resources.GetObject("rbExportXml.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbExportXml.Font = CType(resources.GetObject("rbExportXml.Font"), System.Drawing.Font)
        Me.rbExportXml.Image = CType(resources.GetObject("rbExportXml.Image"), System.Drawing.Image)
        Me.rbExportXml.ImageAlign = CType(resources.GetObject("rbExportXml.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbExportXml.ImageIndex = CType(resources.GetObject("rbExportXml.ImageIndex"), Integer)
        Me.rbExportXml.ImeMode = CType(resources.GetObject("rbExportXml.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbExportXml.Location = CType(resources.GetObject("rbExportXml.Location"), System.Drawing.Point)
        Me.rbExportXml.Name = "rbExportXml"
        Me.rbExportXml.RightToLeft = CType(resources.GetObject("rbExportXml.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbExportXml.Size = CType(resources.GetObject("rbExportXml.Size"), System.Drawing.Size)
        Me.rbExportXml.TabIndex = CType(resources.GetObject("rbExportXml.TabIndex"), Integer)
        Me.rbExportXml.TabStop = True
        Me.rbExportXml.Text = resources.GetString("rbExportXml.Text")
        Me.rbExportXml.TextAlign = CType(resources.GetObject("rbExportXml.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbExportXml, resources.GetString("rbExportXml.ToolTip"))
        Me.rbExportXml.Visible = CType(resources.GetObject("rbExportXml.Visible"), Boolean)
        '
        'rbExportText
        '
        Me.rbExportText.AccessibleDescription = resources.GetString("rbExportText.AccessibleDescription")
        Me.rbExportText.AccessibleName = resources.GetString("rbExportText.AccessibleName")
        Me.rbExportText.Anchor = CType(resources.GetObject("rbExportText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rbExportText.Appearance = CType(resources.GetObject("rbExportText.Appearance"), System.Windows.Forms.Appearance)
        Me.rbExportText.BackgroundImage = CType(resources.GetObject("rbExportText.BackgroundImage"), System.Drawing.Image)
        Me.rbExportText.CheckAlign = CType(resources.GetObject("rbExportText.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rbExportText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbExportText.Dock = CType(resources.GetObject("rbExportText.Dock"), System.Windows.Forms.DockStyle)
        Me.rbExportText.Enabled = CType(resources.GetObject("rbExportText.Enabled"), Boolean)
        Me.rbExportText.FlatStyle = CType(resources.GetObject("rbExportText.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rbExportText.Font = CType(resources.GetObject("rbExportText.Font"), System.Drawing.Font)
        Me.rbExportText.Image = CType(resources.GetObject("rbExportText.Image"), System.Drawing.Image)
        Me.rbExportText.ImageAlign = CType(resources.GetObject("rbExportText.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rbExportText.ImageIndex = CType(resources.GetObject("rbExportText.ImageIndex"), Integer)
        Me.rbExportText.ImeMode = CType(resources.GetObject("rbExportText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rbExportText.Location = CType(resources.GetObject("rbExportText.Location"), System.Drawing.Point)
        Me.rbExportText.Name = "rbExportText"
        Me.rbExportText.RightToLeft = CType(resources.GetObject("rbExportText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rbExportText.Size = CType(resources.GetObject("rbExportText.Size"), System.Drawing.Size)
        Me.rbExportText.TabIndex = CType(resources.GetObject("rbExportText.TabIndex"), Integer)
        Me.rbExportText.Text = resources.GetString("rbExportText.Text")
        Me.rbExportText.TextAlign = CType(resources.GetObject("rbExportText.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rbExportText, resources.GetString("rbExportText.ToolTip"))
        Me.rbExportText.Visible = CType(resources.GetObject("rbExportText.Visible"), Boolean)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = resources.GetString("ProgressBar1.AccessibleDescription")
        Me.ProgressBar1.AccessibleName = resources.GetString("ProgressBar1.AccessibleName")
        Me.ProgressBar1.Anchor = CType(resources.GetObject("ProgressBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackgroundImage = CType(resources.GetObject("ProgressBar1.BackgroundImage"), System.Drawing.Image)
        Me.ProgressBar1.Dock = CType(resources.GetObject("ProgressBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgressBar1.Enabled = CType(resources.GetObject("ProgressBar1.Enabled"), Boolean)
        Me.ProgressBar1.Font = CType(resources.GetObject("ProgressBar1.Font"), System.Drawing.Font)
        Me.ProgressBar1.ImeMode = CType(resources.GetObject("ProgressBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgressBar1.Location = CType(resources.GetObject("ProgressBar1.Location"), System.Drawing.Point)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.RightToLeft = CType(resources.GetObject("ProgressBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgressBar1.Size = CType(resources.GetObject("ProgressBar1.Size"), System.Drawing.Size)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = CType(resources.GetObject("ProgressBar1.TabIndex"), Integer)
        Me.ProgressBar1.Text = resources.GetString("ProgressBar1.Text")
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, resources.GetString("ProgressBar1.ToolTip"))
        Me.ProgressBar1.Value = 50
        Me.ProgressBar1.Visible = CType(resources.GetObject("ProgressBar1.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.lblLatestBackup)
        Me.GroupBox3.Controls.Add(Me.btnRestore)
        Me.GroupBox3.Controls.Add(Me.btnBackup)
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
        'lblLatestBackup
        '
        Me.lblLatestBackup.AccessibleDescription = resources.GetString("lblLatestBackup.AccessibleDescription")
        Me.lblLatestBackup.AccessibleName = resources.GetString("lblLatestBackup.AccessibleName")
        Me.lblLatestBackup.Anchor = CType(resources.GetObject("lblLatestBackup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLatestBackup.AutoSize = CType(resources.GetObject("lblLatestBackup.AutoSize"), Boolean)
        Me.lblLatestBackup.BackColor = System.Drawing.Color.Transparent
        Me.lblLatestBackup.Dock = CType(resources.GetObject("lblLatestBackup.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLatestBackup.Enabled = CType(resources.GetObject("lblLatestBackup.Enabled"), Boolean)
        Me.lblLatestBackup.Font = CType(resources.GetObject("lblLatestBackup.Font"), System.Drawing.Font)
        Me.lblLatestBackup.Image = CType(resources.GetObject("lblLatestBackup.Image"), System.Drawing.Image)
        Me.lblLatestBackup.ImageAlign = CType(resources.GetObject("lblLatestBackup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLatestBackup.ImageIndex = CType(resources.GetObject("lblLatestBackup.ImageIndex"), Integer)
        Me.lblLatestBackup.ImeMode = CType(resources.GetObject("lblLatestBackup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLatestBackup.Location = CType(resources.GetObject("lblLatestBackup.Location"), System.Drawing.Point)
        Me.lblLatestBackup.Name = "lblLatestBackup"
        Me.lblLatestBackup.RightToLeft = CType(resources.GetObject("lblLatestBackup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLatestBackup.Size = CType(resources.GetObject("lblLatestBackup.Size"), System.Drawing.Size)
        Me.lblLatestBackup.TabIndex = CType(resources.GetObject("lblLatestBackup.TabIndex"), Integer)
        Me.lblLatestBackup.Text = resources.GetString("lblLatestBackup.Text")
        Me.lblLatestBackup.TextAlign = CType(resources.GetObject("lblLatestBackup.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblLatestBackup, resources.GetString("lblLatestBackup.ToolTip"))
        Me.lblLatestBackup.Visible = CType(resources.GetObject("lblLatestBackup.Visible"), Boolean)
        '
        'btnRestore
        '
        Me.btnRestore.AccessibleDescription = resources.GetString("btnRestore.AccessibleDescription")
        Me.btnRestore.AccessibleName = resources.GetString("btnRestore.AccessibleName")
        Me.btnRestore.Anchor = CType(resources.GetObject("btnRestore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRestore.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRestore.BackgroundImage = CType(resources.GetObject("btnRestore.BackgroundImage"), System.Drawing.Image)
        Me.btnRestore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestore.Dock = CType(resources.GetObject("btnRestore.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRestore.Enabled = CType(resources.GetObject("btnRestore.Enabled"), Boolean)
        Me.btnRestore.FlatStyle = CType(resources.GetObject("btnRestore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRestore.Font = CType(resources.GetObject("btnRestore.Font"), System.Drawing.Font)
        Me.btnRestore.Image = CType(resources.GetObject("btnRestore.Image"), System.Drawing.Image)
        Me.btnRestore.ImageAlign = CType(resources.GetObject("btnRestore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRestore.ImageIndex = CType(resources.GetObject("btnRestore.ImageIndex"), Integer)
        Me.btnRestore.ImeMode = CType(resources.GetObject("btnRestore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRestore.Location = CType(resources.GetObject("btnRestore.Location"), System.Drawing.Point)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.RightToLeft = CType(resources.GetObject("btnRestore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRestore.Size = CType(resources.GetObject("btnRestore.Size"), System.Drawing.Size)
        Me.btnRestore.TabIndex = CType(resources.GetObject("btnRestore.TabIndex"), Integer)
        Me.btnRestore.Text = resources.GetString("btnRestore.Text")
        Me.btnRestore.TextAlign = CType(resources.GetObject("btnRestore.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnRestore, resources.GetString("btnRestore.ToolTip"))
        Me.btnRestore.Visible = CType(resources.GetObject("btnRestore.Visible"), Boolean)
        '
        'btnBackup
        '
        Me.btnBackup.AccessibleDescription = resources.GetString("btnBackup.AccessibleDescription")
        Me.btnBackup.AccessibleName = resources.GetString("btnBackup.AccessibleName")
        Me.btnBackup.Anchor = CType(resources.GetObject("btnBackup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBackup.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnBackup.BackgroundImage = CType(resources.GetObject("btnBackup.BackgroundImage"), System.Drawing.Image)
        Me.btnBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackup.Dock = CType(resources.GetObject("btnBackup.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBackup.Enabled = CType(resources.GetObject("btnBackup.Enabled"), Boolean)
        Me.btnBackup.FlatStyle = CType(resources.GetObject("btnBackup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnBackup.Font = CType(resources.GetObject("btnBackup.Font"), System.Drawing.Font)
        Me.btnBackup.Image = CType(resources.GetObject("btnBackup.Image"), System.Drawing.Image)
        Me.btnBackup.ImageAlign = CType(resources.GetObject("btnBackup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnBackup.ImageIndex = CType(resources.GetObject("btnBackup.ImageIndex"), Integer)
        Me.btnBackup.ImeMode = CType(resources.GetObject("btnBackup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBackup.Location = CType(resources.GetObject("btnBackup.Location"), System.Drawing.Point)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.RightToLeft = CType(resources.GetObject("btnBackup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBackup.Size = CType(resources.GetObject("btnBackup.Size"), System.Drawing.Size)
        Me.btnBackup.TabIndex = CType(resources.GetObject("btnBackup.TabIndex"), Integer)
        Me.btnBackup.Text = resources.GetString("btnBackup.Text")
        Me.btnBackup.TextAlign = CType(resources.GetObject("btnBackup.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnBackup, resources.GetString("btnBackup.ToolTip"))
        Me.btnBackup.Visible = CType(resources.GetObject("btnBackup.Visible"), Boolean)
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = resources.GetString("GroupBox6.AccessibleDescription")
        Me.GroupBox6.AccessibleName = resources.GetString("GroupBox6.AccessibleName")
        Me.GroupBox6.Anchor = CType(resources.GetObject("GroupBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Controls.Add(Me.btnDeleteData)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Dock = CType(resources.GetObject("GroupBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox6.Enabled = CType(resources.GetObject("GroupBox6.Enabled"), Boolean)
        Me.GroupBox6.Font = CType(resources.GetObject("GroupBox6.Font"), System.Drawing.Font)
        Me.GroupBox6.ImeMode = CType(resources.GetObject("GroupBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox6.Location = CType(resources.GetObject("GroupBox6.Location"), System.Drawing.Point)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = CType(resources.GetObject("GroupBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox6.Size = CType(resources.GetObject("GroupBox6.Size"), System.Drawing.Size)
        Me.GroupBox6.TabIndex = CType(resources.GetObject("GroupBox6.TabIndex"), Integer)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = resources.GetString("GroupBox6.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        Me.GroupBox6.Visible = CType(resources.GetObject("GroupBox6.Visible"), Boolean)
        '
        'btnDeleteData
        '
        Me.btnDeleteData.AccessibleDescription = resources.GetString("btnDeleteData.AccessibleDescription")
        Me.btnDeleteData.AccessibleName = resources.GetString("btnDeleteData.AccessibleName")
        Me.btnDeleteData.Anchor = CType(resources.GetObject("btnDeleteData.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteData.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnDeleteData.BackgroundImage = CType(resources.GetObject("btnDeleteData.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteData.Dock = CType(resources.GetObject("btnDeleteData.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDeleteData.Enabled = CType(resources.GetObject("btnDeleteData.Enabled"), Boolean)
        Me.btnDeleteData.FlatStyle = CType(resources.GetObject("btnDeleteData.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDeleteData.Font = CType(resources.GetObject("btnDeleteData.Font"), System.Drawing.Font)
        Me.btnDeleteData.Image = CType(resources.GetObject("btnDeleteData.Image"), System.Drawing.Image)
        Me.btnDeleteData.ImageAlign = CType(resources.GetObject("btnDeleteData.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDeleteData.ImageIndex = CType(resources.GetObject("btnDeleteData.ImageIndex"), Integer)
        Me.btnDeleteData.ImeMode = CType(resources.GetObject("btnDeleteData.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDeleteData.Location = CType(resources.GetObject("btnDeleteData.Location"), System.Drawing.Point)
        Me.btnDeleteData.Name = "btnDeleteData"
        Me.btnDeleteData.RightToLeft = CType(resources.GetObject("btnDeleteData.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDeleteData.Size = CType(resources.GetObject("btnDeleteData.Size"), System.Drawing.Size)
        Me.btnDeleteData.TabIndex = CType(resources.GetObject("btnDeleteData.TabIndex"), Integer)
        Me.btnDeleteData.Text = resources.GetString("btnDeleteData.Text")
        Me.btnDeleteData.TextAlign = CType(resources.GetObject("btnDeleteData.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDeleteData, resources.GetString("btnDeleteData.ToolTip"))
        Me.btnDeleteData.Visible = CType(resources.GetObject("btnDeleteData.Visible"), Boolean)
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = resources.GetString("GroupBox7.AccessibleDescription")
        Me.GroupBox7.AccessibleName = resources.GetString("GroupBox7.AccessibleName")
        Me.GroupBox7.Anchor = CType(resources.GetObject("GroupBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.chkDAdminCtrl)
        Me.GroupBox7.Controls.Add(Me.chkDUserCtrl)
        Me.GroupBox7.Controls.Add(Me.chkDSmsTimer)
        Me.GroupBox7.Controls.Add(Me.chkDPhoneNumbers)
        Me.GroupBox7.Controls.Add(Me.chkDReceiveSend)
        Me.GroupBox7.Controls.Add(Me.chkDLog)
        Me.GroupBox7.Controls.Add(Me.btnDSelAll)
        Me.GroupBox7.Controls.Add(Me.btnDSelNone)
        Me.GroupBox7.Controls.Add(Me.chkDPresetMsg)
        Me.GroupBox7.Controls.Add(Me.chkDCreditsTrans)
        Me.GroupBox7.Controls.Add(Me.chkDMisc)
        Me.GroupBox7.Dock = CType(resources.GetObject("GroupBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox7.Enabled = CType(resources.GetObject("GroupBox7.Enabled"), Boolean)
        Me.GroupBox7.Font = CType(resources.GetObject("GroupBox7.Font"), System.Drawing.Font)
        Me.GroupBox7.ImeMode = CType(resources.GetObject("GroupBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox7.Location = CType(resources.GetObject("GroupBox7.Location"), System.Drawing.Point)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = CType(resources.GetObject("GroupBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox7.Size = CType(resources.GetObject("GroupBox7.Size"), System.Drawing.Size)
        Me.GroupBox7.TabIndex = CType(resources.GetObject("GroupBox7.TabIndex"), Integer)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = resources.GetString("GroupBox7.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        Me.GroupBox7.Visible = CType(resources.GetObject("GroupBox7.Visible"), Boolean)
        '
        'chkDAdminCtrl
        '
        Me.chkDAdminCtrl.AccessibleDescription = resources.GetString("chkDAdminCtrl.AccessibleDescription")
        Me.chkDAdminCtrl.AccessibleName = resources.GetString("chkDAdminCtrl.AccessibleName")
        Me.chkDAdminCtrl.Anchor = CType(resources.GetObject("chkDAdminCtrl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDAdminCtrl.Appearance = CType(resources.GetObject("chkDAdminCtrl.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDAdminCtrl.BackgroundImage = CType(resources.GetObject("chkDAdminCtrl.BackgroundImage"), System.Drawing.Image)
        Me.chkDAdminCtrl.CheckAlign = CType(resources.GetObject("chkDAdminCtrl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDAdminCtrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDAdminCtrl.Dock = CType(resources.GetObject("chkDAdminCtrl.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDAdminCtrl.Enabled = CType(resources.GetObject("chkDAdminCtrl.Enabled"), Boolean)
        Me.chkDAdminCtrl.FlatStyle = CType(resources.GetObject("chkDAdminCtrl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDAdminCtrl.Font = CType(resources.GetObject("chkDAdminCtrl.Font"), System.Drawing.Font)
        Me.chkDAdminCtrl.Image = CType(resources.GetObject("chkDAdminCtrl.Image"), System.Drawing.Image)
        Me.chkDAdminCtrl.ImageAlign = CType(resources.GetObject("chkDAdminCtrl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDAdminCtrl.ImageIndex = CType(resources.GetObject("chkDAdminCtrl.ImageIndex"), Integer)
        Me.chkDAdminCtrl.ImeMode = CType(resources.GetObject("chkDAdminCtrl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDAdminCtrl.Location = CType(resources.GetObject("chkDAdminCtrl.Location"), System.Drawing.Point)
        Me.chkDAdminCtrl.Name = "chkDAdminCtrl"
        Me.chkDAdminCtrl.RightToLeft = CType(resources.GetObject("chkDAdminCtrl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDAdminCtrl.Size = CType(resources.GetObject("chkDAdminCtrl.Size"), System.Drawing.Size)
        Me.chkDAdminCtrl.TabIndex = CType(resources.GetObject("chkDAdminCtrl.TabIndex"), Integer)
        Me.chkDAdminCtrl.Text = resources.GetString("chkDAdminCtrl.Text")
        Me.chkDAdminCtrl.TextAlign = CType(resources.GetObject("chkDAdminCtrl.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDAdminCtrl, resources.GetString("chkDAdminCtrl.ToolTip"))
        Me.chkDAdminCtrl.Visible = CType(resources.GetObject("chkDAdminCtrl.Visible"), Boolean)
        '
        'chkDUserCtrl
        '
        Me.chkDUserCtrl.AccessibleDescription = resources.GetString("chkDUserCtrl.AccessibleDescription")
        Me.chkDUserCtrl.AccessibleName = resources.GetString("chkDUserCtrl.AccessibleName")
        Me.chkDUserCtrl.Anchor = CType(resources.GetObject("chkDUserCtrl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDUserCtrl.Appearance = CType(resources.GetObject("chkDUserCtrl.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDUserCtrl.BackgroundImage = CType(resources.GetObject("chkDUserCtrl.BackgroundImage"), System.Drawing.Image)
        Me.chkDUserCtrl.CheckAlign = CType(resources.GetObject("chkDUserCtrl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDUserCtrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDUserCtrl.Dock = CType(resources.GetObject("chkDUserCtrl.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDUserCtrl.Enabled = CType(resources.GetObject("chkDUserCtrl.Enabled"), Boolean)
        Me.chkDUserCtrl.FlatStyle = CType(resources.GetObject("chkDUserCtrl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDUserCtrl.Font = CType(resources.GetObject("chkDUserCtrl.Font"), System.Drawing.Font)
        Me.chkDUserCtrl.Image = CType(resources.GetObject("chkDUserCtrl.Image"), System.Drawing.Image)
        Me.chkDUserCtrl.ImageAlign = CType(resources.GetObject("chkDUserCtrl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDUserCtrl.ImageIndex = CType(resources.GetObject("chkDUserCtrl.ImageIndex"), Integer)
        Me.chkDUserCtrl.ImeMode = CType(resources.GetObject("chkDUserCtrl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDUserCtrl.Location = CType(resources.GetObject("chkDUserCtrl.Location"), System.Drawing.Point)
        Me.chkDUserCtrl.Name = "chkDUserCtrl"
        Me.chkDUserCtrl.RightToLeft = CType(resources.GetObject("chkDUserCtrl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDUserCtrl.Size = CType(resources.GetObject("chkDUserCtrl.Size"), System.Drawing.Size)
        Me.chkDUserCtrl.TabIndex = CType(resources.GetObject("chkDUserCtrl.TabIndex"), Integer)
        Me.chkDUserCtrl.Text = resources.GetString("chkDUserCtrl.Text")
        Me.chkDUserCtrl.TextAlign = CType(resources.GetObject("chkDUserCtrl.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDUserCtrl, resources.GetString("chkDUserCtrl.ToolTip"))
        Me.chkDUserCtrl.Visible = CType(resources.GetObject("chkDUserCtrl.Visible"), Boolean)
        '
        'chkDSmsTimer
        '
        Me.chkDSmsTimer.AccessibleDescription = resources.GetString("chkDSmsTimer.AccessibleDescription")
        Me.chkDSmsTimer.AccessibleName = resources.GetString("chkDSmsTimer.AccessibleName")
        Me.chkDSmsTimer.Anchor = CType(resources.GetObject("chkDSmsTimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDSmsTimer.Appearance = CType(resources.GetObject("chkDSmsTimer.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDSmsTimer.BackgroundImage = CType(resources.GetObject("chkDSmsTimer.BackgroundImage"), System.Drawing.Image)
        Me.chkDSmsTimer.CheckAlign = CType(resources.GetObject("chkDSmsTimer.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDSmsTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDSmsTimer.Dock = CType(resources.GetObject("chkDSmsTimer.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDSmsTimer.Enabled = CType(resources.GetObject("chkDSmsTimer.Enabled"), Boolean)
        Me.chkDSmsTimer.FlatStyle = CType(resources.GetObject("chkDSmsTimer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDSmsTimer.Font = CType(resources.GetObject("chkDSmsTimer.Font"), System.Drawing.Font)
        Me.chkDSmsTimer.Image = CType(resources.GetObject("chkDSmsTimer.Image"), System.Drawing.Image)
        Me.chkDSmsTimer.ImageAlign = CType(resources.GetObject("chkDSmsTimer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDSmsTimer.ImageIndex = CType(resources.GetObject("chkDSmsTimer.ImageIndex"), Integer)
        Me.chkDSmsTimer.ImeMode = CType(resources.GetObject("chkDSmsTimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDSmsTimer.Location = CType(resources.GetObject("chkDSmsTimer.Location"), System.Drawing.Point)
        Me.chkDSmsTimer.Name = "chkDSmsTimer"
        Me.chkDSmsTimer.RightToLeft = CType(resources.GetObject("chkDSmsTimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDSmsTimer.Size = CType(resources.GetObject("chkDSmsTimer.Size"), System.Drawing.Size)
        Me.chkDSmsTimer.TabIndex = CType(resources.GetObject("chkDSmsTimer.TabIndex"), Integer)
        Me.chkDSmsTimer.Text = resources.GetString("chkDSmsTimer.Text")
        Me.chkDSmsTimer.TextAlign = CType(resources.GetObject("chkDSmsTimer.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDSmsTimer, resources.GetString("chkDSmsTimer.ToolTip"))
        Me.chkDSmsTimer.Visible = CType(resources.GetObject("chkDSmsTimer.Visible"), Boolean)
        '
        'chkDPhoneNumbers
        '
        Me.chkDPhoneNumbers.AccessibleDescription = resources.GetString("chkDPhoneNumbers.AccessibleDescription")
        Me.chkDPhoneNumbers.AccessibleName = resources.GetString("chkDPhoneNumbers.AccessibleName")
        Me.chkDPhoneNumbers.Anchor = CType(resources.GetObject("chkDPhoneNumbers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDPhoneNumbers.Appearance = CType(resources.GetObject("chkDPhoneNumbers.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDPhoneNumbers.BackgroundImage = CType(resources.GetObject("chkDPhoneNumbers.BackgroundImage"), System.Drawing.Image)
        Me.chkDPhoneNumbers.CheckAlign = CType(resources.GetObject("chkDPhoneNumbers.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDPhoneNumbers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDPhoneNumbers.Dock = CType(resources.GetObject("chkDPhoneNumbers.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDPhoneNumbers.Enabled = CType(resources.GetObject("chkDPhoneNumbers.Enabled"), Boolean)
        Me.chkDPhoneNumbers.FlatStyle = CType(resources.GetObject("chkDPhoneNumbers.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDPhoneNumbers.Font = CType(resources.GetObject("chkDPhoneNumbers.Font"), System.Drawing.Font)
        Me.chkDPhoneNumbers.Image = CType(resources.GetObject("chkDPhoneNumbers.Image"), System.Drawing.Image)
        Me.chkDPhoneNumbers.ImageAlign = CType(resources.GetObject("chkDPhoneNumbers.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDPhoneNumbers.ImageIndex = CType(resources.GetObject("chkDPhoneNumbers.ImageIndex"), Integer)
        Me.chkDPhoneNumbers.ImeMode = CType(resources.GetObject("chkDPhoneNumbers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDPhoneNumbers.Location = CType(resources.GetObject("chkDPhoneNumbers.Location"), System.Drawing.Point)
        Me.chkDPhoneNumbers.Name = "chkDPhoneNumbers"
        Me.chkDPhoneNumbers.RightToLeft = CType(resources.GetObject("chkDPhoneNumbers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDPhoneNumbers.Size = CType(resources.GetObject("chkDPhoneNumbers.Size"), System.Drawing.Size)
        Me.chkDPhoneNumbers.TabIndex = CType(resources.GetObject("chkDPhoneNumbers.TabIndex"), Integer)
        Me.chkDPhoneNumbers.Text = resources.GetString("chkDPhoneNumbers.Text")
        Me.chkDPhoneNumbers.TextAlign = CType(resources.GetObject("chkDPhoneNumbers.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDPhoneNumbers, resources.GetString("chkDPhoneNumbers.ToolTip"))
        Me.chkDPhoneNumbers.Visible = CType(resources.GetObject("chkDPhoneNumbers.Visible"), Boolean)
        '
        'chkDReceiveSend
        '
        Me.chkDReceiveSend.AccessibleDescription = resources.GetString("chkDReceiveSend.AccessibleDescription")
        Me.chkDReceiveSend.AccessibleName = resources.GetString("chkDReceiveSend.AccessibleName")
        Me.chkDReceiveSend.Anchor = CType(resources.GetObject("chkDReceiveSend.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDReceiveSend.Appearance = CType(resources.GetObject("chkDReceiveSend.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDReceiveSend.BackgroundImage = CType(resources.GetObject("chkDReceiveSend.BackgroundImage"), System.Drawing.Image)
        Me.chkDReceiveSend.CheckAlign = CType(resources.GetObject("chkDReceiveSend.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDReceiveSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDReceiveSend.Dock = CType(resources.GetObject("chkDReceiveSend.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDReceiveSend.Enabled = CType(resources.GetObject("chkDReceiveSend.Enabled"), Boolean)
        Me.chkDReceiveSend.FlatStyle = CType(resources.GetObject("chkDReceiveSend.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDReceiveSend.Font = CType(resources.GetObject("chkDReceiveSend.Font"), System.Drawing.Font)
        Me.chkDReceiveSend.Image = CType(resources.GetObject("chkDReceiveSend.Image"), System.Drawing.Image)
        Me.chkDReceiveSend.ImageAlign = CType(resources.GetObject("chkDReceiveSend.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDReceiveSend.ImageIndex = CType(resources.GetObject("chkDReceiveSend.ImageIndex"), Integer)
        Me.chkDReceiveSend.ImeMode = CType(resources.GetObject("chkDReceiveSend.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDReceiveSend.Location = CType(resources.GetObject("chkDReceiveSend.Location"), System.Drawing.Point)
        Me.chkDReceiveSend.Name = "chkDReceiveSend"
        Me.chkDReceiveSend.RightToLeft = CType(resources.GetObject("chkDReceiveSend.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDReceiveSend.Size = CType(resources.GetObject("chkDReceiveSend.Size"), System.Drawing.Size)
        Me.chkDReceiveSend.TabIndex = CType(resources.GetObject("chkDReceiveSend.TabIndex"), Integer)
        Me.chkDReceiveSend.Text = resources.GetString("chkDReceiveSend.Text")
        Me.chkDReceiveSend.TextAlign = CType(resources.GetObject("chkDReceiveSend.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDReceiveSend, resources.GetString("chkDReceiveSend.ToolTip"))
        Me.chkDReceiveSend.Visible = CType(resources.GetObject("chkDReceiveSend.Visible"), Boolean)
        '
        'chkDLog
        '
        Me.chkDLog.AccessibleDescription = resources.GetString("chkDLog.AccessibleDescription")
        Me.chkDLog.AccessibleName = resources.GetString("chkDLog.AccessibleName")
        Me.chkDLog.Anchor = CType(resources.GetObject("chkDLog.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDLog.Appearance = CType(resources.GetObject("chkDLog.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDLog.BackgroundImage = CType(resources.GetObject("chkDLog.BackgroundImage"), System.Drawing.Image)
        Me.chkDLog.CheckAlign = CType(resources.GetObject("chkDLog.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDLog.Dock = CType(resources.GetObject("chkDLog.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDLog.Enabled = CType(resources.GetObject("chkDLog.Enabled"), Boolean)
        Me.chkDLog.FlatStyle = CType(resources.GetObject("chkDLog.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDLog.Font = CType(resources.GetObject("chkDLog.Font"), System.Drawing.Font)
        Me.chkDLog.Image = CType(resources.GetObject("chkDLog.Image"), System.Drawing.Image)
        Me.chkDLog.ImageAlign = CType(resources.GetObject("chkDLog.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDLog.ImageIndex = CType(resources.GetObject("chkDLog.ImageIndex"), Integer)
        Me.chkDLog.ImeMode = CType(resources.GetObject("chkDLog.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDLog.Location = CType(resources.GetObject("chkDLog.Location"), System.Drawing.Point)
        Me.chkDLog.Name = "chkDLog"
        Me.chkDLog.RightToLeft = CType(resources.GetObject("chkDLog.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDLog.Size = CType(resources.GetObject("chkDLog.Size"), System.Drawing.Size)
        Me.chkDLog.TabIndex = CType(resources.GetObject("chkDLog.TabIndex"), Integer)
        Me.chkDLog.Text = resources.GetString("chkDLog.Text")
        Me.chkDLog.TextAlign = CType(resources.GetObject("chkDLog.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDLog, resources.GetString("chkDLog.ToolTip"))
        Me.chkDLog.Visible = CType(resources.GetObject("chkDLog.Visible"), Boolean)
        '
        'btnDSelAll
        '
        Me.btnDSelAll.AccessibleDescription = resources.GetString("btnDSelAll.AccessibleDescription")
        Me.btnDSelAll.AccessibleName = resources.GetString("btnDSelAll.AccessibleName")
        Me.btnDSelAll.Anchor = CType(resources.GetObject("btnDSelAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDSelAll.BackgroundImage = CType(resources.GetObject("btnDSelAll.BackgroundImage"), System.Drawing.Image)
        Me.btnDSelAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDSelAll.Dock = CType(resources.GetObject("btnDSelAll.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDSelAll.Enabled = CType(resources.GetObject("btnDSelAll.Enabled"), Boolean)
        Me.btnDSelAll.FlatStyle = CType(resources.GetObject("btnDSelAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDSelAll.Font = CType(resources.GetObject("btnDSelAll.Font"), System.Drawing.Font)
        Me.btnDSelAll.Image = CType(resources.GetObject("btnDSelAll.Image"), System.Drawing.Image)
        Me.btnDSelAll.ImageAlign = CType(resources.GetObject("btnDSelAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDSelAll.ImageIndex = CType(resources.GetObject("btnDSelAll.ImageIndex"), Integer)
        Me.btnDSelAll.ImeMode = CType(resources.GetObject("btnDSelAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDSelAll.Location = CType(resources.GetObject("btnDSelAll.Location"), System.Drawing.Point)
        Me.btnDSelAll.Name = "btnDSelAll"
        Me.btnDSelAll.RightToLeft = CType(resources.GetObject("btnDSelAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDSelAll.Size = CType(resources.GetObject("btnDSelAll.Size"), System.Drawing.Size)
        Me.btnDSelAll.TabIndex = CType(resources.GetObject("btnDSelAll.TabIndex"), Integer)
        Me.btnDSelAll.Text = resources.GetString("btnDSelAll.Text")
        Me.btnDSelAll.TextAlign = CType(resources.GetObject("btnDSelAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDSelAll, resources.GetString("btnDSelAll.ToolTip"))
        Me.btnDSelAll.Visible = CType(resources.GetObject("btnDSelAll.Visible"), Boolean)
        '
        'btnDSelNone
        '
        Me.btnDSelNone.AccessibleDescription = resources.GetString("btnDSelNone.AccessibleDescription")
        Me.btnDSelNone.AccessibleName = resources.GetString("btnDSelNone.AccessibleName")
        Me.btnDSelNone.Anchor = CType(resources.GetObject("btnDSelNone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDSelNone.BackgroundImage = CType(resources.GetObject("btnDSelNone.BackgroundImage"), System.Drawing.Image)
        Me.btnDSelNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDSelNone.Dock = CType(resources.GetObject("btnDSelNone.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDSelNone.Enabled = CType(resources.GetObject("btnDSelNone.Enabled"), Boolean)
        Me.btnDSelNone.FlatStyle = CType(resources.GetObject("btnDSelNone.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDSelNone.Font = CType(resources.GetObject("btnDSelNone.Font"), System.Drawing.Font)
        Me.btnDSelNone.Image = CType(resources.GetObject("btnDSelNone.Image"), System.Drawing.Image)
        Me.btnDSelNone.ImageAlign = CType(resources.GetObject("btnDSelNone.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDSelNone.ImageIndex = CType(resources.GetObject("btnDSelNone.ImageIndex"), Integer)
        Me.btnDSelNone.ImeMode = CType(resources.GetObject("btnDSelNone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDSelNone.Location = CType(resources.GetObject("btnDSelNone.Location"), System.Drawing.Point)
        Me.btnDSelNone.Name = "btnDSelNone"
        Me.btnDSelNone.RightToLeft = CType(resources.GetObject("btnDSelNone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDSelNone.Size = CType(resources.GetObject("btnDSelNone.Size"), System.Drawing.Size)
        Me.btnDSelNone.TabIndex = CType(resources.GetObject("btnDSelNone.TabIndex"), Integer)
        Me.btnDSelNone.Text = resources.GetString("btnDSelNone.Text")
        Me.btnDSelNone.TextAlign = CType(resources.GetObject("btnDSelNone.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDSelNone, resources.GetString("btnDSelNone.ToolTip"))
        Me.btnDSelNone.Visible = CType(resources.GetObject("btnDSelNone.Visible"), Boolean)
        '
        'chkDPresetMsg
        '
        Me.chkDPresetMsg.AccessibleDescription = resources.GetString("chkDPresetMsg.AccessibleDescription")
        Me.chkDPresetMsg.AccessibleName = resources.GetString("chkDPresetMsg.AccessibleName")
        Me.chkDPresetMsg.Anchor = CType(resources.GetObject("chkDPresetMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDPresetMsg.Appearance = CType(resources.GetObject("chkDPresetMsg.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDPresetMsg.BackgroundImage = CType(resources.GetObject("chkDPresetMsg.BackgroundImage"), System.Drawing.Image)
        Me.chkDPresetMsg.CheckAlign = CType(resources.GetObject("chkDPresetMsg.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDPresetMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDPresetMsg.Dock = CType(resources.GetObject("chkDPresetMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDPresetMsg.Enabled = CType(resources.GetObject("chkDPresetMsg.Enabled"), Boolean)
        Me.chkDPresetMsg.FlatStyle = CType(resources.GetObject("chkDPresetMsg.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDPresetMsg.Font = CType(resources.GetObject("chkDPresetMsg.Font"), System.Drawing.Font)
        Me.chkDPresetMsg.Image = CType(resources.GetObject("chkDPresetMsg.Image"), System.Drawing.Image)
        Me.chkDPresetMsg.ImageAlign = CType(resources.GetObject("chkDPresetMsg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDPresetMsg.ImageIndex = CType(resources.GetObject("chkDPresetMsg.ImageIndex"), Integer)
        Me.chkDPresetMsg.ImeMode = CType(resources.GetObject("chkDPresetMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDPresetMsg.Location = CType(resources.GetObject("chkDPresetMsg.Location"), System.Drawing.Point)
        Me.chkDPresetMsg.Name = "chkDPresetMsg"
        Me.chkDPresetMsg.RightToLeft = CType(resources.GetObject("chkDPresetMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDPresetMsg.Size = CType(resources.GetObject("chkDPresetMsg.Size"), System.Drawing.Size)
        Me.chkDPresetMsg.TabIndex = CType(resources.GetObject("chkDPresetMsg.TabIndex"), Integer)
        Me.chkDPresetMsg.Text = resources.GetString("chkDPresetMsg.Text")
        Me.chkDPresetMsg.TextAlign = CType(resources.GetObject("chkDPresetMsg.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDPresetMsg, resources.GetString("chkDPresetMsg.ToolTip"))
        Me.chkDPresetMsg.Visible = CType(resources.GetObject("chkDPresetMsg.Visible"), Boolean)
        '
        'chkDCreditsTrans
        '
        Me.chkDCreditsTrans.AccessibleDescription = resources.GetString("chkDCreditsTrans.AccessibleDescription")
        Me.chkDCreditsTrans.AccessibleName = resources.GetString("chkDCreditsTrans.AccessibleName")
        Me.chkDCreditsTrans.Anchor = CType(resources.GetObject("chkDCreditsTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDCreditsTrans.Appearance = CType(resources.GetObject("chkDCreditsTrans.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDCreditsTrans.BackgroundImage = CType(resources.GetObject("chkDCreditsTrans.BackgroundImage"), System.Drawing.Image)
        Me.chkDCreditsTrans.CheckAlign = CType(resources.GetObject("chkDCreditsTrans.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDCreditsTrans.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDCreditsTrans.Dock = CType(resources.GetObject("chkDCreditsTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDCreditsTrans.Enabled = CType(resources.GetObject("chkDCreditsTrans.Enabled"), Boolean)
        Me.chkDCreditsTrans.FlatStyle = CType(resources.GetObject("chkDCreditsTrans.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDCreditsTrans.Font = CType(resources.GetObject("chkDCreditsTrans.Font"), System.Drawing.Font)
        Me.chkDCreditsTrans.Image = CType(resources.GetObject("chkDCreditsTrans.Image"), System.Drawing.Image)
        Me.chkDCreditsTrans.ImageAlign = CType(resources.GetObject("chkDCreditsTrans.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDCreditsTrans.ImageIndex = CType(resources.GetObject("chkDCreditsTrans.ImageIndex"), Integer)
        Me.chkDCreditsTrans.ImeMode = CType(resources.GetObject("chkDCreditsTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDCreditsTrans.Location = CType(resources.GetObject("chkDCreditsTrans.Location"), System.Drawing.Point)
        Me.chkDCreditsTrans.Name = "chkDCreditsTrans"
        Me.chkDCreditsTrans.RightToLeft = CType(resources.GetObject("chkDCreditsTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDCreditsTrans.Size = CType(resources.GetObject("chkDCreditsTrans.Size"), System.Drawing.Size)
        Me.chkDCreditsTrans.TabIndex = CType(resources.GetObject("chkDCreditsTrans.TabIndex"), Integer)
        Me.chkDCreditsTrans.Text = resources.GetString("chkDCreditsTrans.Text")
        Me.chkDCreditsTrans.TextAlign = CType(resources.GetObject("chkDCreditsTrans.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDCreditsTrans, resources.GetString("chkDCreditsTrans.ToolTip"))
        Me.chkDCreditsTrans.Visible = CType(resources.GetObject("chkDCreditsTrans.Visible"), Boolean)
        '
        'chkDMisc
        '
        Me.chkDMisc.AccessibleDescription = resources.GetString("chkDMisc.AccessibleDescription")
        Me.chkDMisc.AccessibleName = resources.GetString("chkDMisc.AccessibleName")
        Me.chkDMisc.Anchor = CType(resources.GetObject("chkDMisc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDMisc.Appearance = CType(resources.GetObject("chkDMisc.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDMisc.BackgroundImage = CType(resources.GetObject("chkDMisc.BackgroundImage"), System.Drawing.Image)
        Me.chkDMisc.CheckAlign = CType(resources.GetObject("chkDMisc.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDMisc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDMisc.Dock = CType(resources.GetObject("chkDMisc.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDMisc.Enabled = CType(resources.GetObject("chkDMisc.Enabled"), Boolean)
        Me.chkDMisc.FlatStyle = CType(resources.GetObject("chkDMisc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDMisc.Font = CType(resources.GetObject("chkDMisc.Font"), System.Drawing.Font)
        Me.chkDMisc.Image = CType(resources.GetObject("chkDMisc.Image"), System.Drawing.Image)
        Me.chkDMisc.ImageAlign = CType(resources.GetObject("chkDMisc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDMisc.ImageIndex = CType(resources.GetObject("chkDMisc.ImageIndex"), Integer)
        Me.chkDMisc.ImeMode = CType(resources.GetObject("chkDMisc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDMisc.Location = CType(resources.GetObject("chkDMisc.Location"), System.Drawing.Point)
        Me.chkDMisc.Name = "chkDMisc"
        Me.chkDMisc.RightToLeft = CType(resources.GetObject("chkDMisc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDMisc.Size = CType(resources.GetObject("chkDMisc.Size"), System.Drawing.Size)
        Me.chkDMisc.TabIndex = CType(resources.GetObject("chkDMisc.TabIndex"), Integer)
        Me.chkDMisc.Text = resources.GetString("chkDMisc.Text")
        Me.chkDMisc.TextAlign = CType(resources.GetObject("chkDMisc.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDMisc, resources.GetString("chkDMisc.ToolTip"))
        Me.chkDMisc.Visible = CType(resources.GetObject("chkDMisc.Visible"), Boolean)
        '
        'frmDataImportExport
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox2)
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
        Me.Name = "frmDataImportExport"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
