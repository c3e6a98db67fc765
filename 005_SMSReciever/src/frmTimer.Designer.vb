Option Strict Off
Option Explicit On 

Partial Public Class frmTimer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtSmsText As System.Windows.Forms.TextBox
    Friend WithEvents chkEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpDateTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboSendTypeText As System.Windows.Forms.ComboBox
    Friend WithEvents txtPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lvwSMStimer As System.Windows.Forms.ListView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTimer))
        Me.dtpDateTime = New System.Windows.Forms.DateTimePicker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkEnabled = New System.Windows.Forms.CheckBox()
        Me.txtPhoneNumber = New System.Windows.Forms.TextBox()
        Me.txtSmsText = New System.Windows.Forms.TextBox()
        Me.cboSendTypeText = New System.Windows.Forms.ComboBox()
        Me.lvwSMStimer = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'dtpDateTime
        '
        Me.dtpDateTime.AccessibleDescription = resources.GetString("dtpDateTime.AccessibleDescription")
        Me.dtpDateTime.AccessibleName = resources.GetString("dtpDateTime.AccessibleName")
        Me.dtpDateTime.Anchor = CType(resources.GetObject("dtpDateTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtpDateTime.BackgroundImage = CType(resources.GetObject("dtpDateTime.BackgroundImage"), System.Drawing.Image)
        Me.dtpDateTime.CalendarFont = CType(resources.GetObject("dtpDateTime.CalendarFont"), System.Drawing.Font)
        Me.dtpDateTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtpDateTime.CustomFormat = "dd.MM.yyyy HH:mm:ss"
        Me.dtpDateTime.Dock = CType(resources.GetObject("dtpDateTime.Dock"), System.Windows.Forms.DockStyle)
        Me.dtpDateTime.DropDownAlign = CType(resources.GetObject("dtpDateTime.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtpDateTime.Enabled = CType(resources.GetObject("dtpDateTime.Enabled"), Boolean)
        Me.dtpDateTime.Font = CType(resources.GetObject("dtpDateTime.Font"), System.Drawing.Font)
        Me.dtpDateTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTime.ImeMode = CType(resources.GetObject("dtpDateTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtpDateTime.Location = CType(resources.GetObject("dtpDateTime.Location"), System.Drawing.Point)
        Me.dtpDateTime.Name = "dtpDateTime"
        Me.dtpDateTime.RightToLeft = CType(resources.GetObject("dtpDateTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtpDateTime.Size = CType(resources.GetObject("dtpDateTime.Size"), System.Drawing.Size)
        Me.dtpDateTime.TabIndex = CType(resources.GetObject("dtpDateTime.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.dtpDateTime, resources.GetString("dtpDateTime.ToolTip"))
        Me.dtpDateTime.Visible = CType(resources.GetObject("dtpDateTime.Visible"), Boolean)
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
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.AccessibleDescription = resources.GetString("txtPhoneNumber.AccessibleDescription")
        Me.txtPhoneNumber.AccessibleName = resources.GetString("txtPhoneNumber.AccessibleName")
        Me.txtPhoneNumber.Anchor = CType(resources.GetObject("txtPhoneNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPhoneNumber.AutoSize = CType(resources.GetObject("txtPhoneNumber.AutoSize"), Boolean)
        Me.txtPhoneNumber.BackgroundImage = CType(resources.GetObject("txtPhoneNumber.BackgroundImage"), System.Drawing.Image)
        Me.txtPhoneNumber.Dock = CType(resources.GetObject("txtPhoneNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPhoneNumber.Enabled = CType(resources.GetObject("txtPhoneNumber.Enabled"), Boolean)
        Me.txtPhoneNumber.Font = CType(resources.GetObject("txtPhoneNumber.Font"), System.Drawing.Font)
        Me.txtPhoneNumber.ImeMode = CType(resources.GetObject("txtPhoneNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPhoneNumber.Location = CType(resources.GetObject("txtPhoneNumber.Location"), System.Drawing.Point)
        Me.txtPhoneNumber.MaxLength = CType(resources.GetObject("txtPhoneNumber.MaxLength"), Integer)
        Me.txtPhoneNumber.Multiline = CType(resources.GetObject("txtPhoneNumber.Multiline"), Boolean)
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.PasswordChar = CType(resources.GetObject("txtPhoneNumber.PasswordChar"), System.Char)
        Me.txtPhoneNumber.RightToLeft = CType(resources.GetObject("txtPhoneNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPhoneNumber.ScrollBars = CType(resources.GetObject("txtPhoneNumber.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPhoneNumber.Size = CType(resources.GetObject("txtPhoneNumber.Size"), System.Drawing.Size)
        Me.txtPhoneNumber.TabIndex = CType(resources.GetObject("txtPhoneNumber.TabIndex"), Integer)
        Me.txtPhoneNumber.Text = resources.GetString("txtPhoneNumber.Text")
        Me.txtPhoneNumber.TextAlign = CType(resources.GetObject("txtPhoneNumber.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPhoneNumber, resources.GetString("txtPhoneNumber.ToolTip"))
        Me.txtPhoneNumber.Visible = CType(resources.GetObject("txtPhoneNumber.Visible"), Boolean)
        Me.txtPhoneNumber.WordWrap = CType(resources.GetObject("txtPhoneNumber.WordWrap"), Boolean)
        '
        'txtSmsText
        '
        Me.txtSmsText.AccessibleDescription = resources.GetString("txtSmsText.AccessibleDescription")
        Me.txtSmsText.AccessibleName = resources.GetString("txtSmsText.AccessibleName")
        Me.txtSmsText.Anchor = CType(resources.GetObject("txtSmsText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSmsText.AutoSize = CType(resources.GetObject("txtSmsText.AutoSize"), Boolean)
        Me.txtSmsText.BackgroundImage = CType(resources.GetObject("txtSmsText.BackgroundImage"), System.Drawing.Image)
        Me.txtSmsText.Dock = CType(resources.GetObject("txtSmsText.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSmsText.Enabled = CType(resources.GetObject("txtSmsText.Enabled"), Boolean)
        Me.txtSmsText.Font = CType(resources.GetObject("txtSmsText.Font"), System.Drawing.Font)
        Me.txtSmsText.ImeMode = CType(resources.GetObject("txtSmsText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSmsText.Location = CType(resources.GetObject("txtSmsText.Location"), System.Drawing.Point)
        Me.txtSmsText.MaxLength = CType(resources.GetObject("txtSmsText.MaxLength"), Integer)
        Me.txtSmsText.Multiline = CType(resources.GetObject("txtSmsText.Multiline"), Boolean)
        Me.txtSmsText.Name = "txtSmsText"
        Me.txtSmsText.PasswordChar = CType(resources.GetObject("txtSmsText.PasswordChar"), System.Char)
        Me.txtSmsText.RightToLeft = CType(resources.GetObject("txtSmsText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSmsText.ScrollBars = CType(resources.GetObject("txtSmsText.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSmsText.Size = CType(resources.GetObject("txtSmsText.Size"), System.Drawing.Size)
        Me.txtSmsText.TabIndex = CType(resources.GetObject("txtSmsText.TabIndex"), Integer)
        Me.txtSmsText.Text = resources.GetString("txtSmsText.Text")
        Me.txtSmsText.TextAlign = CType(resources.GetObject("txtSmsText.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtSmsText, resources.GetString("txtSmsText.ToolTip"))
        Me.txtSmsText.Visible = CType(resources.GetObject("txtSmsText.Visible"), Boolean)
        Me.txtSmsText.WordWrap = CType(resources.GetObject("txtSmsText.WordWrap"), Boolean)
        '
        'cboSendTypeText
        '
        Me.cboSendTypeText.AccessibleDescription = resources.GetString("cboSendTypeText.AccessibleDescription")
        Me.cboSendTypeText.AccessibleName = resources.GetString("cboSendTypeText.AccessibleName")
        Me.cboSendTypeText.Anchor = CType(resources.GetObject("cboSendTypeText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboSendTypeText.BackgroundImage = CType(resources.GetObject("cboSendTypeText.BackgroundImage"), System.Drawing.Image)
        Me.cboSendTypeText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboSendTypeText.Dock = CType(resources.GetObject("cboSendTypeText.Dock"), System.Windows.Forms.DockStyle)
        Me.cboSendTypeText.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSendTypeText.Enabled = CType(resources.GetObject("cboSendTypeText.Enabled"), Boolean)
        Me.cboSendTypeText.Font = CType(resources.GetObject("cboSendTypeText.Font"), System.Drawing.Font)
        Me.cboSendTypeText.ImeMode = CType(resources.GetObject("cboSendTypeText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboSendTypeText.IntegralHeight = CType(resources.GetObject("cboSendTypeText.IntegralHeight"), Boolean)
        Me.cboSendTypeText.ItemHeight = CType(resources.GetObject("cboSendTypeText.ItemHeight"), Integer)
        Me.cboSendTypeText.Items.AddRange(New Object() {resources.GetString("cboSendTypeText.Items"), resources.GetString("cboSendTypeText.Items1")})
        Me.cboSendTypeText.Location = CType(resources.GetObject("cboSendTypeText.Location"), System.Drawing.Point)
        Me.cboSendTypeText.MaxDropDownItems = CType(resources.GetObject("cboSendTypeText.MaxDropDownItems"), Integer)
        Me.cboSendTypeText.MaxLength = CType(resources.GetObject("cboSendTypeText.MaxLength"), Integer)
        Me.cboSendTypeText.Name = "cboSendTypeText"
        Me.cboSendTypeText.RightToLeft = CType(resources.GetObject("cboSendTypeText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboSendTypeText.Size = CType(resources.GetObject("cboSendTypeText.Size"), System.Drawing.Size)
        Me.cboSendTypeText.TabIndex = CType(resources.GetObject("cboSendTypeText.TabIndex"), Integer)
        Me.cboSendTypeText.Text = resources.GetString("cboSendTypeText.Text")
        Me.ToolTip1.SetToolTip(Me.cboSendTypeText, resources.GetString("cboSendTypeText.ToolTip"))
        Me.cboSendTypeText.Visible = CType(resources.GetObject("cboSendTypeText.Visible"), Boolean)
        '
        'lvwSMStimer
        '
        Me.lvwSMStimer.AccessibleDescription = resources.GetString("lvwSMStimer.AccessibleDescription")
        Me.lvwSMStimer.AccessibleName = resources.GetString("lvwSMStimer.AccessibleName")
        Me.lvwSMStimer.Alignment = CType(resources.GetObject("lvwSMStimer.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwSMStimer.Anchor = CType(resources.GetObject("lvwSMStimer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwSMStimer.BackgroundImage = CType(resources.GetObject("lvwSMStimer.BackgroundImage"), System.Drawing.Image)
        Me.lvwSMStimer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwSMStimer.Dock = CType(resources.GetObject("lvwSMStimer.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwSMStimer.Enabled = CType(resources.GetObject("lvwSMStimer.Enabled"), Boolean)
        Me.lvwSMStimer.Font = CType(resources.GetObject("lvwSMStimer.Font"), System.Drawing.Font)
        Me.lvwSMStimer.FullRowSelect = True
        Me.lvwSMStimer.GridLines = True
        Me.lvwSMStimer.HideSelection = False
        Me.lvwSMStimer.ImeMode = CType(resources.GetObject("lvwSMStimer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwSMStimer.LabelWrap = CType(resources.GetObject("lvwSMStimer.LabelWrap"), Boolean)
        Me.lvwSMStimer.Location = CType(resources.GetObject("lvwSMStimer.Location"), System.Drawing.Point)
        Me.lvwSMStimer.MultiSelect = False
        Me.lvwSMStimer.Name = "lvwSMStimer"
        Me.lvwSMStimer.RightToLeft = CType(resources.GetObject("lvwSMStimer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwSMStimer.Size = CType(resources.GetObject("lvwSMStimer.Size"), System.Drawing.Size)
        Me.lvwSMStimer.TabIndex = CType(resources.GetObject("lvwSMStimer.TabIndex"), Integer)
        Me.lvwSMStimer.Text = resources.GetString("lvwSMStimer.Text")
        Me.ToolTip1.SetToolTip(Me.lvwSMStimer, resources.GetString("lvwSMStimer.ToolTip"))
        Me.lvwSMStimer.View = System.Windows.Forms.View.Details
        Me.lvwSMStimer.Visible = CType(resources.GetObject("lvwSMStimer.Visible"), Boolean)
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
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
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
        'frmTimer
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
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cboSendTypeText)
        Me.Controls.Add(Me.txtSmsText)
        Me.Controls.Add(Me.txtPhoneNumber)
        Me.Controls.Add(Me.lvwSMStimer)
        Me.Controls.Add(Me.chkEnabled)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dtpDateTime)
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
        Me.Name = "frmTimer"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub
End Class
