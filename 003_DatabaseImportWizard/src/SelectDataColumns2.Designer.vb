<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectDataColumns2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lvwDataColumns As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents txtDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTestRS As System.Windows.Forms.Button
    Friend WithEvents btnAddRS As System.Windows.Forms.Button
    Friend WithEvents txtJoinRS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtReceive As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCombo4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCombo6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCombo8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboCombo10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboCombo12 As System.Windows.Forms.ComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SelectDataColumns2))
        Me.lvwDataColumns = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.txtDelimiter = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTestRS = New System.Windows.Forms.Button
        Me.btnAddRS = New System.Windows.Forms.Button
        Me.txtJoinRS = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboCombo1 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboCombo2 = New System.Windows.Forms.ComboBox
        Me.txtPhone2 = New System.Windows.Forms.TextBox
        Me.txtSend = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtReceive = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboCombo3 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboCombo4 = New System.Windows.Forms.ComboBox
        Me.cboCombo5 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboCombo6 = New System.Windows.Forms.ComboBox
        Me.cboCombo7 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboCombo8 = New System.Windows.Forms.ComboBox
        Me.cboCombo9 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboCombo10 = New System.Windows.Forms.ComboBox
        Me.cboCombo11 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboCombo12 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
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
        Me.btnRefresh.Visible = CType(resources.GetObject("btnRefresh.Visible"), Boolean)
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
        Me.btnNext.Visible = CType(resources.GetObject("btnNext.Visible"), Boolean)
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
        Me.txtDelimiter.Visible = CType(resources.GetObject("txtDelimiter.Visible"), Boolean)
        Me.txtDelimiter.WordWrap = CType(resources.GetObject("txtDelimiter.WordWrap"), Boolean)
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
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'btnTestRS
        '
        Me.btnTestRS.AccessibleDescription = resources.GetString("btnTestRS.AccessibleDescription")
        Me.btnTestRS.AccessibleName = resources.GetString("btnTestRS.AccessibleName")
        Me.btnTestRS.Anchor = CType(resources.GetObject("btnTestRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnTestRS.BackgroundImage = CType(resources.GetObject("btnTestRS.BackgroundImage"), System.Drawing.Image)
        Me.btnTestRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestRS.Dock = CType(resources.GetObject("btnTestRS.Dock"), System.Windows.Forms.DockStyle)
        Me.btnTestRS.Enabled = CType(resources.GetObject("btnTestRS.Enabled"), Boolean)
        Me.btnTestRS.FlatStyle = CType(resources.GetObject("btnTestRS.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnTestRS.Font = CType(resources.GetObject("btnTestRS.Font"), System.Drawing.Font)
        Me.btnTestRS.Image = CType(resources.GetObject("btnTestRS.Image"), System.Drawing.Image)
        Me.btnTestRS.ImageAlign = CType(resources.GetObject("btnTestRS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnTestRS.ImageIndex = CType(resources.GetObject("btnTestRS.ImageIndex"), Integer)
        Me.btnTestRS.ImeMode = CType(resources.GetObject("btnTestRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnTestRS.Location = CType(resources.GetObject("btnTestRS.Location"), System.Drawing.Point)
        Me.btnTestRS.Name = "btnTestRS"
        Me.btnTestRS.RightToLeft = CType(resources.GetObject("btnTestRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnTestRS.Size = CType(resources.GetObject("btnTestRS.Size"), System.Drawing.Size)
        Me.btnTestRS.TabIndex = CType(resources.GetObject("btnTestRS.TabIndex"), Integer)
        Me.btnTestRS.Text = resources.GetString("btnTestRS.Text")
        Me.btnTestRS.TextAlign = CType(resources.GetObject("btnTestRS.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnTestRS.Visible = CType(resources.GetObject("btnTestRS.Visible"), Boolean)
        '
        'btnAddRS
        '
        Me.btnAddRS.AccessibleDescription = resources.GetString("btnAddRS.AccessibleDescription")
        Me.btnAddRS.AccessibleName = resources.GetString("btnAddRS.AccessibleName")
        Me.btnAddRS.Anchor = CType(resources.GetObject("btnAddRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddRS.BackgroundImage = CType(resources.GetObject("btnAddRS.BackgroundImage"), System.Drawing.Image)
        Me.btnAddRS.Dock = CType(resources.GetObject("btnAddRS.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddRS.Enabled = CType(resources.GetObject("btnAddRS.Enabled"), Boolean)
        Me.btnAddRS.FlatStyle = CType(resources.GetObject("btnAddRS.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddRS.Font = CType(resources.GetObject("btnAddRS.Font"), System.Drawing.Font)
        Me.btnAddRS.Image = CType(resources.GetObject("btnAddRS.Image"), System.Drawing.Image)
        Me.btnAddRS.ImageAlign = CType(resources.GetObject("btnAddRS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddRS.ImageIndex = CType(resources.GetObject("btnAddRS.ImageIndex"), Integer)
        Me.btnAddRS.ImeMode = CType(resources.GetObject("btnAddRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddRS.Location = CType(resources.GetObject("btnAddRS.Location"), System.Drawing.Point)
        Me.btnAddRS.Name = "btnAddRS"
        Me.btnAddRS.RightToLeft = CType(resources.GetObject("btnAddRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddRS.Size = CType(resources.GetObject("btnAddRS.Size"), System.Drawing.Size)
        Me.btnAddRS.TabIndex = CType(resources.GetObject("btnAddRS.TabIndex"), Integer)
        Me.btnAddRS.Text = resources.GetString("btnAddRS.Text")
        Me.btnAddRS.TextAlign = CType(resources.GetObject("btnAddRS.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAddRS.Visible = CType(resources.GetObject("btnAddRS.Visible"), Boolean)
        '
        'txtJoinRS
        '
        Me.txtJoinRS.AccessibleDescription = resources.GetString("txtJoinRS.AccessibleDescription")
        Me.txtJoinRS.AccessibleName = resources.GetString("txtJoinRS.AccessibleName")
        Me.txtJoinRS.Anchor = CType(resources.GetObject("txtJoinRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtJoinRS.AutoSize = CType(resources.GetObject("txtJoinRS.AutoSize"), Boolean)
        Me.txtJoinRS.BackgroundImage = CType(resources.GetObject("txtJoinRS.BackgroundImage"), System.Drawing.Image)
        Me.txtJoinRS.Dock = CType(resources.GetObject("txtJoinRS.Dock"), System.Windows.Forms.DockStyle)
        Me.txtJoinRS.Enabled = CType(resources.GetObject("txtJoinRS.Enabled"), Boolean)
        Me.txtJoinRS.Font = CType(resources.GetObject("txtJoinRS.Font"), System.Drawing.Font)
        Me.txtJoinRS.ImeMode = CType(resources.GetObject("txtJoinRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtJoinRS.Location = CType(resources.GetObject("txtJoinRS.Location"), System.Drawing.Point)
        Me.txtJoinRS.MaxLength = CType(resources.GetObject("txtJoinRS.MaxLength"), Integer)
        Me.txtJoinRS.Multiline = CType(resources.GetObject("txtJoinRS.Multiline"), Boolean)
        Me.txtJoinRS.Name = "txtJoinRS"
        Me.txtJoinRS.PasswordChar = CType(resources.GetObject("txtJoinRS.PasswordChar"), Char)
        Me.txtJoinRS.RightToLeft = CType(resources.GetObject("txtJoinRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtJoinRS.ScrollBars = CType(resources.GetObject("txtJoinRS.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtJoinRS.Size = CType(resources.GetObject("txtJoinRS.Size"), System.Drawing.Size)
        Me.txtJoinRS.TabIndex = CType(resources.GetObject("txtJoinRS.TabIndex"), Integer)
        Me.txtJoinRS.Text = resources.GetString("txtJoinRS.Text")
        Me.txtJoinRS.TextAlign = CType(resources.GetObject("txtJoinRS.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtJoinRS.Visible = CType(resources.GetObject("txtJoinRS.Visible"), Boolean)
        Me.txtJoinRS.WordWrap = CType(resources.GetObject("txtJoinRS.WordWrap"), Boolean)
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
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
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
        Me.cboCombo1.Visible = CType(resources.GetObject("cboCombo1.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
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
        Me.cboCombo2.Visible = CType(resources.GetObject("cboCombo2.Visible"), Boolean)
        '
        'txtPhone2
        '
        Me.txtPhone2.AccessibleDescription = resources.GetString("txtPhone2.AccessibleDescription")
        Me.txtPhone2.AccessibleName = resources.GetString("txtPhone2.AccessibleName")
        Me.txtPhone2.AllowDrop = True
        Me.txtPhone2.Anchor = CType(resources.GetObject("txtPhone2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPhone2.AutoSize = CType(resources.GetObject("txtPhone2.AutoSize"), Boolean)
        Me.txtPhone2.BackgroundImage = CType(resources.GetObject("txtPhone2.BackgroundImage"), System.Drawing.Image)
        Me.txtPhone2.Dock = CType(resources.GetObject("txtPhone2.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPhone2.Enabled = CType(resources.GetObject("txtPhone2.Enabled"), Boolean)
        Me.txtPhone2.Font = CType(resources.GetObject("txtPhone2.Font"), System.Drawing.Font)
        Me.txtPhone2.ImeMode = CType(resources.GetObject("txtPhone2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPhone2.Location = CType(resources.GetObject("txtPhone2.Location"), System.Drawing.Point)
        Me.txtPhone2.MaxLength = CType(resources.GetObject("txtPhone2.MaxLength"), Integer)
        Me.txtPhone2.Multiline = CType(resources.GetObject("txtPhone2.Multiline"), Boolean)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.PasswordChar = CType(resources.GetObject("txtPhone2.PasswordChar"), Char)
        Me.txtPhone2.RightToLeft = CType(resources.GetObject("txtPhone2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPhone2.ScrollBars = CType(resources.GetObject("txtPhone2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPhone2.Size = CType(resources.GetObject("txtPhone2.Size"), System.Drawing.Size)
        Me.txtPhone2.TabIndex = CType(resources.GetObject("txtPhone2.TabIndex"), Integer)
        Me.txtPhone2.Text = resources.GetString("txtPhone2.Text")
        Me.txtPhone2.TextAlign = CType(resources.GetObject("txtPhone2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPhone2.Visible = CType(resources.GetObject("txtPhone2.Visible"), Boolean)
        Me.txtPhone2.WordWrap = CType(resources.GetObject("txtPhone2.WordWrap"), Boolean)
        '
        'txtSend
        '
        Me.txtSend.AccessibleDescription = resources.GetString("txtSend.AccessibleDescription")
        Me.txtSend.AccessibleName = resources.GetString("txtSend.AccessibleName")
        Me.txtSend.AllowDrop = True
        Me.txtSend.Anchor = CType(resources.GetObject("txtSend.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSend.AutoSize = CType(resources.GetObject("txtSend.AutoSize"), Boolean)
        Me.txtSend.BackgroundImage = CType(resources.GetObject("txtSend.BackgroundImage"), System.Drawing.Image)
        Me.txtSend.Dock = CType(resources.GetObject("txtSend.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSend.Enabled = CType(resources.GetObject("txtSend.Enabled"), Boolean)
        Me.txtSend.Font = CType(resources.GetObject("txtSend.Font"), System.Drawing.Font)
        Me.txtSend.ImeMode = CType(resources.GetObject("txtSend.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSend.Location = CType(resources.GetObject("txtSend.Location"), System.Drawing.Point)
        Me.txtSend.MaxLength = CType(resources.GetObject("txtSend.MaxLength"), Integer)
        Me.txtSend.Multiline = CType(resources.GetObject("txtSend.Multiline"), Boolean)
        Me.txtSend.Name = "txtSend"
        Me.txtSend.PasswordChar = CType(resources.GetObject("txtSend.PasswordChar"), Char)
        Me.txtSend.RightToLeft = CType(resources.GetObject("txtSend.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSend.ScrollBars = CType(resources.GetObject("txtSend.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSend.Size = CType(resources.GetObject("txtSend.Size"), System.Drawing.Size)
        Me.txtSend.TabIndex = CType(resources.GetObject("txtSend.TabIndex"), Integer)
        Me.txtSend.Text = resources.GetString("txtSend.Text")
        Me.txtSend.TextAlign = CType(resources.GetObject("txtSend.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtSend.Visible = CType(resources.GetObject("txtSend.Visible"), Boolean)
        Me.txtSend.WordWrap = CType(resources.GetObject("txtSend.WordWrap"), Boolean)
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
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'txtReceive
        '
        Me.txtReceive.AccessibleDescription = resources.GetString("txtReceive.AccessibleDescription")
        Me.txtReceive.AccessibleName = resources.GetString("txtReceive.AccessibleName")
        Me.txtReceive.AllowDrop = True
        Me.txtReceive.Anchor = CType(resources.GetObject("txtReceive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtReceive.AutoSize = CType(resources.GetObject("txtReceive.AutoSize"), Boolean)
        Me.txtReceive.BackgroundImage = CType(resources.GetObject("txtReceive.BackgroundImage"), System.Drawing.Image)
        Me.txtReceive.Dock = CType(resources.GetObject("txtReceive.Dock"), System.Windows.Forms.DockStyle)
        Me.txtReceive.Enabled = CType(resources.GetObject("txtReceive.Enabled"), Boolean)
        Me.txtReceive.Font = CType(resources.GetObject("txtReceive.Font"), System.Drawing.Font)
        Me.txtReceive.ImeMode = CType(resources.GetObject("txtReceive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtReceive.Location = CType(resources.GetObject("txtReceive.Location"), System.Drawing.Point)
        Me.txtReceive.MaxLength = CType(resources.GetObject("txtReceive.MaxLength"), Integer)
        Me.txtReceive.Multiline = CType(resources.GetObject("txtReceive.Multiline"), Boolean)
        Me.txtReceive.Name = "txtReceive"
        Me.txtReceive.PasswordChar = CType(resources.GetObject("txtReceive.PasswordChar"), Char)
        Me.txtReceive.RightToLeft = CType(resources.GetObject("txtReceive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtReceive.ScrollBars = CType(resources.GetObject("txtReceive.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtReceive.Size = CType(resources.GetObject("txtReceive.Size"), System.Drawing.Size)
        Me.txtReceive.TabIndex = CType(resources.GetObject("txtReceive.TabIndex"), Integer)
        Me.txtReceive.Text = resources.GetString("txtReceive.Text")
        Me.txtReceive.TextAlign = CType(resources.GetObject("txtReceive.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtReceive.Visible = CType(resources.GetObject("txtReceive.Visible"), Boolean)
        Me.txtReceive.WordWrap = CType(resources.GetObject("txtReceive.WordWrap"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'cboCombo3
        '
        Me.cboCombo3.AccessibleDescription = resources.GetString("cboCombo3.AccessibleDescription")
        Me.cboCombo3.AccessibleName = resources.GetString("cboCombo3.AccessibleName")
        Me.cboCombo3.Anchor = CType(resources.GetObject("cboCombo3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo3.BackgroundImage = CType(resources.GetObject("cboCombo3.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo3.Dock = CType(resources.GetObject("cboCombo3.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo3.Enabled = CType(resources.GetObject("cboCombo3.Enabled"), Boolean)
        Me.cboCombo3.Font = CType(resources.GetObject("cboCombo3.Font"), System.Drawing.Font)
        Me.cboCombo3.ImeMode = CType(resources.GetObject("cboCombo3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo3.IntegralHeight = CType(resources.GetObject("cboCombo3.IntegralHeight"), Boolean)
        Me.cboCombo3.ItemHeight = CType(resources.GetObject("cboCombo3.ItemHeight"), Integer)
        Me.cboCombo3.Location = CType(resources.GetObject("cboCombo3.Location"), System.Drawing.Point)
        Me.cboCombo3.MaxDropDownItems = CType(resources.GetObject("cboCombo3.MaxDropDownItems"), Integer)
        Me.cboCombo3.MaxLength = CType(resources.GetObject("cboCombo3.MaxLength"), Integer)
        Me.cboCombo3.Name = "cboCombo3"
        Me.cboCombo3.RightToLeft = CType(resources.GetObject("cboCombo3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo3.Size = CType(resources.GetObject("cboCombo3.Size"), System.Drawing.Size)
        Me.cboCombo3.TabIndex = CType(resources.GetObject("cboCombo3.TabIndex"), Integer)
        Me.cboCombo3.Text = resources.GetString("cboCombo3.Text")
        Me.cboCombo3.Visible = CType(resources.GetObject("cboCombo3.Visible"), Boolean)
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
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'cboCombo4
        '
        Me.cboCombo4.AccessibleDescription = resources.GetString("cboCombo4.AccessibleDescription")
        Me.cboCombo4.AccessibleName = resources.GetString("cboCombo4.AccessibleName")
        Me.cboCombo4.Anchor = CType(resources.GetObject("cboCombo4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo4.BackgroundImage = CType(resources.GetObject("cboCombo4.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo4.Dock = CType(resources.GetObject("cboCombo4.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo4.Enabled = CType(resources.GetObject("cboCombo4.Enabled"), Boolean)
        Me.cboCombo4.Font = CType(resources.GetObject("cboCombo4.Font"), System.Drawing.Font)
        Me.cboCombo4.ImeMode = CType(resources.GetObject("cboCombo4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo4.IntegralHeight = CType(resources.GetObject("cboCombo4.IntegralHeight"), Boolean)
        Me.cboCombo4.ItemHeight = CType(resources.GetObject("cboCombo4.ItemHeight"), Integer)
        Me.cboCombo4.Location = CType(resources.GetObject("cboCombo4.Location"), System.Drawing.Point)
        Me.cboCombo4.MaxDropDownItems = CType(resources.GetObject("cboCombo4.MaxDropDownItems"), Integer)
        Me.cboCombo4.MaxLength = CType(resources.GetObject("cboCombo4.MaxLength"), Integer)
        Me.cboCombo4.Name = "cboCombo4"
        Me.cboCombo4.RightToLeft = CType(resources.GetObject("cboCombo4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo4.Size = CType(resources.GetObject("cboCombo4.Size"), System.Drawing.Size)
        Me.cboCombo4.TabIndex = CType(resources.GetObject("cboCombo4.TabIndex"), Integer)
        Me.cboCombo4.Text = resources.GetString("cboCombo4.Text")
        Me.cboCombo4.Visible = CType(resources.GetObject("cboCombo4.Visible"), Boolean)
        '
        'cboCombo5
        '
        Me.cboCombo5.AccessibleDescription = resources.GetString("cboCombo5.AccessibleDescription")
        Me.cboCombo5.AccessibleName = resources.GetString("cboCombo5.AccessibleName")
        Me.cboCombo5.Anchor = CType(resources.GetObject("cboCombo5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo5.BackgroundImage = CType(resources.GetObject("cboCombo5.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo5.Dock = CType(resources.GetObject("cboCombo5.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo5.Enabled = CType(resources.GetObject("cboCombo5.Enabled"), Boolean)
        Me.cboCombo5.Font = CType(resources.GetObject("cboCombo5.Font"), System.Drawing.Font)
        Me.cboCombo5.ImeMode = CType(resources.GetObject("cboCombo5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo5.IntegralHeight = CType(resources.GetObject("cboCombo5.IntegralHeight"), Boolean)
        Me.cboCombo5.ItemHeight = CType(resources.GetObject("cboCombo5.ItemHeight"), Integer)
        Me.cboCombo5.Location = CType(resources.GetObject("cboCombo5.Location"), System.Drawing.Point)
        Me.cboCombo5.MaxDropDownItems = CType(resources.GetObject("cboCombo5.MaxDropDownItems"), Integer)
        Me.cboCombo5.MaxLength = CType(resources.GetObject("cboCombo5.MaxLength"), Integer)
        Me.cboCombo5.Name = "cboCombo5"
        Me.cboCombo5.RightToLeft = CType(resources.GetObject("cboCombo5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo5.Size = CType(resources.GetObject("cboCombo5.Size"), System.Drawing.Size)
        Me.cboCombo5.TabIndex = CType(resources.GetObject("cboCombo5.TabIndex"), Integer)
        Me.cboCombo5.Text = resources.GetString("cboCombo5.Text")
        Me.cboCombo5.Visible = CType(resources.GetObject("cboCombo5.Visible"), Boolean)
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
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'cboCombo6
        '
        Me.cboCombo6.AccessibleDescription = resources.GetString("cboCombo6.AccessibleDescription")
        Me.cboCombo6.AccessibleName = resources.GetString("cboCombo6.AccessibleName")
        Me.cboCombo6.Anchor = CType(resources.GetObject("cboCombo6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo6.BackgroundImage = CType(resources.GetObject("cboCombo6.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo6.Dock = CType(resources.GetObject("cboCombo6.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo6.Enabled = CType(resources.GetObject("cboCombo6.Enabled"), Boolean)
        Me.cboCombo6.Font = CType(resources.GetObject("cboCombo6.Font"), System.Drawing.Font)
        Me.cboCombo6.ImeMode = CType(resources.GetObject("cboCombo6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo6.IntegralHeight = CType(resources.GetObject("cboCombo6.IntegralHeight"), Boolean)
        Me.cboCombo6.ItemHeight = CType(resources.GetObject("cboCombo6.ItemHeight"), Integer)
        Me.cboCombo6.Location = CType(resources.GetObject("cboCombo6.Location"), System.Drawing.Point)
        Me.cboCombo6.MaxDropDownItems = CType(resources.GetObject("cboCombo6.MaxDropDownItems"), Integer)
        Me.cboCombo6.MaxLength = CType(resources.GetObject("cboCombo6.MaxLength"), Integer)
        Me.cboCombo6.Name = "cboCombo6"
        Me.cboCombo6.RightToLeft = CType(resources.GetObject("cboCombo6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo6.Size = CType(resources.GetObject("cboCombo6.Size"), System.Drawing.Size)
        Me.cboCombo6.TabIndex = CType(resources.GetObject("cboCombo6.TabIndex"), Integer)
        Me.cboCombo6.Text = resources.GetString("cboCombo6.Text")
        Me.cboCombo6.Visible = CType(resources.GetObject("cboCombo6.Visible"), Boolean)
        '
        'cboCombo7
        '
        Me.cboCombo7.AccessibleDescription = resources.GetString("cboCombo7.AccessibleDescription")
        Me.cboCombo7.AccessibleName = resources.GetString("cboCombo7.AccessibleName")
        Me.cboCombo7.Anchor = CType(resources.GetObject("cboCombo7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo7.BackgroundImage = CType(resources.GetObject("cboCombo7.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo7.Dock = CType(resources.GetObject("cboCombo7.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo7.Enabled = CType(resources.GetObject("cboCombo7.Enabled"), Boolean)
        Me.cboCombo7.Font = CType(resources.GetObject("cboCombo7.Font"), System.Drawing.Font)
        Me.cboCombo7.ImeMode = CType(resources.GetObject("cboCombo7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo7.IntegralHeight = CType(resources.GetObject("cboCombo7.IntegralHeight"), Boolean)
        Me.cboCombo7.ItemHeight = CType(resources.GetObject("cboCombo7.ItemHeight"), Integer)
        Me.cboCombo7.Location = CType(resources.GetObject("cboCombo7.Location"), System.Drawing.Point)
        Me.cboCombo7.MaxDropDownItems = CType(resources.GetObject("cboCombo7.MaxDropDownItems"), Integer)
        Me.cboCombo7.MaxLength = CType(resources.GetObject("cboCombo7.MaxLength"), Integer)
        Me.cboCombo7.Name = "cboCombo7"
        Me.cboCombo7.RightToLeft = CType(resources.GetObject("cboCombo7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo7.Size = CType(resources.GetObject("cboCombo7.Size"), System.Drawing.Size)
        Me.cboCombo7.TabIndex = CType(resources.GetObject("cboCombo7.TabIndex"), Integer)
        Me.cboCombo7.Text = resources.GetString("cboCombo7.Text")
        Me.cboCombo7.Visible = CType(resources.GetObject("cboCombo7.Visible"), Boolean)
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
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'cboCombo8
        '
        Me.cboCombo8.AccessibleDescription = resources.GetString("cboCombo8.AccessibleDescription")
        Me.cboCombo8.AccessibleName = resources.GetString("cboCombo8.AccessibleName")
        Me.cboCombo8.Anchor = CType(resources.GetObject("cboCombo8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo8.BackgroundImage = CType(resources.GetObject("cboCombo8.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo8.Dock = CType(resources.GetObject("cboCombo8.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo8.Enabled = CType(resources.GetObject("cboCombo8.Enabled"), Boolean)
        Me.cboCombo8.Font = CType(resources.GetObject("cboCombo8.Font"), System.Drawing.Font)
        Me.cboCombo8.ImeMode = CType(resources.GetObject("cboCombo8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo8.IntegralHeight = CType(resources.GetObject("cboCombo8.IntegralHeight"), Boolean)
        Me.cboCombo8.ItemHeight = CType(resources.GetObject("cboCombo8.ItemHeight"), Integer)
        Me.cboCombo8.Location = CType(resources.GetObject("cboCombo8.Location"), System.Drawing.Point)
        Me.cboCombo8.MaxDropDownItems = CType(resources.GetObject("cboCombo8.MaxDropDownItems"), Integer)
        Me.cboCombo8.MaxLength = CType(resources.GetObject("cboCombo8.MaxLength"), Integer)
        Me.cboCombo8.Name = "cboCombo8"
        Me.cboCombo8.RightToLeft = CType(resources.GetObject("cboCombo8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo8.Size = CType(resources.GetObject("cboCombo8.Size"), System.Drawing.Size)
        Me.cboCombo8.TabIndex = CType(resources.GetObject("cboCombo8.TabIndex"), Integer)
        Me.cboCombo8.Text = resources.GetString("cboCombo8.Text")
        Me.cboCombo8.Visible = CType(resources.GetObject("cboCombo8.Visible"), Boolean)
        '
        'cboCombo9
        '
        Me.cboCombo9.AccessibleDescription = resources.GetString("cboCombo9.AccessibleDescription")
        Me.cboCombo9.AccessibleName = resources.GetString("cboCombo9.AccessibleName")
        Me.cboCombo9.Anchor = CType(resources.GetObject("cboCombo9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo9.BackgroundImage = CType(resources.GetObject("cboCombo9.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo9.Dock = CType(resources.GetObject("cboCombo9.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo9.Enabled = CType(resources.GetObject("cboCombo9.Enabled"), Boolean)
        Me.cboCombo9.Font = CType(resources.GetObject("cboCombo9.Font"), System.Drawing.Font)
        Me.cboCombo9.ImeMode = CType(resources.GetObject("cboCombo9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo9.IntegralHeight = CType(resources.GetObject("cboCombo9.IntegralHeight"), Boolean)
        Me.cboCombo9.ItemHeight = CType(resources.GetObject("cboCombo9.ItemHeight"), Integer)
        Me.cboCombo9.Location = CType(resources.GetObject("cboCombo9.Location"), System.Drawing.Point)
        Me.cboCombo9.MaxDropDownItems = CType(resources.GetObject("cboCombo9.MaxDropDownItems"), Integer)
        Me.cboCombo9.MaxLength = CType(resources.GetObject("cboCombo9.MaxLength"), Integer)
        Me.cboCombo9.Name = "cboCombo9"
        Me.cboCombo9.RightToLeft = CType(resources.GetObject("cboCombo9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo9.Size = CType(resources.GetObject("cboCombo9.Size"), System.Drawing.Size)
        Me.cboCombo9.TabIndex = CType(resources.GetObject("cboCombo9.TabIndex"), Integer)
        Me.cboCombo9.Text = resources.GetString("cboCombo9.Text")
        Me.cboCombo9.Visible = CType(resources.GetObject("cboCombo9.Visible"), Boolean)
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'cboCombo10
        '
        Me.cboCombo10.AccessibleDescription = resources.GetString("cboCombo10.AccessibleDescription")
        Me.cboCombo10.AccessibleName = resources.GetString("cboCombo10.AccessibleName")
        Me.cboCombo10.Anchor = CType(resources.GetObject("cboCombo10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo10.BackgroundImage = CType(resources.GetObject("cboCombo10.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo10.Dock = CType(resources.GetObject("cboCombo10.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo10.Enabled = CType(resources.GetObject("cboCombo10.Enabled"), Boolean)
        Me.cboCombo10.Font = CType(resources.GetObject("cboCombo10.Font"), System.Drawing.Font)
        Me.cboCombo10.ImeMode = CType(resources.GetObject("cboCombo10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo10.IntegralHeight = CType(resources.GetObject("cboCombo10.IntegralHeight"), Boolean)
        Me.cboCombo10.ItemHeight = CType(resources.GetObject("cboCombo10.ItemHeight"), Integer)
        Me.cboCombo10.Location = CType(resources.GetObject("cboCombo10.Location"), System.Drawing.Point)
        Me.cboCombo10.MaxDropDownItems = CType(resources.GetObject("cboCombo10.MaxDropDownItems"), Integer)
        Me.cboCombo10.MaxLength = CType(resources.GetObject("cboCombo10.MaxLength"), Integer)
        Me.cboCombo10.Name = "cboCombo10"
        Me.cboCombo10.RightToLeft = CType(resources.GetObject("cboCombo10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo10.Size = CType(resources.GetObject("cboCombo10.Size"), System.Drawing.Size)
        Me.cboCombo10.TabIndex = CType(resources.GetObject("cboCombo10.TabIndex"), Integer)
        Me.cboCombo10.Text = resources.GetString("cboCombo10.Text")
        Me.cboCombo10.Visible = CType(resources.GetObject("cboCombo10.Visible"), Boolean)
        '
        'cboCombo11
        '
        Me.cboCombo11.AccessibleDescription = resources.GetString("cboCombo11.AccessibleDescription")
        Me.cboCombo11.AccessibleName = resources.GetString("cboCombo11.AccessibleName")
        Me.cboCombo11.Anchor = CType(resources.GetObject("cboCombo11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo11.BackgroundImage = CType(resources.GetObject("cboCombo11.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo11.Dock = CType(resources.GetObject("cboCombo11.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo11.Enabled = CType(resources.GetObject("cboCombo11.Enabled"), Boolean)
        Me.cboCombo11.Font = CType(resources.GetObject("cboCombo11.Font"), System.Drawing.Font)
        Me.cboCombo11.ImeMode = CType(resources.GetObject("cboCombo11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo11.IntegralHeight = CType(resources.GetObject("cboCombo11.IntegralHeight"), Boolean)
        Me.cboCombo11.ItemHeight = CType(resources.GetObject("cboCombo11.ItemHeight"), Integer)
        Me.cboCombo11.Location = CType(resources.GetObject("cboCombo11.Location"), System.Drawing.Point)
        Me.cboCombo11.MaxDropDownItems = CType(resources.GetObject("cboCombo11.MaxDropDownItems"), Integer)
        Me.cboCombo11.MaxLength = CType(resources.GetObject("cboCombo11.MaxLength"), Integer)
        Me.cboCombo11.Name = "cboCombo11"
        Me.cboCombo11.RightToLeft = CType(resources.GetObject("cboCombo11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo11.Size = CType(resources.GetObject("cboCombo11.Size"), System.Drawing.Size)
        Me.cboCombo11.TabIndex = CType(resources.GetObject("cboCombo11.TabIndex"), Integer)
        Me.cboCombo11.Text = resources.GetString("cboCombo11.Text")
        Me.cboCombo11.Visible = CType(resources.GetObject("cboCombo11.Visible"), Boolean)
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
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'cboCombo12
        '
        Me.cboCombo12.AccessibleDescription = resources.GetString("cboCombo12.AccessibleDescription")
        Me.cboCombo12.AccessibleName = resources.GetString("cboCombo12.AccessibleName")
        Me.cboCombo12.Anchor = CType(resources.GetObject("cboCombo12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCombo12.BackgroundImage = CType(resources.GetObject("cboCombo12.BackgroundImage"), System.Drawing.Image)
        Me.cboCombo12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboCombo12.Dock = CType(resources.GetObject("cboCombo12.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCombo12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCombo12.Enabled = CType(resources.GetObject("cboCombo12.Enabled"), Boolean)
        Me.cboCombo12.Font = CType(resources.GetObject("cboCombo12.Font"), System.Drawing.Font)
        Me.cboCombo12.ImeMode = CType(resources.GetObject("cboCombo12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCombo12.IntegralHeight = CType(resources.GetObject("cboCombo12.IntegralHeight"), Boolean)
        Me.cboCombo12.ItemHeight = CType(resources.GetObject("cboCombo12.ItemHeight"), Integer)
        Me.cboCombo12.Location = CType(resources.GetObject("cboCombo12.Location"), System.Drawing.Point)
        Me.cboCombo12.MaxDropDownItems = CType(resources.GetObject("cboCombo12.MaxDropDownItems"), Integer)
        Me.cboCombo12.MaxLength = CType(resources.GetObject("cboCombo12.MaxLength"), Integer)
        Me.cboCombo12.Name = "cboCombo12"
        Me.cboCombo12.RightToLeft = CType(resources.GetObject("cboCombo12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCombo12.Size = CType(resources.GetObject("cboCombo12.Size"), System.Drawing.Size)
        Me.cboCombo12.TabIndex = CType(resources.GetObject("cboCombo12.TabIndex"), Integer)
        Me.cboCombo12.Text = resources.GetString("cboCombo12.Text")
        Me.cboCombo12.Visible = CType(resources.GetObject("cboCombo12.Visible"), Boolean)
        '
        'SelectDataColumns2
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
        Me.Controls.Add(Me.cboCombo11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cboCombo12)
        Me.Controls.Add(Me.cboCombo9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboCombo10)
        Me.Controls.Add(Me.cboCombo7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboCombo8)
        Me.Controls.Add(Me.cboCombo5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboCombo6)
        Me.Controls.Add(Me.cboCombo3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboCombo4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTestRS)
        Me.Controls.Add(Me.btnAddRS)
        Me.Controls.Add(Me.txtJoinRS)
        Me.Controls.Add(Me.txtPhone2)
        Me.Controls.Add(Me.txtSend)
        Me.Controls.Add(Me.txtReceive)
        Me.Controls.Add(Me.txtDelimiter)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboCombo1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cboCombo2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.lvwDataColumns)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "SelectDataColumns2"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
End Class
