Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataOptions))
        '
        'TabPage5
        '
        Me.TabPage5.Location = CType(resources.GetObject("TabPage5.Location"), System.Drawing.Point)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.RightToLeft = CType(resources.GetObject("TabPage5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage5.Size = CType(resources.GetObject("TabPage5.Size"), System.Drawing.Size)
        Me.TabPage5.TabIndex = CType(resources.GetObject("TabPage5.TabIndex"), Integer)
        Me.TabPage5.Text = resources.GetString("TabPage5.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage5, resources.GetString("TabPage5.ToolTip"))
        Me.TabPage5.ToolTipText = resources.GetString("TabPage5.ToolTipText")
        Me.TabPage5.Visible = CType(resources.GetObject("TabPage5.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'txtIntPhoneCode
        '
        Me.txtIntPhoneCode.AccessibleDescription = resources.GetString("txtIntPhoneCode.AccessibleDescription")
        Me.txtIntPhoneCode.AccessibleName = resources.GetString("txtIntPhoneCode.AccessibleName")
        Me.txtIntPhoneCode.Anchor = CType(resources.GetObject("txtIntPhoneCode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIntPhoneCode.AutoSize = CType(resources.GetObject("txtIntPhoneCode.AutoSize"), Boolean)
        Me.txtIntPhoneCode.BackgroundImage = CType(resources.GetObject("txtIntPhoneCode.BackgroundImage"), System.Drawing.Image)
        Me.txtIntPhoneCode.Dock = CType(resources.GetObject("txtIntPhoneCode.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIntPhoneCode.Enabled = CType(resources.GetObject("txtIntPhoneCode.Enabled"), Boolean)
        Me.txtIntPhoneCode.Font = CType(resources.GetObject("txtIntPhoneCode.Font"), System.Drawing.Font)
        Me.txtIntPhoneCode.ImeMode = CType(resources.GetObject("txtIntPhoneCode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIntPhoneCode.Location = CType(resources.GetObject("txtIntPhoneCode.Location"), System.Drawing.Point)
        Me.txtIntPhoneCode.MaxLength = CType(resources.GetObject("txtIntPhoneCode.MaxLength"), Integer)
        Me.txtIntPhoneCode.Multiline = CType(resources.GetObject("txtIntPhoneCode.Multiline"), Boolean)
        Me.txtIntPhoneCode.Name = "txtIntPhoneCode"
        Me.txtIntPhoneCode.PasswordChar = CType(resources.GetObject("txtIntPhoneCode.PasswordChar"), Char)
        Me.txtIntPhoneCode.RightToLeft = CType(resources.GetObject("txtIntPhoneCode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIntPhoneCode.ScrollBars = CType(resources.GetObject("txtIntPhoneCode.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIntPhoneCode.Size = CType(resources.GetObject("txtIntPhoneCode.Size"), System.Drawing.Size)
        Me.txtIntPhoneCode.TabIndex = CType(resources.GetObject("txtIntPhoneCode.TabIndex"), Integer)
        Me.txtIntPhoneCode.Text = resources.GetString("txtIntPhoneCode.Text")
        Me.txtIntPhoneCode.TextAlign = CType(resources.GetObject("txtIntPhoneCode.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIntPhoneCode, resources.GetString("txtIntPhoneCode.ToolTip"))
        Me.txtIntPhoneCode.Visible = CType(resources.GetObject("txtIntPhoneCode.Visible"), Boolean)
        Me.txtIntPhoneCode.WordWrap = CType(resources.GetObject("txtIntPhoneCode.WordWrap"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = resources.GetString("Label27.AccessibleDescription")
        Me.Label27.AccessibleName = resources.GetString("Label27.AccessibleName")
        Me.Label27.Anchor = CType(resources.GetObject("Label27.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = CType(resources.GetObject("Label27.AutoSize"), Boolean)
        Me.Label27.Dock = CType(resources.GetObject("Label27.Dock"), System.Windows.Forms.DockStyle)
        Me.Label27.Enabled = CType(resources.GetObject("Label27.Enabled"), Boolean)
        Me.Label27.Font = CType(resources.GetObject("Label27.Font"), System.Drawing.Font)
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.ImageAlign = CType(resources.GetObject("Label27.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label27.ImageIndex = CType(resources.GetObject("Label27.ImageIndex"), Integer)
        Me.Label27.ImeMode = CType(resources.GetObject("Label27.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label27.Location = CType(resources.GetObject("Label27.Location"), System.Drawing.Point)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = CType(resources.GetObject("Label27.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label27.Size = CType(resources.GetObject("Label27.Size"), System.Drawing.Size)
        Me.Label27.TabIndex = CType(resources.GetObject("Label27.TabIndex"), Integer)
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = CType(resources.GetObject("Label27.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        Me.Label27.Visible = CType(resources.GetObject("Label27.Visible"), Boolean)
        '
        'linklblInetDefault
        '
        Me.linklblInetDefault.AccessibleDescription = resources.GetString("linklblInetDefault.AccessibleDescription")
        Me.linklblInetDefault.AccessibleName = resources.GetString("linklblInetDefault.AccessibleName")
        Me.linklblInetDefault.Anchor = CType(resources.GetObject("linklblInetDefault.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.linklblInetDefault.AutoSize = CType(resources.GetObject("linklblInetDefault.AutoSize"), Boolean)
        Me.linklblInetDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linklblInetDefault.Dock = CType(resources.GetObject("linklblInetDefault.Dock"), System.Windows.Forms.DockStyle)
        Me.linklblInetDefault.Enabled = CType(resources.GetObject("linklblInetDefault.Enabled"), Boolean)
        Me.linklblInetDefault.Font = CType(resources.GetObject("linklblInetDefault.Font"), System.Drawing.Font)
        Me.linklblInetDefault.Image = CType(resources.GetObject("linklblInetDefault.Image"), System.Drawing.Image)
        Me.linklblInetDefault.ImageAlign = CType(resources.GetObject("linklblInetDefault.ImageAlign"), System.Drawing.ContentAlignment)
        Me.linklblInetDefault.ImageIndex = CType(resources.GetObject("linklblInetDefault.ImageIndex"), Integer)
        Me.linklblInetDefault.ImeMode = CType(resources.GetObject("linklblInetDefault.ImeMode"), System.Windows.Forms.ImeMode)
        Me.linklblInetDefault.LinkArea = CType(resources.GetObject("linklblInetDefault.LinkArea"), System.Windows.Forms.LinkArea)
        Me.linklblInetDefault.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linklblInetDefault.Location = CType(resources.GetObject("linklblInetDefault.Location"), System.Drawing.Point)
        Me.linklblInetDefault.Name = "linklblInetDefault"
        Me.linklblInetDefault.RightToLeft = CType(resources.GetObject("linklblInetDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.linklblInetDefault.Size = CType(resources.GetObject("linklblInetDefault.Size"), System.Drawing.Size)
        Me.linklblInetDefault.TabIndex = CType(resources.GetObject("linklblInetDefault.TabIndex"), Integer)
        Me.linklblInetDefault.TabStop = True
        Me.linklblInetDefault.Text = resources.GetString("linklblInetDefault.Text")
        Me.linklblInetDefault.TextAlign = CType(resources.GetObject("linklblInetDefault.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.linklblInetDefault, resources.GetString("linklblInetDefault.ToolTip"))
        Me.linklblInetDefault.Visible = CType(resources.GetObject("linklblInetDefault.Visible"), Boolean)
        '
        'nudMailTimerCheck
        '
        Me.nudMailTimerCheck.AccessibleDescription = resources.GetString("nudMailTimerCheck.AccessibleDescription")
        Me.nudMailTimerCheck.AccessibleName = resources.GetString("nudMailTimerCheck.AccessibleName")
        Me.nudMailTimerCheck.Anchor = CType(resources.GetObject("nudMailTimerCheck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudMailTimerCheck.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nudMailTimerCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudMailTimerCheck.Dock = CType(resources.GetObject("nudMailTimerCheck.Dock"), System.Windows.Forms.DockStyle)
        Me.nudMailTimerCheck.Enabled = CType(resources.GetObject("nudMailTimerCheck.Enabled"), Boolean)
        Me.nudMailTimerCheck.Font = CType(resources.GetObject("nudMailTimerCheck.Font"), System.Drawing.Font)
        Me.nudMailTimerCheck.ImeMode = CType(resources.GetObject("nudMailTimerCheck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudMailTimerCheck.Location = CType(resources.GetObject("nudMailTimerCheck.Location"), System.Drawing.Point)
        Me.nudMailTimerCheck.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nudMailTimerCheck.Name = "nudMailTimerCheck"
        Me.nudMailTimerCheck.ReadOnly = True
        Me.nudMailTimerCheck.RightToLeft = CType(resources.GetObject("nudMailTimerCheck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudMailTimerCheck.Size = CType(resources.GetObject("nudMailTimerCheck.Size"), System.Drawing.Size)
        Me.nudMailTimerCheck.TabIndex = CType(resources.GetObject("nudMailTimerCheck.TabIndex"), Integer)
        Me.nudMailTimerCheck.TextAlign = CType(resources.GetObject("nudMailTimerCheck.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudMailTimerCheck.ThousandsSeparator = CType(resources.GetObject("nudMailTimerCheck.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudMailTimerCheck, resources.GetString("nudMailTimerCheck.ToolTip"))
        Me.nudMailTimerCheck.UpDownAlign = CType(resources.GetObject("nudMailTimerCheck.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudMailTimerCheck.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMailTimerCheck.Visible = CType(resources.GetObject("nudMailTimerCheck.Visible"), Boolean)
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = resources.GetString("Label23.AccessibleDescription")
        Me.Label23.AccessibleName = resources.GetString("Label23.AccessibleName")
        Me.Label23.Anchor = CType(resources.GetObject("Label23.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = CType(resources.GetObject("Label23.AutoSize"), Boolean)
        Me.Label23.Dock = CType(resources.GetObject("Label23.Dock"), System.Windows.Forms.DockStyle)
        Me.Label23.Enabled = CType(resources.GetObject("Label23.Enabled"), Boolean)
        Me.Label23.Font = CType(resources.GetObject("Label23.Font"), System.Drawing.Font)
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.ImageAlign = CType(resources.GetObject("Label23.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label23.ImageIndex = CType(resources.GetObject("Label23.ImageIndex"), Integer)
        Me.Label23.ImeMode = CType(resources.GetObject("Label23.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label23.Location = CType(resources.GetObject("Label23.Location"), System.Drawing.Point)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = CType(resources.GetObject("Label23.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label23.Size = CType(resources.GetObject("Label23.Size"), System.Drawing.Size)
        Me.Label23.TabIndex = CType(resources.GetObject("Label23.TabIndex"), Integer)
        Me.Label23.Text = resources.GetString("Label23.Text")
        Me.Label23.TextAlign = CType(resources.GetObject("Label23.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        Me.Label23.Visible = CType(resources.GetObject("Label23.Visible"), Boolean)
        '
        'nudInternetTimerCheck
        '
        Me.nudInternetTimerCheck.AccessibleDescription = resources.GetString("nudInternetTimerCheck.AccessibleDescription")
        Me.nudInternetTimerCheck.AccessibleName = resources.GetString("nudInternetTimerCheck.AccessibleName")
        Me.nudInternetTimerCheck.Anchor = CType(resources.GetObject("nudInternetTimerCheck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudInternetTimerCheck.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nudInternetTimerCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudInternetTimerCheck.Dock = CType(resources.GetObject("nudInternetTimerCheck.Dock"), System.Windows.Forms.DockStyle)
        Me.nudInternetTimerCheck.Enabled = CType(resources.GetObject("nudInternetTimerCheck.Enabled"), Boolean)
        Me.nudInternetTimerCheck.Font = CType(resources.GetObject("nudInternetTimerCheck.Font"), System.Drawing.Font)
        Me.nudInternetTimerCheck.ImeMode = CType(resources.GetObject("nudInternetTimerCheck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudInternetTimerCheck.Location = CType(resources.GetObject("nudInternetTimerCheck.Location"), System.Drawing.Point)
        Me.nudInternetTimerCheck.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudInternetTimerCheck.Name = "nudInternetTimerCheck"
        Me.nudInternetTimerCheck.ReadOnly = True
        Me.nudInternetTimerCheck.RightToLeft = CType(resources.GetObject("nudInternetTimerCheck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudInternetTimerCheck.Size = CType(resources.GetObject("nudInternetTimerCheck.Size"), System.Drawing.Size)
        Me.nudInternetTimerCheck.TabIndex = CType(resources.GetObject("nudInternetTimerCheck.TabIndex"), Integer)
        Me.nudInternetTimerCheck.TextAlign = CType(resources.GetObject("nudInternetTimerCheck.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudInternetTimerCheck.ThousandsSeparator = CType(resources.GetObject("nudInternetTimerCheck.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudInternetTimerCheck, resources.GetString("nudInternetTimerCheck.ToolTip"))
        Me.nudInternetTimerCheck.UpDownAlign = CType(resources.GetObject("nudInternetTimerCheck.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudInternetTimerCheck.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudInternetTimerCheck.Visible = CType(resources.GetObject("nudInternetTimerCheck.Visible"), Boolean)
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = resources.GetString("Label22.AccessibleDescription")
        Me.Label22.AccessibleName = resources.GetString("Label22.AccessibleName")
        Me.Label22.Anchor = CType(resources.GetObject("Label22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = CType(resources.GetObject("Label22.AutoSize"), Boolean)
        Me.Label22.Dock = CType(resources.GetObject("Label22.Dock"), System.Windows.Forms.DockStyle)
        Me.Label22.Enabled = CType(resources.GetObject("Label22.Enabled"), Boolean)
        Me.Label22.Font = CType(resources.GetObject("Label22.Font"), System.Drawing.Font)
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.ImageAlign = CType(resources.GetObject("Label22.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label22.ImageIndex = CType(resources.GetObject("Label22.ImageIndex"), Integer)
        Me.Label22.ImeMode = CType(resources.GetObject("Label22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label22.Location = CType(resources.GetObject("Label22.Location"), System.Drawing.Point)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = CType(resources.GetObject("Label22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label22.Size = CType(resources.GetObject("Label22.Size"), System.Drawing.Size)
        Me.Label22.TabIndex = CType(resources.GetObject("Label22.TabIndex"), Integer)
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.TextAlign = CType(resources.GetObject("Label22.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        Me.Label22.Visible = CType(resources.GetObject("Label22.Visible"), Boolean)
        '
        'TabPage8
        '
        Me.TabPage8.AccessibleDescription = resources.GetString("TabPage8.AccessibleDescription")
        Me.TabPage8.AccessibleName = resources.GetString("TabPage8.AccessibleName")
        Me.TabPage8.Anchor = CType(resources.GetObject("TabPage8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage8.AutoScroll = CType(resources.GetObject("TabPage8.AutoScroll"), Boolean)
        Me.TabPage8.AutoScrollMargin = CType(resources.GetObject("TabPage8.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage8.AutoScrollMinSize = CType(resources.GetObject("TabPage8.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage8.BackgroundImage = CType(resources.GetObject("TabPage8.BackgroundImage"), System.Drawing.Image)
        Me.TabPage8.Controls.Add(Me.lblLogoName)
        Me.TabPage8.Controls.Add(Me.Label30)
        Me.TabPage8.Controls.Add(Me.btnSetLogo)
        Me.TabPage8.Controls.Add(Me.txtTitleCharts)
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.txtTitleLog)
        Me.TabPage8.Controls.Add(Me.Label29)
        Me.TabPage8.Controls.Add(Me.txtTitlePN)
        Me.TabPage8.Controls.Add(Me.Label26)
        Me.TabPage8.Controls.Add(Me.txtTitleRS)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.txtTitleMain)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Dock = CType(resources.GetObject("TabPage8.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage8.Enabled = CType(resources.GetObject("TabPage8.Enabled"), Boolean)
        Me.TabPage8.Font = CType(resources.GetObject("TabPage8.Font"), System.Drawing.Font)
        Me.TabPage8.ImageIndex = CType(resources.GetObject("TabPage8.ImageIndex"), Integer)
        Me.TabPage8.ImeMode = CType(resources.GetObject("TabPage8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage8.Location = CType(resources.GetObject("TabPage8.Location"), System.Drawing.Point)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.RightToLeft = CType(resources.GetObject("TabPage8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage8.Size = CType(resources.GetObject("TabPage8.Size"), System.Drawing.Size)
        Me.TabPage8.TabIndex = CType(resources.GetObject("TabPage8.TabIndex"), Integer)
        Me.TabPage8.Text = resources.GetString("TabPage8.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage8, resources.GetString("TabPage8.ToolTip"))
        Me.TabPage8.ToolTipText = resources.GetString("TabPage8.ToolTipText")
        Me.TabPage8.Visible = CType(resources.GetObject("TabPage8.Visible"), Boolean)
        '
        'lblLogoName
        '
        Me.lblLogoName.AccessibleDescription = resources.GetString("lblLogoName.AccessibleDescription")
        Me.lblLogoName.AccessibleName = resources.GetString("lblLogoName.AccessibleName")
        Me.lblLogoName.Anchor = CType(resources.GetObject("lblLogoName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLogoName.AutoSize = CType(resources.GetObject("lblLogoName.AutoSize"), Boolean)
        Me.lblLogoName.Dock = CType(resources.GetObject("lblLogoName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLogoName.Enabled = CType(resources.GetObject("lblLogoName.Enabled"), Boolean)
        Me.lblLogoName.Font = CType(resources.GetObject("lblLogoName.Font"), System.Drawing.Font)
        Me.lblLogoName.Image = CType(resources.GetObject("lblLogoName.Image"), System.Drawing.Image)
        Me.lblLogoName.ImageAlign = CType(resources.GetObject("lblLogoName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLogoName.ImageIndex = CType(resources.GetObject("lblLogoName.ImageIndex"), Integer)
        Me.lblLogoName.ImeMode = CType(resources.GetObject("lblLogoName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLogoName.Location = CType(resources.GetObject("lblLogoName.Location"), System.Drawing.Point)
        Me.lblLogoName.Name = "lblLogoName"
        Me.lblLogoName.RightToLeft = CType(resources.GetObject("lblLogoName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLogoName.Size = CType(resources.GetObject("lblLogoName.Size"), System.Drawing.Size)
        Me.lblLogoName.TabIndex = CType(resources.GetObject("lblLogoName.TabIndex"), Integer)
        Me.lblLogoName.Text = resources.GetString("lblLogoName.Text")
        Me.lblLogoName.TextAlign = CType(resources.GetObject("lblLogoName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblLogoName, resources.GetString("lblLogoName.ToolTip"))
        Me.lblLogoName.Visible = CType(resources.GetObject("lblLogoName.Visible"), Boolean)
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = resources.GetString("Label30.AccessibleDescription")
        Me.Label30.AccessibleName = resources.GetString("Label30.AccessibleName")
        Me.Label30.Anchor = CType(resources.GetObject("Label30.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = CType(resources.GetObject("Label30.AutoSize"), Boolean)
        Me.Label30.Dock = CType(resources.GetObject("Label30.Dock"), System.Windows.Forms.DockStyle)
        Me.Label30.Enabled = CType(resources.GetObject("Label30.Enabled"), Boolean)
        Me.Label30.Font = CType(resources.GetObject("Label30.Font"), System.Drawing.Font)
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.ImageAlign = CType(resources.GetObject("Label30.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label30.ImageIndex = CType(resources.GetObject("Label30.ImageIndex"), Integer)
        Me.Label30.ImeMode = CType(resources.GetObject("Label30.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label30.Location = CType(resources.GetObject("Label30.Location"), System.Drawing.Point)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = CType(resources.GetObject("Label30.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label30.Size = CType(resources.GetObject("Label30.Size"), System.Drawing.Size)
        Me.Label30.TabIndex = CType(resources.GetObject("Label30.TabIndex"), Integer)
        Me.Label30.Text = resources.GetString("Label30.Text")
        Me.Label30.TextAlign = CType(resources.GetObject("Label30.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        Me.Label30.Visible = CType(resources.GetObject("Label30.Visible"), Boolean)
        '
        'btnSetLogo
        '
        Me.btnSetLogo.AccessibleDescription = resources.GetString("btnSetLogo.AccessibleDescription")
        Me.btnSetLogo.AccessibleName = resources.GetString("btnSetLogo.AccessibleName")
        Me.btnSetLogo.Anchor = CType(resources.GetObject("btnSetLogo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSetLogo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSetLogo.BackgroundImage = CType(resources.GetObject("btnSetLogo.BackgroundImage"), System.Drawing.Image)
        Me.btnSetLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetLogo.Dock = CType(resources.GetObject("btnSetLogo.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSetLogo.Enabled = CType(resources.GetObject("btnSetLogo.Enabled"), Boolean)
        Me.btnSetLogo.FlatStyle = CType(resources.GetObject("btnSetLogo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSetLogo.Font = CType(resources.GetObject("btnSetLogo.Font"), System.Drawing.Font)
        Me.btnSetLogo.Image = CType(resources.GetObject("btnSetLogo.Image"), System.Drawing.Image)
        Me.btnSetLogo.ImageAlign = CType(resources.GetObject("btnSetLogo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSetLogo.ImageIndex = CType(resources.GetObject("btnSetLogo.ImageIndex"), Integer)
        Me.btnSetLogo.ImeMode = CType(resources.GetObject("btnSetLogo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSetLogo.Location = CType(resources.GetObject("btnSetLogo.Location"), System.Drawing.Point)
        Me.btnSetLogo.Name = "btnSetLogo"
        Me.btnSetLogo.RightToLeft = CType(resources.GetObject("btnSetLogo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSetLogo.Size = CType(resources.GetObject("btnSetLogo.Size"), System.Drawing.Size)
        Me.btnSetLogo.TabIndex = CType(resources.GetObject("btnSetLogo.TabIndex"), Integer)
        Me.btnSetLogo.Text = resources.GetString("btnSetLogo.Text")
        Me.btnSetLogo.TextAlign = CType(resources.GetObject("btnSetLogo.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSetLogo, resources.GetString("btnSetLogo.ToolTip"))
        Me.btnSetLogo.Visible = CType(resources.GetObject("btnSetLogo.Visible"), Boolean)
        '
        'txtTitleCharts
        '
        Me.txtTitleCharts.AccessibleDescription = resources.GetString("txtTitleCharts.AccessibleDescription")
        Me.txtTitleCharts.AccessibleName = resources.GetString("txtTitleCharts.AccessibleName")
        Me.txtTitleCharts.Anchor = CType(resources.GetObject("txtTitleCharts.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTitleCharts.AutoSize = CType(resources.GetObject("txtTitleCharts.AutoSize"), Boolean)
        Me.txtTitleCharts.BackgroundImage = CType(resources.GetObject("txtTitleCharts.BackgroundImage"), System.Drawing.Image)
        Me.txtTitleCharts.Dock = CType(resources.GetObject("txtTitleCharts.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTitleCharts.Enabled = CType(resources.GetObject("txtTitleCharts.Enabled"), Boolean)
        Me.txtTitleCharts.Font = CType(resources.GetObject("txtTitleCharts.Font"), System.Drawing.Font)
        Me.txtTitleCharts.ImeMode = CType(resources.GetObject("txtTitleCharts.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTitleCharts.Location = CType(resources.GetObject("txtTitleCharts.Location"), System.Drawing.Point)
        Me.txtTitleCharts.MaxLength = CType(resources.GetObject("txtTitleCharts.MaxLength"), Integer)
        Me.txtTitleCharts.Multiline = CType(resources.GetObject("txtTitleCharts.Multiline"), Boolean)
        Me.txtTitleCharts.Name = "txtTitleCharts"
        Me.txtTitleCharts.PasswordChar = CType(resources.GetObject("txtTitleCharts.PasswordChar"), Char)
        Me.txtTitleCharts.RightToLeft = CType(resources.GetObject("txtTitleCharts.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTitleCharts.ScrollBars = CType(resources.GetObject("txtTitleCharts.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTitleCharts.Size = CType(resources.GetObject("txtTitleCharts.Size"), System.Drawing.Size)
        Me.txtTitleCharts.TabIndex = CType(resources.GetObject("txtTitleCharts.TabIndex"), Integer)
        Me.txtTitleCharts.Text = resources.GetString("txtTitleCharts.Text")
        Me.txtTitleCharts.TextAlign = CType(resources.GetObject("txtTitleCharts.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtTitleCharts, resources.GetString("txtTitleCharts.ToolTip"))
        Me.txtTitleCharts.Visible = CType(resources.GetObject("txtTitleCharts.Visible"), Boolean)
        Me.txtTitleCharts.WordWrap = CType(resources.GetObject("txtTitleCharts.WordWrap"), Boolean)
        '
        'Label28
        '
        Me.Label28.AccessibleDescription = resources.GetString("Label28.AccessibleDescription")
        Me.Label28.AccessibleName = resources.GetString("Label28.AccessibleName")
        Me.Label28.Anchor = CType(resources.GetObject("Label28.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = CType(resources.GetObject("Label28.AutoSize"), Boolean)
        Me.Label28.Dock = CType(resources.GetObject("Label28.Dock"), System.Windows.Forms.DockStyle)
        Me.Label28.Enabled = CType(resources.GetObject("Label28.Enabled"), Boolean)
        Me.Label28.Font = CType(resources.GetObject("Label28.Font"), System.Drawing.Font)
        Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
        Me.Label28.ImageAlign = CType(resources.GetObject("Label28.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label28.ImageIndex = CType(resources.GetObject("Label28.ImageIndex"), Integer)
        Me.Label28.ImeMode = CType(resources.GetObject("Label28.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label28.Location = CType(resources.GetObject("Label28.Location"), System.Drawing.Point)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = CType(resources.GetObject("Label28.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label28.Size = CType(resources.GetObject("Label28.Size"), System.Drawing.Size)
        Me.Label28.TabIndex = CType(resources.GetObject("Label28.TabIndex"), Integer)
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.TextAlign = CType(resources.GetObject("Label28.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        Me.Label28.Visible = CType(resources.GetObject("Label28.Visible"), Boolean)
        '
        'txtTitleLog
        '
        Me.txtTitleLog.AccessibleDescription = resources.GetString("txtTitleLog.AccessibleDescription")
        Me.txtTitleLog.AccessibleName = resources.GetString("txtTitleLog.AccessibleName")
        Me.txtTitleLog.Anchor = CType(resources.GetObject("txtTitleLog.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTitleLog.AutoSize = CType(resources.GetObject("txtTitleLog.AutoSize"), Boolean)
        Me.txtTitleLog.BackgroundImage = CType(resources.GetObject("txtTitleLog.BackgroundImage"), System.Drawing.Image)
        Me.txtTitleLog.Dock = CType(resources.GetObject("txtTitleLog.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTitleLog.Enabled = CType(resources.GetObject("txtTitleLog.Enabled"), Boolean)
        Me.txtTitleLog.Font = CType(resources.GetObject("txtTitleLog.Font"), System.Drawing.Font)
        Me.txtTitleLog.ImeMode = CType(resources.GetObject("txtTitleLog.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTitleLog.Location = CType(resources.GetObject("txtTitleLog.Location"), System.Drawing.Point)
        Me.txtTitleLog.MaxLength = CType(resources.GetObject("txtTitleLog.MaxLength"), Integer)
        Me.txtTitleLog.Multiline = CType(resources.GetObject("txtTitleLog.Multiline"), Boolean)
        Me.txtTitleLog.Name = "txtTitleLog"
        Me.txtTitleLog.PasswordChar = CType(resources.GetObject("txtTitleLog.PasswordChar"), Char)
        Me.txtTitleLog.RightToLeft = CType(resources.GetObject("txtTitleLog.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTitleLog.ScrollBars = CType(resources.GetObject("txtTitleLog.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTitleLog.Size = CType(resources.GetObject("txtTitleLog.Size"), System.Drawing.Size)
        Me.txtTitleLog.TabIndex = CType(resources.GetObject("txtTitleLog.TabIndex"), Integer)
        Me.txtTitleLog.Text = resources.GetString("txtTitleLog.Text")
        Me.txtTitleLog.TextAlign = CType(resources.GetObject("txtTitleLog.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtTitleLog, resources.GetString("txtTitleLog.ToolTip"))
        Me.txtTitleLog.Visible = CType(resources.GetObject("txtTitleLog.Visible"), Boolean)
        Me.txtTitleLog.WordWrap = CType(resources.GetObject("txtTitleLog.WordWrap"), Boolean)
        '
        'Label29
        '
        Me.Label29.AccessibleDescription = resources.GetString("Label29.AccessibleDescription")
        Me.Label29.AccessibleName = resources.GetString("Label29.AccessibleName")
        Me.Label29.Anchor = CType(resources.GetObject("Label29.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = CType(resources.GetObject("Label29.AutoSize"), Boolean)
        Me.Label29.Dock = CType(resources.GetObject("Label29.Dock"), System.Windows.Forms.DockStyle)
        Me.Label29.Enabled = CType(resources.GetObject("Label29.Enabled"), Boolean)
        Me.Label29.Font = CType(resources.GetObject("Label29.Font"), System.Drawing.Font)
        Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
        Me.Label29.ImageAlign = CType(resources.GetObject("Label29.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label29.ImageIndex = CType(resources.GetObject("Label29.ImageIndex"), Integer)
        Me.Label29.ImeMode = CType(resources.GetObject("Label29.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label29.Location = CType(resources.GetObject("Label29.Location"), System.Drawing.Point)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = CType(resources.GetObject("Label29.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label29.Size = CType(resources.GetObject("Label29.Size"), System.Drawing.Size)
        Me.Label29.TabIndex = CType(resources.GetObject("Label29.TabIndex"), Integer)
        Me.Label29.Text = resources.GetString("Label29.Text")
        Me.Label29.TextAlign = CType(resources.GetObject("Label29.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        Me.Label29.Visible = CType(resources.GetObject("Label29.Visible"), Boolean)
        '
        'txtTitlePN
        '
        Me.txtTitlePN.AccessibleDescription = resources.GetString("txtTitlePN.AccessibleDescription")
        Me.txtTitlePN.AccessibleName = resources.GetString("txtTitlePN.AccessibleName")
        Me.txtTitlePN.Anchor = CType(resources.GetObject("txtTitlePN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTitlePN.AutoSize = CType(resources.GetObject("txtTitlePN.AutoSize"), Boolean)
        Me.txtTitlePN.BackgroundImage = CType(resources.GetObject("txtTitlePN.BackgroundImage"), System.Drawing.Image)
        Me.txtTitlePN.Dock = CType(resources.GetObject("txtTitlePN.Dock"), System.Windows.Forms.DockStyle)
    End Sub

End Class
