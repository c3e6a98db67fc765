Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSMSReciever))
        Me.txtApiId.MaxLength = CType(resources.GetObject("txtApiId.MaxLength"), Integer)
        Me.txtApiId.Multiline = CType(resources.GetObject("txtApiId.Multiline"), Boolean)
        Me.txtApiId.Name = "txtApiId"
        Me.txtApiId.PasswordChar = CType(resources.GetObject("txtApiId.PasswordChar"), Char)
        Me.txtApiId.RightToLeft = CType(resources.GetObject("txtApiId.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtApiId.ScrollBars = CType(resources.GetObject("txtApiId.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtApiId, CType(resources.GetObject("txtApiId.ShowHelp"), Boolean))
        Me.txtApiId.Size = CType(resources.GetObject("txtApiId.Size"), System.Drawing.Size)
        Me.txtApiId.TabIndex = CType(resources.GetObject("txtApiId.TabIndex"), Integer)
        Me.txtApiId.Text = resources.GetString("txtApiId.Text")
        Me.txtApiId.TextAlign = CType(resources.GetObject("txtApiId.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtApiId, resources.GetString("txtApiId.ToolTip"))
        Me.txtApiId.Visible = CType(resources.GetObject("txtApiId.Visible"), Boolean)
        Me.txtApiId.WordWrap = CType(resources.GetObject("txtApiId.WordWrap"), Boolean)
        '
        'GroupBoxConn1
        '
        Me.GroupBoxConn1.AccessibleDescription = resources.GetString("GroupBoxConn1.AccessibleDescription")
        Me.GroupBoxConn1.AccessibleName = resources.GetString("GroupBoxConn1.AccessibleName")
        Me.GroupBoxConn1.Anchor = CType(resources.GetObject("GroupBoxConn1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxConn1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxConn1.BackgroundImage = CType(resources.GetObject("GroupBoxConn1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxConn1.Controls.Add(Me.cboConn1WorkAs)
        Me.GroupBoxConn1.Controls.Add(Me.Label3)
        Me.GroupBoxConn1.Controls.Add(Me.pboConn)
        Me.GroupBoxConn1.Controls.Add(Me.btnDisconnect)
        Me.GroupBoxConn1.Controls.Add(Me.btnConnect)
        Me.GroupBoxConn1.Controls.Add(Me.cboConnectionMode)
        Me.GroupBoxConn1.Controls.Add(Me.txtPort)
        Me.GroupBoxConn1.Controls.Add(Me.Label1)
        Me.GroupBoxConn1.Controls.Add(Me.Label2)
        Me.GroupBoxConn1.Controls.Add(Me.panMail1)
        Me.GroupBoxConn1.Controls.Add(Me.panPhone1)
        Me.GroupBoxConn1.Dock = CType(resources.GetObject("GroupBoxConn1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxConn1.Enabled = CType(resources.GetObject("GroupBoxConn1.Enabled"), Boolean)
        Me.GroupBoxConn1.Font = CType(resources.GetObject("GroupBoxConn1.Font"), System.Drawing.Font)
        Me.GroupBoxConn1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxConn1, resources.GetString("GroupBoxConn1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxConn1, CType(resources.GetObject("GroupBoxConn1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxConn1, resources.GetString("GroupBoxConn1.HelpString"))
        Me.GroupBoxConn1.ImeMode = CType(resources.GetObject("GroupBoxConn1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxConn1.Location = CType(resources.GetObject("GroupBoxConn1.Location"), System.Drawing.Point)
        Me.GroupBoxConn1.Name = "GroupBoxConn1"
        Me.GroupBoxConn1.RightToLeft = CType(resources.GetObject("GroupBoxConn1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBoxConn1, CType(resources.GetObject("GroupBoxConn1.ShowHelp"), Boolean))
        Me.GroupBoxConn1.Size = CType(resources.GetObject("GroupBoxConn1.Size"), System.Drawing.Size)
        Me.GroupBoxConn1.TabIndex = CType(resources.GetObject("GroupBoxConn1.TabIndex"), Integer)
        Me.GroupBoxConn1.TabStop = False
        Me.GroupBoxConn1.Text = resources.GetString("GroupBoxConn1.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBoxConn1, resources.GetString("GroupBoxConn1.ToolTip"))
        Me.GroupBoxConn1.Visible = CType(resources.GetObject("GroupBoxConn1.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label3, resources.GetString("Label3.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label3, CType(resources.GetObject("Label3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label3, resources.GetString("Label3.HelpString"))
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'pboConn
        '
        Me.pboConn.AccessibleDescription = resources.GetString("pboConn.AccessibleDescription")
        Me.pboConn.AccessibleName = resources.GetString("pboConn.AccessibleName")
        Me.pboConn.Anchor = CType(resources.GetObject("pboConn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pboConn.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pboConn.BackgroundImage = CType(resources.GetObject("pboConn.BackgroundImage"), System.Drawing.Image)
        Me.pboConn.Dock = CType(resources.GetObject("pboConn.Dock"), System.Windows.Forms.DockStyle)
        Me.pboConn.Enabled = CType(resources.GetObject("pboConn.Enabled"), Boolean)
        Me.pboConn.Font = CType(resources.GetObject("pboConn.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pboConn, resources.GetString("pboConn.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pboConn, CType(resources.GetObject("pboConn.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pboConn, resources.GetString("pboConn.HelpString"))
        Me.pboConn.Image = CType(resources.GetObject("pboConn.Image"), System.Drawing.Image)
        Me.pboConn.ImeMode = CType(resources.GetObject("pboConn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pboConn.Location = CType(resources.GetObject("pboConn.Location"), System.Drawing.Point)
        Me.pboConn.Name = "pboConn"
        Me.pboConn.RightToLeft = CType(resources.GetObject("pboConn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pboConn, CType(resources.GetObject("pboConn.ShowHelp"), Boolean))
        Me.pboConn.Size = CType(resources.GetObject("pboConn.Size"), System.Drawing.Size)
        Me.pboConn.SizeMode = CType(resources.GetObject("pboConn.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pboConn.TabIndex = CType(resources.GetObject("pboConn.TabIndex"), Integer)
        Me.pboConn.TabStop = False
        Me.pboConn.Text = resources.GetString("pboConn.Text")
        Me.ToolTip1.SetToolTip(Me.pboConn, resources.GetString("pboConn.ToolTip"))
        Me.pboConn.Visible = CType(resources.GetObject("pboConn.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label1, resources.GetString("Label1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label1, resources.GetString("Label1.HelpString"))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label2, resources.GetString("Label2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label2, CType(resources.GetObject("Label2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label2, resources.GetString("Label2.HelpString"))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'panMail1
        '
        Me.panMail1.AccessibleDescription = resources.GetString("panMail1.AccessibleDescription")
        Me.panMail1.AccessibleName = resources.GetString("panMail1.AccessibleName")
        Me.panMail1.Anchor = CType(resources.GetObject("panMail1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panMail1.AutoScroll = CType(resources.GetObject("panMail1.AutoScroll"), Boolean)
        Me.panMail1.AutoScrollMargin = CType(resources.GetObject("panMail1.AutoScrollMargin"), System.Drawing.Size)
        Me.panMail1.AutoScrollMinSize = CType(resources.GetObject("panMail1.AutoScrollMinSize"), System.Drawing.Size)
        Me.panMail1.BackgroundImage = CType(resources.GetObject("panMail1.BackgroundImage"), System.Drawing.Image)
        Me.panMail1.Controls.Add(Me.txtPop3ServerPort)
        Me.panMail1.Controls.Add(Me.txtPop3ServerUserName)
        Me.panMail1.Controls.Add(Me.txtPop3ServerName)
        Me.panMail1.Controls.Add(Me.txtPop3ServerPassword)
        Me.panMail1.Controls.Add(Me.txtMailServerName2)
        Me.panMail1.Controls.Add(Me.lblMailServerName2)
        Me.panMail1.Controls.Add(Me.lblPop3ServerName)
        Me.panMail1.Controls.Add(Me.lblPop3ServerUserName)
        Me.panMail1.Controls.Add(Me.lblPop3ServerPassword)
        Me.panMail1.Controls.Add(Me.lblPop3ServerPort)
        Me.panMail1.Dock = CType(resources.GetObject("panMail1.Dock"), System.Windows.Forms.DockStyle)
        Me.panMail1.Enabled = CType(resources.GetObject("panMail1.Enabled"), Boolean)
        Me.panMail1.Font = CType(resources.GetObject("panMail1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.panMail1, resources.GetString("panMail1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.panMail1, CType(resources.GetObject("panMail1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.panMail1, resources.GetString("panMail1.HelpString"))
        Me.panMail1.ImeMode = CType(resources.GetObject("panMail1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panMail1.Location = CType(resources.GetObject("panMail1.Location"), System.Drawing.Point)
        Me.panMail1.Name = "panMail1"
        Me.panMail1.RightToLeft = CType(resources.GetObject("panMail1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.panMail1, CType(resources.GetObject("panMail1.ShowHelp"), Boolean))
        Me.panMail1.Size = CType(resources.GetObject("panMail1.Size"), System.Drawing.Size)
        Me.panMail1.TabIndex = CType(resources.GetObject("panMail1.TabIndex"), Integer)
        Me.panMail1.Text = resources.GetString("panMail1.Text")
        Me.ToolTip1.SetToolTip(Me.panMail1, resources.GetString("panMail1.ToolTip"))
        Me.panMail1.Visible = CType(resources.GetObject("panMail1.Visible"), Boolean)
        '
        'txtPop3ServerPort
        '
        Me.txtPop3ServerPort.AcceptsReturn = True
        Me.txtPop3ServerPort.AccessibleDescription = resources.GetString("txtPop3ServerPort.AccessibleDescription")
        Me.txtPop3ServerPort.AccessibleName = resources.GetString("txtPop3ServerPort.AccessibleName")
        Me.txtPop3ServerPort.Anchor = CType(resources.GetObject("txtPop3ServerPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPop3ServerPort.AutoSize = CType(resources.GetObject("txtPop3ServerPort.AutoSize"), Boolean)
        Me.txtPop3ServerPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtPop3ServerPort.BackgroundImage = CType(resources.GetObject("txtPop3ServerPort.BackgroundImage"), System.Drawing.Image)
        Me.txtPop3ServerPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPop3ServerPort.Dock = CType(resources.GetObject("txtPop3ServerPort.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPop3ServerPort.Enabled = CType(resources.GetObject("txtPop3ServerPort.Enabled"), Boolean)
        Me.txtPop3ServerPort.Font = CType(resources.GetObject("txtPop3ServerPort.Font"), System.Drawing.Font)
        Me.txtPop3ServerPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPop3ServerPort, resources.GetString("txtPop3ServerPort.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPop3ServerPort, CType(resources.GetObject("txtPop3ServerPort.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPop3ServerPort, resources.GetString("txtPop3ServerPort.HelpString"))
        Me.txtPop3ServerPort.ImeMode = CType(resources.GetObject("txtPop3ServerPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPop3ServerPort.Location = CType(resources.GetObject("txtPop3ServerPort.Location"), System.Drawing.Point)
        Me.txtPop3ServerPort.MaxLength = CType(resources.GetObject("txtPop3ServerPort.MaxLength"), Integer)
        Me.txtPop3ServerPort.Multiline = CType(resources.GetObject("txtPop3ServerPort.Multiline"), Boolean)
        Me.txtPop3ServerPort.Name = "txtPop3ServerPort"
        Me.txtPop3ServerPort.PasswordChar = CType(resources.GetObject("txtPop3ServerPort.PasswordChar"), Char)
        Me.txtPop3ServerPort.RightToLeft = CType(resources.GetObject("txtPop3ServerPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPop3ServerPort.ScrollBars = CType(resources.GetObject("txtPop3ServerPort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPop3ServerPort, CType(resources.GetObject("txtPop3ServerPort.ShowHelp"), Boolean))
        Me.txtPop3ServerPort.Size = CType(resources.GetObject("txtPop3ServerPort.Size"), System.Drawing.Size)
        Me.txtPop3ServerPort.TabIndex = CType(resources.GetObject("txtPop3ServerPort.TabIndex"), Integer)
        Me.txtPop3ServerPort.Text = resources.GetString("txtPop3ServerPort.Text")
        Me.txtPop3ServerPort.TextAlign = CType(resources.GetObject("txtPop3ServerPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPop3ServerPort, resources.GetString("txtPop3ServerPort.ToolTip"))
        Me.txtPop3ServerPort.Visible = CType(resources.GetObject("txtPop3ServerPort.Visible"), Boolean)
        Me.txtPop3ServerPort.WordWrap = CType(resources.GetObject("txtPop3ServerPort.WordWrap"), Boolean)
        '
        'txtPop3ServerUserName
        '
        Me.txtPop3ServerUserName.AcceptsReturn = True
        Me.txtPop3ServerUserName.AccessibleDescription = resources.GetString("txtPop3ServerUserName.AccessibleDescription")
        Me.txtPop3ServerUserName.AccessibleName = resources.GetString("txtPop3ServerUserName.AccessibleName")
        Me.txtPop3ServerUserName.Anchor = CType(resources.GetObject("txtPop3ServerUserName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPop3ServerUserName.AutoSize = CType(resources.GetObject("txtPop3ServerUserName.AutoSize"), Boolean)
        Me.txtPop3ServerUserName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPop3ServerUserName.BackgroundImage = CType(resources.GetObject("txtPop3ServerUserName.BackgroundImage"), System.Drawing.Image)
        Me.txtPop3ServerUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPop3ServerUserName.Dock = CType(resources.GetObject("txtPop3ServerUserName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPop3ServerUserName.Enabled = CType(resources.GetObject("txtPop3ServerUserName.Enabled"), Boolean)
        Me.txtPop3ServerUserName.Font = CType(resources.GetObject("txtPop3ServerUserName.Font"), System.Drawing.Font)
        Me.txtPop3ServerUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPop3ServerUserName, resources.GetString("txtPop3ServerUserName.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPop3ServerUserName, CType(resources.GetObject("txtPop3ServerUserName.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPop3ServerUserName, resources.GetString("txtPop3ServerUserName.HelpString"))
        Me.txtPop3ServerUserName.ImeMode = CType(resources.GetObject("txtPop3ServerUserName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPop3ServerUserName.Location = CType(resources.GetObject("txtPop3ServerUserName.Location"), System.Drawing.Point)
        Me.txtPop3ServerUserName.MaxLength = CType(resources.GetObject("txtPop3ServerUserName.MaxLength"), Integer)
        Me.txtPop3ServerUserName.Multiline = CType(resources.GetObject("txtPop3ServerUserName.Multiline"), Boolean)
        Me.txtPop3ServerUserName.Name = "txtPop3ServerUserName"
        Me.txtPop3ServerUserName.PasswordChar = CType(resources.GetObject("txtPop3ServerUserName.PasswordChar"), Char)
        Me.txtPop3ServerUserName.RightToLeft = CType(resources.GetObject("txtPop3ServerUserName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPop3ServerUserName.ScrollBars = CType(resources.GetObject("txtPop3ServerUserName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPop3ServerUserName, CType(resources.GetObject("txtPop3ServerUserName.ShowHelp"), Boolean))
        Me.txtPop3ServerUserName.Size = CType(resources.GetObject("txtPop3ServerUserName.Size"), System.Drawing.Size)
        Me.txtPop3ServerUserName.TabIndex = CType(resources.GetObject("txtPop3ServerUserName.TabIndex"), Integer)
        Me.txtPop3ServerUserName.Text = resources.GetString("txtPop3ServerUserName.Text")
        Me.txtPop3ServerUserName.TextAlign = CType(resources.GetObject("txtPop3ServerUserName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPop3ServerUserName, resources.GetString("txtPop3ServerUserName.ToolTip"))
        Me.txtPop3ServerUserName.Visible = CType(resources.GetObject("txtPop3ServerUserName.Visible"), Boolean)
        Me.txtPop3ServerUserName.WordWrap = CType(resources.GetObject("txtPop3ServerUserName.WordWrap"), Boolean)
        '
        'txtPop3ServerName
        '
        Me.txtPop3ServerName.AcceptsReturn = True
        Me.txtPop3ServerName.AccessibleDescription = resources.GetString("txtPop3ServerName.AccessibleDescription")
        Me.txtPop3ServerName.AccessibleName = resources.GetString("txtPop3ServerName.AccessibleName")
        Me.txtPop3ServerName.Anchor = CType(resources.GetObject("txtPop3ServerName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPop3ServerName.AutoSize = CType(resources.GetObject("txtPop3ServerName.AutoSize"), Boolean)
        Me.txtPop3ServerName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPop3ServerName.BackgroundImage = CType(resources.GetObject("txtPop3ServerName.BackgroundImage"), System.Drawing.Image)
        Me.txtPop3ServerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPop3ServerName.Dock = CType(resources.GetObject("txtPop3ServerName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPop3ServerName.Enabled = CType(resources.GetObject("txtPop3ServerName.Enabled"), Boolean)
        Me.txtPop3ServerName.Font = CType(resources.GetObject("txtPop3ServerName.Font"), System.Drawing.Font)
        Me.txtPop3ServerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPop3ServerName, resources.GetString("txtPop3ServerName.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPop3ServerName, CType(resources.GetObject("txtPop3ServerName.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPop3ServerName, resources.GetString("txtPop3ServerName.HelpString"))
        Me.txtPop3ServerName.ImeMode = CType(resources.GetObject("txtPop3ServerName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPop3ServerName.Location = CType(resources.GetObject("txtPop3ServerName.Location"), System.Drawing.Point)
        Me.txtPop3ServerName.MaxLength = CType(resources.GetObject("txtPop3ServerName.MaxLength"), Integer)
        Me.txtPop3ServerName.Multiline = CType(resources.GetObject("txtPop3ServerName.Multiline"), Boolean)
        Me.txtPop3ServerName.Name = "txtPop3ServerName"
        Me.txtPop3ServerName.PasswordChar = CType(resources.GetObject("txtPop3ServerName.PasswordChar"), Char)
        Me.txtPop3ServerName.RightToLeft = CType(resources.GetObject("txtPop3ServerName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPop3ServerName.ScrollBars = CType(resources.GetObject("txtPop3ServerName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPop3ServerName, CType(resources.GetObject("txtPop3ServerName.ShowHelp"), Boolean))
        Me.txtPop3ServerName.Size = CType(resources.GetObject("txtPop3ServerName.Size"), System.Drawing.Size)
        Me.txtPop3ServerName.TabIndex = CType(resources.GetObject("txtPop3ServerName.TabIndex"), Integer)
        Me.txtPop3ServerName.Text = resources.GetString("txtPop3ServerName.Text")
        Me.txtPop3ServerName.TextAlign = CType(resources.GetObject("txtPop3ServerName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPop3ServerName, resources.GetString("txtPop3ServerName.ToolTip"))
        Me.txtPop3ServerName.Visible = CType(resources.GetObject("txtPop3ServerName.Visible"), Boolean)
        Me.txtPop3ServerName.WordWrap = CType(resources.GetObject("txtPop3ServerName.WordWrap"), Boolean)
        '
        'txtPop3ServerPassword
        '
        Me.txtPop3ServerPassword.AcceptsReturn = True
        Me.txtPop3ServerPassword.AccessibleDescription = resources.GetString("txtPop3ServerPassword.AccessibleDescription")
        Me.txtPop3ServerPassword.AccessibleName = resources.GetString("txtPop3ServerPassword.AccessibleName")
        Me.txtPop3ServerPassword.Anchor = CType(resources.GetObject("txtPop3ServerPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPop3ServerPassword.AutoSize = CType(resources.GetObject("txtPop3ServerPassword.AutoSize"), Boolean)
        Me.txtPop3ServerPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPop3ServerPassword.BackgroundImage = CType(resources.GetObject("txtPop3ServerPassword.BackgroundImage"), System.Drawing.Image)
        Me.txtPop3ServerPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPop3ServerPassword.Dock = CType(resources.GetObject("txtPop3ServerPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPop3ServerPassword.Enabled = CType(resources.GetObject("txtPop3ServerPassword.Enabled"), Boolean)
        Me.txtPop3ServerPassword.Font = CType(resources.GetObject("txtPop3ServerPassword.Font"), System.Drawing.Font)
        Me.txtPop3ServerPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtPop3ServerPassword, resources.GetString("txtPop3ServerPassword.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtPop3ServerPassword, CType(resources.GetObject("txtPop3ServerPassword.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtPop3ServerPassword, resources.GetString("txtPop3ServerPassword.HelpString"))
        Me.txtPop3ServerPassword.ImeMode = CType(resources.GetObject("txtPop3ServerPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPop3ServerPassword.Location = CType(resources.GetObject("txtPop3ServerPassword.Location"), System.Drawing.Point)
        Me.txtPop3ServerPassword.MaxLength = CType(resources.GetObject("txtPop3ServerPassword.MaxLength"), Integer)
        Me.txtPop3ServerPassword.Multiline = CType(resources.GetObject("txtPop3ServerPassword.Multiline"), Boolean)
        Me.txtPop3ServerPassword.Name = "txtPop3ServerPassword"
        Me.txtPop3ServerPassword.PasswordChar = CType(resources.GetObject("txtPop3ServerPassword.PasswordChar"), Char)
        Me.txtPop3ServerPassword.RightToLeft = CType(resources.GetObject("txtPop3ServerPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPop3ServerPassword.ScrollBars = CType(resources.GetObject("txtPop3ServerPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtPop3ServerPassword, CType(resources.GetObject("txtPop3ServerPassword.ShowHelp"), Boolean))
        Me.txtPop3ServerPassword.Size = CType(resources.GetObject("txtPop3ServerPassword.Size"), System.Drawing.Size)
        Me.txtPop3ServerPassword.TabIndex = CType(resources.GetObject("txtPop3ServerPassword.TabIndex"), Integer)
        Me.txtPop3ServerPassword.Text = resources.GetString("txtPop3ServerPassword.Text")
        Me.txtPop3ServerPassword.TextAlign = CType(resources.GetObject("txtPop3ServerPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPop3ServerPassword, resources.GetString("txtPop3ServerPassword.ToolTip"))
        Me.txtPop3ServerPassword.Visible = CType(resources.GetObject("txtPop3ServerPassword.Visible"), Boolean)
        Me.txtPop3ServerPassword.WordWrap = CType(resources.GetObject("txtPop3ServerPassword.WordWrap"), Boolean)
        '
        'txtMailServerName2
        '
        Me.txtMailServerName2.AcceptsReturn = True
        Me.txtMailServerName2.AccessibleDescription = resources.GetString("txtMailServerName2.AccessibleDescription")
        Me.txtMailServerName2.AccessibleName = resources.GetString("txtMailServerName2.AccessibleName")
        Me.txtMailServerName2.Anchor = CType(resources.GetObject("txtMailServerName2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMailServerName2.AutoSize = CType(resources.GetObject("txtMailServerName2.AutoSize"), Boolean)
        Me.txtMailServerName2.BackColor = System.Drawing.SystemColors.Window
        Me.txtMailServerName2.BackgroundImage = CType(resources.GetObject("txtMailServerName2.BackgroundImage"), System.Drawing.Image)
        Me.txtMailServerName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMailServerName2.Dock = CType(resources.GetObject("txtMailServerName2.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMailServerName2.Enabled = CType(resources.GetObject("txtMailServerName2.Enabled"), Boolean)
        Me.txtMailServerName2.Font = CType(resources.GetObject("txtMailServerName2.Font"), System.Drawing.Font)
        Me.txtMailServerName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtMailServerName2, resources.GetString("txtMailServerName2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtMailServerName2, CType(resources.GetObject("txtMailServerName2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtMailServerName2, resources.GetString("txtMailServerName2.HelpString"))
        Me.txtMailServerName2.ImeMode = CType(resources.GetObject("txtMailServerName2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMailServerName2.Location = CType(resources.GetObject("txtMailServerName2.Location"), System.Drawing.Point)
        Me.txtMailServerName2.MaxLength = CType(resources.GetObject("txtMailServerName2.MaxLength"), Integer)
        Me.txtMailServerName2.Multiline = CType(resources.GetObject("txtMailServerName2.Multiline"), Boolean)
        Me.txtMailServerName2.Name = "txtMailServerName2"
        Me.txtMailServerName2.PasswordChar = CType(resources.GetObject("txtMailServerName2.PasswordChar"), Char)
        Me.txtMailServerName2.RightToLeft = CType(resources.GetObject("txtMailServerName2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMailServerName2.ScrollBars = CType(resources.GetObject("txtMailServerName2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtMailServerName2, CType(resources.GetObject("txtMailServerName2.ShowHelp"), Boolean))
        Me.txtMailServerName2.Size = CType(resources.GetObject("txtMailServerName2.Size"), System.Drawing.Size)
        Me.txtMailServerName2.TabIndex = CType(resources.GetObject("txtMailServerName2.TabIndex"), Integer)
        Me.txtMailServerName2.Text = resources.GetString("txtMailServerName2.Text")
        Me.txtMailServerName2.TextAlign = CType(resources.GetObject("txtMailServerName2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMailServerName2, resources.GetString("txtMailServerName2.ToolTip"))
        Me.txtMailServerName2.Visible = CType(resources.GetObject("txtMailServerName2.Visible"), Boolean)
        Me.txtMailServerName2.WordWrap = CType(resources.GetObject("txtMailServerName2.WordWrap"), Boolean)
        '
        'lblMailServerName2
        '
        Me.lblMailServerName2.AccessibleDescription = resources.GetString("lblMailServerName2.AccessibleDescription")
        Me.lblMailServerName2.AccessibleName = resources.GetString("lblMailServerName2.AccessibleName")
        Me.lblMailServerName2.Anchor = CType(resources.GetObject("lblMailServerName2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblMailServerName2.AutoSize = CType(resources.GetObject("lblMailServerName2.AutoSize"), Boolean)
        Me.lblMailServerName2.BackColor = System.Drawing.Color.Transparent
        Me.lblMailServerName2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMailServerName2.Dock = CType(resources.GetObject("lblMailServerName2.Dock"), System.Windows.Forms.DockStyle)
        Me.lblMailServerName2.Enabled = CType(resources.GetObject("lblMailServerName2.Enabled"), Boolean)
        Me.lblMailServerName2.Font = CType(resources.GetObject("lblMailServerName2.Font"), System.Drawing.Font)
        Me.lblMailServerName2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.lblMailServerName2, resources.GetString("lblMailServerName2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lblMailServerName2, CType(resources.GetObject("lblMailServerName2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lblMailServerName2, resources.GetString("lblMailServerName2.HelpString"))
        Me.lblMailServerName2.Image = CType(resources.GetObject("lblMailServerName2.Image"), System.Drawing.Image)
        Me.lblMailServerName2.ImageAlign = CType(resources.GetObject("lblMailServerName2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblMailServerName2.ImageIndex = CType(resources.GetObject("lblMailServerName2.ImageIndex"), Integer)
        Me.lblMailServerName2.ImeMode = CType(resources.GetObject("lblMailServerName2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblMailServerName2.Location = CType(resources.GetObject("lblMailServerName2.Location"), System.Drawing.Point)
        Me.lblMailServerName2.Name = "lblMailServerName2"
        Me.lblMailServerName2.RightToLeft = CType(resources.GetObject("lblMailServerName2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lblMailServerName2, CType(resources.GetObject("lblMailServerName2.ShowHelp"), Boolean))
        Me.lblMailServerName2.Size = CType(resources.GetObject("lblMailServerName2.Size"), System.Drawing.Size)
        Me.lblMailServerName2.TabIndex = CType(resources.GetObject("lblMailServerName2.TabIndex"), Integer)
        Me.lblMailServerName2.Text = resources.GetString("lblMailServerName2.Text")
        Me.lblMailServerName2.TextAlign = CType(resources.GetObject("lblMailServerName2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblMailServerName2, resources.GetString("lblMailServerName2.ToolTip"))
        Me.lblMailServerName2.Visible = CType(resources.GetObject("lblMailServerName2.Visible"), Boolean)
        '
        'lblPop3ServerName
        '
        Me.lblPop3ServerName.AccessibleDescription = resources.GetString("lblPop3ServerName.AccessibleDescription")
        Me.lblPop3ServerName.AccessibleName = resources.GetString("lblPop3ServerName.AccessibleName")
        Me.lblPop3ServerName.Anchor = CType(resources.GetObject("lblPop3ServerName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPop3ServerName.AutoSize = CType(resources.GetObject("lblPop3ServerName.AutoSize"), Boolean)
        Me.lblPop3ServerName.BackColor = System.Drawing.Color.Transparent
        Me.lblPop3ServerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPop3ServerName.Dock = CType(resources.GetObject("lblPop3ServerName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPop3ServerName.Enabled = CType(resources.GetObject("lblPop3ServerName.Enabled"), Boolean)
        Me.lblPop3ServerName.Font = CType(resources.GetObject("lblPop3ServerName.Font"), System.Drawing.Font)
        Me.lblPop3ServerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.lblPop3ServerName, resources.GetString("lblPop3ServerName.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lblPop3ServerName, CType(resources.GetObject("lblPop3ServerName.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lblPop3ServerName, resources.GetString("lblPop3ServerName.HelpString"))
        Me.lblPop3ServerName.Image = CType(resources.GetObject("lblPop3ServerName.Image"), System.Drawing.Image)
        Me.lblPop3ServerName.ImageAlign = CType(resources.GetObject("lblPop3ServerName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPop3ServerName.ImageIndex = CType(resources.GetObject("lblPop3ServerName.ImageIndex"), Integer)
        Me.lblPop3ServerName.ImeMode = CType(resources.GetObject("lblPop3ServerName.ImeMode"), System.Windows.Forms.ImeMode)
    End Sub

#End Region

End Class
