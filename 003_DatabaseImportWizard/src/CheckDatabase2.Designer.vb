Partial Class CheckDatabase2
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
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lvwSMSRS As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CheckDatabase2))
        Me.lvwSMSRS = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.btnBack = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lvwSMSRS
        '
        Me.lvwSMSRS.AccessibleDescription = resources.GetString("lvwSMSRS.AccessibleDescription")
        Me.lvwSMSRS.AccessibleName = resources.GetString("lvwSMSRS.AccessibleName")
        Me.lvwSMSRS.Alignment = CType(resources.GetObject("lvwSMSRS.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwSMSRS.Anchor = CType(resources.GetObject("lvwSMSRS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwSMSRS.BackgroundImage = CType(resources.GetObject("lvwSMSRS.BackgroundImage"), System.Drawing.Image)
        Me.lvwSMSRS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader3, Me.ColumnHeader6})
        Me.lvwSMSRS.Dock = CType(resources.GetObject("lvwSMSRS.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwSMSRS.Enabled = CType(resources.GetObject("lvwSMSRS.Enabled"), Boolean)
        Me.lvwSMSRS.Font = CType(resources.GetObject("lvwSMSRS.Font"), System.Drawing.Font)
        Me.lvwSMSRS.FullRowSelect = True
        Me.lvwSMSRS.GridLines = True
        Me.lvwSMSRS.ImeMode = CType(resources.GetObject("lvwSMSRS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwSMSRS.LabelWrap = CType(resources.GetObject("lvwSMSRS.LabelWrap"), Boolean)
        Me.lvwSMSRS.Location = CType(resources.GetObject("lvwSMSRS.Location"), System.Drawing.Point)
        Me.lvwSMSRS.MultiSelect = False
        Me.lvwSMSRS.Name = "lvwSMSRS"
        Me.lvwSMSRS.RightToLeft = CType(resources.GetObject("lvwSMSRS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwSMSRS.Size = CType(resources.GetObject("lvwSMSRS.Size"), System.Drawing.Size)
        Me.lvwSMSRS.TabIndex = CType(resources.GetObject("lvwSMSRS.TabIndex"), Integer)
        Me.lvwSMSRS.TabStop = False
        Me.lvwSMSRS.Text = resources.GetString("lvwSMSRS.Text")
        Me.lvwSMSRS.View = System.Windows.Forms.View.Details
        Me.lvwSMSRS.Visible = CType(resources.GetObject("lvwSMSRS.Visible"), Boolean)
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
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = resources.GetString("ColumnHeader6.Text")
        Me.ColumnHeader6.TextAlign = CType(resources.GetObject("ColumnHeader6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader6.Width = CType(resources.GetObject("ColumnHeader6.Width"), Integer)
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
        'CheckDatabase2
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lvwSMSRS)
        Me.Controls.Add(Me.btnBack)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "CheckDatabase2"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
