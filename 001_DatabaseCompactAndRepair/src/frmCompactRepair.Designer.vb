<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompactRepair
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

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCompact As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRepair As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pboCompact As System.Windows.Forms.PictureBox
    Friend WithEvents pboRepair As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCompactRepair))
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnCompact = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.pboCompact = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.pboRepair = New System.Windows.Forms.PictureBox
        Me.btnRepair = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.AccessibleDescription = resources.GetString("btnExit.AccessibleDescription")
        Me.btnExit.AccessibleName = resources.GetString("btnExit.AccessibleName")
        Me.btnExit.Anchor = CType(resources.GetObject("btnExit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackgroundImage = CType(resources.GetObject("btnExit.BackgroundImage"), System.Drawing.Image)
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.Dock = CType(resources.GetObject("btnExit.Dock"), System.Windows.Forms.DockStyle)
        Me.btnExit.Enabled = CType(resources.GetObject("btnExit.Enabled"), Boolean)
        Me.btnExit.FlatStyle = CType(resources.GetObject("btnExit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnExit.Font = CType(resources.GetObject("btnExit.Font"), System.Drawing.Font)
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = CType(resources.GetObject("btnExit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnExit.ImageIndex = CType(resources.GetObject("btnExit.ImageIndex"), Integer)
        Me.btnExit.ImeMode = CType(resources.GetObject("btnExit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnExit.Location = CType(resources.GetObject("btnExit.Location"), System.Drawing.Point)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RightToLeft = CType(resources.GetObject("btnExit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnExit.Size = CType(resources.GetObject("btnExit.Size"), System.Drawing.Size)
        Me.btnExit.TabIndex = CType(resources.GetObject("btnExit.TabIndex"), Integer)
        Me.btnExit.Text = resources.GetString("btnExit.Text")
        Me.btnExit.TextAlign = CType(resources.GetObject("btnExit.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnExit.Visible = CType(resources.GetObject("btnExit.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.btnCompact)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.pboCompact)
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
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'btnCompact
        '
        Me.btnCompact.AccessibleDescription = resources.GetString("btnCompact.AccessibleDescription")
        Me.btnCompact.AccessibleName = resources.GetString("btnCompact.AccessibleName")
        Me.btnCompact.Anchor = CType(resources.GetObject("btnCompact.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCompact.BackgroundImage = CType(resources.GetObject("btnCompact.BackgroundImage"), System.Drawing.Image)
        Me.btnCompact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCompact.Dock = CType(resources.GetObject("btnCompact.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCompact.Enabled = CType(resources.GetObject("btnCompact.Enabled"), Boolean)
        Me.btnCompact.FlatStyle = CType(resources.GetObject("btnCompact.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCompact.Font = CType(resources.GetObject("btnCompact.Font"), System.Drawing.Font)
        Me.btnCompact.Image = CType(resources.GetObject("btnCompact.Image"), System.Drawing.Image)
        Me.btnCompact.ImageAlign = CType(resources.GetObject("btnCompact.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCompact.ImageIndex = CType(resources.GetObject("btnCompact.ImageIndex"), Integer)
        Me.btnCompact.ImeMode = CType(resources.GetObject("btnCompact.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCompact.Location = CType(resources.GetObject("btnCompact.Location"), System.Drawing.Point)
        Me.btnCompact.Name = "btnCompact"
        Me.btnCompact.RightToLeft = CType(resources.GetObject("btnCompact.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCompact.Size = CType(resources.GetObject("btnCompact.Size"), System.Drawing.Size)
        Me.btnCompact.TabIndex = CType(resources.GetObject("btnCompact.TabIndex"), Integer)
        Me.btnCompact.Text = resources.GetString("btnCompact.Text")
        Me.btnCompact.TextAlign = CType(resources.GetObject("btnCompact.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCompact.Visible = CType(resources.GetObject("btnCompact.Visible"), Boolean)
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
        'pboCompact
        '
        Me.pboCompact.AccessibleDescription = resources.GetString("pboCompact.AccessibleDescription")
        Me.pboCompact.AccessibleName = resources.GetString("pboCompact.AccessibleName")
        Me.pboCompact.Anchor = CType(resources.GetObject("pboCompact.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pboCompact.BackgroundImage = CType(resources.GetObject("pboCompact.BackgroundImage"), System.Drawing.Image)
        Me.pboCompact.Dock = CType(resources.GetObject("pboCompact.Dock"), System.Windows.Forms.DockStyle)
        Me.pboCompact.Enabled = CType(resources.GetObject("pboCompact.Enabled"), Boolean)
        Me.pboCompact.Font = CType(resources.GetObject("pboCompact.Font"), System.Drawing.Font)
        Me.pboCompact.Image = CType(resources.GetObject("pboCompact.Image"), System.Drawing.Image)
        Me.pboCompact.ImeMode = CType(resources.GetObject("pboCompact.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pboCompact.Location = CType(resources.GetObject("pboCompact.Location"), System.Drawing.Point)
        Me.pboCompact.Name = "pboCompact"
        Me.pboCompact.RightToLeft = CType(resources.GetObject("pboCompact.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pboCompact.Size = CType(resources.GetObject("pboCompact.Size"), System.Drawing.Size)
        Me.pboCompact.SizeMode = CType(resources.GetObject("pboCompact.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pboCompact.TabIndex = CType(resources.GetObject("pboCompact.TabIndex"), Integer)
        Me.pboCompact.TabStop = False
        Me.pboCompact.Text = resources.GetString("pboCompact.Text")
        Me.pboCompact.Visible = CType(resources.GetObject("pboCompact.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.pboRepair)
        Me.GroupBox2.Controls.Add(Me.btnRepair)
        Me.GroupBox2.Controls.Add(Me.Label3)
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
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'pboRepair
        '
        Me.pboRepair.AccessibleDescription = resources.GetString("pboRepair.AccessibleDescription")
        Me.pboRepair.AccessibleName = resources.GetString("pboRepair.AccessibleName")
        Me.pboRepair.Anchor = CType(resources.GetObject("pboRepair.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pboRepair.BackgroundImage = CType(resources.GetObject("pboRepair.BackgroundImage"), System.Drawing.Image)
        Me.pboRepair.Dock = CType(resources.GetObject("pboRepair.Dock"), System.Windows.Forms.DockStyle)
        Me.pboRepair.Enabled = CType(resources.GetObject("pboRepair.Enabled"), Boolean)
        Me.pboRepair.Font = CType(resources.GetObject("pboRepair.Font"), System.Drawing.Font)
        Me.pboRepair.Image = CType(resources.GetObject("pboRepair.Image"), System.Drawing.Image)
        Me.pboRepair.ImeMode = CType(resources.GetObject("pboRepair.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pboRepair.Location = CType(resources.GetObject("pboRepair.Location"), System.Drawing.Point)
        Me.pboRepair.Name = "pboRepair"
        Me.pboRepair.RightToLeft = CType(resources.GetObject("pboRepair.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pboRepair.Size = CType(resources.GetObject("pboRepair.Size"), System.Drawing.Size)
        Me.pboRepair.SizeMode = CType(resources.GetObject("pboRepair.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pboRepair.TabIndex = CType(resources.GetObject("pboRepair.TabIndex"), Integer)
        Me.pboRepair.TabStop = False
        Me.pboRepair.Text = resources.GetString("pboRepair.Text")
        Me.pboRepair.Visible = CType(resources.GetObject("pboRepair.Visible"), Boolean)
        '
        'btnRepair
        '
        Me.btnRepair.AccessibleDescription = resources.GetString("btnRepair.AccessibleDescription")
        Me.btnRepair.AccessibleName = resources.GetString("btnRepair.AccessibleName")
        Me.btnRepair.Anchor = CType(resources.GetObject("btnRepair.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRepair.BackgroundImage = CType(resources.GetObject("btnRepair.BackgroundImage"), System.Drawing.Image)
        Me.btnRepair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRepair.Dock = CType(resources.GetObject("btnRepair.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRepair.Enabled = CType(resources.GetObject("btnRepair.Enabled"), Boolean)
        Me.btnRepair.FlatStyle = CType(resources.GetObject("btnRepair.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRepair.Font = CType(resources.GetObject("btnRepair.Font"), System.Drawing.Font)
        Me.btnRepair.Image = CType(resources.GetObject("btnRepair.Image"), System.Drawing.Image)
        Me.btnRepair.ImageAlign = CType(resources.GetObject("btnRepair.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRepair.ImageIndex = CType(resources.GetObject("btnRepair.ImageIndex"), Integer)
        Me.btnRepair.ImeMode = CType(resources.GetObject("btnRepair.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRepair.Location = CType(resources.GetObject("btnRepair.Location"), System.Drawing.Point)
        Me.btnRepair.Name = "btnRepair"
        Me.btnRepair.RightToLeft = CType(resources.GetObject("btnRepair.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRepair.Size = CType(resources.GetObject("btnRepair.Size"), System.Drawing.Size)
        Me.btnRepair.TabIndex = CType(resources.GetObject("btnRepair.TabIndex"), Integer)
        Me.btnRepair.Text = resources.GetString("btnRepair.Text")
        Me.btnRepair.TextAlign = CType(resources.GetObject("btnRepair.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnRepair.Visible = CType(resources.GetObject("btnRepair.Visible"), Boolean)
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
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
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
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmCompactRepair
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmCompactRepair"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
