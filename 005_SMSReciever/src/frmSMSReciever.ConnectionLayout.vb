Option Strict Off
Option Explicit On 
Partial Public Class frmSMSReciever
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSMSReciever))
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Image = CType(resources.GetObject("btnDisconnect.Image"), System.Drawing.Image)
        Me.btnDisconnect.ImageAlign = CType(resources.GetObject("btnDisconnect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDisconnect.ImageIndex = CType(resources.GetObject("btnDisconnect.ImageIndex"), Integer)
        Me.btnDisconnect.ImeMode = CType(resources.GetObject("btnDisconnect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDisconnect.Location = CType(resources.GetObject("btnDisconnect.Location"), System.Drawing.Point)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.RightToLeft = CType(resources.GetObject("btnDisconnect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnDisconnect, CType(resources.GetObject("btnDisconnect.ShowHelp"), Boolean))
        Me.btnDisconnect.Size = CType(resources.GetObject("btnDisconnect.Size"), System.Drawing.Size)
        Me.btnDisconnect.TabIndex = CType(resources.GetObject("btnDisconnect.TabIndex"), Integer)
        Me.btnDisconnect.Text = resources.GetString("btnDisconnect.Text")
        Me.btnDisconnect.TextAlign = CType(resources.GetObject("btnDisconnect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDisconnect, resources.GetString("btnDisconnect.ToolTip"))
        Me.btnDisconnect.Visible = CType(resources.GetObject("btnDisconnect.Visible"), Boolean)
        '
        'btnConnect
        '
        Me.btnConnect.AccessibleDescription = resources.GetString("btnConnect.AccessibleDescription")
        Me.btnConnect.AccessibleName = resources.GetString("btnConnect.AccessibleName")
        Me.btnConnect.Anchor = CType(resources.GetObject("btnConnect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnConnect.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnConnect.BackgroundImage = CType(resources.GetObject("btnConnect.BackgroundImage"), System.Drawing.Image)
        Me.btnConnect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConnect.Dock = CType(resources.GetObject("btnConnect.Dock"), System.Windows.Forms.DockStyle)
        Me.btnConnect.Enabled = CType(resources.GetObject("btnConnect.Enabled"), Boolean)
        Me.btnConnect.FlatStyle = CType(resources.GetObject("btnConnect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnConnect.Font = CType(resources.GetObject("btnConnect.Font"), System.Drawing.Font)
        Me.btnConnect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.btnConnect, resources.GetString("btnConnect.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnConnect, CType(resources.GetObject("btnConnect.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnConnect, resources.GetString("btnConnect.HelpString"))
        Me.btnConnect.Image = CType(resources.GetObject("btnConnect.Image"), System.Drawing.Image)
        Me.btnConnect.ImageAlign = CType(resources.GetObject("btnConnect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnConnect.ImageIndex = CType(resources.GetObject("btnConnect.ImageIndex"), Integer)
        Me.btnConnect.ImeMode = CType(resources.GetObject("btnConnect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnConnect.Location = CType(resources.GetObject("btnConnect.Location"), System.Drawing.Point)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.RightToLeft = CType(resources.GetObject("btnConnect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnConnect, CType(resources.GetObject("btnConnect.ShowHelp"), Boolean))
        Me.btnConnect.Size = CType(resources.GetObject("btnConnect.Size"), System.Drawing.Size)
        Me.btnConnect.TabIndex = CType(resources.GetObject("btnConnect.TabIndex"), Integer)
        Me.btnConnect.Text = resources.GetString("btnConnect.Text")
        Me.btnConnect.TextAlign = CType(resources.GetObject("btnConnect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnConnect, resources.GetString("btnConnect.ToolTip"))
        Me.btnConnect.Visible = CType(resources.GetObject("btnConnect.Visible"), Boolean)
        '
        'cboConnectionMode
        '
        Me.cboConnectionMode.AccessibleDescription = resources.GetString("cboConnectionMode.AccessibleDescription")
        Me.cboConnectionMode.AccessibleName = resources.GetString("cboConnectionMode.AccessibleName")
        Me.cboConnectionMode.Anchor = CType(resources.GetObject("cboConnectionMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConnectionMode.BackgroundImage = CType(resources.GetObject("cboConnectionMode.BackgroundImage"), System.Drawing.Image)
        Me.cboConnectionMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboConnectionMode.Dock = CType(resources.GetObject("cboConnectionMode.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConnectionMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConnectionMode.Enabled = CType(resources.GetObject("cboConnectionMode.Enabled"), Boolean)
        Me.cboConnectionMode.Font = CType(resources.GetObject("cboConnectionMode.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cboConnectionMode, resources.GetString("cboConnectionMode.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cboConnectionMode, CType(resources.GetObject("cboConnectionMode.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cboConnectionMode, resources.GetString("cboConnectionMode.HelpString"))
        Me.cboConnectionMode.ImeMode = CType(resources.GetObject("cboConnectionMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConnectionMode.IntegralHeight = CType(resources.GetObject("cboConnectionMode.IntegralHeight"), Boolean)
        Me.cboConnectionMode.ItemHeight = CType(resources.GetObject("cboConnectionMode.ItemHeight"), Integer)
        Me.cboConnectionMode.Items.AddRange(New Object() {resources.GetString("cboConnectionMode.Items"), resources.GetString("cboConnectionMode.Items1"), resources.GetString("cboConnectionMode.Items2"), resources.GetString("cboConnectionMode.Items3"), resources.GetString("cboConnectionMode.Items4"), resources.GetString("cboConnectionMode.Items5")})
        Me.cboConnectionMode.Location = CType(resources.GetObject("cboConnectionMode.Location"), System.Drawing.Point)
        Me.cboConnectionMode.MaxDropDownItems = CType(resources.GetObject("cboConnectionMode.MaxDropDownItems"), Integer)
        Me.cboConnectionMode.MaxLength = CType(resources.GetObject("cboConnectionMode.MaxLength"), Integer)
        Me.cboConnectionMode.Name = "cboConnectionMode"
        Me.cboConnectionMode.RightToLeft = CType(resources.GetObject("cboConnectionMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cboConnectionMode, CType(resources.GetObject("cboConnectionMode.ShowHelp"), Boolean))
        Me.cboConnectionMode.Size = CType(resources.GetObject("cboConnectionMode.Size"), System.Drawing.Size)
        Me.cboConnectionMode.TabIndex = CType(resources.GetObject("cboConnectionMode.TabIndex"), Integer)
        Me.cboConnectionMode.Text = resources.GetString("cboConnectionMode.Text")
        Me.ToolTip1.SetToolTip(Me.cboConnectionMode, resources.GetString("cboConnectionMode.ToolTip"))
        Me.cboConnectionMode.Visible = CType(resources.GetObject("cboConnectionMode.Visible"), Boolean)
        '
        'txtPort
        '
        Me.txtPort.AcceptsReturn = True
        Me.txtPort.AccessibleDescription = resources.GetString("txtPort.AccessibleDescription")
        Me.txtPort.AccessibleName = resources.GetString("txtPort.AccessibleName")
        Me.txtPort.Anchor = CType(resources.GetObject("txtPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPort.AutoSize = CType(resources.GetObject("txtPort.AutoSize"), Boolean)
        Me.txtPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtPort.BackgroundImage = CType(resources.GetObject("txtPort.BackgroundImage"), System.Drawing.Image)
        Me.txtPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPort.Dock = CType(resources.GetObject("txtPort.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPort.Enabled = CType(resources.GetObject("txtPort.Enabled"), Boolean)
        Me.txtPort.Font = CType(resources.GetObject("txtPort.Font"), System.Drawing.Font)
        Me.txtPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPort, resources.GetString("txtPort.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPort, CType(resources.GetObject("txtPort.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPort, resources.GetString("txtPort.HelpString"))
        Me.txtPort.ImeMode = CType(resources.GetObject("txtPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPort.Location = CType(resources.GetObject("txtPort.Location"), System.Drawing.Point)
        Me.txtPort.MaxLength = CType(resources.GetObject("txtPort.MaxLength"), Integer)
        Me.txtPort.Multiline = CType(resources.GetObject("txtPort.Multiline"), Boolean)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.PasswordChar = CType(resources.GetObject("txtPort.PasswordChar"), Char)
        Me.txtPort.RightToLeft = CType(resources.GetObject("txtPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPort.ScrollBars = CType(resources.GetObject("txtPort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPort, CType(resources.GetObject("txtPort.ShowHelp"), Boolean))
        Me.txtPort.Size = CType(resources.GetObject("txtPort.Size"), System.Drawing.Size)
        Me.txtPort.TabIndex = CType(resources.GetObject("txtPort.TabIndex"), Integer)
        Me.txtPort.Text = resources.GetString("txtPort.Text")
        Me.txtPort.TextAlign = CType(resources.GetObject("txtPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPort, resources.GetString("txtPort.ToolTip"))
        Me.txtPort.Visible = CType(resources.GetObject("txtPort.Visible"), Boolean)
        Me.txtPort.WordWrap = CType(resources.GetObject("txtPort.WordWrap"), Boolean)
        '
        'cboConn1WorkAs
        '
        Me.cboConn1WorkAs.AccessibleDescription = resources.GetString("cboConn1WorkAs.AccessibleDescription")
        Me.cboConn1WorkAs.AccessibleName = resources.GetString("cboConn1WorkAs.AccessibleName")
        Me.cboConn1WorkAs.Anchor = CType(resources.GetObject("cboConn1WorkAs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConn1WorkAs.BackgroundImage = CType(resources.GetObject("cboConn1WorkAs.BackgroundImage"), System.Drawing.Image)
        Me.cboConn1WorkAs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboConn1WorkAs.Dock = CType(resources.GetObject("cboConn1WorkAs.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConn1WorkAs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConn1WorkAs.Enabled = CType(resources.GetObject("cboConn1WorkAs.Enabled"), Boolean)
        Me.cboConn1WorkAs.Font = CType(resources.GetObject("cboConn1WorkAs.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cboConn1WorkAs, resources.GetString("cboConn1WorkAs.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cboConn1WorkAs, CType(resources.GetObject("cboConn1WorkAs.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cboConn1WorkAs, resources.GetString("cboConn1WorkAs.HelpString"))
        Me.cboConn1WorkAs.ImeMode = CType(resources.GetObject("cboConn1WorkAs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConn1WorkAs.IntegralHeight = CType(resources.GetObject("cboConn1WorkAs.IntegralHeight"), Boolean)
        Me.cboConn1WorkAs.ItemHeight = CType(resources.GetObject("cboConn1WorkAs.ItemHeight"), Integer)
        Me.cboConn1WorkAs.Items.AddRange(New Object() {resources.GetString("cboConn1WorkAs.Items"), resources.GetString("cboConn1WorkAs.Items1")})
        Me.cboConn1WorkAs.Location = CType(resources.GetObject("cboConn1WorkAs.Location"), System.Drawing.Point)
        Me.cboConn1WorkAs.MaxDropDownItems = CType(resources.GetObject("cboConn1WorkAs.MaxDropDownItems"), Integer)
        Me.cboConn1WorkAs.MaxLength = CType(resources.GetObject("cboConn1WorkAs.MaxLength"), Integer)
        Me.cboConn1WorkAs.Name = "cboConn1WorkAs"
        Me.cboConn1WorkAs.RightToLeft = CType(resources.GetObject("cboConn1WorkAs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cboConn1WorkAs, CType(resources.GetObject("cboConn1WorkAs.ShowHelp"), Boolean))
        Me.cboConn1WorkAs.Size = CType(resources.GetObject("cboConn1WorkAs.Size"), System.Drawing.Size)
        Me.cboConn1WorkAs.TabIndex = CType(resources.GetObject("cboConn1WorkAs.TabIndex"), Integer)
        Me.cboConn1WorkAs.Text = resources.GetString("cboConn1WorkAs.Text")
        Me.ToolTip1.SetToolTip(Me.cboConn1WorkAs, resources.GetString("cboConn1WorkAs.ToolTip"))
        Me.cboConn1WorkAs.Visible = CType(resources.GetObject("cboConn1WorkAs.Visible"), Boolean)
        '
        'cboConn2WorkAs
        '
        Me.cboConn2WorkAs.AccessibleDescription = resources.GetString("cboConn2WorkAs.AccessibleDescription")
        Me.cboConn2WorkAs.AccessibleName = resources.GetString("cboConn2WorkAs.AccessibleName")
        Me.cboConn2WorkAs.Anchor = CType(resources.GetObject("cboConn2WorkAs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConn2WorkAs.BackgroundImage = CType(resources.GetObject("cboConn2WorkAs.BackgroundImage"), System.Drawing.Image)
        Me.cboConn2WorkAs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboConn2WorkAs.Dock = CType(resources.GetObject("cboConn2WorkAs.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConn2WorkAs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConn2WorkAs.Enabled = CType(resources.GetObject("cboConn2WorkAs.Enabled"), Boolean)
        Me.cboConn2WorkAs.Font = CType(resources.GetObject("cboConn2WorkAs.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cboConn2WorkAs, resources.GetString("cboConn2WorkAs.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cboConn2WorkAs, CType(resources.GetObject("cboConn2WorkAs.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cboConn2WorkAs, resources.GetString("cboConn2WorkAs.HelpString"))
        Me.cboConn2WorkAs.ImeMode = CType(resources.GetObject("cboConn2WorkAs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConn2WorkAs.IntegralHeight = CType(resources.GetObject("cboConn2WorkAs.IntegralHeight"), Boolean)
        Me.cboConn2WorkAs.ItemHeight = CType(resources.GetObject("cboConn2WorkAs.ItemHeight"), Integer)
        Me.cboConn2WorkAs.Items.AddRange(New Object() {resources.GetString("cboConn2WorkAs.Items"), resources.GetString("cboConn2WorkAs.Items1"), resources.GetString("cboConn2WorkAs.Items2"), resources.GetString("cboConn2WorkAs.Items3")})
        Me.cboConn2WorkAs.Location = CType(resources.GetObject("cboConn2WorkAs.Location"), System.Drawing.Point)
        Me.cboConn2WorkAs.MaxDropDownItems = CType(resources.GetObject("cboConn2WorkAs.MaxDropDownItems"), Integer)
        Me.cboConn2WorkAs.MaxLength = CType(resources.GetObject("cboConn2WorkAs.MaxLength"), Integer)
        Me.cboConn2WorkAs.Name = "cboConn2WorkAs"
        Me.cboConn2WorkAs.RightToLeft = CType(resources.GetObject("cboConn2WorkAs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cboConn2WorkAs, CType(resources.GetObject("cboConn2WorkAs.ShowHelp"), Boolean))
        Me.cboConn2WorkAs.Size = CType(resources.GetObject("cboConn2WorkAs.Size"), System.Drawing.Size)
        Me.cboConn2WorkAs.TabIndex = CType(resources.GetObject("cboConn2WorkAs.TabIndex"), Integer)
        Me.cboConn2WorkAs.Text = resources.GetString("cboConn2WorkAs.Text")
        Me.ToolTip1.SetToolTip(Me.cboConn2WorkAs, resources.GetString("cboConn2WorkAs.ToolTip"))
        Me.cboConn2WorkAs.Visible = CType(resources.GetObject("cboConn2WorkAs.Visible"), Boolean)
        '
        'btnDisconnect2
        '
        Me.btnDisconnect2.AccessibleDescription = resources.GetString("btnDisconnect2.AccessibleDescription")
        Me.btnDisconnect2.AccessibleName = resources.GetString("btnDisconnect2.AccessibleName")
        Me.btnDisconnect2.Anchor = CType(resources.GetObject("btnDisconnect2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDisconnect2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnDisconnect2.BackgroundImage = CType(resources.GetObject("btnDisconnect2.BackgroundImage"), System.Drawing.Image)
        Me.btnDisconnect2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDisconnect2.Dock = CType(resources.GetObject("btnDisconnect2.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDisconnect2.Enabled = CType(resources.GetObject("btnDisconnect2.Enabled"), Boolean)
        Me.btnDisconnect2.FlatStyle = CType(resources.GetObject("btnDisconnect2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDisconnect2.Font = CType(resources.GetObject("btnDisconnect2.Font"), System.Drawing.Font)
        Me.btnDisconnect2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.btnDisconnect2, resources.GetString("btnDisconnect2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnDisconnect2, CType(resources.GetObject("btnDisconnect2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnDisconnect2, resources.GetString("btnDisconnect2.HelpString"))
        Me.btnDisconnect2.Image = CType(resources.GetObject("btnDisconnect2.Image"), System.Drawing.Image)
        Me.btnDisconnect2.ImageAlign = CType(resources.GetObject("btnDisconnect2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDisconnect2.ImageIndex = CType(resources.GetObject("btnDisconnect2.ImageIndex"), Integer)
        Me.btnDisconnect2.ImeMode = CType(resources.GetObject("btnDisconnect2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDisconnect2.Location = CType(resources.GetObject("btnDisconnect2.Location"), System.Drawing.Point)
        Me.btnDisconnect2.Name = "btnDisconnect2"
        Me.btnDisconnect2.RightToLeft = CType(resources.GetObject("btnDisconnect2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnDisconnect2, CType(resources.GetObject("btnDisconnect2.ShowHelp"), Boolean))
        Me.btnDisconnect2.Size = CType(resources.GetObject("btnDisconnect2.Size"), System.Drawing.Size)
        Me.btnDisconnect2.TabIndex = CType(resources.GetObject("btnDisconnect2.TabIndex"), Integer)
        Me.btnDisconnect2.Text = resources.GetString("btnDisconnect2.Text")
        Me.btnDisconnect2.TextAlign = CType(resources.GetObject("btnDisconnect2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDisconnect2, resources.GetString("btnDisconnect2.ToolTip"))
        Me.btnDisconnect2.Visible = CType(resources.GetObject("btnDisconnect2.Visible"), Boolean)
        '
        'btnConnect2
        '
        Me.btnConnect2.AccessibleDescription = resources.GetString("btnConnect2.AccessibleDescription")
        Me.btnConnect2.AccessibleName = resources.GetString("btnConnect2.AccessibleName")
        Me.btnConnect2.Anchor = CType(resources.GetObject("btnConnect2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnConnect2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnConnect2.BackgroundImage = CType(resources.GetObject("btnConnect2.BackgroundImage"), System.Drawing.Image)
        Me.btnConnect2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConnect2.Dock = CType(resources.GetObject("btnConnect2.Dock"), System.Windows.Forms.DockStyle)
        Me.btnConnect2.Enabled = CType(resources.GetObject("btnConnect2.Enabled"), Boolean)
        Me.btnConnect2.FlatStyle = CType(resources.GetObject("btnConnect2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnConnect2.Font = CType(resources.GetObject("btnConnect2.Font"), System.Drawing.Font)
        Me.btnConnect2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.btnConnect2, resources.GetString("btnConnect2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnConnect2, CType(resources.GetObject("btnConnect2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnConnect2, resources.GetString("btnConnect2.HelpString"))
        Me.btnConnect2.Image = CType(resources.GetObject("btnConnect2.Image"), System.Drawing.Image)
        Me.btnConnect2.ImageAlign = CType(resources.GetObject("btnConnect2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnConnect2.ImageIndex = CType(resources.GetObject("btnConnect2.ImageIndex"), Integer)
        Me.btnConnect2.ImeMode = CType(resources.GetObject("btnConnect2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnConnect2.Location = CType(resources.GetObject("btnConnect2.Location"), System.Drawing.Point)
        Me.btnConnect2.Name = "btnConnect2"
        Me.btnConnect2.RightToLeft = CType(resources.GetObject("btnConnect2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnConnect2, CType(resources.GetObject("btnConnect2.ShowHelp"), Boolean))
        Me.btnConnect2.Size = CType(resources.GetObject("btnConnect2.Size"), System.Drawing.Size)
        Me.btnConnect2.TabIndex = CType(resources.GetObject("btnConnect2.TabIndex"), Integer)
        Me.btnConnect2.Text = resources.GetString("btnConnect2.Text")
        Me.btnConnect2.TextAlign = CType(resources.GetObject("btnConnect2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnConnect2, resources.GetString("btnConnect2.ToolTip"))
        Me.btnConnect2.Visible = CType(resources.GetObject("btnConnect2.Visible"), Boolean)
        '
        'cboConnectionMode2
        '
        Me.cboConnectionMode2.AccessibleDescription = resources.GetString("cboConnectionMode2.AccessibleDescription")
        Me.cboConnectionMode2.AccessibleName = resources.GetString("cboConnectionMode2.AccessibleName")
        Me.cboConnectionMode2.Anchor = CType(resources.GetObject("cboConnectionMode2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConnectionMode2.BackgroundImage = CType(resources.GetObject("cboConnectionMode2.BackgroundImage"), System.Drawing.Image)
        Me.cboConnectionMode2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboConnectionMode2.Dock = CType(resources.GetObject("cboConnectionMode2.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConnectionMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConnectionMode2.Enabled = CType(resources.GetObject("cboConnectionMode2.Enabled"), Boolean)
        Me.cboConnectionMode2.Font = CType(resources.GetObject("cboConnectionMode2.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cboConnectionMode2, resources.GetString("cboConnectionMode2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cboConnectionMode2, CType(resources.GetObject("cboConnectionMode2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cboConnectionMode2, resources.GetString("cboConnectionMode2.HelpString"))
        Me.cboConnectionMode2.ImeMode = CType(resources.GetObject("cboConnectionMode2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConnectionMode2.IntegralHeight = CType(resources.GetObject("cboConnectionMode2.IntegralHeight"), Boolean)
        Me.cboConnectionMode2.ItemHeight = CType(resources.GetObject("cboConnectionMode2.ItemHeight"), Integer)
        Me.cboConnectionMode2.Items.AddRange(New Object() {resources.GetString("cboConnectionMode2.Items"), resources.GetString("cboConnectionMode2.Items1"), resources.GetString("cboConnectionMode2.Items2"), resources.GetString("cboConnectionMode2.Items3"), resources.GetString("cboConnectionMode2.Items4"), resources.GetString("cboConnectionMode2.Items5"), resources.GetString("cboConnectionMode2.Items6")})
        Me.cboConnectionMode2.Location = CType(resources.GetObject("cboConnectionMode2.Location"), System.Drawing.Point)
        Me.cboConnectionMode2.MaxDropDownItems = CType(resources.GetObject("cboConnectionMode2.MaxDropDownItems"), Integer)
        Me.cboConnectionMode2.MaxLength = CType(resources.GetObject("cboConnectionMode2.MaxLength"), Integer)
        Me.cboConnectionMode2.Name = "cboConnectionMode2"
        Me.cboConnectionMode2.RightToLeft = CType(resources.GetObject("cboConnectionMode2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cboConnectionMode2, CType(resources.GetObject("cboConnectionMode2.ShowHelp"), Boolean))
        Me.cboConnectionMode2.Size = CType(resources.GetObject("cboConnectionMode2.Size"), System.Drawing.Size)
        Me.cboConnectionMode2.TabIndex = CType(resources.GetObject("cboConnectionMode2.TabIndex"), Integer)
        Me.cboConnectionMode2.Text = resources.GetString("cboConnectionMode2.Text")
        Me.ToolTip1.SetToolTip(Me.cboConnectionMode2, resources.GetString("cboConnectionMode2.ToolTip"))
        Me.cboConnectionMode2.Visible = CType(resources.GetObject("cboConnectionMode2.Visible"), Boolean)
        '
        'txtPort2
        '
        Me.txtPort2.AcceptsReturn = True
        Me.txtPort2.AccessibleDescription = resources.GetString("txtPort2.AccessibleDescription")
        Me.txtPort2.AccessibleName = resources.GetString("txtPort2.AccessibleName")
        Me.txtPort2.Anchor = CType(resources.GetObject("txtPort2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPort2.AutoSize = CType(resources.GetObject("txtPort2.AutoSize"), Boolean)
        Me.txtPort2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPort2.BackgroundImage = CType(resources.GetObject("txtPort2.BackgroundImage"), System.Drawing.Image)
        Me.txtPort2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPort2.Dock = CType(resources.GetObject("txtPort2.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPort2.Enabled = CType(resources.GetObject("txtPort2.Enabled"), Boolean)
        Me.txtPort2.Font = CType(resources.GetObject("txtPort2.Font"), System.Drawing.Font)
        Me.txtPort2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPort2, resources.GetString("txtPort2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPort2, CType(resources.GetObject("txtPort2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPort2, resources.GetString("txtPort2.HelpString"))
        Me.txtPort2.ImeMode = CType(resources.GetObject("txtPort2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPort2.Location = CType(resources.GetObject("txtPort2.Location"), System.Drawing.Point)
        Me.txtPort2.MaxLength = CType(resources.GetObject("txtPort2.MaxLength"), Integer)
        Me.txtPort2.Multiline = CType(resources.GetObject("txtPort2.Multiline"), Boolean)
        Me.txtPort2.Name = "txtPort2"
        Me.txtPort2.PasswordChar = CType(resources.GetObject("txtPort2.PasswordChar"), Char)
        Me.txtPort2.RightToLeft = CType(resources.GetObject("txtPort2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPort2.ScrollBars = CType(resources.GetObject("txtPort2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPort2, CType(resources.GetObject("txtPort2.ShowHelp"), Boolean))
        Me.txtPort2.Size = CType(resources.GetObject("txtPort2.Size"), System.Drawing.Size)
        Me.txtPort2.TabIndex = CType(resources.GetObject("txtPort2.TabIndex"), Integer)
        Me.txtPort2.Text = resources.GetString("txtPort2.Text")
        Me.txtPort2.TextAlign = CType(resources.GetObject("txtPort2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPort2, resources.GetString("txtPort2.ToolTip"))
        Me.txtPort2.Visible = CType(resources.GetObject("txtPort2.Visible"), Boolean)
        Me.txtPort2.WordWrap = CType(resources.GetObject("txtPort2.WordWrap"), Boolean)
        '
        'txtAccount
        '
        Me.txtAccount.AcceptsReturn = True
        Me.txtAccount.AccessibleDescription = resources.GetString("txtAccount.AccessibleDescription")
        Me.txtAccount.AccessibleName = resources.GetString("txtAccount.AccessibleName")
        Me.txtAccount.Anchor = CType(resources.GetObject("txtAccount.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAccount.AutoSize = CType(resources.GetObject("txtAccount.AutoSize"), Boolean)
        Me.txtAccount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAccount.BackgroundImage = CType(resources.GetObject("txtAccount.BackgroundImage"), System.Drawing.Image)
        Me.txtAccount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccount.Dock = CType(resources.GetObject("txtAccount.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAccount.Enabled = CType(resources.GetObject("txtAccount.Enabled"), Boolean)
        Me.txtAccount.Font = CType(resources.GetObject("txtAccount.Font"), System.Drawing.Font)
        Me.txtAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtAccount, resources.GetString("txtAccount.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtAccount, CType(resources.GetObject("txtAccount.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtAccount, resources.GetString("txtAccount.HelpString"))
        Me.txtAccount.ImeMode = CType(resources.GetObject("txtAccount.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAccount.Location = CType(resources.GetObject("txtAccount.Location"), System.Drawing.Point)
        Me.txtAccount.MaxLength = CType(resources.GetObject("txtAccount.MaxLength"), Integer)
        Me.txtAccount.Multiline = CType(resources.GetObject("txtAccount.Multiline"), Boolean)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.PasswordChar = CType(resources.GetObject("txtAccount.PasswordChar"), Char)
        Me.txtAccount.RightToLeft = CType(resources.GetObject("txtAccount.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAccount.ScrollBars = CType(resources.GetObject("txtAccount.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtAccount, CType(resources.GetObject("txtAccount.ShowHelp"), Boolean))
        Me.txtAccount.Size = CType(resources.GetObject("txtAccount.Size"), System.Drawing.Size)
        Me.txtAccount.TabIndex = CType(resources.GetObject("txtAccount.TabIndex"), Integer)
        Me.txtAccount.Text = resources.GetString("txtAccount.Text")
        Me.txtAccount.TextAlign = CType(resources.GetObject("txtAccount.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAccount, resources.GetString("txtAccount.ToolTip"))
        Me.txtAccount.Visible = CType(resources.GetObject("txtAccount.Visible"), Boolean)
        Me.txtAccount.WordWrap = CType(resources.GetObject("txtAccount.WordWrap"), Boolean)
        '
        'txtPassword
        '
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.AccessibleDescription = resources.GetString("txtPassword.AccessibleDescription")
        Me.txtPassword.AccessibleName = resources.GetString("txtPassword.AccessibleName")
        Me.txtPassword.Anchor = CType(resources.GetObject("txtPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.AutoSize = CType(resources.GetObject("txtPassword.AutoSize"), Boolean)
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPassword.BackgroundImage = CType(resources.GetObject("txtPassword.BackgroundImage"), System.Drawing.Image)
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Dock = CType(resources.GetObject("txtPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPassword.Enabled = CType(resources.GetObject("txtPassword.Enabled"), Boolean)
        Me.txtPassword.Font = CType(resources.GetObject("txtPassword.Font"), System.Drawing.Font)
        Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPassword, resources.GetString("txtPassword.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPassword, CType(resources.GetObject("txtPassword.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPassword, resources.GetString("txtPassword.HelpString"))
        Me.txtPassword.ImeMode = CType(resources.GetObject("txtPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPassword.Location = CType(resources.GetObject("txtPassword.Location"), System.Drawing.Point)
        Me.txtPassword.MaxLength = CType(resources.GetObject("txtPassword.MaxLength"), Integer)
        Me.txtPassword.Multiline = CType(resources.GetObject("txtPassword.Multiline"), Boolean)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = CType(resources.GetObject("txtPassword.PasswordChar"), Char)
        Me.txtPassword.RightToLeft = CType(resources.GetObject("txtPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPassword.ScrollBars = CType(resources.GetObject("txtPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPassword, CType(resources.GetObject("txtPassword.ShowHelp"), Boolean))
        Me.txtPassword.Size = CType(resources.GetObject("txtPassword.Size"), System.Drawing.Size)
        Me.txtPassword.TabIndex = CType(resources.GetObject("txtPassword.TabIndex"), Integer)
        Me.txtPassword.Text = resources.GetString("txtPassword.Text")
        Me.txtPassword.TextAlign = CType(resources.GetObject("txtPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPassword, resources.GetString("txtPassword.ToolTip"))
        Me.txtPassword.Visible = CType(resources.GetObject("txtPassword.Visible"), Boolean)
        Me.txtPassword.WordWrap = CType(resources.GetObject("txtPassword.WordWrap"), Boolean)
        '
        'txtFrom
        '
        Me.txtFrom.AcceptsReturn = True
        Me.txtFrom.AccessibleDescription = resources.GetString("txtFrom.AccessibleDescription")
        Me.txtFrom.AccessibleName = resources.GetString("txtFrom.AccessibleName")
        Me.txtFrom.Anchor = CType(resources.GetObject("txtFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFrom.AutoSize = CType(resources.GetObject("txtFrom.AutoSize"), Boolean)
        Me.txtFrom.BackColor = System.Drawing.SystemColors.Window
        Me.txtFrom.BackgroundImage = CType(resources.GetObject("txtFrom.BackgroundImage"), System.Drawing.Image)
        Me.txtFrom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFrom.Dock = CType(resources.GetObject("txtFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFrom.Enabled = CType(resources.GetObject("txtFrom.Enabled"), Boolean)
        Me.txtFrom.Font = CType(resources.GetObject("txtFrom.Font"), System.Drawing.Font)
        Me.txtFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtFrom, resources.GetString("txtFrom.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtFrom, CType(resources.GetObject("txtFrom.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtFrom, resources.GetString("txtFrom.HelpString"))
        Me.txtFrom.ImeMode = CType(resources.GetObject("txtFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFrom.Location = CType(resources.GetObject("txtFrom.Location"), System.Drawing.Point)
        Me.txtFrom.MaxLength = CType(resources.GetObject("txtFrom.MaxLength"), Integer)
        Me.txtFrom.Multiline = CType(resources.GetObject("txtFrom.Multiline"), Boolean)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.PasswordChar = CType(resources.GetObject("txtFrom.PasswordChar"), Char)
        Me.txtFrom.RightToLeft = CType(resources.GetObject("txtFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFrom.ScrollBars = CType(resources.GetObject("txtFrom.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtFrom, CType(resources.GetObject("txtFrom.ShowHelp"), Boolean))
        Me.txtFrom.Size = CType(resources.GetObject("txtFrom.Size"), System.Drawing.Size)
        Me.txtFrom.TabIndex = CType(resources.GetObject("txtFrom.TabIndex"), Integer)
        Me.txtFrom.Text = resources.GetString("txtFrom.Text")
        Me.txtFrom.TextAlign = CType(resources.GetObject("txtFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtFrom, resources.GetString("txtFrom.ToolTip"))
        Me.txtFrom.Visible = CType(resources.GetObject("txtFrom.Visible"), Boolean)
        Me.txtFrom.WordWrap = CType(resources.GetObject("txtFrom.WordWrap"), Boolean)
        '
        'txtApiId
        '
        Me.txtApiId.AcceptsReturn = True
        Me.txtApiId.AccessibleDescription = resources.GetString("txtApiId.AccessibleDescription")
        Me.txtApiId.AccessibleName = resources.GetString("txtApiId.AccessibleName")
        Me.txtApiId.Anchor = CType(resources.GetObject("txtApiId.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtApiId.AutoSize = CType(resources.GetObject("txtApiId.AutoSize"), Boolean)
        Me.txtApiId.BackColor = System.Drawing.SystemColors.Window
        Me.txtApiId.BackgroundImage = CType(resources.GetObject("txtApiId.BackgroundImage"), System.Drawing.Image)
        Me.txtApiId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtApiId.Dock = CType(resources.GetObject("txtApiId.Dock"), System.Windows.Forms.DockStyle)
        Me.txtApiId.Enabled = CType(resources.GetObject("txtApiId.Enabled"), Boolean)
        Me.txtApiId.Font = CType(resources.GetObject("txtApiId.Font"), System.Drawing.Font)
        Me.txtApiId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtApiId, resources.GetString("txtApiId.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtApiId, CType(resources.GetObject("txtApiId.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtApiId, resources.GetString("txtApiId.HelpString"))
        Me.txtApiId.ImeMode = CType(resources.GetObject("txtApiId.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtApiId.Location = CType(resources.GetObject("txtApiId.Location"), System.Drawing.Point)

    End Sub
End Class
