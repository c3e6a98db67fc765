<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredits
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboUser As System.Windows.Forms.ComboBox
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents nudCreditsAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTotalCost As System.Windows.Forms.Label
    Friend WithEvents lvwTransaction As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblCurrency2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCreditCost As System.Windows.Forms.Label
    Friend WithEvents lblCurrency1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCredits))
        Me.cboUser = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCredits = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.nudCreditsAdd = New System.Windows.Forms.NumericUpDown
        Me.btnAdd = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblCreditCost = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTotalCost = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblCurrency1 = New System.Windows.Forms.Label
        Me.lblCurrency2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lvwTransaction = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.btnClose = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.nudCreditsAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboUser
        '
        Me.cboUser.AccessibleDescription = resources.GetString("cboUser.AccessibleDescription")
        Me.cboUser.AccessibleName = resources.GetString("cboUser.AccessibleName")
        Me.cboUser.Anchor = CType(resources.GetObject("cboUser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboUser.BackgroundImage = CType(resources.GetObject("cboUser.BackgroundImage"), System.Drawing.Image)
        Me.cboUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboUser.Dock = CType(resources.GetObject("cboUser.Dock"), System.Windows.Forms.DockStyle)
        Me.cboUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUser.Enabled = CType(resources.GetObject("cboUser.Enabled"), Boolean)
        Me.cboUser.Font = CType(resources.GetObject("cboUser.Font"), System.Drawing.Font)
        Me.cboUser.ImeMode = CType(resources.GetObject("cboUser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboUser.IntegralHeight = CType(resources.GetObject("cboUser.IntegralHeight"), Boolean)
        Me.cboUser.ItemHeight = CType(resources.GetObject("cboUser.ItemHeight"), Integer)
        Me.cboUser.Location = CType(resources.GetObject("cboUser.Location"), System.Drawing.Point)
        Me.cboUser.MaxDropDownItems = CType(resources.GetObject("cboUser.MaxDropDownItems"), Integer)
        Me.cboUser.MaxLength = CType(resources.GetObject("cboUser.MaxLength"), Integer)
        Me.cboUser.Name = "cboUser"
        Me.cboUser.RightToLeft = CType(resources.GetObject("cboUser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboUser.Size = CType(resources.GetObject("cboUser.Size"), System.Drawing.Size)
        Me.cboUser.TabIndex = CType(resources.GetObject("cboUser.TabIndex"), Integer)
        Me.cboUser.Text = resources.GetString("cboUser.Text")
        Me.ToolTip1.SetToolTip(Me.cboUser, resources.GetString("cboUser.ToolTip"))
        Me.cboUser.Visible = CType(resources.GetObject("cboUser.Visible"), Boolean)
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
        'lblCredits
        '
        Me.lblCredits.AccessibleDescription = resources.GetString("lblCredits.AccessibleDescription")
        Me.lblCredits.AccessibleName = resources.GetString("lblCredits.AccessibleName")
        Me.lblCredits.Anchor = CType(resources.GetObject("lblCredits.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCredits.AutoSize = CType(resources.GetObject("lblCredits.AutoSize"), Boolean)
        Me.lblCredits.BackColor = System.Drawing.SystemColors.Window
        Me.lblCredits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCredits.Dock = CType(resources.GetObject("lblCredits.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCredits.Enabled = CType(resources.GetObject("lblCredits.Enabled"), Boolean)
        Me.lblCredits.Font = CType(resources.GetObject("lblCredits.Font"), System.Drawing.Font)
        Me.lblCredits.Image = CType(resources.GetObject("lblCredits.Image"), System.Drawing.Image)
        Me.lblCredits.ImageAlign = CType(resources.GetObject("lblCredits.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCredits.ImageIndex = CType(resources.GetObject("lblCredits.ImageIndex"), Integer)
        Me.lblCredits.ImeMode = CType(resources.GetObject("lblCredits.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCredits.Location = CType(resources.GetObject("lblCredits.Location"), System.Drawing.Point)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.RightToLeft = CType(resources.GetObject("lblCredits.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCredits.Size = CType(resources.GetObject("lblCredits.Size"), System.Drawing.Size)
        Me.lblCredits.TabIndex = CType(resources.GetObject("lblCredits.TabIndex"), Integer)
        Me.lblCredits.Text = resources.GetString("lblCredits.Text")
        Me.lblCredits.TextAlign = CType(resources.GetObject("lblCredits.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblCredits, resources.GetString("lblCredits.ToolTip"))
        Me.lblCredits.Visible = CType(resources.GetObject("lblCredits.Visible"), Boolean)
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
        'nudCreditsAdd
        '
        Me.nudCreditsAdd.AccessibleDescription = resources.GetString("nudCreditsAdd.AccessibleDescription")
        Me.nudCreditsAdd.AccessibleName = resources.GetString("nudCreditsAdd.AccessibleName")
        Me.nudCreditsAdd.Anchor = CType(resources.GetObject("nudCreditsAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.nudCreditsAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nudCreditsAdd.Dock = CType(resources.GetObject("nudCreditsAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.nudCreditsAdd.Enabled = CType(resources.GetObject("nudCreditsAdd.Enabled"), Boolean)
        Me.nudCreditsAdd.Font = CType(resources.GetObject("nudCreditsAdd.Font"), System.Drawing.Font)
        Me.nudCreditsAdd.ImeMode = CType(resources.GetObject("nudCreditsAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.nudCreditsAdd.Location = CType(resources.GetObject("nudCreditsAdd.Location"), System.Drawing.Point)
        Me.nudCreditsAdd.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudCreditsAdd.Name = "nudCreditsAdd"
        Me.nudCreditsAdd.RightToLeft = CType(resources.GetObject("nudCreditsAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.nudCreditsAdd.Size = CType(resources.GetObject("nudCreditsAdd.Size"), System.Drawing.Size)
        Me.nudCreditsAdd.TabIndex = CType(resources.GetObject("nudCreditsAdd.TabIndex"), Integer)
        Me.nudCreditsAdd.TextAlign = CType(resources.GetObject("nudCreditsAdd.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.nudCreditsAdd.ThousandsSeparator = CType(resources.GetObject("nudCreditsAdd.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.nudCreditsAdd, resources.GetString("nudCreditsAdd.ToolTip"))
        Me.nudCreditsAdd.UpDownAlign = CType(resources.GetObject("nudCreditsAdd.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.nudCreditsAdd.Visible = CType(resources.GetObject("nudCreditsAdd.Visible"), Boolean)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.lblEmail)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cboUser)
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
        'lblEmail
        '
        Me.lblEmail.AccessibleDescription = resources.GetString("lblEmail.AccessibleDescription")
        Me.lblEmail.AccessibleName = resources.GetString("lblEmail.AccessibleName")
        Me.lblEmail.Anchor = CType(resources.GetObject("lblEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEmail.AutoSize = CType(resources.GetObject("lblEmail.AutoSize"), Boolean)
        Me.lblEmail.BackColor = System.Drawing.SystemColors.Window
        Me.lblEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEmail.Dock = CType(resources.GetObject("lblEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEmail.Enabled = CType(resources.GetObject("lblEmail.Enabled"), Boolean)
        Me.lblEmail.Font = CType(resources.GetObject("lblEmail.Font"), System.Drawing.Font)
        Me.lblEmail.Image = CType(resources.GetObject("lblEmail.Image"), System.Drawing.Image)
        Me.lblEmail.ImageAlign = CType(resources.GetObject("lblEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEmail.ImageIndex = CType(resources.GetObject("lblEmail.ImageIndex"), Integer)
        Me.lblEmail.ImeMode = CType(resources.GetObject("lblEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEmail.Location = CType(resources.GetObject("lblEmail.Location"), System.Drawing.Point)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.RightToLeft = CType(resources.GetObject("lblEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEmail.Size = CType(resources.GetObject("lblEmail.Size"), System.Drawing.Size)
        Me.lblEmail.TabIndex = CType(resources.GetObject("lblEmail.TabIndex"), Integer)
        Me.lblEmail.Text = resources.GetString("lblEmail.Text")
        Me.lblEmail.TextAlign = CType(resources.GetObject("lblEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEmail, resources.GetString("lblEmail.ToolTip"))
        Me.lblEmail.Visible = CType(resources.GetObject("lblEmail.Visible"), Boolean)
        '
        'lblName
        '
        Me.lblName.AccessibleDescription = resources.GetString("lblName.AccessibleDescription")
        Me.lblName.AccessibleName = resources.GetString("lblName.AccessibleName")
        Me.lblName.Anchor = CType(resources.GetObject("lblName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblName.AutoSize = CType(resources.GetObject("lblName.AutoSize"), Boolean)
        Me.lblName.BackColor = System.Drawing.SystemColors.Window
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName.Dock = CType(resources.GetObject("lblName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblName.Enabled = CType(resources.GetObject("lblName.Enabled"), Boolean)
        Me.lblName.Font = CType(resources.GetObject("lblName.Font"), System.Drawing.Font)
        Me.lblName.Image = CType(resources.GetObject("lblName.Image"), System.Drawing.Image)
        Me.lblName.ImageAlign = CType(resources.GetObject("lblName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblName.ImageIndex = CType(resources.GetObject("lblName.ImageIndex"), Integer)
        Me.lblName.ImeMode = CType(resources.GetObject("lblName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblName.Location = CType(resources.GetObject("lblName.Location"), System.Drawing.Point)
        Me.lblName.Name = "lblName"
        Me.lblName.RightToLeft = CType(resources.GetObject("lblName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblName.Size = CType(resources.GetObject("lblName.Size"), System.Drawing.Size)
        Me.lblName.TabIndex = CType(resources.GetObject("lblName.TabIndex"), Integer)
        Me.lblName.Text = resources.GetString("lblName.Text")
        Me.lblName.TextAlign = CType(resources.GetObject("lblName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblName, resources.GetString("lblName.ToolTip"))
        Me.lblName.Visible = CType(resources.GetObject("lblName.Visible"), Boolean)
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.lblCreditCost)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblTotalCost)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.lblCredits)
        Me.GroupBox2.Controls.Add(Me.nudCreditsAdd)
        Me.GroupBox2.Controls.Add(Me.btnAdd)
        Me.GroupBox2.Controls.Add(Me.lblCurrency1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.lblCurrency2)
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
        'lblCreditCost
        '
        Me.lblCreditCost.AccessibleDescription = resources.GetString("lblCreditCost.AccessibleDescription")
        Me.lblCreditCost.AccessibleName = resources.GetString("lblCreditCost.AccessibleName")
        Me.lblCreditCost.Anchor = CType(resources.GetObject("lblCreditCost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCreditCost.AutoSize = CType(resources.GetObject("lblCreditCost.AutoSize"), Boolean)
        Me.lblCreditCost.BackColor = System.Drawing.SystemColors.Window
        Me.lblCreditCost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCreditCost.Dock = CType(resources.GetObject("lblCreditCost.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCreditCost.Enabled = CType(resources.GetObject("lblCreditCost.Enabled"), Boolean)
        Me.lblCreditCost.Font = CType(resources.GetObject("lblCreditCost.Font"), System.Drawing.Font)
        Me.lblCreditCost.Image = CType(resources.GetObject("lblCreditCost.Image"), System.Drawing.Image)
        Me.lblCreditCost.ImageAlign = CType(resources.GetObject("lblCreditCost.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCreditCost.ImageIndex = CType(resources.GetObject("lblCreditCost.ImageIndex"), Integer)
        Me.lblCreditCost.ImeMode = CType(resources.GetObject("lblCreditCost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCreditCost.Location = CType(resources.GetObject("lblCreditCost.Location"), System.Drawing.Point)
        Me.lblCreditCost.Name = "lblCreditCost"
        Me.lblCreditCost.RightToLeft = CType(resources.GetObject("lblCreditCost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCreditCost.Size = CType(resources.GetObject("lblCreditCost.Size"), System.Drawing.Size)
        Me.lblCreditCost.TabIndex = CType(resources.GetObject("lblCreditCost.TabIndex"), Integer)
        Me.lblCreditCost.Text = resources.GetString("lblCreditCost.Text")
        Me.lblCreditCost.TextAlign = CType(resources.GetObject("lblCreditCost.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblCreditCost, resources.GetString("lblCreditCost.ToolTip"))
        Me.lblCreditCost.Visible = CType(resources.GetObject("lblCreditCost.Visible"), Boolean)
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
        'lblTotalCost
        '
        Me.lblTotalCost.AccessibleDescription = resources.GetString("lblTotalCost.AccessibleDescription")
        Me.lblTotalCost.AccessibleName = resources.GetString("lblTotalCost.AccessibleName")
        Me.lblTotalCost.Anchor = CType(resources.GetObject("lblTotalCost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTotalCost.AutoSize = CType(resources.GetObject("lblTotalCost.AutoSize"), Boolean)
        Me.lblTotalCost.BackColor = System.Drawing.SystemColors.Window
        Me.lblTotalCost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalCost.Dock = CType(resources.GetObject("lblTotalCost.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTotalCost.Enabled = CType(resources.GetObject("lblTotalCost.Enabled"), Boolean)
        Me.lblTotalCost.Font = CType(resources.GetObject("lblTotalCost.Font"), System.Drawing.Font)
        Me.lblTotalCost.Image = CType(resources.GetObject("lblTotalCost.Image"), System.Drawing.Image)
        Me.lblTotalCost.ImageAlign = CType(resources.GetObject("lblTotalCost.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTotalCost.ImageIndex = CType(resources.GetObject("lblTotalCost.ImageIndex"), Integer)
        Me.lblTotalCost.ImeMode = CType(resources.GetObject("lblTotalCost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTotalCost.Location = CType(resources.GetObject("lblTotalCost.Location"), System.Drawing.Point)
        Me.lblTotalCost.Name = "lblTotalCost"
        Me.lblTotalCost.RightToLeft = CType(resources.GetObject("lblTotalCost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTotalCost.Size = CType(resources.GetObject("lblTotalCost.Size"), System.Drawing.Size)
        Me.lblTotalCost.TabIndex = CType(resources.GetObject("lblTotalCost.TabIndex"), Integer)
        Me.lblTotalCost.Text = resources.GetString("lblTotalCost.Text")
        Me.lblTotalCost.TextAlign = CType(resources.GetObject("lblTotalCost.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTotalCost, resources.GetString("lblTotalCost.ToolTip"))
        Me.lblTotalCost.Visible = CType(resources.GetObject("lblTotalCost.Visible"), Boolean)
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
        'lblCurrency1
        '
        Me.lblCurrency1.AccessibleDescription = resources.GetString("lblCurrency1.AccessibleDescription")
        Me.lblCurrency1.AccessibleName = resources.GetString("lblCurrency1.AccessibleName")
        Me.lblCurrency1.Anchor = CType(resources.GetObject("lblCurrency1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCurrency1.AutoSize = CType(resources.GetObject("lblCurrency1.AutoSize"), Boolean)
        Me.lblCurrency1.Dock = CType(resources.GetObject("lblCurrency1.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCurrency1.Enabled = CType(resources.GetObject("lblCurrency1.Enabled"), Boolean)
        Me.lblCurrency1.Font = CType(resources.GetObject("lblCurrency1.Font"), System.Drawing.Font)
        Me.lblCurrency1.Image = CType(resources.GetObject("lblCurrency1.Image"), System.Drawing.Image)
        Me.lblCurrency1.ImageAlign = CType(resources.GetObject("lblCurrency1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCurrency1.ImageIndex = CType(resources.GetObject("lblCurrency1.ImageIndex"), Integer)
        Me.lblCurrency1.ImeMode = CType(resources.GetObject("lblCurrency1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCurrency1.Location = CType(resources.GetObject("lblCurrency1.Location"), System.Drawing.Point)
        Me.lblCurrency1.Name = "lblCurrency1"
        Me.lblCurrency1.RightToLeft = CType(resources.GetObject("lblCurrency1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCurrency1.Size = CType(resources.GetObject("lblCurrency1.Size"), System.Drawing.Size)
        Me.lblCurrency1.TabIndex = CType(resources.GetObject("lblCurrency1.TabIndex"), Integer)
        Me.lblCurrency1.Text = resources.GetString("lblCurrency1.Text")
        Me.lblCurrency1.TextAlign = CType(resources.GetObject("lblCurrency1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblCurrency1, resources.GetString("lblCurrency1.ToolTip"))
        Me.lblCurrency1.Visible = CType(resources.GetObject("lblCurrency1.Visible"), Boolean)
        '
        'lblCurrency2
        '
        Me.lblCurrency2.AccessibleDescription = resources.GetString("lblCurrency2.AccessibleDescription")
        Me.lblCurrency2.AccessibleName = resources.GetString("lblCurrency2.AccessibleName")
        Me.lblCurrency2.Anchor = CType(resources.GetObject("lblCurrency2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCurrency2.AutoSize = CType(resources.GetObject("lblCurrency2.AutoSize"), Boolean)
        Me.lblCurrency2.Dock = CType(resources.GetObject("lblCurrency2.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCurrency2.Enabled = CType(resources.GetObject("lblCurrency2.Enabled"), Boolean)
        Me.lblCurrency2.Font = CType(resources.GetObject("lblCurrency2.Font"), System.Drawing.Font)
        Me.lblCurrency2.Image = CType(resources.GetObject("lblCurrency2.Image"), System.Drawing.Image)
        Me.lblCurrency2.ImageAlign = CType(resources.GetObject("lblCurrency2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCurrency2.ImageIndex = CType(resources.GetObject("lblCurrency2.ImageIndex"), Integer)
        Me.lblCurrency2.ImeMode = CType(resources.GetObject("lblCurrency2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCurrency2.Location = CType(resources.GetObject("lblCurrency2.Location"), System.Drawing.Point)
        Me.lblCurrency2.Name = "lblCurrency2"
        Me.lblCurrency2.RightToLeft = CType(resources.GetObject("lblCurrency2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCurrency2.Size = CType(resources.GetObject("lblCurrency2.Size"), System.Drawing.Size)
        Me.lblCurrency2.TabIndex = CType(resources.GetObject("lblCurrency2.TabIndex"), Integer)
        Me.lblCurrency2.Text = resources.GetString("lblCurrency2.Text")
        Me.lblCurrency2.TextAlign = CType(resources.GetObject("lblCurrency2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblCurrency2, resources.GetString("lblCurrency2.ToolTip"))
        Me.lblCurrency2.Visible = CType(resources.GetObject("lblCurrency2.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Controls.Add(Me.lvwTransaction)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'lvwTransaction
        '
        Me.lvwTransaction.AccessibleDescription = resources.GetString("lvwTransaction.AccessibleDescription")
        Me.lvwTransaction.AccessibleName = resources.GetString("lvwTransaction.AccessibleName")
        Me.lvwTransaction.Alignment = CType(resources.GetObject("lvwTransaction.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwTransaction.Anchor = CType(resources.GetObject("lvwTransaction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwTransaction.BackgroundImage = CType(resources.GetObject("lvwTransaction.BackgroundImage"), System.Drawing.Image)
        Me.lvwTransaction.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwTransaction.Dock = CType(resources.GetObject("lvwTransaction.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwTransaction.Enabled = CType(resources.GetObject("lvwTransaction.Enabled"), Boolean)
        Me.lvwTransaction.Font = CType(resources.GetObject("lvwTransaction.Font"), System.Drawing.Font)
        Me.lvwTransaction.FullRowSelect = True
        Me.lvwTransaction.GridLines = True
        Me.lvwTransaction.ImeMode = CType(resources.GetObject("lvwTransaction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwTransaction.LabelWrap = CType(resources.GetObject("lvwTransaction.LabelWrap"), Boolean)
        Me.lvwTransaction.Location = CType(resources.GetObject("lvwTransaction.Location"), System.Drawing.Point)
        Me.lvwTransaction.Name = "lvwTransaction"
        Me.lvwTransaction.RightToLeft = CType(resources.GetObject("lvwTransaction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwTransaction.Size = CType(resources.GetObject("lvwTransaction.Size"), System.Drawing.Size)
        Me.lvwTransaction.TabIndex = CType(resources.GetObject("lvwTransaction.TabIndex"), Integer)
        Me.lvwTransaction.Text = resources.GetString("lvwTransaction.Text")
        Me.ToolTip1.SetToolTip(Me.lvwTransaction, resources.GetString("lvwTransaction.ToolTip"))
        Me.lvwTransaction.View = System.Windows.Forms.View.Details
        Me.lvwTransaction.Visible = CType(resources.GetObject("lvwTransaction.Visible"), Boolean)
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
        'frmCredits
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
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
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
        Me.Name = "frmCredits"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        CType(Me.nudCreditsAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
