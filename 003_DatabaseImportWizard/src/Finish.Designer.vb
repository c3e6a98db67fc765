Partial Public Class Finish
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

    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtPNConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents chkPNConnString As System.Windows.Forms.CheckBox
    Friend WithEvents btnAcceptPN As System.Windows.Forms.Button
    Friend WithEvents btnAcceptRS As System.Windows.Forms.Button
    Friend WithEvents chkRSConnString As System.Windows.Forms.CheckBox
    Friend WithEvents txtRSConnectionString As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbRS As System.Windows.Forms.ProgressBar
    Friend WithEvents pbPN As System.Windows.Forms.ProgressBar
    Friend WithEvents btnWrittePN As System.Windows.Forms.Button
    Friend WithEvents btnWritteRS As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Finish))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPNConnectionString = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkPNConnString = New System.Windows.Forms.CheckBox()
        Me.btnAcceptPN = New System.Windows.Forms.Button()
        Me.btnAcceptRS = New System.Windows.Forms.Button()
        Me.chkRSConnString = New System.Windows.Forms.CheckBox()
        Me.txtRSConnectionString = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbRS = New System.Windows.Forms.ProgressBar()
        Me.pbPN = New System.Windows.Forms.ProgressBar()
        Me.btnWrittePN = New System.Windows.Forms.Button()
        Me.btnWritteRS = New System.Windows.Forms.Button()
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
        'btnFinish
        '
        Me.btnFinish.AccessibleDescription = resources.GetString("btnFinish.AccessibleDescription")
        Me.btnFinish.AccessibleName = resources.GetString("btnFinish.AccessibleName")
        Me.btnFinish.Anchor = CType(resources.GetObject("btnFinish.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnFinish.BackgroundImage = CType(resources.GetObject("btnFinish.BackgroundImage"), System.Drawing.Image)
        Me.btnFinish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFinish.Dock = CType(resources.GetObject("btnFinish.Dock"), System.Windows.Forms.DockStyle)
        Me.btnFinish.Enabled = CType(resources.GetObject("btnFinish.Enabled"), Boolean)
        Me.btnFinish.FlatStyle = CType(resources.GetObject("btnFinish.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnFinish.Font = CType(resources.GetObject("btnFinish.Font"), System.Drawing.Font)
        Me.btnFinish.Image = CType(resources.GetObject("btnFinish.Image"), System.Drawing.Image)
        Me.btnFinish.ImageAlign = CType(resources.GetObject("btnFinish.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnFinish.ImageIndex = CType(resources.GetObject("btnFinish.ImageIndex"), Integer)
        Me.btnFinish.ImeMode = CType(resources.GetObject("btnFinish.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnFinish.Location = CType(resources.GetObject("btnFinish.Location"), System.Drawing.Point)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.RightToLeft = CType(resources.GetObject("btnFinish.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnFinish.Size = CType(resources.GetObject("btnFinish.Size"), System.Drawing.Size)
        Me.btnFinish.TabIndex = CType(resources.GetObject("btnFinish.TabIndex"), Integer)
        Me.btnFinish.Text = resources.GetString("btnFinish.Text")
        Me.btnFinish.TextAlign = CType(resources.GetObject("btnFinish.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnFinish, resources.GetString("btnFinish.ToolTip"))
        Me.btnFinish.Visible = CType(resources.GetObject("btnFinish.Visible"), Boolean)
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
        'txtPNConnectionString
        '
        Me.txtPNConnectionString.AccessibleDescription = resources.GetString("txtPNConnectionString.AccessibleDescription")
        Me.txtPNConnectionString.AccessibleName = resources.GetString("txtPNConnectionString.AccessibleName")
        Me.txtPNConnectionString.Anchor = CType(resources.GetObject("txtPNConnectionString.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPNConnectionString.AutoSize = CType(resources.GetObject("txtPNConnectionString.AutoSize"), Boolean)
        Me.txtPNConnectionString.BackgroundImage = CType(resources.GetObject("txtPNConnectionString.BackgroundImage"), System.Drawing.Image)
        Me.txtPNConnectionString.Dock = CType(resources.GetObject("txtPNConnectionString.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPNConnectionString.Enabled = CType(resources.GetObject("txtPNConnectionString.Enabled"), Boolean)
        Me.txtPNConnectionString.Font = CType(resources.GetObject("txtPNConnectionString.Font"), System.Drawing.Font)
        Me.txtPNConnectionString.ImeMode = CType(resources.GetObject("txtPNConnectionString.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPNConnectionString.Location = CType(resources.GetObject("txtPNConnectionString.Location"), System.Drawing.Point)
        Me.txtPNConnectionString.MaxLength = CType(resources.GetObject("txtPNConnectionString.MaxLength"), Integer)
        Me.txtPNConnectionString.Multiline = CType(resources.GetObject("txtPNConnectionString.Multiline"), Boolean)
        Me.txtPNConnectionString.Name = "txtPNConnectionString"
        Me.txtPNConnectionString.PasswordChar = CType(resources.GetObject("txtPNConnectionString.PasswordChar"), Char)
        Me.txtPNConnectionString.RightToLeft = CType(resources.GetObject("txtPNConnectionString.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPNConnectionString.ScrollBars = CType(resources.GetObject("txtPNConnectionString.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPNConnectionString.Size = CType(resources.GetObject("txtPNConnectionString.Size"), System.Drawing.Size)
        Me.txtPNConnectionString.TabIndex = CType(resources.GetObject("txtPNConnectionString.TabIndex"), Integer)
        Me.txtPNConnectionString.Text = resources.GetString("txtPNConnectionString.Text")
        Me.txtPNConnectionString.TextAlign = CType(resources.GetObject("txtPNConnectionString.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPNConnectionString, resources.GetString("txtPNConnectionString.ToolTip"))
        Me.txtPNConnectionString.Visible = CType(resources.GetObject("txtPNConnectionString.Visible"), Boolean)
        Me.txtPNConnectionString.WordWrap = CType(resources.GetObject("txtPNConnectionString.WordWrap"), Boolean)
        '
        'chkPNConnString
        '
        Me.chkPNConnString.AccessibleDescription = resources.GetString("chkPNConnString.AccessibleDescription")
        Me.chkPNConnString.AccessibleName = resources.GetString("chkPNConnString.AccessibleName")
        Me.chkPNConnString.Anchor = CType(resources.GetObject("chkPNConnString.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkPNConnString.Appearance = CType(resources.GetObject("chkPNConnString.Appearance"), System.Windows.Forms.Appearance)
        Me.chkPNConnString.BackgroundImage = CType(resources.GetObject("chkPNConnString.BackgroundImage"), System.Drawing.Image)
        Me.chkPNConnString.CheckAlign = CType(resources.GetObject("chkPNConnString.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkPNConnString.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPNConnString.Dock = CType(resources.GetObject("chkPNConnString.Dock"), System.Windows.Forms.DockStyle)
        Me.chkPNConnString.Enabled = CType(resources.GetObject("chkPNConnString.Enabled"), Boolean)
        Me.chkPNConnString.FlatStyle = CType(resources.GetObject("chkPNConnString.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkPNConnString.Font = CType(resources.GetObject("chkPNConnString.Font"), System.Drawing.Font)
        Me.chkPNConnString.Image = CType(resources.GetObject("chkPNConnString.Image"), System.Drawing.Image)
        Me.chkPNConnString.ImageAlign = CType(resources.GetObject("chkPNConnString.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkPNConnString.ImageIndex = CType(resources.GetObject("chkPNConnString.ImageIndex"), Integer)
        Me.chkPNConnString.ImeMode = CType(resources.GetObject("chkPNConnString.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkPNConnString.Location = CType(resources.GetObject("chkPNConnString.Location"), System.Drawing.Point)
        Me.chkPNConnString.Name = "chkPNConnString"
        Me.chkPNConnString.RightToLeft = CType(resources.GetObject("chkPNConnString.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkPNConnString.Size = CType(resources.GetObject("chkPNConnString.Size"), System.Drawing.Size)
        Me.chkPNConnString.TabIndex = CType(resources.GetObject("chkPNConnString.TabIndex"), Integer)
        Me.chkPNConnString.Text = resources.GetString("chkPNConnString.Text")
        Me.chkPNConnString.TextAlign = CType(resources.GetObject("chkPNConnString.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkPNConnString, resources.GetString("chkPNConnString.ToolTip"))
        Me.chkPNConnString.Visible = CType(resources.GetObject("chkPNConnString.Visible"), Boolean)
        '
        'btnAcceptPN
        '
        Me.btnAcceptPN.AccessibleDescription = resources.GetString("btnAcceptPN.AccessibleDescription")
        Me.btnAcceptPN.AccessibleName = resources.GetString("btnAcceptPN.AccessibleName")
        Me.btnAcceptPN.Anchor = CType(resources.GetObject("btnAcceptPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptPN.BackgroundImage = CType(resources.GetObject("btnAcceptPN.BackgroundImage"), System.Drawing.Image)
        Me.btnAcceptPN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAcceptPN.Dock = CType(resources.GetObject("btnAcceptPN.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAcceptPN.Enabled = CType(resources.GetObject("btnAcceptPN.Enabled"), Boolean)
        Me.btnAcceptPN.FlatStyle = CType(resources.GetObject("btnAcceptPN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAcceptPN.Font = CType(resources.GetObject("btnAcceptPN.Font"), System.Drawing.Font)
        Me.btnAcceptPN.Image = CType(resources.GetObject("btnAcceptPN.Image"), System.Drawing.Image)
        Me.btnAcceptPN.ImageAlign = CType(resources.GetObject("btnAcceptPN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAcceptPN.ImageIndex = CType(resources.GetObject("btnAcceptPN.ImageIndex"), Integer)
        Me.btnAcceptPN.ImeMode = CType(resources.GetObject("btnAcceptPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAcceptPN.Location = CType(resources.GetObject("btnAcceptPN.Location"), System.Drawing.Point)
        Me.btnAcceptPN.Name = "btnAcceptPN"
        Me.btnAcceptPN.RightToLeft = CType(resources.GetObject("btnAcceptPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAcceptPN.Size = CType(resources.GetObject("btnAcceptPN.Size"), System.Drawing.Size)
        Me.btnAcceptPN.TabIndex = CType(resources.GetObject("btnAcceptPN.TabIndex"), Integer)
        Me.btnAcceptPN.Text = resources.GetString("btnAcceptPN.Text")
        Me.btnAcceptPN.TextAlign = CType(resources.GetObject("btnAcceptPN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAcceptPN, resources.GetString("btnAcceptPN.ToolTip"))
        Me.btnAcceptPN.Visible = CType(resources.GetObject("btnAcceptPN.Visible"), Boolean)
        '
        'btnAcceptRS
        '
        Me.btnAcceptRS.AccessibleDescription = resources.GetString("btnAcceptRS.AccessibleDescription")
        Me.btnAcceptRS.AccessibleName = resources.GetString("btnAcceptRS.AccessibleName")
        Me.btnAcceptRS.Anchor = CType(resources.GetObject("btnAcceptRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptRS.BackgroundImage = CType(resources.GetObject("btnAcceptRS.BackgroundImage"), System.Drawing.Image)
        Me.btnAcceptRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAcceptRS.Dock = CType(resources.GetObject("btnAcceptRS.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAcceptRS.Enabled = CType(resources.GetObject("btnAcceptRS.Enabled"), Boolean)
        Me.btnAcceptRS.FlatStyle = CType(resources.GetObject("btnAcceptRS.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAcceptRS.Font = CType(resources.GetObject("btnAcceptRS.Font"), System.Drawing.Font)
        Me.btnAcceptRS.Image = CType(resources.GetObject("btnAcceptRS.Image"), System.Drawing.Image)
        Me.btnAcceptRS.ImageAlign = CType(resources.GetObject("btnAcceptRS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAcceptRS.ImageIndex = CType(resources.GetObject("btnAcceptRS.ImageIndex"), Integer)
        Me.btnAcceptRS.ImeMode = CType(resources.GetObject("btnAcceptRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAcceptRS.Location = CType(resources.GetObject("btnAcceptRS.Location"), System.Drawing.Point)
        Me.btnAcceptRS.Name = "btnAcceptRS"
        Me.btnAcceptRS.RightToLeft = CType(resources.GetObject("btnAcceptRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAcceptRS.Size = CType(resources.GetObject("btnAcceptRS.Size"), System.Drawing.Size)
        Me.btnAcceptRS.TabIndex = CType(resources.GetObject("btnAcceptRS.TabIndex"), Integer)
        Me.btnAcceptRS.Text = resources.GetString("btnAcceptRS.Text")
        Me.btnAcceptRS.TextAlign = CType(resources.GetObject("btnAcceptRS.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAcceptRS, resources.GetString("btnAcceptRS.ToolTip"))
        Me.btnAcceptRS.Visible = CType(resources.GetObject("btnAcceptRS.Visible"), Boolean)
        '
        'chkRSConnString
        '
        Me.chkRSConnString.AccessibleDescription = resources.GetString("chkRSConnString.AccessibleDescription")
        Me.chkRSConnString.AccessibleName = resources.GetString("chkRSConnString.AccessibleName")
        Me.chkRSConnString.Anchor = CType(resources.GetObject("chkRSConnString.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkRSConnString.Appearance = CType(resources.GetObject("chkRSConnString.Appearance"), System.Windows.Forms.Appearance)
        Me.chkRSConnString.BackgroundImage = CType(resources.GetObject("chkRSConnString.BackgroundImage"), System.Drawing.Image)
        Me.chkRSConnString.CheckAlign = CType(resources.GetObject("chkRSConnString.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkRSConnString.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRSConnString.Dock = CType(resources.GetObject("chkRSConnString.Dock"), System.Windows.Forms.DockStyle)
        Me.chkRSConnString.Enabled = CType(resources.GetObject("chkRSConnString.Enabled"), Boolean)
        Me.chkRSConnString.FlatStyle = CType(resources.GetObject("chkRSConnString.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkRSConnString.Font = CType(resources.GetObject("chkRSConnString.Font"), System.Drawing.Font)
        Me.chkRSConnString.Image = CType(resources.GetObject("chkRSConnString.Image"), System.Drawing.Image)
        Me.chkRSConnString.ImageAlign = CType(resources.GetObject("chkRSConnString.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkRSConnString.ImageIndex = CType(resources.GetObject("chkRSConnString.ImageIndex"), Integer)
        Me.chkRSConnString.ImeMode = CType(resources.GetObject("chkRSConnString.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkRSConnString.Location = CType(resources.GetObject("chkRSConnString.Location"), System.Drawing.Point)
        Me.chkRSConnString.Name = "chkRSConnString"
        Me.chkRSConnString.RightToLeft = CType(resources.GetObject("chkRSConnString.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkRSConnString.Size = CType(resources.GetObject("chkRSConnString.Size"), System.Drawing.Size)
        Me.chkRSConnString.TabIndex = CType(resources.GetObject("chkRSConnString.TabIndex"), Integer)
        Me.chkRSConnString.Text = resources.GetString("chkRSConnString.Text")
        Me.chkRSConnString.TextAlign = CType(resources.GetObject("chkRSConnString.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkRSConnString, resources.GetString("chkRSConnString.ToolTip"))
        Me.chkRSConnString.Visible = CType(resources.GetObject("chkRSConnString.Visible"), Boolean)
        '
        'txtRSConnectionString
        '
        Me.txtRSConnectionString.AccessibleDescription = resources.GetString("txtRSConnectionString.AccessibleDescription")
        Me.txtRSConnectionString.AccessibleName = resources.GetString("txtRSConnectionString.AccessibleName")
        Me.txtRSConnectionString.Anchor = CType(resources.GetObject("txtRSConnectionString.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRSConnectionString.AutoSize = CType(resources.GetObject("txtRSConnectionString.AutoSize"), Boolean)
        Me.txtRSConnectionString.BackgroundImage = CType(resources.GetObject("txtRSConnectionString.BackgroundImage"), System.Drawing.Image)
        Me.txtRSConnectionString.Dock = CType(resources.GetObject("txtRSConnectionString.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRSConnectionString.Enabled = CType(resources.GetObject("txtRSConnectionString.Enabled"), Boolean)
        Me.txtRSConnectionString.Font = CType(resources.GetObject("txtRSConnectionString.Font"), System.Drawing.Font)
        Me.txtRSConnectionString.ImeMode = CType(resources.GetObject("txtRSConnectionString.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRSConnectionString.Location = CType(resources.GetObject("txtRSConnectionString.Location"), System.Drawing.Point)
        Me.txtRSConnectionString.MaxLength = CType(resources.GetObject("txtRSConnectionString.MaxLength"), Integer)
        Me.txtRSConnectionString.Multiline = CType(resources.GetObject("txtRSConnectionString.Multiline"), Boolean)
        Me.txtRSConnectionString.Name = "txtRSConnectionString"
        Me.txtRSConnectionString.PasswordChar = CType(resources.GetObject("txtRSConnectionString.PasswordChar"), Char)
        Me.txtRSConnectionString.RightToLeft = CType(resources.GetObject("txtRSConnectionString.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRSConnectionString.ScrollBars = CType(resources.GetObject("txtRSConnectionString.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRSConnectionString.Size = CType(resources.GetObject("txtRSConnectionString.Size"), System.Drawing.Size)
        Me.txtRSConnectionString.TabIndex = CType(resources.GetObject("txtRSConnectionString.TabIndex"), Integer)
        Me.txtRSConnectionString.Text = resources.GetString("txtRSConnectionString.Text")
        Me.txtRSConnectionString.TextAlign = CType(resources.GetObject("txtRSConnectionString.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtRSConnectionString, resources.GetString("txtRSConnectionString.ToolTip"))
        Me.txtRSConnectionString.Visible = CType(resources.GetObject("txtRSConnectionString.Visible"), Boolean)
        Me.txtRSConnectionString.WordWrap = CType(resources.GetObject("txtRSConnectionString.WordWrap"), Boolean)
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
        'pbRS
        '
        Me.pbRS.AccessibleDescription = resources.GetString("pbRS.AccessibleDescription")
        Me.pbRS.AccessibleName = resources.GetString("pbRS.AccessibleName")
        Me.pbRS.Anchor = CType(resources.GetObject("pbRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbRS.BackgroundImage = CType(resources.GetObject("pbRS.BackgroundImage"), System.Drawing.Image)
        Me.pbRS.Dock = CType(resources.GetObject("pbRS.Dock"), System.Windows.Forms.DockStyle)
        Me.pbRS.Enabled = CType(resources.GetObject("pbRS.Enabled"), Boolean)
        Me.pbRS.Font = CType(resources.GetObject("pbRS.Font"), System.Drawing.Font)
        Me.pbRS.ImeMode = CType(resources.GetObject("pbRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbRS.Location = CType(resources.GetObject("pbRS.Location"), System.Drawing.Point)
        Me.pbRS.Name = "pbRS"
        Me.pbRS.RightToLeft = CType(resources.GetObject("pbRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbRS.Size = CType(resources.GetObject("pbRS.Size"), System.Drawing.Size)
        Me.pbRS.Step = 1
        Me.pbRS.TabIndex = CType(resources.GetObject("pbRS.TabIndex"), Integer)
        Me.pbRS.Text = resources.GetString("pbRS.Text")
        Me.ToolTip1.SetToolTip(Me.pbRS, resources.GetString("pbRS.ToolTip"))
        Me.pbRS.Visible = CType(resources.GetObject("pbRS.Visible"), Boolean)
        '
        'pbPN
        '
        Me.pbPN.AccessibleDescription = resources.GetString("pbPN.AccessibleDescription")
        Me.pbPN.AccessibleName = resources.GetString("pbPN.AccessibleName")
        Me.pbPN.Anchor = CType(resources.GetObject("pbPN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbPN.BackgroundImage = CType(resources.GetObject("pbPN.BackgroundImage"), System.Drawing.Image)
        Me.pbPN.Dock = CType(resources.GetObject("pbPN.Dock"), System.Windows.Forms.DockStyle)
        Me.pbPN.Enabled = CType(resources.GetObject("pbPN.Enabled"), Boolean)
        Me.pbPN.Font = CType(resources.GetObject("pbPN.Font"), System.Drawing.Font)
        Me.pbPN.ImeMode = CType(resources.GetObject("pbPN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbPN.Location = CType(resources.GetObject("pbPN.Location"), System.Drawing.Point)
        Me.pbPN.Name = "pbPN"
        Me.pbPN.RightToLeft = CType(resources.GetObject("pbPN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbPN.Size = CType(resources.GetObject("pbPN.Size"), System.Drawing.Size)
        Me.pbPN.Step = 1
        Me.pbPN.TabIndex = CType(resources.GetObject("pbPN.TabIndex"), Integer)
        Me.pbPN.Text = resources.GetString("pbPN.Text")
        Me.ToolTip1.SetToolTip(Me.pbPN, resources.GetString("pbPN.ToolTip"))
        Me.pbPN.Visible = CType(resources.GetObject("pbPN.Visible"), Boolean)
        '
        'btnWrittePN
        '
        Me.btnWrittePN.AccessibleDescription = resources.GetString("btnWrittePN.AccessibleDescription")
        Me.btnWrittePN.AccessibleName = resources.GetString("btnWrittePN.AccessibleName")
        Me.btnWrittePN.Anchor = CType(resources.GetObject("btnWrittePN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnWrittePN.BackgroundImage = CType(resources.GetObject("btnWrittePN.BackgroundImage"), System.Drawing.Image)
        Me.btnWrittePN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWrittePN.Dock = CType(resources.GetObject("btnWrittePN.Dock"), System.Windows.Forms.DockStyle)
        Me.btnWrittePN.Enabled = CType(resources.GetObject("btnWrittePN.Enabled"), Boolean)
        Me.btnWrittePN.FlatStyle = CType(resources.GetObject("btnWrittePN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnWrittePN.Font = CType(resources.GetObject("btnWrittePN.Font"), System.Drawing.Font)
        Me.btnWrittePN.Image = CType(resources.GetObject("btnWrittePN.Image"), System.Drawing.Image)
        Me.btnWrittePN.ImageAlign = CType(resources.GetObject("btnWrittePN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnWrittePN.ImageIndex = CType(resources.GetObject("btnWrittePN.ImageIndex"), Integer)
        Me.btnWrittePN.ImeMode = CType(resources.GetObject("btnWrittePN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnWrittePN.Location = CType(resources.GetObject("btnWrittePN.Location"), System.Drawing.Point)
        Me.btnWrittePN.Name = "btnWrittePN"
        Me.btnWrittePN.RightToLeft = CType(resources.GetObject("btnWrittePN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnWrittePN.Size = CType(resources.GetObject("btnWrittePN.Size"), System.Drawing.Size)
        Me.btnWrittePN.TabIndex = CType(resources.GetObject("btnWrittePN.TabIndex"), Integer)
        Me.btnWrittePN.Text = resources.GetString("btnWrittePN.Text")
        Me.btnWrittePN.TextAlign = CType(resources.GetObject("btnWrittePN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnWrittePN, resources.GetString("btnWrittePN.ToolTip"))
        Me.btnWrittePN.Visible = CType(resources.GetObject("btnWrittePN.Visible"), Boolean)
        '
        'btnWritteRS
        '
        Me.btnWritteRS.AccessibleDescription = resources.GetString("btnWritteRS.AccessibleDescription")
        Me.btnWritteRS.AccessibleName = resources.GetString("btnWritteRS.AccessibleName")
        Me.btnWritteRS.Anchor = CType(resources.GetObject("btnWritteRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnWritteRS.BackgroundImage = CType(resources.GetObject("btnWritteRS.BackgroundImage"), System.Drawing.Image)
        Me.btnWritteRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWritteRS.Dock = CType(resources.GetObject("btnWritteRS.Dock"), System.Windows.Forms.DockStyle)
        Me.btnWritteRS.Enabled = CType(resources.GetObject("btnWritteRS.Enabled"), Boolean)
        Me.btnWritteRS.FlatStyle = CType(resources.GetObject("btnWritteRS.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnWritteRS.Font = CType(resources.GetObject("btnWritteRS.Font"), System.Drawing.Font)
        Me.btnWritteRS.Image = CType(resources.GetObject("btnWritteRS.Image"), System.Drawing.Image)
        Me.btnWritteRS.ImageAlign = CType(resources.GetObject("btnWritteRS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnWritteRS.ImageIndex = CType(resources.GetObject("btnWritteRS.ImageIndex"), Integer)
        Me.btnWritteRS.ImeMode = CType(resources.GetObject("btnWritteRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnWritteRS.Location = CType(resources.GetObject("btnWritteRS.Location"), System.Drawing.Point)
        Me.btnWritteRS.Name = "btnWritteRS"
        Me.btnWritteRS.RightToLeft = CType(resources.GetObject("btnWritteRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnWritteRS.Size = CType(resources.GetObject("btnWritteRS.Size"), System.Drawing.Size)
        Me.btnWritteRS.TabIndex = CType(resources.GetObject("btnWritteRS.TabIndex"), Integer)
        Me.btnWritteRS.Text = resources.GetString("btnWritteRS.Text")
        Me.btnWritteRS.TextAlign = CType(resources.GetObject("btnWritteRS.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnWritteRS, resources.GetString("btnWritteRS.ToolTip"))
        Me.btnWritteRS.Visible = CType(resources.GetObject("btnWritteRS.Visible"), Boolean)
        '
        'Finish
        '
        Me.AcceptButton = Me.btnFinish
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnWritteRS)
        Me.Controls.Add(Me.btnWrittePN)
        Me.Controls.Add(Me.pbPN)
        Me.Controls.Add(Me.pbRS)
        Me.Controls.Add(Me.btnAcceptRS)
        Me.Controls.Add(Me.chkRSConnString)
        Me.Controls.Add(Me.txtRSConnectionString)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnAcceptPN)
        Me.Controls.Add(Me.chkPNConnString)
        Me.Controls.Add(Me.txtPNConnectionString)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnFinish)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Finish"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
