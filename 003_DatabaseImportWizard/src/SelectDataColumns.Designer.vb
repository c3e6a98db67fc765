Partial Class SelectDataColumns
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lvwDataColumns As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents txtDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents btnAddPN As System.Windows.Forms.Button
    Friend WithEvents txtJoinPN As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCredits As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAuthorized As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSend2Many As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnTestPN As System.Windows.Forms.Button
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SelectDataColumns))
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.lvwDataColumns = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.txtDelimiter = New System.Windows.Forms.TextBox
        Me.btnAddPN = New System.Windows.Forms.Button
        Me.txtJoinPN = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCredits = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAuthorized = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSend2Many = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboCombo1 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboCombo2 = New System.Windows.Forms.ComboBox
        Me.btnTestPN = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.AccessibleDescription = resources.GetString("btnBack.AccessibleDescription")
        Me.btnBack.AccessibleName = resources.GetString("btnBack.AccessibleName")
        Me.btnBack.Anchor = CType(resources.GetObject("btnBack.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBack.BackgroundImage = CType(resources.GetObject("btnBack.BackgroundImage"), System.Drawing.Image)
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Dock = CType(resources.GetObject("btnBack.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBack.Enabled = CType(resources.GetObject("btnBack.Enabled"), Boolean)
        Me.btnBack.FlatStyle = CType(resources.GetObject("btnBack.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnBack.Font = CType(resources.GetObject("btnBack.Font"), System.Drawing.Font)
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageAlign = CType(resources.GetObject("btnBack.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnBack.ImageIndex = CType(resources.GetObject("btnBack.ImageIndex"), Integer)
        Me.btnBack.ImeMode = CType(resources.GetObject("btnBack.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBack.Location = CType(resources.GetObject("btnBack.Location"), System.Drawing.Point)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.RightToLeft = CType(resources.GetObject("btnBack.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBack.Size = CType(resources.GetObject("btnBack.Size"), System.Drawing.Size)
        Me.btnBack.TabIndex = CType(resources.GetObject("btnBack.TabIndex"), Integer)
        Me.btnBack.Text = resources.GetString("btnBack.Text")
        Me.btnBack.TextAlign = CType(resources.GetObject("btnBack.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnBack, resources.GetString("btnBack.ToolTip"))
        Me.btnBack.Visible = CType(resources.GetObject("btnBack.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.FlatStyle = CType(resources.GetObject("btnCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCancel.Font = CType(resources.GetObject("btnCancel.Font"), System.Drawing.Font)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = CType(resources.GetObject("btnCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.ImageIndex = CType(resources.GetObject("btnCancel.ImageIndex"), Integer)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'btnNext
        '
        Me.btnNext.AccessibleDescription = resources.GetString("btnNext.AccessibleDescription")
        Me.btnNext.AccessibleName = resources.GetString("btnNext.AccessibleName")
        Me.btnNext.Anchor = CType(resources.GetObject("btnNext.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNext.BackgroundImage = CType(resources.GetObject("btnNext.BackgroundImage"), System.Drawing.Image)
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.Dock = CType(resources.GetObject("btnNext.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNext.Enabled = CType(resources.GetObject("btnNext.Enabled"), Boolean)
        Me.btnNext.FlatStyle = CType(resources.GetObject("btnNext.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNext.Font = CType(resources.GetObject("btnNext.Font"), System.Drawing.Font)
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageAlign = CType(resources.GetObject("btnNext.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNext.ImageIndex = CType(resources.GetObject("btnNext.ImageIndex"), Integer)
        Me.btnNext.ImeMode = CType(resources.GetObject("btnNext.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnNext.Location = CType(resources.GetObject("btnNext.Location"), System.Drawing.Point)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeft = CType(resources.GetObject("btnNext.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNext.Size = CType(resources.GetObject("btnNext.Size"), System.Drawing.Size)
        Me.btnNext.TabIndex = CType(resources.GetObject("btnNext.TabIndex"), Integer)
        Me.btnNext.Text = resources.GetString("btnNext.Text")
        Me.btnNext.TextAlign = CType(resources.GetObject("btnNext.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnNext, resources.GetString("btnNext.ToolTip"))
        Me.btnNext.Visible = CType(resources.GetObject("btnNext.Visible"), Boolean)
        '
        'lvwDataColumns
        '
        Me.lvwDataColumns.AccessibleDescription = resources.GetString("lvwDataColumns.AccessibleDescription")
        Me.lvwDataColumns.AccessibleName = resources.GetString("lvwDataColumns.AccessibleName")
        Me.lvwDataColumns.Alignment = CType(resources.GetObject("lvwDataColumns.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwDataColumns.AllowDrop = True
        Me.lvwDataColumns.Anchor = CType(resources.GetObject("lvwDataColumns.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwDataColumns.BackgroundImage = CType(resources.GetObject("lvwDataColumns.BackgroundImage"), System.Drawing.Image)
        Me.lvwDataColumns.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwDataColumns.Dock = CType(resources.GetObject("lvwDataColumns.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwDataColumns.Enabled = CType(resources.GetObject("lvwDataColumns.Enabled"), Boolean)
        Me.lvwDataColumns.Font = CType(resources.GetObject("lvwDataColumns.Font"), System.Drawing.Font)
        Me.lvwDataColumns.FullRowSelect = True
        Me.lvwDataColumns.GridLines = True
        Me.lvwDataColumns.ImeMode = CType(resources.GetObject("lvwDataColumns.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwDataColumns.LabelWrap = CType(resources.GetObject("lvwDataColumns.LabelWrap"), Boolean)
        Me.lvwDataColumns.Location = CType(resources.GetObject("lvwDataColumns.Location"), System.Drawing.Point)
        Me.lvwDataColumns.MultiSelect = False
        Me.lvwDataColumns.Name = "lvwDataColumns"
        Me.lvwDataColumns.RightToLeft = CType(resources.GetObject("lvwDataColumns.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwDataColumns.Size = CType(resources.GetObject("lvwDataColumns.Size"), System.Drawing.Size)
        Me.lvwDataColumns.TabIndex = CType(resources.GetObject("lvwDataColumns.TabIndex"), Integer)
        Me.lvwDataColumns.Text = resources.GetString("lvwDataColumns.Text")
        Me.ToolTip1.SetToolTip(Me.lvwDataColumns, resources.GetString("lvwDataColumns.ToolTip"))
        Me.lvwDataColumns.View = System.Windows.Forms.View.Details
        Me.lvwDataColumns.Visible = CType(resources.GetObject("lvwDataColumns.Visible"), Boolean)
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
        'btnRefresh
        '
        Me.btnRefresh.AccessibleDescription = resources.GetString("btnRefresh.AccessibleDescription")
        Me.btnRefresh.AccessibleName = resources.GetString("btnRefresh.AccessibleName")
        Me.btnRefresh.Anchor = CType(resources.GetObject("btnRefresh.Anchor"), System.Windows.Forms.AnchorStyles)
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
        'txtDelimiter
        '
        Me.txtDelimiter.AccessibleDescription = resources.GetString("txtDelimiter.AccessibleDescription")
        Me.txtDelimiter.AccessibleName = resources.GetString("txtDelimiter.AccessibleName")
        Me.txtDelimiter.Anchor = CType(resources.GetObject("txtDelimiter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDelimiter.AutoSize = CType(resources.GetObject("txtDelimiter.AutoSize"), Boolean)
        Me.txtDelimiter.BackgroundImage = CType(resources.GetObject("txtDelimiter.BackgroundImage"), System.Drawing.Image)
        Me.txtDelimiter.Dock = CType(resources.GetObject("txtDelimiter.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDelimiter.Enabled = CType(resources.GetObject("txtDelimiter.Enabled"), Boolean)
        Me.txtDelimiter.Font = CType(resources.GetObject("txtDelimiter.Font"), System.Drawing.Font)
        Me.txtDelimiter.ImeMode = CType(resources.GetObject("txtDelimiter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDelimiter.Location = CType(resources.GetObject("txtDelimiter.Location"), System.Drawing.Point)
        Me.txtDelimiter.MaxLength = CType(resources.GetObject("txtDelimiter.MaxLength"), Integer)
        Me.txtDelimiter.Multiline = CType(resources.GetObject("txtDelimiter.Multiline"), Boolean)
        Me.txtDelimiter.Name = "txtDelimiter"
        Me.txtDelimiter.PasswordChar = CType(resources.GetObject("txtDelimiter.PasswordChar"), Char)
        Me.txtDelimiter.RightToLeft = CType(resources.GetObject("txtDelimiter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDelimiter.ScrollBars = CType(resources.GetObject("txtDelimiter.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDelimiter.Size = CType(resources.GetObject("txtDelimiter.Size"), System.Drawing.Size)
        Me.txtDelimiter.TabIndex = CType(resources.GetObject("txtDelimiter.TabIndex"), Integer)
        Me.txtDelimiter.Text = resources.GetString("txtDelimiter.Text")
        Me.txtDelimiter.TextAlign = CType(resources.GetObject("txtDelimiter.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtDelimiter, resources.GetString("txtDelimiter.ToolTip"))
        Me.txtDelimiter.Visible = CType(resources.GetObject("txtDelimiter.Visible"), Boolean)
        Me.txtDelimiter.WordWrap = CType(resources.GetObject("txtDelimiter.WordWrap"), Boolean)
        '
        'btnAddPN
        '
        Me.btnAddPN.AccessibleDescription = resources.GetString("btnAddPN.AccessibleDescription")
        Me.btnAddPN.AccessibleName = resources.GetString("btnAddPN.AccessibleName")
        Me.btnAddPN.Anchor = CType(resources.GetObject("btnAddPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddPN.BackgroundImage = CType(resources.GetObject("btnAddPN.BackgroundImage"), System.Drawing.Image)
        Me.btnAddPN.Dock = CType(resources.GetObject("btnAddPN.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddPN.Enabled = CType(resources.GetObject("btnAddPN.Enabled"), Boolean)
        Me.btnAddPN.FlatStyle = CType(resources.GetObject("btnAddPN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddPN.Font = CType(resources.GetObject("btnAddPN.Font"), System.Drawing.Font)
        Me.btnAddPN.Image = CType(resources.GetObject("btnAddPN.Image"), System.Drawing.Image)
        Me.btnAddPN.ImageAlign = CType(resources.GetObject("btnAddPN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddPN.ImageIndex = CType(resources.GetObject("btnAddPN.ImageIndex"), Integer)
        Me.btnAddPN.ImeMode = CType(resources.GetObject("btnAddPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddPN.Location = CType(resources.GetObject("btnAddPN.Location"), System.Drawing.Point)
        Me.btnAddPN.Name = "btnAddPN"
        Me.btnAddPN.RightToLeft = CType(resources.GetObject("btnAddPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddPN.Size = CType(resources.GetObject("btnAddPN.Size"), System.Drawing.Size)
        Me.btnAddPN.TabIndex = CType(resources.GetObject("btnAddPN.TabIndex"), Integer)
        Me.btnAddPN.Text = resources.GetString("btnAddPN.Text")
        Me.btnAddPN.TextAlign = CType(resources.GetObject("btnAddPN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAddPN, resources.GetString("btnAddPN.ToolTip"))
        Me.btnAddPN.Visible = CType(resources.GetObject("btnAddPN.Visible"), Boolean)
        '
        'txtJoinPN
        '
        Me.txtJoinPN.AccessibleDescription = resources.GetString("txtJoinPN.AccessibleDescription")
        Me.txtJoinPN.AccessibleName = resources.GetString("txtJoinPN.AccessibleName")
        Me.txtJoinPN.Anchor = CType(resources.GetObject("txtJoinPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtJoinPN.AutoSize = CType(resources.GetObject("txtJoinPN.AutoSize"), Boolean)
        Me.txtJoinPN.BackgroundImage = CType(resources.GetObject("txtJoinPN.BackgroundImage"), System.Drawing.Image)
        Me.txtJoinPN.Dock = CType(resources.GetObject("txtJoinPN.Dock"), System.Windows.Forms.DockStyle)
        Me.txtJoinPN.Enabled = CType(resources.GetObject("txtJoinPN.Enabled"), Boolean)
        Me.txtJoinPN.Font = CType(resources.GetObject("txtJoinPN.Font"), System.Drawing.Font)
        Me.txtJoinPN.ImeMode = CType(resources.GetObject("txtJoinPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtJoinPN.Location = CType(resources.GetObject("txtJoinPN.Location"), System.Drawing.Point)
        Me.txtJoinPN.MaxLength = CType(resources.GetObject("txtJoinPN.MaxLength"), Integer)
        Me.txtJoinPN.Multiline = CType(resources.GetObject("txtJoinPN.Multiline"), Boolean)
        Me.txtJoinPN.Name = "txtJoinPN"
        Me.txtJoinPN.PasswordChar = CType(resources.GetObject("txtJoinPN.PasswordChar"), Char)
        Me.txtJoinPN.RightToLeft = CType(resources.GetObject("txtJoinPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtJoinPN.ScrollBars = CType(resources.GetObject("txtJoinPN.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtJoinPN.Size = CType(resources.GetObject("txtJoinPN.Size"), System.Drawing.Size)
        Me.txtJoinPN.TabIndex = CType(resources.GetObject("txtJoinPN.TabIndex"), Integer)
        Me.txtJoinPN.Text = resources.GetString("txtJoinPN.Text")
        Me.txtJoinPN.TextAlign = CType(resources.GetObject("txtJoinPN.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtJoinPN, resources.GetString("txtJoinPN.ToolTip"))
        Me.txtJoinPN.Visible = CType(resources.GetObject("txtJoinPN.Visible"), Boolean)
        Me.txtJoinPN.WordWrap = CType(resources.GetObject("txtJoinPN.WordWrap"), Boolean)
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
        'txtCredits
        '
        Me.txtCredits.AccessibleDescription = resources.GetString("txtCredits.AccessibleDescription")
        Me.txtCredits.AccessibleName = resources.GetString("txtCredits.AccessibleName")
        Me.txtCredits.AllowDrop = True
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
        'txtPhone
        '
        Me.txtPhone.AccessibleDescription = resources.GetString("txtPhone.AccessibleDescription")
        Me.txtPhone.AccessibleName = resources.GetString("txtPhone.AccessibleName")
        Me.txtPhone.AllowDrop = True
        Me.txtPhone.Anchor = CType(resources.GetObject("txtPhone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPhone.AutoSize = CType(resources.GetObject("txtPhone.AutoSize"), Boolean)
        Me.txtPhone.BackgroundImage = CType(resources.GetObject("txtPhone.BackgroundImage"), System.Drawing.Image)
        Me.txtPhone.Dock = CType(resources.GetObject("txtPhone.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPhone.Enabled = CType(resources.GetObject("txtPhone.Enabled"), Boolean)
        Me.txtPhone.Font = CType(resources.GetObject("txtPhone.Font"), System.Drawing.Font)
        Me.txtPhone.ImeMode = CType(resources.GetObject("txtPhone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPhone.Location = CType(resources.GetObject("txtPhone.Location"), System.Drawing.Point)
        Me.txtPhone.MaxLength = CType(resources.GetObject("txtPhone.MaxLength"), Integer)
        Me.txtPhone.Multiline = CType(resources.GetObject("txtPhone.Multiline"), Boolean)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.PasswordChar = CType(resources.GetObject("txtPhone.PasswordChar"), Char)
        Me.txtPhone.RightToLeft = CType(resources.GetObject("txtPhone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPhone.ScrollBars = CType(resources.GetObject("txtPhone.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPhone.Size = CType(resources.GetObject("txtPhone.Size"), System.Drawing.Size)
        Me.txtPhone.TabIndex = CType(resources.GetObject("txtPhone.TabIndex"), Integer)
        Me.txtPhone.Text = resources.GetString("txtPhone.Text")
        Me.txtPhone.TextAlign = CType(resources.GetObject("txtPhone.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPhone, resources.GetString("txtPhone.ToolTip"))
        Me.txtPhone.Visible = CType(resources.GetObject("txtPhone.Visible"), Boolean)
        Me.txtPhone.WordWrap = CType(resources.GetObject("txtPhone.WordWrap"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.AllowDrop = True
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
        'txtEmail
        '
        Me.txtEmail.AccessibleDescription = resources.GetString("txtEmail.AccessibleDescription")
        Me.txtEmail.AccessibleName = resources.GetString("txtEmail.AccessibleName")
        Me.txtEmail.AllowDrop = True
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
        'txtGroup
        '
        Me.txtGroup.AccessibleDescription = resources.GetString("txtGroup.AccessibleDescription")
        Me.txtGroup.AccessibleName = resources.GetString("txtGroup.AccessibleName")
        Me.txtGroup.AllowDrop = True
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
        'txtAuthorized
        '
        Me.txtAuthorized.AccessibleDescription = resources.GetString("txtAuthorized.AccessibleDescription")
        Me.txtAuthorized.AccessibleName = resources.GetString("txtAuthorized.AccessibleName")
        Me.txtAuthorized.AllowDrop = True
        Me.txtAuthorized.Anchor = CType(resources.GetObject("txtAuthorized.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAuthorized.AutoSize = CType(resources.GetObject("txtAuthorized.AutoSize"), Boolean)
        Me.txtAuthorized.BackgroundImage = CType(resources.GetObject("txtAuthorized.BackgroundImage"), System.Drawing.Image)
        Me.txtAuthorized.Dock = CType(resources.GetObject("txtAuthorized.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAuthorized.Enabled = CType(resources.GetObject("txtAuthorized.Enabled"), Boolean)
        Me.txtAuthorized.Font = CType(resources.GetObject("txtAuthorized.Font"), System.Drawing.Font)
        Me.txtAuthorized.ImeMode = CType(resources.GetObject("txtAuthorized.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAuthorized.Location = CType(resources.GetObject("txtAuthorized.Location"), System.Drawing.Point)
        Me.txtAuthorized.MaxLength = CType(resources.GetObject("txtAuthorized.MaxLength"), Integer)
        Me.txtAuthorized.Multiline = CType(resources.GetObject("txtAuthorized.Multiline"), Boolean)
        Me.txtAuthorized.Name = "txtAuthorized"
        Me.txtAuthorized.PasswordChar = CType(resources.GetObject("txtAuthorized.PasswordChar"), Char)
        Me.txtAuthorized.RightToLeft = CType(resources.GetObject("txtAuthorized.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAuthorized.ScrollBars = CType(resources.GetObject("txtAuthorized.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtAuthorized.Size = CType(resources.GetObject("txtAuthorized.Size"), System.Drawing.Size)
        Me.txtAuthorized.TabIndex = CType(resources.GetObject("txtAuthorized.TabIndex"), Integer)
        Me.txtAuthorized.Text = resources.GetString("txtAuthorized.Text")
        Me.txtAuthorized.TextAlign = CType(resources.GetObject("txtAuthorized.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAuthorized, resources.GetString("txtAuthorized.ToolTip"))
        Me.txtAuthorized.Visible = CType(resources.GetObject("txtAuthorized.Visible"), Boolean)
        Me.txtAuthorized.WordWrap = CType(resources.GetObject("txtAuthorized.WordWrap"), Boolean)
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
        'txtSend2Many
        '
        Me.txtSend2Many.AccessibleDescription = resources.GetString("txtSend2Many.AccessibleDescription")
        Me.txtSend2Many.AccessibleName = resources.GetString("txtSend2Many.AccessibleName")
        Me.txtSend2Many.AllowDrop = True
        Me.txtSend2Many.Anchor = CType(resources.GetObject("txtSend2Many.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSend2Many.AutoSize = CType(resources.GetObject("txtSend2Many.AutoSize"), Boolean)
        Me.txtSend2Many.BackgroundImage = CType(resources.GetObject("txtSend2Many.BackgroundImage"), System.Drawing.Image)
        Me.txtSend2Many.Dock = CType(resources.GetObject("txtSend2Many.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSend2Many.Enabled = CType(resources.GetObject("txtSend2Many.Enabled"), Boolean)
        Me.txtSend2Many.Font = CType(resources.GetObject("txtSend2Many.Font"), System.Drawing.Font)
        Me.txtSend2Many.ImeMode = CType(resources.GetObject("txtSend2Many.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSend2Many.Location = CType(resources.GetObject("txtSend2Many.Location"), System.Drawing.Point)
        Me.txtSend2Many.MaxLength = CType(resources.GetObject("txtSend2Many.MaxLength"), Integer)
        Me.txtSend2Many.Multiline = CType(resources.GetObject("txtSend2Many.Multiline"), Boolean)
        Me.txtSend2Many.Name = "txtSend2Many"
        Me.txtSend2Many.PasswordChar = CType(resources.GetObject("txtSend2Many.PasswordChar"), Char)
        Me.txtSend2Many.RightToLeft = CType(resources.GetObject("txtSend2Many.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSend2Many.ScrollBars = CType(resources.GetObject("txtSend2Many.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSend2Many.Size = CType(resources.GetObject("txtSend2Many.Size"), System.Drawing.Size)
        Me.txtSend2Many.TabIndex = CType(resources.GetObject("txtSend2Many.TabIndex"), Integer)
        Me.txtSend2Many.Text = resources.GetString("txtSend2Many.Text")
        Me.txtSend2Many.TextAlign = CType(resources.GetObject("txtSend2Many.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtSend2Many, resources.GetString("txtSend2Many.ToolTip"))
        Me.txtSend2Many.Visible = CType(resources.GetObject("txtSend2Many.Visible"), Boolean)
        Me.txtSend2Many.WordWrap = CType(resources.GetObject("txtSend2Many.WordWrap"), Boolean)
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
        'cboCombo1
        '
        Me.cboCombo1.AccessibleDescription = resources.GetString("cboCombo1.AccessibleDescription")
        Me.cboCombo1.AccessibleName = resources.GetString("cboCombo1.AccessibleName")
        Me.cboCombo1.Anchor = CType(resources.GetObject("cboCombo1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo1.BackgroundImage = CType(resources.GetObject("cboCombo1.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo1.Dock = CType(resources.GetObject("cboCombo1.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo1.Enabled = CType(resources.GetObject("cboCombo1.Enabled"), Boolean)
        Me.cboCombo1.Font = CType(resources.GetObject("cboCombo1.Font"), System.Drawing.Font)
        Me.cboCombo1.ImeMode = CType(resources.GetObject("cboCombo1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo1.IntegralHeight = CType(resources.GetObject("cboCombo1.IntegralHeight"), Boolean)
        Me.cboCombo1.ItemHeight = CType(resources.GetObject("cboCombo1.ItemHeight"), Integer)
        Me.cboCombo1.Location = CType(resources.GetObject("cboCombo1.Location"), System.Drawing.Point)
        Me.cboCombo1.MaxDropDownItems = CType(resources.GetObject("cboCombo1.MaxDropDownItems"), Integer)
        Me.cboCombo1.MaxLength = CType(resources.GetObject("cboCombo1.MaxLength"), Integer)
        Me.cboCombo1.Name = "cboCombo1"
        Me.cboCombo1.RightToLeft = CType(resources.GetObject("cboCombo1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo1.Size = CType(resources.GetObject("cboCombo1.Size"), System.Drawing.Size)
        Me.cboCombo1.TabIndex = CType(resources.GetObject("cboCombo1.TabIndex"), Integer)
        Me.cboCombo1.Text = resources.GetString("cboCombo1.Text")
        Me.ToolTip1.SetToolTip(Me.cboCombo1, resources.GetString("cboCombo1.ToolTip"))
        Me.cboCombo1.Visible = CType(resources.GetObject("cboCombo1.Visible"), Boolean)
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
        'cboCombo2
        '
        Me.cboCombo2.AccessibleDescription = resources.GetString("cboCombo2.AccessibleDescription")
        Me.cboCombo2.AccessibleName = resources.GetString("cboCombo2.AccessibleName")
        Me.cboCombo2.Anchor = CType(resources.GetObject("cboCombo2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo2.BackgroundImage = CType(resources.GetObject("cboCombo2.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo2.Dock = CType(resources.GetObject("cboCombo2.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo2.Enabled = CType(resources.GetObject("cboCombo2.Enabled"), Boolean)
        Me.cboCombo2.Font = CType(resources.GetObject("cboCombo2.Font"), System.Drawing.Font)
        Me.cboCombo2.ImeMode = CType(resources.GetObject("cboCombo2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo2.IntegralHeight = CType(resources.GetObject("cboCombo2.IntegralHeight"), Boolean)
        Me.cboCombo2.ItemHeight = CType(resources.GetObject("cboCombo2.ItemHeight"), Integer)
        Me.cboCombo2.Location = CType(resources.GetObject("cboCombo2.Location"), System.Drawing.Point)
        Me.cboCombo2.MaxDropDownItems = CType(resources.GetObject("cboCombo2.MaxDropDownItems"), Integer)
        Me.cboCombo2.MaxLength = CType(resources.GetObject("cboCombo2.MaxLength"), Integer)
        Me.cboCombo2.Name = "cboCombo2"
        Me.cboCombo2.RightToLeft = CType(resources.GetObject("cboCombo2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo2.Size = CType(resources.GetObject("cboCombo2.Size"), System.Drawing.Size)
        Me.cboCombo2.TabIndex = CType(resources.GetObject("cboCombo2.TabIndex"), Integer)
        Me.cboCombo2.Text = resources.GetString("cboCombo2.Text")
        Me.ToolTip1.SetToolTip(Me.cboCombo2, resources.GetString("cboCombo2.ToolTip"))
        Me.cboCombo2.Visible = CType(resources.GetObject("cboCombo2.Visible"), Boolean)
        '
        'btnTestPN
        '
        Me.btnTestPN.AccessibleDescription = resources.GetString("btnTestPN.AccessibleDescription")
        Me.btnTestPN.AccessibleName = resources.GetString("btnTestPN.AccessibleName")
        Me.btnTestPN.Anchor = CType(resources.GetObject("btnTestPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnTestPN.BackgroundImage = CType(resources.GetObject("btnTestPN.BackgroundImage"), System.Drawing.Image)
        Me.btnTestPN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestPN.Dock = CType(resources.GetObject("btnTestPN.Dock"), System.Windows.Forms.DockStyle)
        Me.btnTestPN.Enabled = CType(resources.GetObject("btnTestPN.Enabled"), Boolean)
        Me.btnTestPN.FlatStyle = CType(resources.GetObject("btnTestPN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnTestPN.Font = CType(resources.GetObject("btnTestPN.Font"), System.Drawing.Font)
        Me.btnTestPN.Image = CType(resources.GetObject("btnTestPN.Image"), System.Drawing.Image)
        Me.btnTestPN.ImageAlign = CType(resources.GetObject("btnTestPN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnTestPN.ImageIndex = CType(resources.GetObject("btnTestPN.ImageIndex"), Integer)
        Me.btnTestPN.ImeMode = CType(resources.GetObject("btnTestPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnTestPN.Location = CType(resources.GetObject("btnTestPN.Location"), System.Drawing.Point)
        Me.btnTestPN.Name = "btnTestPN"
        Me.btnTestPN.RightToLeft = CType(resources.GetObject("btnTestPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnTestPN.Size = CType(resources.GetObject("btnTestPN.Size"), System.Drawing.Size)
        Me.btnTestPN.TabIndex = CType(resources.GetObject("btnTestPN.TabIndex"), Integer)
        Me.btnTestPN.Text = resources.GetString("btnTestPN.Text")
        Me.btnTestPN.TextAlign = CType(resources.GetObject("btnTestPN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnTestPN, resources.GetString("btnTestPN.ToolTip"))
        Me.btnTestPN.Visible = CType(resources.GetObject("btnTestPN.Visible"), Boolean)
        '
        'SelectDataColumns
        '
        Me.AcceptButton = Me.btnNext
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnAddPN)
        Me.Controls.Add(Me.txtJoinPN)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCredits)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtGroup)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAuthorized)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSend2Many)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboCombo1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cboCombo2)
        Me.Controls.Add(Me.btnTestPN)
        Me.Controls.Add(Me.txtDelimiter)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lvwDataColumns)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "SelectDataColumns"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
