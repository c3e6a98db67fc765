Imports System.threading
Partial Public Class frmDataOptions
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataOptions))
        '
        'TabPage7
        '
        Me.TabPage7.Anchor = CType(resources.GetObject("TabPage7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage7.AutoScroll = CType(resources.GetObject("TabPage7.AutoScroll"), Boolean)
        Me.TabPage7.AutoScrollMargin = CType(resources.GetObject("TabPage7.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage7.AutoScrollMinSize = CType(resources.GetObject("TabPage7.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage7.BackgroundImage = CType(resources.GetObject("TabPage7.BackgroundImage"), System.Drawing.Image)
        Me.TabPage7.Controls.Add(Me.txtCurrency)
        Me.TabPage7.Controls.Add(Me.Label14)
        Me.TabPage7.Controls.Add(Me.Label15)
        Me.TabPage7.Controls.Add(Me.nudCreditCost)
        Me.TabPage7.Dock = CType(resources.GetObject("TabPage7.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage7.Enabled = CType(resources.GetObject("TabPage7.Enabled"), Boolean)
        Me.TabPage7.Font = CType(resources.GetObject("TabPage7.Font"), System.Drawing.Font)
        Me.TabPage7.ImageIndex = CType(resources.GetObject("TabPage7.ImageIndex"), Integer)
        Me.TabPage7.ImeMode = CType(resources.GetObject("TabPage7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage7.Location = CType(resources.GetObject("TabPage7.Location"), System.Drawing.Point)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.RightToLeft = CType(resources.GetObject("TabPage7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage7.Size = CType(resources.GetObject("TabPage7.Size"), System.Drawing.Size)
        Me.TabPage7.TabIndex = CType(resources.GetObject("TabPage7.TabIndex"), Integer)
        Me.TabPage7.Text = resources.GetString("TabPage7.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage7, resources.GetString("TabPage7.ToolTip"))
        Me.TabPage7.ToolTipText = resources.GetString("TabPage7.ToolTipText")
        Me.TabPage7.Visible = CType(resources.GetObject("TabPage7.Visible"), Boolean)
        '
        'txtCurrency
        '
        Me.txtCurrency.AccessibleDescription = resources.GetString("txtCurrency.AccessibleDescription")
        Me.txtCurrency.AccessibleName = resources.GetString("txtCurrency.AccessibleName")
        Me.txtCurrency.Anchor = CType(resources.GetObject("txtCurrency.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCurrency.AutoSize = CType(resources.GetObject("txtCurrency.AutoSize"), Boolean)
        Me.txtCurrency.BackgroundImage = CType(resources.GetObject("txtCurrency.BackgroundImage"), System.Drawing.Image)
        Me.txtCurrency.Dock = CType(resources.GetObject("txtCurrency.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCurrency.Enabled = CType(resources.GetObject("txtCurrency.Enabled"), Boolean)
        Me.txtCurrency.Font = CType(resources.GetObject("txtCurrency.Font"), System.Drawing.Font)
        Me.txtCurrency.ImeMode = CType(resources.GetObject("txtCurrency.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCurrency.Location = CType(resources.GetObject("txtCurrency.Location"), System.Drawing.Point)
        Me.txtCurrency.MaxLength = CType(resources.GetObject("txtCurrency.MaxLength"), Integer)
        Me.txtCurrency.Multiline = CType(resources.GetObject("txtCurrency.Multiline"), Boolean)
        Me.txtCurrency.Name = "txtCurrency"
        Me.txtCurrency.PasswordChar = CType(resources.GetObject("txtCurrency.PasswordChar"), Char)
        Me.txtCurrency.RightToLeft = CType(resources.GetObject("txtCurrency.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCurrency.ScrollBars = CType(resources.GetObject("txtCurrency.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCurrency.Size = CType(resources.GetObject("txtCurrency.Size"), System.Drawing.Size)
        Me.txtCurrency.TabIndex = CType(resources.GetObject("txtCurrency.TabIndex"), Integer)
        Me.txtCurrency.Text = resources.GetString("txtCurrency.Text")
        Me.txtCurrency.TextAlign = CType(resources.GetObject("txtCurrency.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtCurrency, resources.GetString("txtCurrency.ToolTip"))
        Me.txtCurrency.Visible = CType(resources.GetObject("txtCurrency.Visible"), Boolean)
        Me.txtCurrency.WordWrap = CType(resources.GetObject("txtCurrency.WordWrap"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'nudCreditCost
        '
        Me.nudCreditCost.AccessibleDescription = resources.GetString("nudCreditCost.AccessibleDescription")
        Me.nudCreditCost.AccessibleName = resources.GetString("nudCreditCost.AccessibleName")
        Me.nudCreditCost.Anchor = CType(resources.GetObject("nudCreditCost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudCreditCost.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudCreditCost.DecimalPlaces = 2
        Me.nudCreditCost.Dock = CType(resources.GetObject("nudCreditCost.Dock"), System.Windows.Forms.DockStyle)
        Me.nudCreditCost.Enabled = CType(resources.GetObject("nudCreditCost.Enabled"), Boolean)
        Me.nudCreditCost.Font = CType(resources.GetObject("nudCreditCost.Font"), System.Drawing.Font)
        Me.nudCreditCost.ImeMode = CType(resources.GetObject("nudCreditCost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudCreditCost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudCreditCost.Location = CType(resources.GetObject("nudCreditCost.Location"), System.Drawing.Point)
        Me.nudCreditCost.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudCreditCost.Name = "nudCreditCost"
        Me.nudCreditCost.RightToLeft = CType(resources.GetObject("nudCreditCost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudCreditCost.Size = CType(resources.GetObject("nudCreditCost.Size"), System.Drawing.Size)
        Me.nudCreditCost.TabIndex = CType(resources.GetObject("nudCreditCost.TabIndex"), Integer)
        Me.nudCreditCost.TextAlign = CType(resources.GetObject("nudCreditCost.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudCreditCost.ThousandsSeparator = CType(resources.GetObject("nudCreditCost.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudCreditCost, resources.GetString("nudCreditCost.ToolTip"))
        Me.nudCreditCost.UpDownAlign = CType(resources.GetObject("nudCreditCost.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudCreditCost.Visible = CType(resources.GetObject("nudCreditCost.Visible"), Boolean)
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleDescription = resources.GetString("TabPage4.AccessibleDescription")
        Me.TabPage4.AccessibleName = resources.GetString("TabPage4.AccessibleName")
        Me.TabPage4.Anchor = CType(resources.GetObject("TabPage4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage4.AutoScroll = CType(resources.GetObject("TabPage4.AutoScroll"), Boolean)
        Me.TabPage4.AutoScrollMargin = CType(resources.GetObject("TabPage4.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage4.AutoScrollMinSize = CType(resources.GetObject("TabPage4.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.nudConn1PhoneParkingTimer)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.nudConn1PhoneTimerCheck)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.linklblConn1PhoneDefault)
        Me.TabPage4.Controls.Add(Me.nudConn1PhoneWaitTime)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.chkConn1PhoneAutoDelete)
        Me.TabPage4.Dock = CType(resources.GetObject("TabPage4.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage4.Enabled = CType(resources.GetObject("TabPage4.Enabled"), Boolean)
        Me.TabPage4.Font = CType(resources.GetObject("TabPage4.Font"), System.Drawing.Font)
        Me.TabPage4.ImageIndex = CType(resources.GetObject("TabPage4.ImageIndex"), Integer)
        Me.TabPage4.ImeMode = CType(resources.GetObject("TabPage4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage4.Location = CType(resources.GetObject("TabPage4.Location"), System.Drawing.Point)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.RightToLeft = CType(resources.GetObject("TabPage4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage4.Size = CType(resources.GetObject("TabPage4.Size"), System.Drawing.Size)
        Me.TabPage4.TabIndex = CType(resources.GetObject("TabPage4.TabIndex"), Integer)
        Me.TabPage4.Text = resources.GetString("TabPage4.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage4, resources.GetString("TabPage4.ToolTip"))
        Me.TabPage4.ToolTipText = resources.GetString("TabPage4.ToolTipText")
        Me.TabPage4.Visible = CType(resources.GetObject("TabPage4.Visible"), Boolean)
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = resources.GetString("Label24.AccessibleDescription")
        Me.Label24.AccessibleName = resources.GetString("Label24.AccessibleName")
        Me.Label24.Anchor = CType(resources.GetObject("Label24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = CType(resources.GetObject("Label24.AutoSize"), Boolean)
        Me.Label24.Dock = CType(resources.GetObject("Label24.Dock"), System.Windows.Forms.DockStyle)
        Me.Label24.Enabled = CType(resources.GetObject("Label24.Enabled"), Boolean)
        Me.Label24.Font = CType(resources.GetObject("Label24.Font"), System.Drawing.Font)
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.ImageAlign = CType(resources.GetObject("Label24.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label24.ImageIndex = CType(resources.GetObject("Label24.ImageIndex"), Integer)
        Me.Label24.ImeMode = CType(resources.GetObject("Label24.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label24.Location = CType(resources.GetObject("Label24.Location"), System.Drawing.Point)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = CType(resources.GetObject("Label24.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label24.Size = CType(resources.GetObject("Label24.Size"), System.Drawing.Size)
        Me.Label24.TabIndex = CType(resources.GetObject("Label24.TabIndex"), Integer)
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.TextAlign = CType(resources.GetObject("Label24.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        Me.Label24.Visible = CType(resources.GetObject("Label24.Visible"), Boolean)
        '
        'nudConn1PhoneParkingTimer
        '
        Me.nudConn1PhoneParkingTimer.AccessibleDescription = resources.GetString("nudConn1PhoneParkingTimer.AccessibleDescription")
        Me.nudConn1PhoneParkingTimer.AccessibleName = resources.GetString("nudConn1PhoneParkingTimer.AccessibleName")
        Me.nudConn1PhoneParkingTimer.Anchor = CType(resources.GetObject("nudConn1PhoneParkingTimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudConn1PhoneParkingTimer.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nudConn1PhoneParkingTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudConn1PhoneParkingTimer.Dock = CType(resources.GetObject("nudConn1PhoneParkingTimer.Dock"), System.Windows.Forms.DockStyle)
        Me.nudConn1PhoneParkingTimer.Enabled = CType(resources.GetObject("nudConn1PhoneParkingTimer.Enabled"), Boolean)
        Me.nudConn1PhoneParkingTimer.Font = CType(resources.GetObject("nudConn1PhoneParkingTimer.Font"), System.Drawing.Font)
        Me.nudConn1PhoneParkingTimer.ImeMode = CType(resources.GetObject("nudConn1PhoneParkingTimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudConn1PhoneParkingTimer.Location = CType(resources.GetObject("nudConn1PhoneParkingTimer.Location"), System.Drawing.Point)
        Me.nudConn1PhoneParkingTimer.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudConn1PhoneParkingTimer.Name = "nudConn1PhoneParkingTimer"
        Me.nudConn1PhoneParkingTimer.ReadOnly = True
        Me.nudConn1PhoneParkingTimer.RightToLeft = CType(resources.GetObject("nudConn1PhoneParkingTimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudConn1PhoneParkingTimer.Size = CType(resources.GetObject("nudConn1PhoneParkingTimer.Size"), System.Drawing.Size)
        Me.nudConn1PhoneParkingTimer.TabIndex = CType(resources.GetObject("nudConn1PhoneParkingTimer.TabIndex"), Integer)
        Me.nudConn1PhoneParkingTimer.TextAlign = CType(resources.GetObject("nudConn1PhoneParkingTimer.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudConn1PhoneParkingTimer.ThousandsSeparator = CType(resources.GetObject("nudConn1PhoneParkingTimer.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudConn1PhoneParkingTimer, resources.GetString("nudConn1PhoneParkingTimer.ToolTip"))
        Me.nudConn1PhoneParkingTimer.UpDownAlign = CType(resources.GetObject("nudConn1PhoneParkingTimer.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudConn1PhoneParkingTimer.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudConn1PhoneParkingTimer.Visible = CType(resources.GetObject("nudConn1PhoneParkingTimer.Visible"), Boolean)
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = resources.GetString("Label21.AccessibleDescription")
        Me.Label21.AccessibleName = resources.GetString("Label21.AccessibleName")
        Me.Label21.Anchor = CType(resources.GetObject("Label21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = CType(resources.GetObject("Label21.AutoSize"), Boolean)
        Me.Label21.Dock = CType(resources.GetObject("Label21.Dock"), System.Windows.Forms.DockStyle)
        Me.Label21.Enabled = CType(resources.GetObject("Label21.Enabled"), Boolean)
        Me.Label21.Font = CType(resources.GetObject("Label21.Font"), System.Drawing.Font)
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.ImageAlign = CType(resources.GetObject("Label21.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label21.ImageIndex = CType(resources.GetObject("Label21.ImageIndex"), Integer)
        Me.Label21.ImeMode = CType(resources.GetObject("Label21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label21.Location = CType(resources.GetObject("Label21.Location"), System.Drawing.Point)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = CType(resources.GetObject("Label21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label21.Size = CType(resources.GetObject("Label21.Size"), System.Drawing.Size)
        Me.Label21.TabIndex = CType(resources.GetObject("Label21.TabIndex"), Integer)
        Me.Label21.Text = resources.GetString("Label21.Text")
        Me.Label21.TextAlign = CType(resources.GetObject("Label21.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        Me.Label21.Visible = CType(resources.GetObject("Label21.Visible"), Boolean)
        '
        'nudConn1PhoneTimerCheck
        '
        Me.nudConn1PhoneTimerCheck.AccessibleDescription = resources.GetString("nudConn1PhoneTimerCheck.AccessibleDescription")
        Me.nudConn1PhoneTimerCheck.AccessibleName = resources.GetString("nudConn1PhoneTimerCheck.AccessibleName")
        Me.nudConn1PhoneTimerCheck.Anchor = CType(resources.GetObject("nudConn1PhoneTimerCheck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudConn1PhoneTimerCheck.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nudConn1PhoneTimerCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudConn1PhoneTimerCheck.Dock = CType(resources.GetObject("nudConn1PhoneTimerCheck.Dock"), System.Windows.Forms.DockStyle)
        Me.nudConn1PhoneTimerCheck.Enabled = CType(resources.GetObject("nudConn1PhoneTimerCheck.Enabled"), Boolean)
        Me.nudConn1PhoneTimerCheck.Font = CType(resources.GetObject("nudConn1PhoneTimerCheck.Font"), System.Drawing.Font)
        Me.nudConn1PhoneTimerCheck.ImeMode = CType(resources.GetObject("nudConn1PhoneTimerCheck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudConn1PhoneTimerCheck.Location = CType(resources.GetObject("nudConn1PhoneTimerCheck.Location"), System.Drawing.Point)
        Me.nudConn1PhoneTimerCheck.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudConn1PhoneTimerCheck.Name = "nudConn1PhoneTimerCheck"
        Me.nudConn1PhoneTimerCheck.ReadOnly = True
        Me.nudConn1PhoneTimerCheck.RightToLeft = CType(resources.GetObject("nudConn1PhoneTimerCheck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudConn1PhoneTimerCheck.Size = CType(resources.GetObject("nudConn1PhoneTimerCheck.Size"), System.Drawing.Size)
        Me.nudConn1PhoneTimerCheck.TabIndex = CType(resources.GetObject("nudConn1PhoneTimerCheck.TabIndex"), Integer)
        Me.nudConn1PhoneTimerCheck.TextAlign = CType(resources.GetObject("nudConn1PhoneTimerCheck.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudConn1PhoneTimerCheck.ThousandsSeparator = CType(resources.GetObject("nudConn1PhoneTimerCheck.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudConn1PhoneTimerCheck, resources.GetString("nudConn1PhoneTimerCheck.ToolTip"))
        Me.nudConn1PhoneTimerCheck.UpDownAlign = CType(resources.GetObject("nudConn1PhoneTimerCheck.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudConn1PhoneTimerCheck.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudConn1PhoneTimerCheck.Visible = CType(resources.GetObject("nudConn1PhoneTimerCheck.Visible"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
        Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'linklblConn1PhoneDefault
        '
        Me.linklblConn1PhoneDefault.AccessibleDescription = resources.GetString("linklblConn1PhoneDefault.AccessibleDescription")
        Me.linklblConn1PhoneDefault.AccessibleName = resources.GetString("linklblConn1PhoneDefault.AccessibleName")
        Me.linklblConn1PhoneDefault.Anchor = CType(resources.GetObject("linklblConn1PhoneDefault.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.linklblConn1PhoneDefault.AutoSize = CType(resources.GetObject("linklblConn1PhoneDefault.AutoSize"), Boolean)
        Me.linklblConn1PhoneDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.linklblConn1PhoneDefault.Dock = CType(resources.GetObject("linklblConn1PhoneDefault.Dock"), System.Windows.Forms.DockStyle)
        Me.linklblConn1PhoneDefault.Enabled = CType(resources.GetObject("linklblConn1PhoneDefault.Enabled"), Boolean)
        Me.linklblConn1PhoneDefault.Font = CType(resources.GetObject("linklblConn1PhoneDefault.Font"), System.Drawing.Font)
        Me.linklblConn1PhoneDefault.Image = CType(resources.GetObject("linklblConn1PhoneDefault.Image"), System.Drawing.Image)
        Me.linklblConn1PhoneDefault.ImageAlign = CType(resources.GetObject("linklblConn1PhoneDefault.ImageAlign"), System.Drawing.ContentAlignment)
        Me.linklblConn1PhoneDefault.ImageIndex = CType(resources.GetObject("linklblConn1PhoneDefault.ImageIndex"), Integer)
        Me.linklblConn1PhoneDefault.ImeMode = CType(resources.GetObject("linklblConn1PhoneDefault.ImeMode"), System.Windows.Forms.ImeMode)
        Me.linklblConn1PhoneDefault.LinkArea = CType(resources.GetObject("linklblConn1PhoneDefault.LinkArea"), System.Windows.Forms.LinkArea)
        Me.linklblConn1PhoneDefault.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.linklblConn1PhoneDefault.Location = CType(resources.GetObject("linklblConn1PhoneDefault.Location"), System.Drawing.Point)
        Me.linklblConn1PhoneDefault.Name = "linklblConn1PhoneDefault"
        Me.linklblConn1PhoneDefault.RightToLeft = CType(resources.GetObject("linklblConn1PhoneDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.linklblConn1PhoneDefault.Size = CType(resources.GetObject("linklblConn1PhoneDefault.Size"), System.Drawing.Size)
        Me.linklblConn1PhoneDefault.TabIndex = CType(resources.GetObject("linklblConn1PhoneDefault.TabIndex"), Integer)
        Me.linklblConn1PhoneDefault.TabStop = True
        Me.linklblConn1PhoneDefault.Text = resources.GetString("linklblConn1PhoneDefault.Text")
        Me.linklblConn1PhoneDefault.TextAlign = CType(resources.GetObject("linklblConn1PhoneDefault.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.linklblConn1PhoneDefault, resources.GetString("linklblConn1PhoneDefault.ToolTip"))
        Me.linklblConn1PhoneDefault.Visible = CType(resources.GetObject("linklblConn1PhoneDefault.Visible"), Boolean)
        '
        'nudConn1PhoneWaitTime
        '
        Me.nudConn1PhoneWaitTime.AccessibleDescription = resources.GetString("nudConn1PhoneWaitTime.AccessibleDescription")
        Me.nudConn1PhoneWaitTime.AccessibleName = resources.GetString("nudConn1PhoneWaitTime.AccessibleName")
        Me.nudConn1PhoneWaitTime.Anchor = CType(resources.GetObject("nudConn1PhoneWaitTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudConn1PhoneWaitTime.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.nudConn1PhoneWaitTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudConn1PhoneWaitTime.Dock = CType(resources.GetObject("nudConn1PhoneWaitTime.Dock"), System.Windows.Forms.DockStyle)
        Me.nudConn1PhoneWaitTime.Enabled = CType(resources.GetObject("nudConn1PhoneWaitTime.Enabled"), Boolean)
        Me.nudConn1PhoneWaitTime.Font = CType(resources.GetObject("nudConn1PhoneWaitTime.Font"), System.Drawing.Font)
        Me.nudConn1PhoneWaitTime.ImeMode = CType(resources.GetObject("nudConn1PhoneWaitTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudConn1PhoneWaitTime.Location = CType(resources.GetObject("nudConn1PhoneWaitTime.Location"), System.Drawing.Point)
        Me.nudConn1PhoneWaitTime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudConn1PhoneWaitTime.Name = "nudConn1PhoneWaitTime"
        Me.nudConn1PhoneWaitTime.ReadOnly = True
        Me.nudConn1PhoneWaitTime.RightToLeft = CType(resources.GetObject("nudConn1PhoneWaitTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudConn1PhoneWaitTime.Size = CType(resources.GetObject("nudConn1PhoneWaitTime.Size"), System.Drawing.Size)
        Me.nudConn1PhoneWaitTime.TabIndex = CType(resources.GetObject("nudConn1PhoneWaitTime.TabIndex"), Integer)
        Me.nudConn1PhoneWaitTime.TextAlign = CType(resources.GetObject("nudConn1PhoneWaitTime.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudConn1PhoneWaitTime.ThousandsSeparator = CType(resources.GetObject("nudConn1PhoneWaitTime.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudConn1PhoneWaitTime, resources.GetString("nudConn1PhoneWaitTime.ToolTip"))
        Me.nudConn1PhoneWaitTime.UpDownAlign = CType(resources.GetObject("nudConn1PhoneWaitTime.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudConn1PhoneWaitTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudConn1PhoneWaitTime.Visible = CType(resources.GetObject("nudConn1PhoneWaitTime.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'chkConn1PhoneAutoDelete
        '
        Me.chkConn1PhoneAutoDelete.AccessibleDescription = resources.GetString("chkConn1PhoneAutoDelete.AccessibleDescription")
        Me.chkConn1PhoneAutoDelete.AccessibleName = resources.GetString("chkConn1PhoneAutoDelete.AccessibleName")
        Me.chkConn1PhoneAutoDelete.Anchor = CType(resources.GetObject("chkConn1PhoneAutoDelete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkConn1PhoneAutoDelete.Appearance = CType(resources.GetObject("chkConn1PhoneAutoDelete.Appearance"), System.Windows.Forms.Appearance)
        Me.chkConn1PhoneAutoDelete.BackgroundImage = CType(resources.GetObject("chkConn1PhoneAutoDelete.BackgroundImage"), System.Drawing.Image)
        Me.chkConn1PhoneAutoDelete.CheckAlign = CType(resources.GetObject("chkConn1PhoneAutoDelete.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkConn1PhoneAutoDelete.Checked = True
        Me.chkConn1PhoneAutoDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkConn1PhoneAutoDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkConn1PhoneAutoDelete.Dock = CType(resources.GetObject("chkConn1PhoneAutoDelete.Dock"), System.Windows.Forms.DockStyle)
        Me.chkConn1PhoneAutoDelete.Enabled = CType(resources.GetObject("chkConn1PhoneAutoDelete.Enabled"), Boolean)
        Me.chkConn1PhoneAutoDelete.FlatStyle = CType(resources.GetObject("chkConn1PhoneAutoDelete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkConn1PhoneAutoDelete.Font = CType(resources.GetObject("chkConn1PhoneAutoDelete.Font"), System.Drawing.Font)
        Me.chkConn1PhoneAutoDelete.Image = CType(resources.GetObject("chkConn1PhoneAutoDelete.Image"), System.Drawing.Image)
        Me.chkConn1PhoneAutoDelete.ImageAlign = CType(resources.GetObject("chkConn1PhoneAutoDelete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkConn1PhoneAutoDelete.ImageIndex = CType(resources.GetObject("chkConn1PhoneAutoDelete.ImageIndex"), Integer)
        Me.chkConn1PhoneAutoDelete.ImeMode = CType(resources.GetObject("chkConn1PhoneAutoDelete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkConn1PhoneAutoDelete.Location = CType(resources.GetObject("chkConn1PhoneAutoDelete.Location"), System.Drawing.Point)
        Me.chkConn1PhoneAutoDelete.Name = "chkConn1PhoneAutoDelete"
        Me.chkConn1PhoneAutoDelete.RightToLeft = CType(resources.GetObject("chkConn1PhoneAutoDelete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkConn1PhoneAutoDelete.Size = CType(resources.GetObject("chkConn1PhoneAutoDelete.Size"), System.Drawing.Size)
        Me.chkConn1PhoneAutoDelete.TabIndex = CType(resources.GetObject("chkConn1PhoneAutoDelete.TabIndex"), Integer)
        Me.chkConn1PhoneAutoDelete.Text = resources.GetString("chkConn1PhoneAutoDelete.Text")
        Me.chkConn1PhoneAutoDelete.TextAlign = CType(resources.GetObject("chkConn1PhoneAutoDelete.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkConn1PhoneAutoDelete, resources.GetString("chkConn1PhoneAutoDelete.ToolTip"))
        Me.chkConn1PhoneAutoDelete.Visible = CType(resources.GetObject("chkConn1PhoneAutoDelete.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.chkPassProtection)
        Me.TabPage3.Controls.Add(Me.txtPassword)
        Me.TabPage3.Controls.Add(Me.txtUserName)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = resources.GetString("TabPage5.AccessibleDescription")
        Me.TabPage5.AccessibleName = resources.GetString("TabPage5.AccessibleName")
        Me.TabPage5.Anchor = CType(resources.GetObject("TabPage5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage5.AutoScroll = CType(resources.GetObject("TabPage5.AutoScroll"), Boolean)
        Me.TabPage5.AutoScrollMargin = CType(resources.GetObject("TabPage5.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage5.AutoScrollMinSize = CType(resources.GetObject("TabPage5.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage5.BackgroundImage = CType(resources.GetObject("TabPage5.BackgroundImage"), System.Drawing.Image)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.txtIntPhoneCode)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.linklblInetDefault)
        Me.TabPage5.Controls.Add(Me.nudMailTimerCheck)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.nudInternetTimerCheck)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Dock = CType(resources.GetObject("TabPage5.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage5.Enabled = CType(resources.GetObject("TabPage5.Enabled"), Boolean)
        Me.TabPage5.Font = CType(resources.GetObject("TabPage5.Font"), System.Drawing.Font)
        Me.TabPage5.ImageIndex = CType(resources.GetObject("TabPage5.ImageIndex"), Integer)
        Me.TabPage5.ImeMode = CType(resources.GetObject("TabPage5.ImeMode"), System.Windows.Forms.ImeMode)
    End Sub

#End Region

End Class
