Partial Class frmDataSMS
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents lvwSMSdata As System.Windows.Forms.ListView
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btnDisplay As System.Windows.Forms.Button
	Friend WithEvents cboSMStype As System.Windows.Forms.ComboBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents cboSMSdate As System.Windows.Forms.ComboBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents txtSMStext As System.Windows.Forms.TextBox
	Friend WithEvents txtSMSphone As System.Windows.Forms.TextBox
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Friend WithEvents btnReport As System.Windows.Forms.Button
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
	Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents btnCharts As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents lblReceivedSMS As System.Windows.Forms.Label
	Friend WithEvents lblSentSMS As System.Windows.Forms.Label
	Friend WithEvents lblInfoSMS As System.Windows.Forms.Label
	Friend WithEvents lblFailedSMS As System.Windows.Forms.Label
	Friend WithEvents lblAdminSMS As System.Windows.Forms.Label
	Friend WithEvents lblUserSMS As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataSMS))
		Me.lvwSMSdata = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
		Me.btnClose = New System.Windows.Forms.Button
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.dtpTo = New System.Windows.Forms.DateTimePicker
		Me.btnReport = New System.Windows.Forms.Button
		Me.txtSMSphone = New System.Windows.Forms.TextBox
		Me.txtSMStext = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.cboSMSdate = New System.Windows.Forms.ComboBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.cboSMStype = New System.Windows.Forms.ComboBox
		Me.btnDisplay = New System.Windows.Forms.Button
		Me.dtpFrom = New System.Windows.Forms.DateTimePicker
		Me.btnCharts = New System.Windows.Forms.Button
		Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.lblUserSMS = New System.Windows.Forms.Label
		Me.lblAdminSMS = New System.Windows.Forms.Label
		Me.lblFailedSMS = New System.Windows.Forms.Label
		Me.lblInfoSMS = New System.Windows.Forms.Label
		Me.lblSentSMS = New System.Windows.Forms.Label
		Me.lblReceivedSMS = New System.Windows.Forms.Label
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'lvwSMSdata
		'
		Me.lvwSMSdata.AccessibleDescription = resources.GetString("lvwSMSdata.AccessibleDescription")
		Me.lvwSMSdata.AccessibleName = resources.GetString("lvwSMSdata.AccessibleName")
		Me.lvwSMSdata.Alignment = CType(resources.GetObject("lvwSMSdata.Alignment"), System.Windows.Forms.ListViewAlignment)
		Me.lvwSMSdata.Anchor = CType(resources.GetObject("lvwSMSdata.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lvwSMSdata.BackColor = System.Drawing.SystemColors.Window
		Me.lvwSMSdata.BackgroundImage = CType(resources.GetObject("lvwSMSdata.BackgroundImage"), System.Drawing.Image)
		Me.lvwSMSdata.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
		Me.lvwSMSdata.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lvwSMSdata.Dock = CType(resources.GetObject("lvwSMSdata.Dock"), System.Windows.Forms.DockStyle)
		Me.lvwSMSdata.Enabled = CType(resources.GetObject("lvwSMSdata.Enabled"), Boolean)
		Me.lvwSMSdata.Font = CType(resources.GetObject("lvwSMSdata.Font"), System.Drawing.Font)
		Me.lvwSMSdata.FullRowSelect = True
		Me.lvwSMSdata.GridLines = True
		Me.lvwSMSdata.ImeMode = CType(resources.GetObject("lvwSMSdata.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lvwSMSdata.LabelWrap = CType(resources.GetObject("lvwSMSdata.LabelWrap"), Boolean)
		Me.lvwSMSdata.Location = CType(resources.GetObject("lvwSMSdata.Location"), System.Drawing.Point)
		Me.lvwSMSdata.Name = "lvwSMSdata"
		Me.lvwSMSdata.RightToLeft = CType(resources.GetObject("lvwSMSdata.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lvwSMSdata.Size = CType(resources.GetObject("lvwSMSdata.Size"), System.Drawing.Size)
		Me.lvwSMSdata.TabIndex = CType(resources.GetObject("lvwSMSdata.TabIndex"), Integer)
		Me.lvwSMSdata.TabStop = False
		Me.lvwSMSdata.Text = resources.GetString("lvwSMSdata.Text")
		Me.ToolTip1.SetToolTip(Me.lvwSMSdata, resources.GetString("lvwSMSdata.ToolTip"))
		Me.lvwSMSdata.View = System.Windows.Forms.View.Details
		Me.lvwSMSdata.Visible = CType(resources.GetObject("lvwSMSdata.Visible"), Boolean)
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
		Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
		'
		'ColumnHeader5
		'
		Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
		Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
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
		'ColumnHeader4
		'
		Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
		Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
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
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.dtpTo)
		Me.GroupBox1.Controls.Add(Me.btnReport)
		Me.GroupBox1.Controls.Add(Me.txtSMSphone)
		Me.GroupBox1.Controls.Add(Me.txtSMStext)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.cboSMSdate)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.cboSMStype)
		Me.GroupBox1.Controls.Add(Me.btnDisplay)
		Me.GroupBox1.Controls.Add(Me.dtpFrom)
		Me.GroupBox1.Controls.Add(Me.btnCharts)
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
		'Label6
		'
		Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
		Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
		Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
		Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
		Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
		Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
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
		'dtpTo
		'
		Me.dtpTo.AccessibleDescription = resources.GetString("dtpTo.AccessibleDescription")
		Me.dtpTo.AccessibleName = resources.GetString("dtpTo.AccessibleName")
		Me.dtpTo.Anchor = CType(resources.GetObject("dtpTo.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.dtpTo.BackgroundImage = CType(resources.GetObject("dtpTo.BackgroundImage"), System.Drawing.Image)
		Me.dtpTo.CalendarFont = CType(resources.GetObject("dtpTo.CalendarFont"), System.Drawing.Font)
		Me.dtpTo.Cursor = System.Windows.Forms.Cursors.Hand
		Me.dtpTo.CustomFormat = "dd/MM/yyyy"
		Me.dtpTo.Dock = CType(resources.GetObject("dtpTo.Dock"), System.Windows.Forms.DockStyle)
		Me.dtpTo.DropDownAlign = CType(resources.GetObject("dtpTo.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.dtpTo.Enabled = CType(resources.GetObject("dtpTo.Enabled"), Boolean)
		Me.dtpTo.Font = CType(resources.GetObject("dtpTo.Font"), System.Drawing.Font)
		Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpTo.ImeMode = CType(resources.GetObject("dtpTo.ImeMode"), System.Windows.Forms.ImeMode)
		Me.dtpTo.Location = CType(resources.GetObject("dtpTo.Location"), System.Drawing.Point)
		Me.dtpTo.Name = "dtpTo"
		Me.dtpTo.RightToLeft = CType(resources.GetObject("dtpTo.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.dtpTo.ShowUpDown = True
		Me.dtpTo.Size = CType(resources.GetObject("dtpTo.Size"), System.Drawing.Size)
		Me.dtpTo.TabIndex = CType(resources.GetObject("dtpTo.TabIndex"), Integer)
		Me.ToolTip1.SetToolTip(Me.dtpTo, resources.GetString("dtpTo.ToolTip"))
		Me.dtpTo.Visible = CType(resources.GetObject("dtpTo.Visible"), Boolean)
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
		'txtSMSphone
		'
		Me.txtSMSphone.AccessibleDescription = resources.GetString("txtSMSphone.AccessibleDescription")
		Me.txtSMSphone.AccessibleName = resources.GetString("txtSMSphone.AccessibleName")
		Me.txtSMSphone.Anchor = CType(resources.GetObject("txtSMSphone.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtSMSphone.AutoSize = CType(resources.GetObject("txtSMSphone.AutoSize"), Boolean)
		Me.txtSMSphone.BackgroundImage = CType(resources.GetObject("txtSMSphone.BackgroundImage"), System.Drawing.Image)
		Me.txtSMSphone.Dock = CType(resources.GetObject("txtSMSphone.Dock"), System.Windows.Forms.DockStyle)
		Me.txtSMSphone.Enabled = CType(resources.GetObject("txtSMSphone.Enabled"), Boolean)
		Me.txtSMSphone.Font = CType(resources.GetObject("txtSMSphone.Font"), System.Drawing.Font)
		Me.txtSMSphone.ImeMode = CType(resources.GetObject("txtSMSphone.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtSMSphone.Location = CType(resources.GetObject("txtSMSphone.Location"), System.Drawing.Point)
		Me.txtSMSphone.MaxLength = CType(resources.GetObject("txtSMSphone.MaxLength"), Integer)
		Me.txtSMSphone.Multiline = CType(resources.GetObject("txtSMSphone.Multiline"), Boolean)
		Me.txtSMSphone.Name = "txtSMSphone"
		Me.txtSMSphone.PasswordChar = CType(resources.GetObject("txtSMSphone.PasswordChar"), Char)
		Me.txtSMSphone.RightToLeft = CType(resources.GetObject("txtSMSphone.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtSMSphone.ScrollBars = CType(resources.GetObject("txtSMSphone.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.txtSMSphone.Size = CType(resources.GetObject("txtSMSphone.Size"), System.Drawing.Size)
		Me.txtSMSphone.TabIndex = CType(resources.GetObject("txtSMSphone.TabIndex"), Integer)
		Me.txtSMSphone.Text = resources.GetString("txtSMSphone.Text")
		Me.txtSMSphone.TextAlign = CType(resources.GetObject("txtSMSphone.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ToolTip1.SetToolTip(Me.txtSMSphone, resources.GetString("txtSMSphone.ToolTip"))
		Me.txtSMSphone.Visible = CType(resources.GetObject("txtSMSphone.Visible"), Boolean)
		Me.txtSMSphone.WordWrap = CType(resources.GetObject("txtSMSphone.WordWrap"), Boolean)
		'
		'txtSMStext
		'
		Me.txtSMStext.AccessibleDescription = resources.GetString("txtSMStext.AccessibleDescription")
		Me.txtSMStext.AccessibleName = resources.GetString("txtSMStext.AccessibleName")
		Me.txtSMStext.Anchor = CType(resources.GetObject("txtSMStext.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtSMStext.AutoSize = CType(resources.GetObject("txtSMStext.AutoSize"), Boolean)
		Me.txtSMStext.BackgroundImage = CType(resources.GetObject("txtSMStext.BackgroundImage"), System.Drawing.Image)
		Me.txtSMStext.Dock = CType(resources.GetObject("txtSMStext.Dock"), System.Windows.Forms.DockStyle)
		Me.txtSMStext.Enabled = CType(resources.GetObject("txtSMStext.Enabled"), Boolean)
		Me.txtSMStext.Font = CType(resources.GetObject("txtSMStext.Font"), System.Drawing.Font)
		Me.txtSMStext.ImeMode = CType(resources.GetObject("txtSMStext.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtSMStext.Location = CType(resources.GetObject("txtSMStext.Location"), System.Drawing.Point)
		Me.txtSMStext.MaxLength = CType(resources.GetObject("txtSMStext.MaxLength"), Integer)
		Me.txtSMStext.Multiline = CType(resources.GetObject("txtSMStext.Multiline"), Boolean)
		Me.txtSMStext.Name = "txtSMStext"
		Me.txtSMStext.PasswordChar = CType(resources.GetObject("txtSMStext.PasswordChar"), Char)
		Me.txtSMStext.RightToLeft = CType(resources.GetObject("txtSMStext.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtSMStext.ScrollBars = CType(resources.GetObject("txtSMStext.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.txtSMStext.Size = CType(resources.GetObject("txtSMStext.Size"), System.Drawing.Size)
		Me.txtSMStext.TabIndex = CType(resources.GetObject("txtSMStext.TabIndex"), Integer)
		Me.txtSMStext.Text = resources.GetString("txtSMStext.Text")
		Me.txtSMStext.TextAlign = CType(resources.GetObject("txtSMStext.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ToolTip1.SetToolTip(Me.txtSMStext, resources.GetString("txtSMStext.ToolTip"))
		Me.txtSMStext.Visible = CType(resources.GetObject("txtSMStext.Visible"), Boolean)
		Me.txtSMStext.WordWrap = CType(resources.GetObject("txtSMStext.WordWrap"), Boolean)
		'
		'Label4
		'
		Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
		Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
		Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
		Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
		Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
		Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
		Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
		Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
		Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
		Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
		Me.Label4.Text = resources.GetString("Label4.Text")
		Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
		Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
		'
		'Label3
		'
		Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
		Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
		Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
		Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
		Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
		Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
		Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
		Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
		Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
		Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
		Me.Label3.Text = resources.GetString("Label3.Text")
		Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
		Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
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
		'cboSMSdate
		'
		Me.cboSMSdate.AccessibleDescription = resources.GetString("cboSMSdate.AccessibleDescription")
		Me.cboSMSdate.AccessibleName = resources.GetString("cboSMSdate.AccessibleName")
		Me.cboSMSdate.Anchor = CType(resources.GetObject("cboSMSdate.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.cboSMSdate.BackgroundImage = CType(resources.GetObject("cboSMSdate.BackgroundImage"), System.Drawing.Image)
		Me.cboSMSdate.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cboSMSdate.Dock = CType(resources.GetObject("cboSMSdate.Dock"), System.Windows.Forms.DockStyle)
		Me.cboSMSdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSMSdate.Enabled = CType(resources.GetObject("cboSMSdate.Enabled"), Boolean)
		Me.cboSMSdate.Font = CType(resources.GetObject("cboSMSdate.Font"), System.Drawing.Font)
		Me.cboSMSdate.ImeMode = CType(resources.GetObject("cboSMSdate.ImeMode"), System.Windows.Forms.ImeMode)
		Me.cboSMSdate.IntegralHeight = CType(resources.GetObject("cboSMSdate.IntegralHeight"), Boolean)
		Me.cboSMSdate.ItemHeight = CType(resources.GetObject("cboSMSdate.ItemHeight"), Integer)
		Me.cboSMSdate.Items.AddRange(New Object() {resources.GetString("cboSMSdate.Items"), resources.GetString("cboSMSdate.Items1"), resources.GetString("cboSMSdate.Items2"), resources.GetString("cboSMSdate.Items3"), resources.GetString("cboSMSdate.Items4")})
		Me.cboSMSdate.Location = CType(resources.GetObject("cboSMSdate.Location"), System.Drawing.Point)
		Me.cboSMSdate.MaxDropDownItems = CType(resources.GetObject("cboSMSdate.MaxDropDownItems"), Integer)
		Me.cboSMSdate.MaxLength = CType(resources.GetObject("cboSMSdate.MaxLength"), Integer)
		Me.cboSMSdate.Name = "cboSMSdate"
		Me.cboSMSdate.RightToLeft = CType(resources.GetObject("cboSMSdate.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.cboSMSdate.Size = CType(resources.GetObject("cboSMSdate.Size"), System.Drawing.Size)
		Me.cboSMSdate.TabIndex = CType(resources.GetObject("cboSMSdate.TabIndex"), Integer)
		Me.cboSMSdate.Text = resources.GetString("cboSMSdate.Text")
		Me.ToolTip1.SetToolTip(Me.cboSMSdate, resources.GetString("cboSMSdate.ToolTip"))
		Me.cboSMSdate.Visible = CType(resources.GetObject("cboSMSdate.Visible"), Boolean)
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
		'cboSMStype
		'
		Me.cboSMStype.AccessibleDescription = resources.GetString("cboSMStype.AccessibleDescription")
		Me.cboSMStype.AccessibleName = resources.GetString("cboSMStype.AccessibleName")
		Me.cboSMStype.Anchor = CType(resources.GetObject("cboSMStype.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.cboSMStype.BackgroundImage = CType(resources.GetObject("cboSMStype.BackgroundImage"), System.Drawing.Image)
		Me.cboSMStype.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cboSMStype.Dock = CType(resources.GetObject("cboSMStype.Dock"), System.Windows.Forms.DockStyle)
		Me.cboSMStype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSMStype.Enabled = CType(resources.GetObject("cboSMStype.Enabled"), Boolean)
		Me.cboSMStype.Font = CType(resources.GetObject("cboSMStype.Font"), System.Drawing.Font)
		Me.cboSMStype.ImeMode = CType(resources.GetObject("cboSMStype.ImeMode"), System.Windows.Forms.ImeMode)
		Me.cboSMStype.IntegralHeight = CType(resources.GetObject("cboSMStype.IntegralHeight"), Boolean)
		Me.cboSMStype.ItemHeight = CType(resources.GetObject("cboSMStype.ItemHeight"), Integer)
		Me.cboSMStype.Items.AddRange(New Object() {resources.GetString("cboSMStype.Items"), resources.GetString("cboSMStype.Items1"), resources.GetString("cboSMStype.Items2"), resources.GetString("cboSMStype.Items3"), resources.GetString("cboSMStype.Items4"), resources.GetString("cboSMStype.Items5"), resources.GetString("cboSMStype.Items6")})
		Me.cboSMStype.Location = CType(resources.GetObject("cboSMStype.Location"), System.Drawing.Point)
		Me.cboSMStype.MaxDropDownItems = CType(resources.GetObject("cboSMStype.MaxDropDownItems"), Integer)
		Me.cboSMStype.MaxLength = CType(resources.GetObject("cboSMStype.MaxLength"), Integer)
		Me.cboSMStype.Name = "cboSMStype"
		Me.cboSMStype.RightToLeft = CType(resources.GetObject("cboSMStype.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.cboSMStype.Size = CType(resources.GetObject("cboSMStype.Size"), System.Drawing.Size)
		Me.cboSMStype.TabIndex = CType(resources.GetObject("cboSMStype.TabIndex"), Integer)
		Me.cboSMStype.Text = resources.GetString("cboSMStype.Text")
		Me.ToolTip1.SetToolTip(Me.cboSMStype, resources.GetString("cboSMStype.ToolTip"))
		Me.cboSMStype.Visible = CType(resources.GetObject("cboSMStype.Visible"), Boolean)
		'
		'btnDisplay
		'
		Me.btnDisplay.AccessibleDescription = resources.GetString("btnDisplay.AccessibleDescription")
		Me.btnDisplay.AccessibleName = resources.GetString("btnDisplay.AccessibleName")
		Me.btnDisplay.Anchor = CType(resources.GetObject("btnDisplay.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btnDisplay.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.btnDisplay.BackgroundImage = CType(resources.GetObject("btnDisplay.BackgroundImage"), System.Drawing.Image)
		Me.btnDisplay.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnDisplay.Dock = CType(resources.GetObject("btnDisplay.Dock"), System.Windows.Forms.DockStyle)
		Me.btnDisplay.Enabled = CType(resources.GetObject("btnDisplay.Enabled"), Boolean)
		Me.btnDisplay.FlatStyle = CType(resources.GetObject("btnDisplay.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.btnDisplay.Font = CType(resources.GetObject("btnDisplay.Font"), System.Drawing.Font)
		Me.btnDisplay.Image = CType(resources.GetObject("btnDisplay.Image"), System.Drawing.Image)
		Me.btnDisplay.ImageAlign = CType(resources.GetObject("btnDisplay.ImageAlign"), System.Drawing.ContentAlignment)
		Me.btnDisplay.ImageIndex = CType(resources.GetObject("btnDisplay.ImageIndex"), Integer)
		Me.btnDisplay.ImeMode = CType(resources.GetObject("btnDisplay.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btnDisplay.Location = CType(resources.GetObject("btnDisplay.Location"), System.Drawing.Point)
		Me.btnDisplay.Name = "btnDisplay"
		Me.btnDisplay.RightToLeft = CType(resources.GetObject("btnDisplay.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btnDisplay.Size = CType(resources.GetObject("btnDisplay.Size"), System.Drawing.Size)
		Me.btnDisplay.TabIndex = CType(resources.GetObject("btnDisplay.TabIndex"), Integer)
		Me.btnDisplay.Text = resources.GetString("btnDisplay.Text")
		Me.btnDisplay.TextAlign = CType(resources.GetObject("btnDisplay.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.btnDisplay, resources.GetString("btnDisplay.ToolTip"))
		Me.btnDisplay.Visible = CType(resources.GetObject("btnDisplay.Visible"), Boolean)
		'
		'dtpFrom
		'
		Me.dtpFrom.AccessibleDescription = resources.GetString("dtpFrom.AccessibleDescription")
		Me.dtpFrom.AccessibleName = resources.GetString("dtpFrom.AccessibleName")
		Me.dtpFrom.Anchor = CType(resources.GetObject("dtpFrom.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.dtpFrom.BackgroundImage = CType(resources.GetObject("dtpFrom.BackgroundImage"), System.Drawing.Image)
		Me.dtpFrom.CalendarFont = CType(resources.GetObject("dtpFrom.CalendarFont"), System.Drawing.Font)
		Me.dtpFrom.Cursor = System.Windows.Forms.Cursors.Hand
		Me.dtpFrom.CustomFormat = "dd/MM/yyyy"
		Me.dtpFrom.Dock = CType(resources.GetObject("dtpFrom.Dock"), System.Windows.Forms.DockStyle)
		Me.dtpFrom.DropDownAlign = CType(resources.GetObject("dtpFrom.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.dtpFrom.Enabled = CType(resources.GetObject("dtpFrom.Enabled"), Boolean)
		Me.dtpFrom.Font = CType(resources.GetObject("dtpFrom.Font"), System.Drawing.Font)
		Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.dtpFrom.ImeMode = CType(resources.GetObject("dtpFrom.ImeMode"), System.Windows.Forms.ImeMode)
		Me.dtpFrom.Location = CType(resources.GetObject("dtpFrom.Location"), System.Drawing.Point)
		Me.dtpFrom.Name = "dtpFrom"
		Me.dtpFrom.RightToLeft = CType(resources.GetObject("dtpFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.dtpFrom.ShowUpDown = True
		Me.dtpFrom.Size = CType(resources.GetObject("dtpFrom.Size"), System.Drawing.Size)
		Me.dtpFrom.TabIndex = CType(resources.GetObject("dtpFrom.TabIndex"), Integer)
		Me.ToolTip1.SetToolTip(Me.dtpFrom, resources.GetString("dtpFrom.ToolTip"))
		Me.dtpFrom.Visible = CType(resources.GetObject("dtpFrom.Visible"), Boolean)
		'
		'btnCharts
		'
		Me.btnCharts.AccessibleDescription = resources.GetString("btnCharts.AccessibleDescription")
		Me.btnCharts.AccessibleName = resources.GetString("btnCharts.AccessibleName")
		Me.btnCharts.Anchor = CType(resources.GetObject("btnCharts.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btnCharts.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.btnCharts.BackgroundImage = CType(resources.GetObject("btnCharts.BackgroundImage"), System.Drawing.Image)
		Me.btnCharts.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnCharts.Dock = CType(resources.GetObject("btnCharts.Dock"), System.Windows.Forms.DockStyle)
		Me.btnCharts.Enabled = CType(resources.GetObject("btnCharts.Enabled"), Boolean)
		Me.btnCharts.FlatStyle = CType(resources.GetObject("btnCharts.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.btnCharts.Font = CType(resources.GetObject("btnCharts.Font"), System.Drawing.Font)
		Me.btnCharts.Image = CType(resources.GetObject("btnCharts.Image"), System.Drawing.Image)
		Me.btnCharts.ImageAlign = CType(resources.GetObject("btnCharts.ImageAlign"), System.Drawing.ContentAlignment)
		Me.btnCharts.ImageIndex = CType(resources.GetObject("btnCharts.ImageIndex"), Integer)
		Me.btnCharts.ImeMode = CType(resources.GetObject("btnCharts.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btnCharts.Location = CType(resources.GetObject("btnCharts.Location"), System.Drawing.Point)
		Me.btnCharts.Name = "btnCharts"
		Me.btnCharts.RightToLeft = CType(resources.GetObject("btnCharts.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btnCharts.Size = CType(resources.GetObject("btnCharts.Size"), System.Drawing.Size)
		Me.btnCharts.TabIndex = CType(resources.GetObject("btnCharts.TabIndex"), Integer)
		Me.btnCharts.Text = resources.GetString("btnCharts.Text")
		Me.btnCharts.TextAlign = CType(resources.GetObject("btnCharts.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.btnCharts, resources.GetString("btnCharts.ToolTip"))
		Me.btnCharts.Visible = CType(resources.GetObject("btnCharts.Visible"), Boolean)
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
		Me.ProgressBar1.Visible = CType(resources.GetObject("ProgressBar1.Visible"), Boolean)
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
		'GroupBox2
		'
		Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
		Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
		Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox2.Controls.Add(Me.lblUserSMS)
		Me.GroupBox2.Controls.Add(Me.lblAdminSMS)
		Me.GroupBox2.Controls.Add(Me.lblFailedSMS)
		Me.GroupBox2.Controls.Add(Me.lblInfoSMS)
		Me.GroupBox2.Controls.Add(Me.lblSentSMS)
		Me.GroupBox2.Controls.Add(Me.lblReceivedSMS)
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
		'lblUserSMS
		'
		Me.lblUserSMS.AccessibleDescription = resources.GetString("lblUserSMS.AccessibleDescription")
		Me.lblUserSMS.AccessibleName = resources.GetString("lblUserSMS.AccessibleName")
		Me.lblUserSMS.Anchor = CType(resources.GetObject("lblUserSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblUserSMS.AutoSize = CType(resources.GetObject("lblUserSMS.AutoSize"), Boolean)
		Me.lblUserSMS.Dock = CType(resources.GetObject("lblUserSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblUserSMS.Enabled = CType(resources.GetObject("lblUserSMS.Enabled"), Boolean)
		Me.lblUserSMS.Font = CType(resources.GetObject("lblUserSMS.Font"), System.Drawing.Font)
		Me.lblUserSMS.ForeColor = System.Drawing.Color.Gray
		Me.lblUserSMS.Image = CType(resources.GetObject("lblUserSMS.Image"), System.Drawing.Image)
		Me.lblUserSMS.ImageAlign = CType(resources.GetObject("lblUserSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblUserSMS.ImageIndex = CType(resources.GetObject("lblUserSMS.ImageIndex"), Integer)
		Me.lblUserSMS.ImeMode = CType(resources.GetObject("lblUserSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblUserSMS.Location = CType(resources.GetObject("lblUserSMS.Location"), System.Drawing.Point)
		Me.lblUserSMS.Name = "lblUserSMS"
		Me.lblUserSMS.RightToLeft = CType(resources.GetObject("lblUserSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblUserSMS.Size = CType(resources.GetObject("lblUserSMS.Size"), System.Drawing.Size)
		Me.lblUserSMS.TabIndex = CType(resources.GetObject("lblUserSMS.TabIndex"), Integer)
		Me.lblUserSMS.Text = resources.GetString("lblUserSMS.Text")
		Me.lblUserSMS.TextAlign = CType(resources.GetObject("lblUserSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblUserSMS, resources.GetString("lblUserSMS.ToolTip"))
		Me.lblUserSMS.Visible = CType(resources.GetObject("lblUserSMS.Visible"), Boolean)
		'
		'lblAdminSMS
		'
		Me.lblAdminSMS.AccessibleDescription = resources.GetString("lblAdminSMS.AccessibleDescription")
		Me.lblAdminSMS.AccessibleName = resources.GetString("lblAdminSMS.AccessibleName")
		Me.lblAdminSMS.Anchor = CType(resources.GetObject("lblAdminSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblAdminSMS.AutoSize = CType(resources.GetObject("lblAdminSMS.AutoSize"), Boolean)
		Me.lblAdminSMS.Dock = CType(resources.GetObject("lblAdminSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblAdminSMS.Enabled = CType(resources.GetObject("lblAdminSMS.Enabled"), Boolean)
		Me.lblAdminSMS.Font = CType(resources.GetObject("lblAdminSMS.Font"), System.Drawing.Font)
		Me.lblAdminSMS.ForeColor = System.Drawing.Color.Brown
		Me.lblAdminSMS.Image = CType(resources.GetObject("lblAdminSMS.Image"), System.Drawing.Image)
		Me.lblAdminSMS.ImageAlign = CType(resources.GetObject("lblAdminSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblAdminSMS.ImageIndex = CType(resources.GetObject("lblAdminSMS.ImageIndex"), Integer)
		Me.lblAdminSMS.ImeMode = CType(resources.GetObject("lblAdminSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblAdminSMS.Location = CType(resources.GetObject("lblAdminSMS.Location"), System.Drawing.Point)
		Me.lblAdminSMS.Name = "lblAdminSMS"
		Me.lblAdminSMS.RightToLeft = CType(resources.GetObject("lblAdminSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblAdminSMS.Size = CType(resources.GetObject("lblAdminSMS.Size"), System.Drawing.Size)
		Me.lblAdminSMS.TabIndex = CType(resources.GetObject("lblAdminSMS.TabIndex"), Integer)
		Me.lblAdminSMS.Text = resources.GetString("lblAdminSMS.Text")
		Me.lblAdminSMS.TextAlign = CType(resources.GetObject("lblAdminSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblAdminSMS, resources.GetString("lblAdminSMS.ToolTip"))
		Me.lblAdminSMS.Visible = CType(resources.GetObject("lblAdminSMS.Visible"), Boolean)
		'
		'lblFailedSMS
		'
		Me.lblFailedSMS.AccessibleDescription = resources.GetString("lblFailedSMS.AccessibleDescription")
		Me.lblFailedSMS.AccessibleName = resources.GetString("lblFailedSMS.AccessibleName")
		Me.lblFailedSMS.Anchor = CType(resources.GetObject("lblFailedSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblFailedSMS.AutoSize = CType(resources.GetObject("lblFailedSMS.AutoSize"), Boolean)
		Me.lblFailedSMS.Dock = CType(resources.GetObject("lblFailedSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblFailedSMS.Enabled = CType(resources.GetObject("lblFailedSMS.Enabled"), Boolean)
		Me.lblFailedSMS.Font = CType(resources.GetObject("lblFailedSMS.Font"), System.Drawing.Font)
		Me.lblFailedSMS.ForeColor = System.Drawing.Color.Red
		Me.lblFailedSMS.Image = CType(resources.GetObject("lblFailedSMS.Image"), System.Drawing.Image)
		Me.lblFailedSMS.ImageAlign = CType(resources.GetObject("lblFailedSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblFailedSMS.ImageIndex = CType(resources.GetObject("lblFailedSMS.ImageIndex"), Integer)
		Me.lblFailedSMS.ImeMode = CType(resources.GetObject("lblFailedSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblFailedSMS.Location = CType(resources.GetObject("lblFailedSMS.Location"), System.Drawing.Point)
		Me.lblFailedSMS.Name = "lblFailedSMS"
		Me.lblFailedSMS.RightToLeft = CType(resources.GetObject("lblFailedSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblFailedSMS.Size = CType(resources.GetObject("lblFailedSMS.Size"), System.Drawing.Size)
		Me.lblFailedSMS.TabIndex = CType(resources.GetObject("lblFailedSMS.TabIndex"), Integer)
		Me.lblFailedSMS.Text = resources.GetString("lblFailedSMS.Text")
		Me.lblFailedSMS.TextAlign = CType(resources.GetObject("lblFailedSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblFailedSMS, resources.GetString("lblFailedSMS.ToolTip"))
		Me.lblFailedSMS.Visible = CType(resources.GetObject("lblFailedSMS.Visible"), Boolean)
		'
		'lblInfoSMS
		'
		Me.lblInfoSMS.AccessibleDescription = resources.GetString("lblInfoSMS.AccessibleDescription")
		Me.lblInfoSMS.AccessibleName = resources.GetString("lblInfoSMS.AccessibleName")
		Me.lblInfoSMS.Anchor = CType(resources.GetObject("lblInfoSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblInfoSMS.AutoSize = CType(resources.GetObject("lblInfoSMS.AutoSize"), Boolean)
		Me.lblInfoSMS.Dock = CType(resources.GetObject("lblInfoSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblInfoSMS.Enabled = CType(resources.GetObject("lblInfoSMS.Enabled"), Boolean)
		Me.lblInfoSMS.Font = CType(resources.GetObject("lblInfoSMS.Font"), System.Drawing.Font)
		Me.lblInfoSMS.ForeColor = System.Drawing.Color.Orange
		Me.lblInfoSMS.Image = CType(resources.GetObject("lblInfoSMS.Image"), System.Drawing.Image)
		Me.lblInfoSMS.ImageAlign = CType(resources.GetObject("lblInfoSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblInfoSMS.ImageIndex = CType(resources.GetObject("lblInfoSMS.ImageIndex"), Integer)
		Me.lblInfoSMS.ImeMode = CType(resources.GetObject("lblInfoSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblInfoSMS.Location = CType(resources.GetObject("lblInfoSMS.Location"), System.Drawing.Point)
		Me.lblInfoSMS.Name = "lblInfoSMS"
		Me.lblInfoSMS.RightToLeft = CType(resources.GetObject("lblInfoSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblInfoSMS.Size = CType(resources.GetObject("lblInfoSMS.Size"), System.Drawing.Size)
		Me.lblInfoSMS.TabIndex = CType(resources.GetObject("lblInfoSMS.TabIndex"), Integer)
		Me.lblInfoSMS.Text = resources.GetString("lblInfoSMS.Text")
		Me.lblInfoSMS.TextAlign = CType(resources.GetObject("lblInfoSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblInfoSMS, resources.GetString("lblInfoSMS.ToolTip"))
		Me.lblInfoSMS.Visible = CType(resources.GetObject("lblInfoSMS.Visible"), Boolean)
		'
		'lblSentSMS
		'
		Me.lblSentSMS.AccessibleDescription = resources.GetString("lblSentSMS.AccessibleDescription")
		Me.lblSentSMS.AccessibleName = resources.GetString("lblSentSMS.AccessibleName")
		Me.lblSentSMS.Anchor = CType(resources.GetObject("lblSentSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblSentSMS.AutoSize = CType(resources.GetObject("lblSentSMS.AutoSize"), Boolean)
		Me.lblSentSMS.Dock = CType(resources.GetObject("lblSentSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblSentSMS.Enabled = CType(resources.GetObject("lblSentSMS.Enabled"), Boolean)
		Me.lblSentSMS.Font = CType(resources.GetObject("lblSentSMS.Font"), System.Drawing.Font)
		Me.lblSentSMS.ForeColor = System.Drawing.Color.Blue
		Me.lblSentSMS.Image = CType(resources.GetObject("lblSentSMS.Image"), System.Drawing.Image)
		Me.lblSentSMS.ImageAlign = CType(resources.GetObject("lblSentSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblSentSMS.ImageIndex = CType(resources.GetObject("lblSentSMS.ImageIndex"), Integer)
		Me.lblSentSMS.ImeMode = CType(resources.GetObject("lblSentSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblSentSMS.Location = CType(resources.GetObject("lblSentSMS.Location"), System.Drawing.Point)
		Me.lblSentSMS.Name = "lblSentSMS"
		Me.lblSentSMS.RightToLeft = CType(resources.GetObject("lblSentSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblSentSMS.Size = CType(resources.GetObject("lblSentSMS.Size"), System.Drawing.Size)
		Me.lblSentSMS.TabIndex = CType(resources.GetObject("lblSentSMS.TabIndex"), Integer)
		Me.lblSentSMS.Text = resources.GetString("lblSentSMS.Text")
		Me.lblSentSMS.TextAlign = CType(resources.GetObject("lblSentSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblSentSMS, resources.GetString("lblSentSMS.ToolTip"))
		Me.lblSentSMS.Visible = CType(resources.GetObject("lblSentSMS.Visible"), Boolean)
		'
		'lblReceivedSMS
		'
		Me.lblReceivedSMS.AccessibleDescription = resources.GetString("lblReceivedSMS.AccessibleDescription")
		Me.lblReceivedSMS.AccessibleName = resources.GetString("lblReceivedSMS.AccessibleName")
		Me.lblReceivedSMS.Anchor = CType(resources.GetObject("lblReceivedSMS.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblReceivedSMS.AutoSize = CType(resources.GetObject("lblReceivedSMS.AutoSize"), Boolean)
		Me.lblReceivedSMS.Dock = CType(resources.GetObject("lblReceivedSMS.Dock"), System.Windows.Forms.DockStyle)
		Me.lblReceivedSMS.Enabled = CType(resources.GetObject("lblReceivedSMS.Enabled"), Boolean)
		Me.lblReceivedSMS.Font = CType(resources.GetObject("lblReceivedSMS.Font"), System.Drawing.Font)
		Me.lblReceivedSMS.ForeColor = System.Drawing.Color.Green
		Me.lblReceivedSMS.Image = CType(resources.GetObject("lblReceivedSMS.Image"), System.Drawing.Image)
		Me.lblReceivedSMS.ImageAlign = CType(resources.GetObject("lblReceivedSMS.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblReceivedSMS.ImageIndex = CType(resources.GetObject("lblReceivedSMS.ImageIndex"), Integer)
		Me.lblReceivedSMS.ImeMode = CType(resources.GetObject("lblReceivedSMS.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblReceivedSMS.Location = CType(resources.GetObject("lblReceivedSMS.Location"), System.Drawing.Point)
		Me.lblReceivedSMS.Name = "lblReceivedSMS"
		Me.lblReceivedSMS.RightToLeft = CType(resources.GetObject("lblReceivedSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblReceivedSMS.Size = CType(resources.GetObject("lblReceivedSMS.Size"), System.Drawing.Size)
		Me.lblReceivedSMS.TabIndex = CType(resources.GetObject("lblReceivedSMS.TabIndex"), Integer)
		Me.lblReceivedSMS.Text = resources.GetString("lblReceivedSMS.Text")
		Me.lblReceivedSMS.TextAlign = CType(resources.GetObject("lblReceivedSMS.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblReceivedSMS, resources.GetString("lblReceivedSMS.ToolTip"))
		Me.lblReceivedSMS.Visible = CType(resources.GetObject("lblReceivedSMS.Visible"), Boolean)
		'
		'frmDataSMS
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
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.ProgressBar1)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.lvwSMSdata)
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
		Me.Name = "frmDataSMS"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
