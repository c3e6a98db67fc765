Partial Public Class DataReceiveSend
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lstReceive As System.Windows.Forms.ListBox
    Friend WithEvents txtReceive As System.Windows.Forms.TextBox
    Friend WithEvents lstSend As System.Windows.Forms.ListBox
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCombo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents cboCombo3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCombo4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lstPhone As System.Windows.Forms.ListBox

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DataReceiveSend))
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.lstReceive = New System.Windows.Forms.ListBox
        Me.txtReceive = New System.Windows.Forms.TextBox
        Me.lstSend = New System.Windows.Forms.ListBox
        Me.txtSend = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDelimiter = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboCombo2 = New System.Windows.Forms.ComboBox
        Me.cboCombo1 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDefault = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.cboCombo3 = New System.Windows.Forms.ComboBox
        Me.cboCombo4 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lstPhone = New System.Windows.Forms.ListBox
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
        'lstReceive
        '
        Me.lstReceive.AccessibleDescription = resources.GetString("lstReceive.AccessibleDescription")
        Me.lstReceive.AccessibleName = resources.GetString("lstReceive.AccessibleName")
        Me.lstReceive.Anchor = CType(resources.GetObject("lstReceive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstReceive.BackgroundImage = CType(resources.GetObject("lstReceive.BackgroundImage"), System.Drawing.Image)
        Me.lstReceive.ColumnWidth = CType(resources.GetObject("lstReceive.ColumnWidth"), Integer)
        Me.lstReceive.Dock = CType(resources.GetObject("lstReceive.Dock"), System.Windows.Forms.DockStyle)
        Me.lstReceive.Enabled = CType(resources.GetObject("lstReceive.Enabled"), Boolean)
        Me.lstReceive.Font = CType(resources.GetObject("lstReceive.Font"), System.Drawing.Font)
        Me.lstReceive.HorizontalExtent = CType(resources.GetObject("lstReceive.HorizontalExtent"), Integer)
        Me.lstReceive.HorizontalScrollbar = CType(resources.GetObject("lstReceive.HorizontalScrollbar"), Boolean)
        Me.lstReceive.ImeMode = CType(resources.GetObject("lstReceive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstReceive.IntegralHeight = CType(resources.GetObject("lstReceive.IntegralHeight"), Boolean)
        Me.lstReceive.ItemHeight = CType(resources.GetObject("lstReceive.ItemHeight"), Integer)
        Me.lstReceive.Location = CType(resources.GetObject("lstReceive.Location"), System.Drawing.Point)
        Me.lstReceive.Name = "lstReceive"
        Me.lstReceive.RightToLeft = CType(resources.GetObject("lstReceive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstReceive.ScrollAlwaysVisible = CType(resources.GetObject("lstReceive.ScrollAlwaysVisible"), Boolean)
        Me.lstReceive.Size = CType(resources.GetObject("lstReceive.Size"), System.Drawing.Size)
        Me.lstReceive.TabIndex = CType(resources.GetObject("lstReceive.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstReceive, resources.GetString("lstReceive.ToolTip"))
        Me.lstReceive.Visible = CType(resources.GetObject("lstReceive.Visible"), Boolean)
        '
        'txtReceive
        '
        Me.txtReceive.AccessibleDescription = resources.GetString("txtReceive.AccessibleDescription")
        Me.txtReceive.AccessibleName = resources.GetString("txtReceive.AccessibleName")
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
        Me.txtReceive.ReadOnly = True
        Me.txtReceive.RightToLeft = CType(resources.GetObject("txtReceive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtReceive.ScrollBars = CType(resources.GetObject("txtReceive.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtReceive.Size = CType(resources.GetObject("txtReceive.Size"), System.Drawing.Size)
        Me.txtReceive.TabIndex = CType(resources.GetObject("txtReceive.TabIndex"), Integer)
        Me.txtReceive.Text = resources.GetString("txtReceive.Text")
        Me.txtReceive.TextAlign = CType(resources.GetObject("txtReceive.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtReceive, resources.GetString("txtReceive.ToolTip"))
        Me.txtReceive.Visible = CType(resources.GetObject("txtReceive.Visible"), Boolean)
        Me.txtReceive.WordWrap = CType(resources.GetObject("txtReceive.WordWrap"), Boolean)
        '
        'lstSend
        '
        Me.lstSend.AccessibleDescription = resources.GetString("lstSend.AccessibleDescription")
        Me.lstSend.AccessibleName = resources.GetString("lstSend.AccessibleName")
        Me.lstSend.Anchor = CType(resources.GetObject("lstSend.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstSend.BackgroundImage = CType(resources.GetObject("lstSend.BackgroundImage"), System.Drawing.Image)
        Me.lstSend.ColumnWidth = CType(resources.GetObject("lstSend.ColumnWidth"), Integer)
        Me.lstSend.Dock = CType(resources.GetObject("lstSend.Dock"), System.Windows.Forms.DockStyle)
        Me.lstSend.Enabled = CType(resources.GetObject("lstSend.Enabled"), Boolean)
        Me.lstSend.Font = CType(resources.GetObject("lstSend.Font"), System.Drawing.Font)
        Me.lstSend.HorizontalExtent = CType(resources.GetObject("lstSend.HorizontalExtent"), Integer)
        Me.lstSend.HorizontalScrollbar = CType(resources.GetObject("lstSend.HorizontalScrollbar"), Boolean)
        Me.lstSend.ImeMode = CType(resources.GetObject("lstSend.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstSend.IntegralHeight = CType(resources.GetObject("lstSend.IntegralHeight"), Boolean)
        Me.lstSend.ItemHeight = CType(resources.GetObject("lstSend.ItemHeight"), Integer)
        Me.lstSend.Location = CType(resources.GetObject("lstSend.Location"), System.Drawing.Point)
        Me.lstSend.Name = "lstSend"
        Me.lstSend.RightToLeft = CType(resources.GetObject("lstSend.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstSend.ScrollAlwaysVisible = CType(resources.GetObject("lstSend.ScrollAlwaysVisible"), Boolean)
        Me.lstSend.Size = CType(resources.GetObject("lstSend.Size"), System.Drawing.Size)
        Me.lstSend.TabIndex = CType(resources.GetObject("lstSend.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstSend, resources.GetString("lstSend.ToolTip"))
        Me.lstSend.Visible = CType(resources.GetObject("lstSend.Visible"), Boolean)
        '
        'txtSend
        '
        Me.txtSend.AccessibleDescription = resources.GetString("txtSend.AccessibleDescription")
        Me.txtSend.AccessibleName = resources.GetString("txtSend.AccessibleName")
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
        Me.txtSend.ReadOnly = True
        Me.txtSend.RightToLeft = CType(resources.GetObject("txtSend.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSend.ScrollBars = CType(resources.GetObject("txtSend.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSend.Size = CType(resources.GetObject("txtSend.Size"), System.Drawing.Size)
        Me.txtSend.TabIndex = CType(resources.GetObject("txtSend.TabIndex"), Integer)
        Me.txtSend.Text = resources.GetString("txtSend.Text")
        Me.txtSend.TextAlign = CType(resources.GetObject("txtSend.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtSend, resources.GetString("txtSend.ToolTip"))
        Me.txtSend.Visible = CType(resources.GetObject("txtSend.Visible"), Boolean)
        Me.txtSend.WordWrap = CType(resources.GetObject("txtSend.WordWrap"), Boolean)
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
        'CheckBox1
        '
        Me.CheckBox1.AccessibleDescription = resources.GetString("CheckBox1.AccessibleDescription")
        Me.CheckBox1.AccessibleName = resources.GetString("CheckBox1.AccessibleName")
        Me.CheckBox1.Anchor = CType(resources.GetObject("CheckBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.Appearance = CType(resources.GetObject("CheckBox1.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox1.BackgroundImage = CType(resources.GetObject("CheckBox1.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox1.CheckAlign = CType(resources.GetObject("CheckBox1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Dock = CType(resources.GetObject("CheckBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox1.Enabled = CType(resources.GetObject("CheckBox1.Enabled"), Boolean)
        Me.CheckBox1.FlatStyle = CType(resources.GetObject("CheckBox1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox1.Font = CType(resources.GetObject("CheckBox1.Font"), System.Drawing.Font)
        Me.CheckBox1.Image = CType(resources.GetObject("CheckBox1.Image"), System.Drawing.Image)
        Me.CheckBox1.ImageAlign = CType(resources.GetObject("CheckBox1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox1.ImageIndex = CType(resources.GetObject("CheckBox1.ImageIndex"), Integer)
        Me.CheckBox1.ImeMode = CType(resources.GetObject("CheckBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox1.Location = CType(resources.GetObject("CheckBox1.Location"), System.Drawing.Point)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = CType(resources.GetObject("CheckBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox1.Size = CType(resources.GetObject("CheckBox1.Size"), System.Drawing.Size)
        Me.CheckBox1.TabIndex = CType(resources.GetObject("CheckBox1.TabIndex"), Integer)
        Me.CheckBox1.Text = resources.GetString("CheckBox1.Text")
        Me.CheckBox1.TextAlign = CType(resources.GetObject("CheckBox1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckBox1, resources.GetString("CheckBox1.ToolTip"))
        Me.CheckBox1.Visible = CType(resources.GetObject("CheckBox1.Visible"), Boolean)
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
        'btnDefault
        '
        Me.btnDefault.AccessibleDescription = resources.GetString("btnDefault.AccessibleDescription")
        Me.btnDefault.AccessibleName = resources.GetString("btnDefault.AccessibleName")
        Me.btnDefault.Anchor = CType(resources.GetObject("btnDefault.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDefault.BackgroundImage = CType(resources.GetObject("btnDefault.BackgroundImage"), System.Drawing.Image)
        Me.btnDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDefault.Dock = CType(resources.GetObject("btnDefault.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDefault.Enabled = CType(resources.GetObject("btnDefault.Enabled"), Boolean)
        Me.btnDefault.FlatStyle = CType(resources.GetObject("btnDefault.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDefault.Font = CType(resources.GetObject("btnDefault.Font"), System.Drawing.Font)
        Me.btnDefault.Image = CType(resources.GetObject("btnDefault.Image"), System.Drawing.Image)
        Me.btnDefault.ImageAlign = CType(resources.GetObject("btnDefault.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDefault.ImageIndex = CType(resources.GetObject("btnDefault.ImageIndex"), Integer)
        Me.btnDefault.ImeMode = CType(resources.GetObject("btnDefault.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDefault.Location = CType(resources.GetObject("btnDefault.Location"), System.Drawing.Point)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.RightToLeft = CType(resources.GetObject("btnDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDefault.Size = CType(resources.GetObject("btnDefault.Size"), System.Drawing.Size)
        Me.btnDefault.TabIndex = CType(resources.GetObject("btnDefault.TabIndex"), Integer)
        Me.btnDefault.Text = resources.GetString("btnDefault.Text")
        Me.btnDefault.TextAlign = CType(resources.GetObject("btnDefault.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDefault, resources.GetString("btnDefault.ToolTip"))
        Me.btnDefault.Visible = CType(resources.GetObject("btnDefault.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.cboCombo3, resources.GetString("cboCombo3.ToolTip"))
        Me.cboCombo3.Visible = CType(resources.GetObject("cboCombo3.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.cboCombo4, resources.GetString("cboCombo4.ToolTip"))
        Me.cboCombo4.Visible = CType(resources.GetObject("cboCombo4.Visible"), Boolean)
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
        'CheckBox2
        '
        Me.CheckBox2.AccessibleDescription = resources.GetString("CheckBox2.AccessibleDescription")
        Me.CheckBox2.AccessibleName = resources.GetString("CheckBox2.AccessibleName")
        Me.CheckBox2.Anchor = CType(resources.GetObject("CheckBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.Appearance = CType(resources.GetObject("CheckBox2.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBox2.BackgroundImage = CType(resources.GetObject("CheckBox2.BackgroundImage"), System.Drawing.Image)
        Me.CheckBox2.CheckAlign = CType(resources.GetObject("CheckBox2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Dock = CType(resources.GetObject("CheckBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBox2.Enabled = CType(resources.GetObject("CheckBox2.Enabled"), Boolean)
        Me.CheckBox2.FlatStyle = CType(resources.GetObject("CheckBox2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBox2.Font = CType(resources.GetObject("CheckBox2.Font"), System.Drawing.Font)
        Me.CheckBox2.Image = CType(resources.GetObject("CheckBox2.Image"), System.Drawing.Image)
        Me.CheckBox2.ImageAlign = CType(resources.GetObject("CheckBox2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBox2.ImageIndex = CType(resources.GetObject("CheckBox2.ImageIndex"), Integer)
        Me.CheckBox2.ImeMode = CType(resources.GetObject("CheckBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBox2.Location = CType(resources.GetObject("CheckBox2.Location"), System.Drawing.Point)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = CType(resources.GetObject("CheckBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBox2.Size = CType(resources.GetObject("CheckBox2.Size"), System.Drawing.Size)
        Me.CheckBox2.TabIndex = CType(resources.GetObject("CheckBox2.TabIndex"), Integer)
        Me.CheckBox2.Text = resources.GetString("CheckBox2.Text")
        Me.CheckBox2.TextAlign = CType(resources.GetObject("CheckBox2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckBox2, resources.GetString("CheckBox2.ToolTip"))
        Me.CheckBox2.Visible = CType(resources.GetObject("CheckBox2.Visible"), Boolean)
        '
        'txtPhone
        '
        Me.txtPhone.AccessibleDescription = resources.GetString("txtPhone.AccessibleDescription")
        Me.txtPhone.AccessibleName = resources.GetString("txtPhone.AccessibleName")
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
        Me.txtPhone.ReadOnly = True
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
        'lstPhone
        '
        Me.lstPhone.AccessibleDescription = resources.GetString("lstPhone.AccessibleDescription")
        Me.lstPhone.AccessibleName = resources.GetString("lstPhone.AccessibleName")
        Me.lstPhone.Anchor = CType(resources.GetObject("lstPhone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstPhone.BackgroundImage = CType(resources.GetObject("lstPhone.BackgroundImage"), System.Drawing.Image)
        Me.lstPhone.ColumnWidth = CType(resources.GetObject("lstPhone.ColumnWidth"), Integer)
        Me.lstPhone.Dock = CType(resources.GetObject("lstPhone.Dock"), System.Windows.Forms.DockStyle)
        Me.lstPhone.Enabled = CType(resources.GetObject("lstPhone.Enabled"), Boolean)
        Me.lstPhone.Font = CType(resources.GetObject("lstPhone.Font"), System.Drawing.Font)
        Me.lstPhone.HorizontalExtent = CType(resources.GetObject("lstPhone.HorizontalExtent"), Integer)
        Me.lstPhone.HorizontalScrollbar = CType(resources.GetObject("lstPhone.HorizontalScrollbar"), Boolean)
        Me.lstPhone.ImeMode = CType(resources.GetObject("lstPhone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstPhone.IntegralHeight = CType(resources.GetObject("lstPhone.IntegralHeight"), Boolean)
        Me.lstPhone.ItemHeight = CType(resources.GetObject("lstPhone.ItemHeight"), Integer)
        Me.lstPhone.Location = CType(resources.GetObject("lstPhone.Location"), System.Drawing.Point)
        Me.lstPhone.Name = "lstPhone"
        Me.lstPhone.RightToLeft = CType(resources.GetObject("lstPhone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstPhone.ScrollAlwaysVisible = CType(resources.GetObject("lstPhone.ScrollAlwaysVisible"), Boolean)
        Me.lstPhone.Size = CType(resources.GetObject("lstPhone.Size"), System.Drawing.Size)
        Me.lstPhone.TabIndex = CType(resources.GetObject("lstPhone.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstPhone, resources.GetString("lstPhone.ToolTip"))
        Me.lstPhone.Visible = CType(resources.GetObject("lstPhone.Visible"), Boolean)
        '
        'DataReceiveSend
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
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lstPhone)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.cboCombo3)
        Me.Controls.Add(Me.cboCombo4)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnDefault)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cboCombo1)
        Me.Controls.Add(Me.cboCombo2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDelimiter)
        Me.Controls.Add(Me.txtSend)
        Me.Controls.Add(Me.txtReceive)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstSend)
        Me.Controls.Add(Me.lstReceive)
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
        Me.Name = "DataReceiveSend"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
