Option Strict Off
Option Explicit On
Partial Class frmAdminCtrl
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtAdminPhoneNo As System.Windows.Forms.TextBox
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents lvwAdminCtrl As System.Windows.Forms.ListView
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btnDelete As System.Windows.Forms.Button
	Friend WithEvents btnChange As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents cboAction As System.Windows.Forms.ComboBox
	Friend WithEvents txtSmsStartText As System.Windows.Forms.TextBox
	Friend WithEvents lblExample As System.Windows.Forms.Label
	Friend WithEvents lblExample2 As System.Windows.Forms.Label
	Friend WithEvents chkEnabled As System.Windows.Forms.CheckBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAdminCtrl))
		Me.Label1 = New System.Windows.Forms.Label
		Me.txtAdminPhoneNo = New System.Windows.Forms.TextBox
		Me.btnSave = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.lvwAdminCtrl = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.lblExample2 = New System.Windows.Forms.Label
		Me.lblExample = New System.Windows.Forms.Label
		Me.cboAction = New System.Windows.Forms.ComboBox
		Me.txtSmsStartText = New System.Windows.Forms.TextBox
		Me.btnDelete = New System.Windows.Forms.Button
		Me.btnChange = New System.Windows.Forms.Button
		Me.btnAdd = New System.Windows.Forms.Button
		Me.chkEnabled = New System.Windows.Forms.CheckBox
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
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
		'txtAdminPhoneNo
		'
		Me.txtAdminPhoneNo.AccessibleDescription = resources.GetString("txtAdminPhoneNo.AccessibleDescription")
		Me.txtAdminPhoneNo.AccessibleName = resources.GetString("txtAdminPhoneNo.AccessibleName")
		Me.txtAdminPhoneNo.Anchor = CType(resources.GetObject("txtAdminPhoneNo.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtAdminPhoneNo.AutoSize = CType(resources.GetObject("txtAdminPhoneNo.AutoSize"), Boolean)
		Me.txtAdminPhoneNo.BackgroundImage = CType(resources.GetObject("txtAdminPhoneNo.BackgroundImage"), System.Drawing.Image)
		Me.txtAdminPhoneNo.Dock = CType(resources.GetObject("txtAdminPhoneNo.Dock"), System.Windows.Forms.DockStyle)
		Me.txtAdminPhoneNo.Enabled = CType(resources.GetObject("txtAdminPhoneNo.Enabled"), Boolean)
		Me.txtAdminPhoneNo.Font = CType(resources.GetObject("txtAdminPhoneNo.Font"), System.Drawing.Font)
		Me.txtAdminPhoneNo.ImeMode = CType(resources.GetObject("txtAdminPhoneNo.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtAdminPhoneNo.Location = CType(resources.GetObject("txtAdminPhoneNo.Location"), System.Drawing.Point)
		Me.txtAdminPhoneNo.MaxLength = CType(resources.GetObject("txtAdminPhoneNo.MaxLength"), Integer)
		Me.txtAdminPhoneNo.Multiline = CType(resources.GetObject("txtAdminPhoneNo.Multiline"), Boolean)
		Me.txtAdminPhoneNo.Name = "txtAdminPhoneNo"
		Me.txtAdminPhoneNo.PasswordChar = CType(resources.GetObject("txtAdminPhoneNo.PasswordChar"), Char)
		Me.txtAdminPhoneNo.RightToLeft = CType(resources.GetObject("txtAdminPhoneNo.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtAdminPhoneNo.ScrollBars = CType(resources.GetObject("txtAdminPhoneNo.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.txtAdminPhoneNo.Size = CType(resources.GetObject("txtAdminPhoneNo.Size"), System.Drawing.Size)
		Me.txtAdminPhoneNo.TabIndex = CType(resources.GetObject("txtAdminPhoneNo.TabIndex"), Integer)
		Me.txtAdminPhoneNo.Text = resources.GetString("txtAdminPhoneNo.Text")
		Me.txtAdminPhoneNo.TextAlign = CType(resources.GetObject("txtAdminPhoneNo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ToolTip1.SetToolTip(Me.txtAdminPhoneNo, resources.GetString("txtAdminPhoneNo.ToolTip"))
		Me.txtAdminPhoneNo.Visible = CType(resources.GetObject("txtAdminPhoneNo.Visible"), Boolean)
		Me.txtAdminPhoneNo.WordWrap = CType(resources.GetObject("txtAdminPhoneNo.WordWrap"), Boolean)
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
		'lvwAdminCtrl
		'
		Me.lvwAdminCtrl.AccessibleDescription = resources.GetString("lvwAdminCtrl.AccessibleDescription")
		Me.lvwAdminCtrl.AccessibleName = resources.GetString("lvwAdminCtrl.AccessibleName")
		Me.lvwAdminCtrl.Alignment = CType(resources.GetObject("lvwAdminCtrl.Alignment"), System.Windows.Forms.ListViewAlignment)
		Me.lvwAdminCtrl.Anchor = CType(resources.GetObject("lvwAdminCtrl.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lvwAdminCtrl.BackgroundImage = CType(resources.GetObject("lvwAdminCtrl.BackgroundImage"), System.Drawing.Image)
		Me.lvwAdminCtrl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
		Me.lvwAdminCtrl.Dock = CType(resources.GetObject("lvwAdminCtrl.Dock"), System.Windows.Forms.DockStyle)
		Me.lvwAdminCtrl.Enabled = CType(resources.GetObject("lvwAdminCtrl.Enabled"), Boolean)
		Me.lvwAdminCtrl.Font = CType(resources.GetObject("lvwAdminCtrl.Font"), System.Drawing.Font)
		Me.lvwAdminCtrl.FullRowSelect = True
		Me.lvwAdminCtrl.GridLines = True
		Me.lvwAdminCtrl.HideSelection = False
		Me.lvwAdminCtrl.ImeMode = CType(resources.GetObject("lvwAdminCtrl.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lvwAdminCtrl.LabelWrap = CType(resources.GetObject("lvwAdminCtrl.LabelWrap"), Boolean)
		Me.lvwAdminCtrl.Location = CType(resources.GetObject("lvwAdminCtrl.Location"), System.Drawing.Point)
		Me.lvwAdminCtrl.MultiSelect = False
		Me.lvwAdminCtrl.Name = "lvwAdminCtrl"
		Me.lvwAdminCtrl.RightToLeft = CType(resources.GetObject("lvwAdminCtrl.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lvwAdminCtrl.Size = CType(resources.GetObject("lvwAdminCtrl.Size"), System.Drawing.Size)
		Me.lvwAdminCtrl.TabIndex = CType(resources.GetObject("lvwAdminCtrl.TabIndex"), Integer)
		Me.lvwAdminCtrl.Text = resources.GetString("lvwAdminCtrl.Text")
		Me.ToolTip1.SetToolTip(Me.lvwAdminCtrl, resources.GetString("lvwAdminCtrl.ToolTip"))
		Me.lvwAdminCtrl.View = System.Windows.Forms.View.Details
		Me.lvwAdminCtrl.Visible = CType(resources.GetObject("lvwAdminCtrl.Visible"), Boolean)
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
		'GroupBox1
		'
		Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
		Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
		Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox1.Controls.Add(Me.lblExample2)
		Me.GroupBox1.Controls.Add(Me.lblExample)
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
		'lblExample2
		'
		Me.lblExample2.AccessibleDescription = resources.GetString("lblExample2.AccessibleDescription")
		Me.lblExample2.AccessibleName = resources.GetString("lblExample2.AccessibleName")
		Me.lblExample2.Anchor = CType(resources.GetObject("lblExample2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblExample2.AutoSize = CType(resources.GetObject("lblExample2.AutoSize"), Boolean)
		Me.lblExample2.Dock = CType(resources.GetObject("lblExample2.Dock"), System.Windows.Forms.DockStyle)
		Me.lblExample2.Enabled = CType(resources.GetObject("lblExample2.Enabled"), Boolean)
		Me.lblExample2.Font = CType(resources.GetObject("lblExample2.Font"), System.Drawing.Font)
		Me.lblExample2.Image = CType(resources.GetObject("lblExample2.Image"), System.Drawing.Image)
		Me.lblExample2.ImageAlign = CType(resources.GetObject("lblExample2.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblExample2.ImageIndex = CType(resources.GetObject("lblExample2.ImageIndex"), Integer)
		Me.lblExample2.ImeMode = CType(resources.GetObject("lblExample2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblExample2.Location = CType(resources.GetObject("lblExample2.Location"), System.Drawing.Point)
		Me.lblExample2.Name = "lblExample2"
		Me.lblExample2.RightToLeft = CType(resources.GetObject("lblExample2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblExample2.Size = CType(resources.GetObject("lblExample2.Size"), System.Drawing.Size)
		Me.lblExample2.TabIndex = CType(resources.GetObject("lblExample2.TabIndex"), Integer)
		Me.lblExample2.Text = resources.GetString("lblExample2.Text")
		Me.lblExample2.TextAlign = CType(resources.GetObject("lblExample2.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblExample2, resources.GetString("lblExample2.ToolTip"))
		Me.lblExample2.Visible = CType(resources.GetObject("lblExample2.Visible"), Boolean)
		'
		'lblExample
		'
		Me.lblExample.AccessibleDescription = resources.GetString("lblExample.AccessibleDescription")
		Me.lblExample.AccessibleName = resources.GetString("lblExample.AccessibleName")
		Me.lblExample.Anchor = CType(resources.GetObject("lblExample.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblExample.AutoSize = CType(resources.GetObject("lblExample.AutoSize"), Boolean)
		Me.lblExample.Dock = CType(resources.GetObject("lblExample.Dock"), System.Windows.Forms.DockStyle)
		Me.lblExample.Enabled = CType(resources.GetObject("lblExample.Enabled"), Boolean)
		Me.lblExample.Font = CType(resources.GetObject("lblExample.Font"), System.Drawing.Font)
		Me.lblExample.Image = CType(resources.GetObject("lblExample.Image"), System.Drawing.Image)
		Me.lblExample.ImageAlign = CType(resources.GetObject("lblExample.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblExample.ImageIndex = CType(resources.GetObject("lblExample.ImageIndex"), Integer)
		Me.lblExample.ImeMode = CType(resources.GetObject("lblExample.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblExample.Location = CType(resources.GetObject("lblExample.Location"), System.Drawing.Point)
		Me.lblExample.Name = "lblExample"
		Me.lblExample.RightToLeft = CType(resources.GetObject("lblExample.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblExample.Size = CType(resources.GetObject("lblExample.Size"), System.Drawing.Size)
		Me.lblExample.TabIndex = CType(resources.GetObject("lblExample.TabIndex"), Integer)
		Me.lblExample.Text = resources.GetString("lblExample.Text")
		Me.lblExample.TextAlign = CType(resources.GetObject("lblExample.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.lblExample, resources.GetString("lblExample.ToolTip"))
		Me.lblExample.Visible = CType(resources.GetObject("lblExample.Visible"), Boolean)
		'
		'cboAction
		'
		Me.cboAction.AccessibleDescription = resources.GetString("cboAction.AccessibleDescription")
		Me.cboAction.AccessibleName = resources.GetString("cboAction.AccessibleName")
		Me.cboAction.Anchor = CType(resources.GetObject("cboAction.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.cboAction.BackgroundImage = CType(resources.GetObject("cboAction.BackgroundImage"), System.Drawing.Image)
		Me.cboAction.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cboAction.Dock = CType(resources.GetObject("cboAction.Dock"), System.Windows.Forms.DockStyle)
		Me.cboAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboAction.Enabled = CType(resources.GetObject("cboAction.Enabled"), Boolean)
		Me.cboAction.Font = CType(resources.GetObject("cboAction.Font"), System.Drawing.Font)
		Me.cboAction.ImeMode = CType(resources.GetObject("cboAction.ImeMode"), System.Windows.Forms.ImeMode)
		Me.cboAction.IntegralHeight = CType(resources.GetObject("cboAction.IntegralHeight"), Boolean)
		Me.cboAction.ItemHeight = CType(resources.GetObject("cboAction.ItemHeight"), Integer)
		Me.cboAction.Items.AddRange(New Object() {resources.GetString("cboAction.Items"), resources.GetString("cboAction.Items1"), resources.GetString("cboAction.Items2"), resources.GetString("cboAction.Items3"), resources.GetString("cboAction.Items4"), resources.GetString("cboAction.Items5"), resources.GetString("cboAction.Items6")})
		Me.cboAction.Location = CType(resources.GetObject("cboAction.Location"), System.Drawing.Point)
		Me.cboAction.MaxDropDownItems = CType(resources.GetObject("cboAction.MaxDropDownItems"), Integer)
		Me.cboAction.MaxLength = CType(resources.GetObject("cboAction.MaxLength"), Integer)
		Me.cboAction.Name = "cboAction"
		Me.cboAction.RightToLeft = CType(resources.GetObject("cboAction.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.cboAction.Size = CType(resources.GetObject("cboAction.Size"), System.Drawing.Size)
		Me.cboAction.TabIndex = CType(resources.GetObject("cboAction.TabIndex"), Integer)
		Me.cboAction.Text = resources.GetString("cboAction.Text")
		Me.ToolTip1.SetToolTip(Me.cboAction, resources.GetString("cboAction.ToolTip"))
		Me.cboAction.Visible = CType(resources.GetObject("cboAction.Visible"), Boolean)
		'
		'txtSmsStartText
		'
		Me.txtSmsStartText.AccessibleDescription = resources.GetString("txtSmsStartText.AccessibleDescription")
		Me.txtSmsStartText.AccessibleName = resources.GetString("txtSmsStartText.AccessibleName")
		Me.txtSmsStartText.Anchor = CType(resources.GetObject("txtSmsStartText.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtSmsStartText.AutoSize = CType(resources.GetObject("txtSmsStartText.AutoSize"), Boolean)
		Me.txtSmsStartText.BackgroundImage = CType(resources.GetObject("txtSmsStartText.BackgroundImage"), System.Drawing.Image)
		Me.txtSmsStartText.Dock = CType(resources.GetObject("txtSmsStartText.Dock"), System.Windows.Forms.DockStyle)
		Me.txtSmsStartText.Enabled = CType(resources.GetObject("txtSmsStartText.Enabled"), Boolean)
		Me.txtSmsStartText.Font = CType(resources.GetObject("txtSmsStartText.Font"), System.Drawing.Font)
		Me.txtSmsStartText.ImeMode = CType(resources.GetObject("txtSmsStartText.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtSmsStartText.Location = CType(resources.GetObject("txtSmsStartText.Location"), System.Drawing.Point)
		Me.txtSmsStartText.MaxLength = CType(resources.GetObject("txtSmsStartText.MaxLength"), Integer)
		Me.txtSmsStartText.Multiline = CType(resources.GetObject("txtSmsStartText.Multiline"), Boolean)
		Me.txtSmsStartText.Name = "txtSmsStartText"
		Me.txtSmsStartText.PasswordChar = CType(resources.GetObject("txtSmsStartText.PasswordChar"), Char)
		Me.txtSmsStartText.RightToLeft = CType(resources.GetObject("txtSmsStartText.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtSmsStartText.ScrollBars = CType(resources.GetObject("txtSmsStartText.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.txtSmsStartText.Size = CType(resources.GetObject("txtSmsStartText.Size"), System.Drawing.Size)
		Me.txtSmsStartText.TabIndex = CType(resources.GetObject("txtSmsStartText.TabIndex"), Integer)
		Me.txtSmsStartText.Text = resources.GetString("txtSmsStartText.Text")
		Me.txtSmsStartText.TextAlign = CType(resources.GetObject("txtSmsStartText.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ToolTip1.SetToolTip(Me.txtSmsStartText, resources.GetString("txtSmsStartText.ToolTip"))
		Me.txtSmsStartText.Visible = CType(resources.GetObject("txtSmsStartText.Visible"), Boolean)
		Me.txtSmsStartText.WordWrap = CType(resources.GetObject("txtSmsStartText.WordWrap"), Boolean)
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
		'chkEnabled
		'
		Me.chkEnabled.AccessibleDescription = resources.GetString("chkEnabled.AccessibleDescription")
		Me.chkEnabled.AccessibleName = resources.GetString("chkEnabled.AccessibleName")
		Me.chkEnabled.Anchor = CType(resources.GetObject("chkEnabled.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.chkEnabled.Appearance = CType(resources.GetObject("chkEnabled.Appearance"), System.Windows.Forms.Appearance)
		Me.chkEnabled.BackgroundImage = CType(resources.GetObject("chkEnabled.BackgroundImage"), System.Drawing.Image)
		Me.chkEnabled.CheckAlign = CType(resources.GetObject("chkEnabled.CheckAlign"), System.Drawing.ContentAlignment)
		Me.chkEnabled.Cursor = System.Windows.Forms.Cursors.Hand
		Me.chkEnabled.Dock = CType(resources.GetObject("chkEnabled.Dock"), System.Windows.Forms.DockStyle)
		Me.chkEnabled.Enabled = CType(resources.GetObject("chkEnabled.Enabled"), Boolean)
		Me.chkEnabled.FlatStyle = CType(resources.GetObject("chkEnabled.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.chkEnabled.Font = CType(resources.GetObject("chkEnabled.Font"), System.Drawing.Font)
		Me.chkEnabled.Image = CType(resources.GetObject("chkEnabled.Image"), System.Drawing.Image)
		Me.chkEnabled.ImageAlign = CType(resources.GetObject("chkEnabled.ImageAlign"), System.Drawing.ContentAlignment)
		Me.chkEnabled.ImageIndex = CType(resources.GetObject("chkEnabled.ImageIndex"), Integer)
		Me.chkEnabled.ImeMode = CType(resources.GetObject("chkEnabled.ImeMode"), System.Windows.Forms.ImeMode)
		Me.chkEnabled.Location = CType(resources.GetObject("chkEnabled.Location"), System.Drawing.Point)
		Me.chkEnabled.Name = "chkEnabled"
		Me.chkEnabled.RightToLeft = CType(resources.GetObject("chkEnabled.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.chkEnabled.Size = CType(resources.GetObject("chkEnabled.Size"), System.Drawing.Size)
		Me.chkEnabled.TabIndex = CType(resources.GetObject("chkEnabled.TabIndex"), Integer)
		Me.chkEnabled.Text = resources.GetString("chkEnabled.Text")
		Me.chkEnabled.TextAlign = CType(resources.GetObject("chkEnabled.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.chkEnabled, resources.GetString("chkEnabled.ToolTip"))
		Me.chkEnabled.Visible = CType(resources.GetObject("chkEnabled.Visible"), Boolean)
		'
		'frmAdminCtrl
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
		Me.Controls.Add(Me.chkEnabled)
		Me.Controls.Add(Me.btnDelete)
		Me.Controls.Add(Me.btnChange)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.txtSmsStartText)
		Me.Controls.Add(Me.txtAdminPhoneNo)
		Me.Controls.Add(Me.cboAction)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.lvwAdminCtrl)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.Label1)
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
		Me.Name = "frmAdminCtrl"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
