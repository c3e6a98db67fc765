Partial Class CheckDatabase
	Inherits System.Windows.Forms.Form

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CheckDatabase))
      Me.btnBack = New System.Windows.Forms.Button
      Me.btnCancel = New System.Windows.Forms.Button
      Me.btnNext = New System.Windows.Forms.Button
      Me.lvwData = New System.Windows.Forms.ListView
      Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
      Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
      Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
      Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
      Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
      Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
      Me.btnDefault = New System.Windows.Forms.Button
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
      'lvwData
      '
      Me.lvwData.AccessibleDescription = resources.GetString("lvwData.AccessibleDescription")
      Me.lvwData.AccessibleName = resources.GetString("lvwData.AccessibleName")
      Me.lvwData.Alignment = CType(resources.GetObject("lvwData.Alignment"), System.Windows.Forms.ListViewAlignment)
      Me.lvwData.Anchor = CType(resources.GetObject("lvwData.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.lvwData.BackgroundImage = CType(resources.GetObject("lvwData.BackgroundImage"), System.Drawing.Image)
      Me.lvwData.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader5, Me.ColumnHeader3, Me.ColumnHeader4})
      Me.lvwData.Dock = CType(resources.GetObject("lvwData.Dock"), System.Windows.Forms.DockStyle)
      Me.lvwData.Enabled = CType(resources.GetObject("lvwData.Enabled"), Boolean)
      Me.lvwData.Font = CType(resources.GetObject("lvwData.Font"), System.Drawing.Font)
      Me.lvwData.FullRowSelect = True
      Me.lvwData.GridLines = True
      Me.lvwData.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
      Me.lvwData.ImeMode = CType(resources.GetObject("lvwData.ImeMode"), System.Windows.Forms.ImeMode)
      Me.lvwData.LabelWrap = CType(resources.GetObject("lvwData.LabelWrap"), Boolean)
      Me.lvwData.Location = CType(resources.GetObject("lvwData.Location"), System.Drawing.Point)
      Me.lvwData.MultiSelect = False
      Me.lvwData.Name = "lvwData"
      Me.lvwData.RightToLeft = CType(resources.GetObject("lvwData.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.lvwData.Size = CType(resources.GetObject("lvwData.Size"), System.Drawing.Size)
      Me.lvwData.TabIndex = CType(resources.GetObject("lvwData.TabIndex"), Integer)
      Me.lvwData.Text = resources.GetString("lvwData.Text")
      Me.ToolTip1.SetToolTip(Me.lvwData, resources.GetString("lvwData.ToolTip"))
      Me.lvwData.View = System.Windows.Forms.View.Details
      Me.lvwData.Visible = CType(resources.GetObject("lvwData.Visible"), Boolean)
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
      'ColumnHeader5
      '
      Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
      Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
      Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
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
      'CheckDatabase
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
      Me.Controls.Add(Me.btnDefault)
      Me.Controls.Add(Me.lvwData)
      Me.Controls.Add(Me.btnBack)
      Me.Controls.Add(Me.btnCancel)
      Me.Controls.Add(Me.btnNext)
      Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
      Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
      Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
      Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
      Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
      Me.Name = "CheckDatabase"
      Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
      Me.Text = resources.GetString("$this.Text")
      Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
      Me.ResumeLayout(False)

   End Sub
	
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lvwData As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
End Class
