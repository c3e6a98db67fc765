Option Strict Off
Option Explicit On

Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataOptions))
        Me.txtDataNotFound = New System.Windows.Forms.TextBox
        Me.txtAuthorizationFailure = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.chkReadPhoneSms = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkMoveToTray = New System.Windows.Forms.CheckBox
        Me.chkConnectConn2 = New System.Windows.Forms.CheckBox
        Me.chkConnectConn1 = New System.Windows.Forms.CheckBox
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        Me.chkPassProtection = New System.Windows.Forms.CheckBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.LinklblCompactRepair = New System.Windows.Forms.LinkLabel
        Me.btnStartWizard = New System.Windows.Forms.Button
        Me.btnDefaultDatabase = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtNoCreditsLeft = New System.Windows.Forms.TextBox
        Me.txtUserNotRegistered = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.txtCurrency = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.nudCreditCost = New System.Windows.Forms.NumericUpDown
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.nudConn1PhoneParkingTimer = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.nudConn1PhoneTimerCheck = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.linklblConn1PhoneDefault = New System.Windows.Forms.LinkLabel
        Me.nudConn1PhoneWaitTime = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.chkConn1PhoneAutoDelete = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtIntPhoneCode = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.linklblInetDefault = New System.Windows.Forms.LinkLabel
        Me.nudMailTimerCheck = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.nudInternetTimerCheck = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.lblLogoName = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.btnSetLogo = New System.Windows.Forms.Button
        Me.txtTitleCharts = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtTitleLog = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtTitlePN = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtTitleRS = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtTitleMain = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label25 = New System.Windows.Forms.Label
        Me.nudConn2PhoneTimerCheck = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.linklblConn2PhoneDefault = New System.Windows.Forms.LinkLabel
        Me.nudConn2PhoneWaitTime = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkConn2PhoneAutoDelete = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnStartImportWizard = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.nudCreditCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.nudConn1PhoneParkingTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConn1PhoneTimerCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConn1PhoneWaitTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.nudMailTimerCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInternetTimerCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.nudConn2PhoneTimerCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConn2PhoneWaitTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDataNotFound
        '
        Me.txtDataNotFound.AccessibleDescription = resources.GetString("txtDataNotFound.AccessibleDescription")
        Me.txtDataNotFound.AccessibleName = resources.GetString("txtDataNotFound.AccessibleName")
        Me.txtDataNotFound.Anchor = CType(resources.GetObject("txtDataNotFound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDataNotFound.AutoSize = CType(resources.GetObject("txtDataNotFound.AutoSize"), Boolean)
        Me.txtDataNotFound.BackgroundImage = CType(resources.GetObject("txtDataNotFound.BackgroundImage"), System.Drawing.Image)
        Me.txtDataNotFound.Dock = CType(resources.GetObject("txtDataNotFound.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDataNotFound.Enabled = CType(resources.GetObject("txtDataNotFound.Enabled"), Boolean)
        Me.txtDataNotFound.Font = CType(resources.GetObject("txtDataNotFound.Font"), System.Drawing.Font)
        Me.txtDataNotFound.ImeMode = CType(resources.GetObject("txtDataNotFound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDataNotFound.Location = CType(resources.GetObject("txtDataNotFound.Location"), System.Drawing.Point)
        Me.txtDataNotFound.MaxLength = CType(resources.GetObject("txtDataNotFound.MaxLength"), Integer)
        Me.txtDataNotFound.Multiline = CType(resources.GetObject("txtDataNotFound.Multiline"), Boolean)
        Me.txtDataNotFound.Name = "txtDataNotFound"
        Me.txtDataNotFound.PasswordChar = CType(resources.GetObject("txtDataNotFound.PasswordChar"), Char)
        Me.txtDataNotFound.RightToLeft = CType(resources.GetObject("txtDataNotFound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDataNotFound.ScrollBars = CType(resources.GetObject("txtDataNotFound.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDataNotFound.Size = CType(resources.GetObject("txtDataNotFound.Size"), System.Drawing.Size)
        Me.txtDataNotFound.TabIndex = CType(resources.GetObject("txtDataNotFound.TabIndex"), Integer)
        Me.txtDataNotFound.Text = resources.GetString("txtDataNotFound.Text")
        Me.txtDataNotFound.TextAlign = CType(resources.GetObject("txtDataNotFound.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtDataNotFound, resources.GetString("txtDataNotFound.ToolTip"))
        Me.txtDataNotFound.Visible = CType(resources.GetObject("txtDataNotFound.Visible"), Boolean)
        Me.txtDataNotFound.WordWrap = CType(resources.GetObject("txtDataNotFound.WordWrap"), Boolean)
        '
        'txtAuthorizationFailure
        '
        Me.txtAuthorizationFailure.AccessibleDescription = resources.GetString("txtAuthorizationFailure.AccessibleDescription")
        Me.txtAuthorizationFailure.AccessibleName = resources.GetString("txtAuthorizationFailure.AccessibleName")
        Me.txtAuthorizationFailure.Anchor = CType(resources.GetObject("txtAuthorizationFailure.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAuthorizationFailure.AutoSize = CType(resources.GetObject("txtAuthorizationFailure.AutoSize"), Boolean)
        Me.txtAuthorizationFailure.BackgroundImage = CType(resources.GetObject("txtAuthorizationFailure.BackgroundImage"), System.Drawing.Image)
        Me.txtAuthorizationFailure.Dock = CType(resources.GetObject("txtAuthorizationFailure.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAuthorizationFailure.Enabled = CType(resources.GetObject("txtAuthorizationFailure.Enabled"), Boolean)
        Me.txtAuthorizationFailure.Font = CType(resources.GetObject("txtAuthorizationFailure.Font"), System.Drawing.Font)
        Me.txtAuthorizationFailure.ImeMode = CType(resources.GetObject("txtAuthorizationFailure.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAuthorizationFailure.Location = CType(resources.GetObject("txtAuthorizationFailure.Location"), System.Drawing.Point)
        Me.txtAuthorizationFailure.MaxLength = CType(resources.GetObject("txtAuthorizationFailure.MaxLength"), Integer)
        Me.txtAuthorizationFailure.Multiline = CType(resources.GetObject("txtAuthorizationFailure.Multiline"), Boolean)
        Me.txtAuthorizationFailure.Name = "txtAuthorizationFailure"
        Me.txtAuthorizationFailure.PasswordChar = CType(resources.GetObject("txtAuthorizationFailure.PasswordChar"), Char)
        Me.txtAuthorizationFailure.RightToLeft = CType(resources.GetObject("txtAuthorizationFailure.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAuthorizationFailure.ScrollBars = CType(resources.GetObject("txtAuthorizationFailure.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtAuthorizationFailure.Size = CType(resources.GetObject("txtAuthorizationFailure.Size"), System.Drawing.Size)
        Me.txtAuthorizationFailure.TabIndex = CType(resources.GetObject("txtAuthorizationFailure.TabIndex"), Integer)
        Me.txtAuthorizationFailure.Text = resources.GetString("txtAuthorizationFailure.Text")
        Me.txtAuthorizationFailure.TextAlign = CType(resources.GetObject("txtAuthorizationFailure.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAuthorizationFailure, resources.GetString("txtAuthorizationFailure.ToolTip"))
        Me.txtAuthorizationFailure.Visible = CType(resources.GetObject("txtAuthorizationFailure.Visible"), Boolean)
        Me.txtAuthorizationFailure.WordWrap = CType(resources.GetObject("txtAuthorizationFailure.WordWrap"), Boolean)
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
        'btnSave
        '
        Me.btnSave.AccessibleDescription = resources.GetString("btnSave.AccessibleDescription")
        Me.btnSave.AccessibleName = resources.GetString("btnSave.AccessibleName")
        Me.btnSave.Anchor = CType(resources.GetObject("btnSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Dock = CType(resources.GetObject("btnSave.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSave.Enabled = CType(resources.GetObject("btnSave.Enabled"), Boolean)
        Me.btnSave.FlatStyle = CType(resources.GetObject("btnSave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSave.Font = CType(resources.GetObject("btnSave.Font"), System.Drawing.Font)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = CType(resources.GetObject("btnSave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSave.ImageIndex = CType(resources.GetObject("btnSave.ImageIndex"), Integer)
        Me.btnSave.ImeMode = CType(resources.GetObject("btnSave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSave.Location = CType(resources.GetObject("btnSave.Location"), System.Drawing.Point)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = CType(resources.GetObject("btnSave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSave.Size = CType(resources.GetObject("btnSave.Size"), System.Drawing.Size)
        Me.btnSave.TabIndex = CType(resources.GetObject("btnSave.TabIndex"), Integer)
        Me.btnSave.Text = resources.GetString("btnSave.Text")
        Me.btnSave.TextAlign = CType(resources.GetObject("btnSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
        Me.btnSave.Visible = CType(resources.GetObject("btnSave.Visible"), Boolean)
        '
        'chkReadPhoneSms
        '
        Me.chkReadPhoneSms.AccessibleDescription = resources.GetString("chkReadPhoneSms.AccessibleDescription")
        Me.chkReadPhoneSms.AccessibleName = resources.GetString("chkReadPhoneSms.AccessibleName")
        Me.chkReadPhoneSms.Anchor = CType(resources.GetObject("chkReadPhoneSms.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkReadPhoneSms.Appearance = CType(resources.GetObject("chkReadPhoneSms.Appearance"), System.Windows.Forms.Appearance)
        Me.chkReadPhoneSms.BackgroundImage = CType(resources.GetObject("chkReadPhoneSms.BackgroundImage"), System.Drawing.Image)
        Me.chkReadPhoneSms.CheckAlign = CType(resources.GetObject("chkReadPhoneSms.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkReadPhoneSms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkReadPhoneSms.Dock = CType(resources.GetObject("chkReadPhoneSms.Dock"), System.Windows.Forms.DockStyle)
        Me.chkReadPhoneSms.Enabled = CType(resources.GetObject("chkReadPhoneSms.Enabled"), Boolean)
        Me.chkReadPhoneSms.FlatStyle = CType(resources.GetObject("chkReadPhoneSms.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkReadPhoneSms.Font = CType(resources.GetObject("chkReadPhoneSms.Font"), System.Drawing.Font)
        Me.chkReadPhoneSms.Image = CType(resources.GetObject("chkReadPhoneSms.Image"), System.Drawing.Image)
        Me.chkReadPhoneSms.ImageAlign = CType(resources.GetObject("chkReadPhoneSms.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkReadPhoneSms.ImageIndex = CType(resources.GetObject("chkReadPhoneSms.ImageIndex"), Integer)
        Me.chkReadPhoneSms.ImeMode = CType(resources.GetObject("chkReadPhoneSms.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkReadPhoneSms.Location = CType(resources.GetObject("chkReadPhoneSms.Location"), System.Drawing.Point)
        Me.chkReadPhoneSms.Name = "chkReadPhoneSms"
        Me.chkReadPhoneSms.RightToLeft = CType(resources.GetObject("chkReadPhoneSms.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkReadPhoneSms.Size = CType(resources.GetObject("chkReadPhoneSms.Size"), System.Drawing.Size)
        Me.chkReadPhoneSms.TabIndex = CType(resources.GetObject("chkReadPhoneSms.TabIndex"), Integer)
        Me.chkReadPhoneSms.Text = resources.GetString("chkReadPhoneSms.Text")
        Me.chkReadPhoneSms.TextAlign = CType(resources.GetObject("chkReadPhoneSms.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkReadPhoneSms, resources.GetString("chkReadPhoneSms.ToolTip"))
        Me.chkReadPhoneSms.Visible = CType(resources.GetObject("chkReadPhoneSms.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'cboLanguage
        '
        Me.cboLanguage.AccessibleDescription = resources.GetString("cboLanguage.AccessibleDescription")
        Me.cboLanguage.AccessibleName = resources.GetString("cboLanguage.AccessibleName")
        Me.cboLanguage.Anchor = CType(resources.GetObject("cboLanguage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboLanguage.BackgroundImage = CType(resources.GetObject("cboLanguage.BackgroundImage"), System.Drawing.Image)
        Me.cboLanguage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboLanguage.Dock = CType(resources.GetObject("cboLanguage.Dock"), System.Windows.Forms.DockStyle)
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Enabled = CType(resources.GetObject("cboLanguage.Enabled"), Boolean)
        Me.cboLanguage.Font = CType(resources.GetObject("cboLanguage.Font"), System.Drawing.Font)
        Me.cboLanguage.ImeMode = CType(resources.GetObject("cboLanguage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboLanguage.IntegralHeight = CType(resources.GetObject("cboLanguage.IntegralHeight"), Boolean)
        Me.cboLanguage.ItemHeight = CType(resources.GetObject("cboLanguage.ItemHeight"), Integer)
        Me.cboLanguage.Items.AddRange(New Object() {resources.GetString("cboLanguage.Items"), resources.GetString("cboLanguage.Items1"), resources.GetString("cboLanguage.Items2")})
        Me.cboLanguage.Location = CType(resources.GetObject("cboLanguage.Location"), System.Drawing.Point)
        Me.cboLanguage.MaxDropDownItems = CType(resources.GetObject("cboLanguage.MaxDropDownItems"), Integer)
        Me.cboLanguage.MaxLength = CType(resources.GetObject("cboLanguage.MaxLength"), Integer)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.RightToLeft = CType(resources.GetObject("cboLanguage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboLanguage.Size = CType(resources.GetObject("cboLanguage.Size"), System.Drawing.Size)
        Me.cboLanguage.TabIndex = CType(resources.GetObject("cboLanguage.TabIndex"), Integer)
        Me.cboLanguage.Text = resources.GetString("cboLanguage.Text")
        Me.ToolTip1.SetToolTip(Me.cboLanguage, resources.GetString("cboLanguage.ToolTip"))
        Me.cboLanguage.Visible = CType(resources.GetObject("cboLanguage.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'chkMoveToTray
        '
        Me.chkMoveToTray.AccessibleDescription = resources.GetString("chkMoveToTray.AccessibleDescription")
        Me.chkMoveToTray.AccessibleName = resources.GetString("chkMoveToTray.AccessibleName")
        Me.chkMoveToTray.Anchor = CType(resources.GetObject("chkMoveToTray.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkMoveToTray.Appearance = CType(resources.GetObject("chkMoveToTray.Appearance"), System.Windows.Forms.Appearance)
        Me.chkMoveToTray.BackgroundImage = CType(resources.GetObject("chkMoveToTray.BackgroundImage"), System.Drawing.Image)
        Me.chkMoveToTray.CheckAlign = CType(resources.GetObject("chkMoveToTray.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkMoveToTray.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMoveToTray.Dock = CType(resources.GetObject("chkMoveToTray.Dock"), System.Windows.Forms.DockStyle)
        Me.chkMoveToTray.Enabled = CType(resources.GetObject("chkMoveToTray.Enabled"), Boolean)
        Me.chkMoveToTray.FlatStyle = CType(resources.GetObject("chkMoveToTray.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkMoveToTray.Font = CType(resources.GetObject("chkMoveToTray.Font"), System.Drawing.Font)
        Me.chkMoveToTray.Image = CType(resources.GetObject("chkMoveToTray.Image"), System.Drawing.Image)
        Me.chkMoveToTray.ImageAlign = CType(resources.GetObject("chkMoveToTray.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkMoveToTray.ImageIndex = CType(resources.GetObject("chkMoveToTray.ImageIndex"), Integer)
        Me.chkMoveToTray.ImeMode = CType(resources.GetObject("chkMoveToTray.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkMoveToTray.Location = CType(resources.GetObject("chkMoveToTray.Location"), System.Drawing.Point)
        Me.chkMoveToTray.Name = "chkMoveToTray"
        Me.chkMoveToTray.RightToLeft = CType(resources.GetObject("chkMoveToTray.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkMoveToTray.Size = CType(resources.GetObject("chkMoveToTray.Size"), System.Drawing.Size)
        Me.chkMoveToTray.TabIndex = CType(resources.GetObject("chkMoveToTray.TabIndex"), Integer)
        Me.chkMoveToTray.Text = resources.GetString("chkMoveToTray.Text")
        Me.chkMoveToTray.TextAlign = CType(resources.GetObject("chkMoveToTray.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkMoveToTray, resources.GetString("chkMoveToTray.ToolTip"))
        Me.chkMoveToTray.Visible = CType(resources.GetObject("chkMoveToTray.Visible"), Boolean)
        '
        'chkConnectConn2
        '
        Me.chkConnectConn2.AccessibleDescription = resources.GetString("chkConnectConn2.AccessibleDescription")
        Me.chkConnectConn2.AccessibleName = resources.GetString("chkConnectConn2.AccessibleName")
        Me.chkConnectConn2.Anchor = CType(resources.GetObject("chkConnectConn2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkConnectConn2.Appearance = CType(resources.GetObject("chkConnectConn2.Appearance"), System.Windows.Forms.Appearance)
        Me.chkConnectConn2.BackgroundImage = CType(resources.GetObject("chkConnectConn2.BackgroundImage"), System.Drawing.Image)
        Me.chkConnectConn2.CheckAlign = CType(resources.GetObject("chkConnectConn2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkConnectConn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkConnectConn2.Dock = CType(resources.GetObject("chkConnectConn2.Dock"), System.Windows.Forms.DockStyle)
        Me.chkConnectConn2.Enabled = CType(resources.GetObject("chkConnectConn2.Enabled"), Boolean)
        Me.chkConnectConn2.FlatStyle = CType(resources.GetObject("chkConnectConn2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkConnectConn2.Font = CType(resources.GetObject("chkConnectConn2.Font"), System.Drawing.Font)
        Me.chkConnectConn2.Image = CType(resources.GetObject("chkConnectConn2.Image"), System.Drawing.Image)
        Me.chkConnectConn2.ImageAlign = CType(resources.GetObject("chkConnectConn2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkConnectConn2.ImageIndex = CType(resources.GetObject("chkConnectConn2.ImageIndex"), Integer)
        Me.chkConnectConn2.ImeMode = CType(resources.GetObject("chkConnectConn2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkConnectConn2.Location = CType(resources.GetObject("chkConnectConn2.Location"), System.Drawing.Point)
        Me.chkConnectConn2.Name = "chkConnectConn2"
        Me.chkConnectConn2.RightToLeft = CType(resources.GetObject("chkConnectConn2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkConnectConn2.Size = CType(resources.GetObject("chkConnectConn2.Size"), System.Drawing.Size)
        Me.chkConnectConn2.TabIndex = CType(resources.GetObject("chkConnectConn2.TabIndex"), Integer)
        Me.chkConnectConn2.Text = resources.GetString("chkConnectConn2.Text")
        Me.chkConnectConn2.TextAlign = CType(resources.GetObject("chkConnectConn2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkConnectConn2, resources.GetString("chkConnectConn2.ToolTip"))
        Me.chkConnectConn2.Visible = CType(resources.GetObject("chkConnectConn2.Visible"), Boolean)
        '
        'chkConnectConn1
        '
        Me.chkConnectConn1.AccessibleDescription = resources.GetString("chkConnectConn1.AccessibleDescription")
        Me.chkConnectConn1.AccessibleName = resources.GetString("chkConnectConn1.AccessibleName")
        Me.chkConnectConn1.Anchor = CType(resources.GetObject("chkConnectConn1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkConnectConn1.Appearance = CType(resources.GetObject("chkConnectConn1.Appearance"), System.Windows.Forms.Appearance)
        Me.chkConnectConn1.BackgroundImage = CType(resources.GetObject("chkConnectConn1.BackgroundImage"), System.Drawing.Image)
        Me.chkConnectConn1.CheckAlign = CType(resources.GetObject("chkConnectConn1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkConnectConn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkConnectConn1.Dock = CType(resources.GetObject("chkConnectConn1.Dock"), System.Windows.Forms.DockStyle)
        Me.chkConnectConn1.Enabled = CType(resources.GetObject("chkConnectConn1.Enabled"), Boolean)
        Me.chkConnectConn1.FlatStyle = CType(resources.GetObject("chkConnectConn1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkConnectConn1.Font = CType(resources.GetObject("chkConnectConn1.Font"), System.Drawing.Font)
        Me.chkConnectConn1.Image = CType(resources.GetObject("chkConnectConn1.Image"), System.Drawing.Image)
        Me.chkConnectConn1.ImageAlign = CType(resources.GetObject("chkConnectConn1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkConnectConn1.ImageIndex = CType(resources.GetObject("chkConnectConn1.ImageIndex"), Integer)
        Me.chkConnectConn1.ImeMode = CType(resources.GetObject("chkConnectConn1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkConnectConn1.Location = CType(resources.GetObject("chkConnectConn1.Location"), System.Drawing.Point)
        Me.chkConnectConn1.Name = "chkConnectConn1"
        Me.chkConnectConn1.RightToLeft = CType(resources.GetObject("chkConnectConn1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkConnectConn1.Size = CType(resources.GetObject("chkConnectConn1.Size"), System.Drawing.Size)
        Me.chkConnectConn1.TabIndex = CType(resources.GetObject("chkConnectConn1.TabIndex"), Integer)
        Me.chkConnectConn1.Text = resources.GetString("chkConnectConn1.Text")
        Me.chkConnectConn1.TextAlign = CType(resources.GetObject("chkConnectConn1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkConnectConn1, resources.GetString("chkConnectConn1.ToolTip"))
        Me.chkConnectConn1.Visible = CType(resources.GetObject("chkConnectConn1.Visible"), Boolean)
        '
        'chkAutoStart
        '
        Me.chkAutoStart.AccessibleDescription = resources.GetString("chkAutoStart.AccessibleDescription")
        Me.chkAutoStart.AccessibleName = resources.GetString("chkAutoStart.AccessibleName")
        Me.chkAutoStart.Anchor = CType(resources.GetObject("chkAutoStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkAutoStart.Appearance = CType(resources.GetObject("chkAutoStart.Appearance"), System.Windows.Forms.Appearance)
        Me.chkAutoStart.BackgroundImage = CType(resources.GetObject("chkAutoStart.BackgroundImage"), System.Drawing.Image)
        Me.chkAutoStart.CheckAlign = CType(resources.GetObject("chkAutoStart.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkAutoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoStart.Dock = CType(resources.GetObject("chkAutoStart.Dock"), System.Windows.Forms.DockStyle)
        Me.chkAutoStart.Enabled = CType(resources.GetObject("chkAutoStart.Enabled"), Boolean)
        Me.chkAutoStart.FlatStyle = CType(resources.GetObject("chkAutoStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkAutoStart.Font = CType(resources.GetObject("chkAutoStart.Font"), System.Drawing.Font)
        Me.chkAutoStart.Image = CType(resources.GetObject("chkAutoStart.Image"), System.Drawing.Image)
        Me.chkAutoStart.ImageAlign = CType(resources.GetObject("chkAutoStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkAutoStart.ImageIndex = CType(resources.GetObject("chkAutoStart.ImageIndex"), Integer)
        Me.chkAutoStart.ImeMode = CType(resources.GetObject("chkAutoStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkAutoStart.Location = CType(resources.GetObject("chkAutoStart.Location"), System.Drawing.Point)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.RightToLeft = CType(resources.GetObject("chkAutoStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkAutoStart.Size = CType(resources.GetObject("chkAutoStart.Size"), System.Drawing.Size)
        Me.chkAutoStart.TabIndex = CType(resources.GetObject("chkAutoStart.TabIndex"), Integer)
        Me.chkAutoStart.Text = resources.GetString("chkAutoStart.Text")
        Me.chkAutoStart.TextAlign = CType(resources.GetObject("chkAutoStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkAutoStart, resources.GetString("chkAutoStart.ToolTip"))
        Me.chkAutoStart.Visible = CType(resources.GetObject("chkAutoStart.Visible"), Boolean)
        '
        'chkPassProtection
        '
        Me.chkPassProtection.AccessibleDescription = resources.GetString("chkPassProtection.AccessibleDescription")
        Me.chkPassProtection.AccessibleName = resources.GetString("chkPassProtection.AccessibleName")
        Me.chkPassProtection.Anchor = CType(resources.GetObject("chkPassProtection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkPassProtection.Appearance = CType(resources.GetObject("chkPassProtection.Appearance"), System.Windows.Forms.Appearance)
        Me.chkPassProtection.BackgroundImage = CType(resources.GetObject("chkPassProtection.BackgroundImage"), System.Drawing.Image)
        Me.chkPassProtection.CheckAlign = CType(resources.GetObject("chkPassProtection.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkPassProtection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPassProtection.Dock = CType(resources.GetObject("chkPassProtection.Dock"), System.Windows.Forms.DockStyle)
        Me.chkPassProtection.Enabled = CType(resources.GetObject("chkPassProtection.Enabled"), Boolean)
        Me.chkPassProtection.FlatStyle = CType(resources.GetObject("chkPassProtection.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkPassProtection.Font = CType(resources.GetObject("chkPassProtection.Font"), System.Drawing.Font)
        Me.chkPassProtection.Image = CType(resources.GetObject("chkPassProtection.Image"), System.Drawing.Image)
        Me.chkPassProtection.ImageAlign = CType(resources.GetObject("chkPassProtection.ImageAlign"), System.Drawing.ContentAlignment)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
#End Region
End Class
