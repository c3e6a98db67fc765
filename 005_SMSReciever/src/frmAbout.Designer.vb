Partial Public Class frmAbout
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblDaysLeft As System.Windows.Forms.Label
    Friend WithEvents lblRegister As System.Windows.Forms.Label
    Friend WithEvents LinklblSendErrorMail As System.Windows.Forms.LinkLabel
    Friend WithEvents LinklblCheckUpdates As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LinklblSendMail As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents LinklblPriroRio As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAbout))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnRegister = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblDaysLeft = New System.Windows.Forms.Label
        Me.lblRegister = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.LinklblSendErrorMail = New System.Windows.Forms.LinkLabel
        Me.LinklblCheckUpdates = New System.Windows.Forms.LinkLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblTitle = New System.Windows.Forms.Label
        Me.LinklblSendMail = New System.Windows.Forms.LinkLabel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.LinklblPriroRio = New System.Windows.Forms.LinkLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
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
        'btnRegister
        '
        Me.btnRegister.AccessibleDescription = resources.GetString("btnRegister.AccessibleDescription")
        Me.btnRegister.AccessibleName = resources.GetString("btnRegister.AccessibleName")
        Me.btnRegister.Anchor = CType(resources.GetObject("btnRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRegister.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRegister.BackgroundImage = CType(resources.GetObject("btnRegister.BackgroundImage"), System.Drawing.Image)
        Me.btnRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegister.Dock = CType(resources.GetObject("btnRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRegister.Enabled = CType(resources.GetObject("btnRegister.Enabled"), Boolean)
        Me.btnRegister.FlatStyle = CType(resources.GetObject("btnRegister.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRegister.Font = CType(resources.GetObject("btnRegister.Font"), System.Drawing.Font)
        Me.btnRegister.Image = CType(resources.GetObject("btnRegister.Image"), System.Drawing.Image)
        Me.btnRegister.ImageAlign = CType(resources.GetObject("btnRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRegister.ImageIndex = CType(resources.GetObject("btnRegister.ImageIndex"), Integer)
        Me.btnRegister.ImeMode = CType(resources.GetObject("btnRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRegister.Location = CType(resources.GetObject("btnRegister.Location"), System.Drawing.Point)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.RightToLeft = CType(resources.GetObject("btnRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRegister.Size = CType(resources.GetObject("btnRegister.Size"), System.Drawing.Size)
        Me.btnRegister.TabIndex = CType(resources.GetObject("btnRegister.TabIndex"), Integer)
        Me.btnRegister.Text = resources.GetString("btnRegister.Text")
        Me.btnRegister.TextAlign = CType(resources.GetObject("btnRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnRegister, resources.GetString("btnRegister.ToolTip"))
        Me.btnRegister.Visible = CType(resources.GetObject("btnRegister.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.lblDaysLeft)
        Me.GroupBox1.Controls.Add(Me.lblRegister)
        Me.GroupBox1.Controls.Add(Me.Label1)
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
        'lblDaysLeft
        '
        Me.lblDaysLeft.AccessibleDescription = resources.GetString("lblDaysLeft.AccessibleDescription")
        Me.lblDaysLeft.AccessibleName = resources.GetString("lblDaysLeft.AccessibleName")
        Me.lblDaysLeft.Anchor = CType(resources.GetObject("lblDaysLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblDaysLeft.AutoSize = CType(resources.GetObject("lblDaysLeft.AutoSize"), Boolean)
        Me.lblDaysLeft.Dock = CType(resources.GetObject("lblDaysLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.lblDaysLeft.Enabled = CType(resources.GetObject("lblDaysLeft.Enabled"), Boolean)
        Me.lblDaysLeft.Font = CType(resources.GetObject("lblDaysLeft.Font"), System.Drawing.Font)
        Me.lblDaysLeft.Image = CType(resources.GetObject("lblDaysLeft.Image"), System.Drawing.Image)
        Me.lblDaysLeft.ImageAlign = CType(resources.GetObject("lblDaysLeft.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblDaysLeft.ImageIndex = CType(resources.GetObject("lblDaysLeft.ImageIndex"), Integer)
        Me.lblDaysLeft.ImeMode = CType(resources.GetObject("lblDaysLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblDaysLeft.Location = CType(resources.GetObject("lblDaysLeft.Location"), System.Drawing.Point)
        Me.lblDaysLeft.Name = "lblDaysLeft"
        Me.lblDaysLeft.RightToLeft = CType(resources.GetObject("lblDaysLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblDaysLeft.Size = CType(resources.GetObject("lblDaysLeft.Size"), System.Drawing.Size)
        Me.lblDaysLeft.TabIndex = CType(resources.GetObject("lblDaysLeft.TabIndex"), Integer)
        Me.lblDaysLeft.Text = resources.GetString("lblDaysLeft.Text")
        Me.lblDaysLeft.TextAlign = CType(resources.GetObject("lblDaysLeft.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblDaysLeft, resources.GetString("lblDaysLeft.ToolTip"))
        Me.lblDaysLeft.Visible = CType(resources.GetObject("lblDaysLeft.Visible"), Boolean)
        '
        'lblRegister
        '
        Me.lblRegister.AccessibleDescription = resources.GetString("lblRegister.AccessibleDescription")
        Me.lblRegister.AccessibleName = resources.GetString("lblRegister.AccessibleName")
        Me.lblRegister.Anchor = CType(resources.GetObject("lblRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblRegister.AutoSize = CType(resources.GetObject("lblRegister.AutoSize"), Boolean)
        Me.lblRegister.Dock = CType(resources.GetObject("lblRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.lblRegister.Enabled = CType(resources.GetObject("lblRegister.Enabled"), Boolean)
        Me.lblRegister.Font = CType(resources.GetObject("lblRegister.Font"), System.Drawing.Font)
        Me.lblRegister.ForeColor = System.Drawing.Color.Red
        Me.lblRegister.Image = CType(resources.GetObject("lblRegister.Image"), System.Drawing.Image)
        Me.lblRegister.ImageAlign = CType(resources.GetObject("lblRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblRegister.ImageIndex = CType(resources.GetObject("lblRegister.ImageIndex"), Integer)
        Me.lblRegister.ImeMode = CType(resources.GetObject("lblRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblRegister.Location = CType(resources.GetObject("lblRegister.Location"), System.Drawing.Point)
        Me.lblRegister.Name = "lblRegister"
        Me.lblRegister.RightToLeft = CType(resources.GetObject("lblRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblRegister.Size = CType(resources.GetObject("lblRegister.Size"), System.Drawing.Size)
        Me.lblRegister.TabIndex = CType(resources.GetObject("lblRegister.TabIndex"), Integer)
        Me.lblRegister.Text = resources.GetString("lblRegister.Text")
        Me.lblRegister.TextAlign = CType(resources.GetObject("lblRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblRegister, resources.GetString("lblRegister.ToolTip"))
        Me.lblRegister.Visible = CType(resources.GetObject("lblRegister.Visible"), Boolean)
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
        'btnHelp
        '
        Me.btnHelp.AccessibleDescription = resources.GetString("btnHelp.AccessibleDescription")
        Me.btnHelp.AccessibleName = resources.GetString("btnHelp.AccessibleName")
        Me.btnHelp.Anchor = CType(resources.GetObject("btnHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnHelp.BackgroundImage = CType(resources.GetObject("btnHelp.BackgroundImage"), System.Drawing.Image)
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Dock = CType(resources.GetObject("btnHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.btnHelp.Enabled = CType(resources.GetObject("btnHelp.Enabled"), Boolean)
        Me.btnHelp.FlatStyle = CType(resources.GetObject("btnHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnHelp.Font = CType(resources.GetObject("btnHelp.Font"), System.Drawing.Font)
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = CType(resources.GetObject("btnHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnHelp.ImageIndex = CType(resources.GetObject("btnHelp.ImageIndex"), Integer)
        Me.btnHelp.ImeMode = CType(resources.GetObject("btnHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnHelp.Location = CType(resources.GetObject("btnHelp.Location"), System.Drawing.Point)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.RightToLeft = CType(resources.GetObject("btnHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnHelp.Size = CType(resources.GetObject("btnHelp.Size"), System.Drawing.Size)
        Me.btnHelp.TabIndex = CType(resources.GetObject("btnHelp.TabIndex"), Integer)
        Me.btnHelp.Text = resources.GetString("btnHelp.Text")
        Me.btnHelp.TextAlign = CType(resources.GetObject("btnHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnHelp, resources.GetString("btnHelp.ToolTip"))
        Me.btnHelp.Visible = CType(resources.GetObject("btnHelp.Visible"), Boolean)
        '
        'LinklblSendErrorMail
        '
        Me.LinklblSendErrorMail.AccessibleDescription = resources.GetString("LinklblSendErrorMail.AccessibleDescription")
        Me.LinklblSendErrorMail.AccessibleName = resources.GetString("LinklblSendErrorMail.AccessibleName")
        Me.LinklblSendErrorMail.Anchor = CType(resources.GetObject("LinklblSendErrorMail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinklblSendErrorMail.AutoSize = CType(resources.GetObject("LinklblSendErrorMail.AutoSize"), Boolean)
        Me.LinklblSendErrorMail.Dock = CType(resources.GetObject("LinklblSendErrorMail.Dock"), System.Windows.Forms.DockStyle)
        Me.LinklblSendErrorMail.Enabled = CType(resources.GetObject("LinklblSendErrorMail.Enabled"), Boolean)
        Me.LinklblSendErrorMail.Font = CType(resources.GetObject("LinklblSendErrorMail.Font"), System.Drawing.Font)
        Me.LinklblSendErrorMail.Image = CType(resources.GetObject("LinklblSendErrorMail.Image"), System.Drawing.Image)
        Me.LinklblSendErrorMail.ImageAlign = CType(resources.GetObject("LinklblSendErrorMail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinklblSendErrorMail.ImageIndex = CType(resources.GetObject("LinklblSendErrorMail.ImageIndex"), Integer)
        Me.LinklblSendErrorMail.ImeMode = CType(resources.GetObject("LinklblSendErrorMail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinklblSendErrorMail.LinkArea = CType(resources.GetObject("LinklblSendErrorMail.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinklblSendErrorMail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinklblSendErrorMail.Location = CType(resources.GetObject("LinklblSendErrorMail.Location"), System.Drawing.Point)
        Me.LinklblSendErrorMail.Name = "LinklblSendErrorMail"
        Me.LinklblSendErrorMail.RightToLeft = CType(resources.GetObject("LinklblSendErrorMail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinklblSendErrorMail.Size = CType(resources.GetObject("LinklblSendErrorMail.Size"), System.Drawing.Size)
        Me.LinklblSendErrorMail.TabIndex = CType(resources.GetObject("LinklblSendErrorMail.TabIndex"), Integer)
        Me.LinklblSendErrorMail.TabStop = True
        Me.LinklblSendErrorMail.Text = resources.GetString("LinklblSendErrorMail.Text")
        Me.LinklblSendErrorMail.TextAlign = CType(resources.GetObject("LinklblSendErrorMail.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LinklblSendErrorMail, resources.GetString("LinklblSendErrorMail.ToolTip"))
        Me.LinklblSendErrorMail.Visible = CType(resources.GetObject("LinklblSendErrorMail.Visible"), Boolean)
        '
        'LinklblCheckUpdates
        '
        Me.LinklblCheckUpdates.AccessibleDescription = resources.GetString("LinklblCheckUpdates.AccessibleDescription")
        Me.LinklblCheckUpdates.AccessibleName = resources.GetString("LinklblCheckUpdates.AccessibleName")
        Me.LinklblCheckUpdates.Anchor = CType(resources.GetObject("LinklblCheckUpdates.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinklblCheckUpdates.AutoSize = CType(resources.GetObject("LinklblCheckUpdates.AutoSize"), Boolean)
        Me.LinklblCheckUpdates.Dock = CType(resources.GetObject("LinklblCheckUpdates.Dock"), System.Windows.Forms.DockStyle)
        Me.LinklblCheckUpdates.Enabled = CType(resources.GetObject("LinklblCheckUpdates.Enabled"), Boolean)
        Me.LinklblCheckUpdates.Font = CType(resources.GetObject("LinklblCheckUpdates.Font"), System.Drawing.Font)
        Me.LinklblCheckUpdates.Image = CType(resources.GetObject("LinklblCheckUpdates.Image"), System.Drawing.Image)
        Me.LinklblCheckUpdates.ImageAlign = CType(resources.GetObject("LinklblCheckUpdates.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinklblCheckUpdates.ImageIndex = CType(resources.GetObject("LinklblCheckUpdates.ImageIndex"), Integer)
        Me.LinklblCheckUpdates.ImeMode = CType(resources.GetObject("LinklblCheckUpdates.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinklblCheckUpdates.LinkArea = CType(resources.GetObject("LinklblCheckUpdates.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinklblCheckUpdates.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinklblCheckUpdates.Location = CType(resources.GetObject("LinklblCheckUpdates.Location"), System.Drawing.Point)
        Me.LinklblCheckUpdates.Name = "LinklblCheckUpdates"
        Me.LinklblCheckUpdates.RightToLeft = CType(resources.GetObject("LinklblCheckUpdates.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinklblCheckUpdates.Size = CType(resources.GetObject("LinklblCheckUpdates.Size"), System.Drawing.Size)
        Me.LinklblCheckUpdates.TabIndex = CType(resources.GetObject("LinklblCheckUpdates.TabIndex"), Integer)
        Me.LinklblCheckUpdates.TabStop = True
        Me.LinklblCheckUpdates.Text = resources.GetString("LinklblCheckUpdates.Text")
        Me.LinklblCheckUpdates.TextAlign = CType(resources.GetObject("LinklblCheckUpdates.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LinklblCheckUpdates, resources.GetString("LinklblCheckUpdates.ToolTip"))
        Me.LinklblCheckUpdates.Visible = CType(resources.GetObject("LinklblCheckUpdates.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.lblTitle)
        Me.TabPage1.Controls.Add(Me.LinklblSendMail)
        Me.TabPage1.Controls.Add(Me.lblVersion)
        Me.TabPage1.Controls.Add(Me.lblCopyright)
        Me.TabPage1.Controls.Add(Me.LinklblPriroRio)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnRegister)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'lblTitle
        '
        Me.lblTitle.AccessibleDescription = resources.GetString("lblTitle.AccessibleDescription")
        Me.lblTitle.AccessibleName = resources.GetString("lblTitle.AccessibleName")
        Me.lblTitle.Anchor = CType(resources.GetObject("lblTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.AutoSize = CType(resources.GetObject("lblTitle.AutoSize"), Boolean)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Dock = CType(resources.GetObject("lblTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTitle.Enabled = CType(resources.GetObject("lblTitle.Enabled"), Boolean)
        Me.lblTitle.Font = CType(resources.GetObject("lblTitle.Font"), System.Drawing.Font)
        Me.lblTitle.Image = CType(resources.GetObject("lblTitle.Image"), System.Drawing.Image)
        Me.lblTitle.ImageAlign = CType(resources.GetObject("lblTitle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTitle.ImageIndex = CType(resources.GetObject("lblTitle.ImageIndex"), Integer)
        Me.lblTitle.ImeMode = CType(resources.GetObject("lblTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTitle.Location = CType(resources.GetObject("lblTitle.Location"), System.Drawing.Point)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = CType(resources.GetObject("lblTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTitle.Size = CType(resources.GetObject("lblTitle.Size"), System.Drawing.Size)
        Me.lblTitle.TabIndex = CType(resources.GetObject("lblTitle.TabIndex"), Integer)
        Me.lblTitle.Text = resources.GetString("lblTitle.Text")
        Me.lblTitle.TextAlign = CType(resources.GetObject("lblTitle.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTitle, resources.GetString("lblTitle.ToolTip"))
        Me.lblTitle.Visible = CType(resources.GetObject("lblTitle.Visible"), Boolean)
        '
        'LinklblSendMail
        '
        Me.LinklblSendMail.AccessibleDescription = resources.GetString("LinklblSendMail.AccessibleDescription")
        Me.LinklblSendMail.AccessibleName = resources.GetString("LinklblSendMail.AccessibleName")
        Me.LinklblSendMail.Anchor = CType(resources.GetObject("LinklblSendMail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinklblSendMail.AutoSize = CType(resources.GetObject("LinklblSendMail.AutoSize"), Boolean)
        Me.LinklblSendMail.Dock = CType(resources.GetObject("LinklblSendMail.Dock"), System.Windows.Forms.DockStyle)
        Me.LinklblSendMail.Enabled = CType(resources.GetObject("LinklblSendMail.Enabled"), Boolean)
        Me.LinklblSendMail.Font = CType(resources.GetObject("LinklblSendMail.Font"), System.Drawing.Font)
        Me.LinklblSendMail.Image = CType(resources.GetObject("LinklblSendMail.Image"), System.Drawing.Image)
        Me.LinklblSendMail.ImageAlign = CType(resources.GetObject("LinklblSendMail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinklblSendMail.ImageIndex = CType(resources.GetObject("LinklblSendMail.ImageIndex"), Integer)
        Me.LinklblSendMail.ImeMode = CType(resources.GetObject("LinklblSendMail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinklblSendMail.LinkArea = CType(resources.GetObject("LinklblSendMail.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinklblSendMail.Location = CType(resources.GetObject("LinklblSendMail.Location"), System.Drawing.Point)
        Me.LinklblSendMail.Name = "LinklblSendMail"
        Me.LinklblSendMail.RightToLeft = CType(resources.GetObject("LinklblSendMail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinklblSendMail.Size = CType(resources.GetObject("LinklblSendMail.Size"), System.Drawing.Size)
        Me.LinklblSendMail.TabIndex = CType(resources.GetObject("LinklblSendMail.TabIndex"), Integer)
        Me.LinklblSendMail.TabStop = True
        Me.LinklblSendMail.Text = resources.GetString("LinklblSendMail.Text")
        Me.LinklblSendMail.TextAlign = CType(resources.GetObject("LinklblSendMail.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LinklblSendMail, resources.GetString("LinklblSendMail.ToolTip"))
        Me.LinklblSendMail.Visible = CType(resources.GetObject("LinklblSendMail.Visible"), Boolean)
        '
        'lblVersion
        '
        Me.lblVersion.AccessibleDescription = resources.GetString("lblVersion.AccessibleDescription")
        Me.lblVersion.AccessibleName = resources.GetString("lblVersion.AccessibleName")
        Me.lblVersion.Anchor = CType(resources.GetObject("lblVersion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = CType(resources.GetObject("lblVersion.AutoSize"), Boolean)
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Dock = CType(resources.GetObject("lblVersion.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVersion.Enabled = CType(resources.GetObject("lblVersion.Enabled"), Boolean)
        Me.lblVersion.Font = CType(resources.GetObject("lblVersion.Font"), System.Drawing.Font)
        Me.lblVersion.Image = CType(resources.GetObject("lblVersion.Image"), System.Drawing.Image)
        Me.lblVersion.ImageAlign = CType(resources.GetObject("lblVersion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVersion.ImageIndex = CType(resources.GetObject("lblVersion.ImageIndex"), Integer)
        Me.lblVersion.ImeMode = CType(resources.GetObject("lblVersion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVersion.Location = CType(resources.GetObject("lblVersion.Location"), System.Drawing.Point)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = CType(resources.GetObject("lblVersion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVersion.Size = CType(resources.GetObject("lblVersion.Size"), System.Drawing.Size)
        Me.lblVersion.TabIndex = CType(resources.GetObject("lblVersion.TabIndex"), Integer)
        Me.lblVersion.Text = resources.GetString("lblVersion.Text")
        Me.lblVersion.TextAlign = CType(resources.GetObject("lblVersion.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblVersion, resources.GetString("lblVersion.ToolTip"))
        Me.lblVersion.Visible = CType(resources.GetObject("lblVersion.Visible"), Boolean)
        '
        'lblCopyright
        '
        Me.lblCopyright.AccessibleDescription = resources.GetString("lblCopyright.AccessibleDescription")
        Me.lblCopyright.AccessibleName = resources.GetString("lblCopyright.AccessibleName")
        Me.lblCopyright.Anchor = CType(resources.GetObject("lblCopyright.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.AutoSize = CType(resources.GetObject("lblCopyright.AutoSize"), Boolean)
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Dock = CType(resources.GetObject("lblCopyright.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCopyright.Enabled = CType(resources.GetObject("lblCopyright.Enabled"), Boolean)
        Me.lblCopyright.Font = CType(resources.GetObject("lblCopyright.Font"), System.Drawing.Font)
        Me.lblCopyright.Image = CType(resources.GetObject("lblCopyright.Image"), System.Drawing.Image)
        Me.lblCopyright.ImageAlign = CType(resources.GetObject("lblCopyright.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCopyright.ImageIndex = CType(resources.GetObject("lblCopyright.ImageIndex"), Integer)
        Me.lblCopyright.ImeMode = CType(resources.GetObject("lblCopyright.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCopyright.Location = CType(resources.GetObject("lblCopyright.Location"), System.Drawing.Point)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = CType(resources.GetObject("lblCopyright.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCopyright.Size = CType(resources.GetObject("lblCopyright.Size"), System.Drawing.Size)
        Me.lblCopyright.TabIndex = CType(resources.GetObject("lblCopyright.TabIndex"), Integer)
        Me.lblCopyright.Text = resources.GetString("lblCopyright.Text")
        Me.lblCopyright.TextAlign = CType(resources.GetObject("lblCopyright.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblCopyright, resources.GetString("lblCopyright.ToolTip"))
        Me.lblCopyright.Visible = CType(resources.GetObject("lblCopyright.Visible"), Boolean)
        '
        'LinklblPriroRio
        '
        Me.LinklblPriroRio.AccessibleDescription = resources.GetString("LinklblPriroRio.AccessibleDescription")
        Me.LinklblPriroRio.AccessibleName = resources.GetString("LinklblPriroRio.AccessibleName")
        Me.LinklblPriroRio.Anchor = CType(resources.GetObject("LinklblPriroRio.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinklblPriroRio.AutoSize = CType(resources.GetObject("LinklblPriroRio.AutoSize"), Boolean)
        Me.LinklblPriroRio.BackColor = System.Drawing.Color.Transparent
        Me.LinklblPriroRio.Dock = CType(resources.GetObject("LinklblPriroRio.Dock"), System.Windows.Forms.DockStyle)
        Me.LinklblPriroRio.Enabled = CType(resources.GetObject("LinklblPriroRio.Enabled"), Boolean)
        Me.LinklblPriroRio.Font = CType(resources.GetObject("LinklblPriroRio.Font"), System.Drawing.Font)
        Me.LinklblPriroRio.Image = CType(resources.GetObject("LinklblPriroRio.Image"), System.Drawing.Image)
        Me.LinklblPriroRio.ImageAlign = CType(resources.GetObject("LinklblPriroRio.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinklblPriroRio.ImageIndex = CType(resources.GetObject("LinklblPriroRio.ImageIndex"), Integer)
        Me.LinklblPriroRio.ImeMode = CType(resources.GetObject("LinklblPriroRio.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinklblPriroRio.LinkArea = CType(resources.GetObject("LinklblPriroRio.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinklblPriroRio.Location = CType(resources.GetObject("LinklblPriroRio.Location"), System.Drawing.Point)
        Me.LinklblPriroRio.Name = "LinklblPriroRio"
        Me.LinklblPriroRio.RightToLeft = CType(resources.GetObject("LinklblPriroRio.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinklblPriroRio.Size = CType(resources.GetObject("LinklblPriroRio.Size"), System.Drawing.Size)
        Me.LinklblPriroRio.TabIndex = CType(resources.GetObject("LinklblPriroRio.TabIndex"), Integer)
        Me.LinklblPriroRio.TabStop = True
        Me.LinklblPriroRio.Text = resources.GetString("LinklblPriroRio.Text")
        Me.LinklblPriroRio.TextAlign = CType(resources.GetObject("LinklblPriroRio.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LinklblPriroRio, resources.GetString("LinklblPriroRio.ToolTip"))
        Me.LinklblPriroRio.Visible = CType(resources.GetObject("LinklblPriroRio.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.AccessibleDescription = resources.GetString("RichTextBox2.AccessibleDescription")
        Me.RichTextBox2.AccessibleName = resources.GetString("RichTextBox2.AccessibleName")
        Me.RichTextBox2.Anchor = CType(resources.GetObject("RichTextBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox2.AutoSize = CType(resources.GetObject("RichTextBox2.AutoSize"), Boolean)
        Me.RichTextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox2.BackgroundImage = CType(resources.GetObject("RichTextBox2.BackgroundImage"), System.Drawing.Image)
        Me.RichTextBox2.BulletIndent = CType(resources.GetObject("RichTextBox2.BulletIndent"), Integer)
        Me.RichTextBox2.Dock = CType(resources.GetObject("RichTextBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.RichTextBox2.Enabled = CType(resources.GetObject("RichTextBox2.Enabled"), Boolean)
        Me.RichTextBox2.Font = CType(resources.GetObject("RichTextBox2.Font"), System.Drawing.Font)
        Me.RichTextBox2.ImeMode = CType(resources.GetObject("RichTextBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RichTextBox2.Location = CType(resources.GetObject("RichTextBox2.Location"), System.Drawing.Point)
        Me.RichTextBox2.MaxLength = CType(resources.GetObject("RichTextBox2.MaxLength"), Integer)
        Me.RichTextBox2.Multiline = CType(resources.GetObject("RichTextBox2.Multiline"), Boolean)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.RightMargin = CType(resources.GetObject("RichTextBox2.RightMargin"), Integer)
        Me.RichTextBox2.RightToLeft = CType(resources.GetObject("RichTextBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RichTextBox2.ScrollBars = CType(resources.GetObject("RichTextBox2.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RichTextBox2.Size = CType(resources.GetObject("RichTextBox2.Size"), System.Drawing.Size)
        Me.RichTextBox2.TabIndex = CType(resources.GetObject("RichTextBox2.TabIndex"), Integer)
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        Me.ToolTip1.SetToolTip(Me.RichTextBox2, resources.GetString("RichTextBox2.ToolTip"))
        Me.RichTextBox2.Visible = CType(resources.GetObject("RichTextBox2.Visible"), Boolean)
        Me.RichTextBox2.WordWrap = CType(resources.GetObject("RichTextBox2.WordWrap"), Boolean)
        Me.RichTextBox2.ZoomFactor = CType(resources.GetObject("RichTextBox2.ZoomFactor"), Single)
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
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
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
        'RichTextBox1
        '
        Me.RichTextBox1.AccessibleDescription = resources.GetString("RichTextBox1.AccessibleDescription")
        Me.RichTextBox1.AccessibleName = resources.GetString("RichTextBox1.AccessibleName")
        Me.RichTextBox1.Anchor = CType(resources.GetObject("RichTextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.AutoSize = CType(resources.GetObject("RichTextBox1.AutoSize"), Boolean)
        Me.RichTextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox1.BackgroundImage = CType(resources.GetObject("RichTextBox1.BackgroundImage"), System.Drawing.Image)
        Me.RichTextBox1.BulletIndent = CType(resources.GetObject("RichTextBox1.BulletIndent"), Integer)
        Me.RichTextBox1.Dock = CType(resources.GetObject("RichTextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.RichTextBox1.Enabled = CType(resources.GetObject("RichTextBox1.Enabled"), Boolean)
        Me.RichTextBox1.Font = CType(resources.GetObject("RichTextBox1.Font"), System.Drawing.Font)
        Me.RichTextBox1.ImeMode = CType(resources.GetObject("RichTextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RichTextBox1.Location = CType(resources.GetObject("RichTextBox1.Location"), System.Drawing.Point)
        Me.RichTextBox1.MaxLength = CType(resources.GetObject("RichTextBox1.MaxLength"), Integer)
        Me.RichTextBox1.Multiline = CType(resources.GetObject("RichTextBox1.Multiline"), Boolean)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.RightMargin = CType(resources.GetObject("RichTextBox1.RightMargin"), Integer)
        Me.RichTextBox1.RightToLeft = CType(resources.GetObject("RichTextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RichTextBox1.ScrollBars = CType(resources.GetObject("RichTextBox1.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RichTextBox1.Size = CType(resources.GetObject("RichTextBox1.Size"), System.Drawing.Size)
        Me.RichTextBox1.TabIndex = CType(resources.GetObject("RichTextBox1.TabIndex"), Integer)
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.ToolTip1.SetToolTip(Me.RichTextBox1, resources.GetString("RichTextBox1.ToolTip"))
        Me.RichTextBox1.Visible = CType(resources.GetObject("RichTextBox1.Visible"), Boolean)
        Me.RichTextBox1.WordWrap = CType(resources.GetObject("RichTextBox1.WordWrap"), Boolean)
        Me.RichTextBox1.ZoomFactor = CType(resources.GetObject("RichTextBox1.ZoomFactor"), Single)
        '
        'frmAbout
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LinklblCheckUpdates)
        Me.Controls.Add(Me.LinklblSendErrorMail)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label2)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmAbout"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
