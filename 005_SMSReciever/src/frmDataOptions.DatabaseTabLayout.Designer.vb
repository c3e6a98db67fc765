Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDataOptions))
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.btnStartImportWizard)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.LinklblCompactRepair)
        Me.TabPage2.Controls.Add(Me.btnStartWizard)
        Me.TabPage2.Controls.Add(Me.btnDefaultDatabase)
        Me.TabPage2.Controls.Add(Me.Label7)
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
        'btnStartImportWizard
        '
        Me.btnStartImportWizard.AccessibleDescription = resources.GetString("btnStartImportWizard.AccessibleDescription")
        Me.btnStartImportWizard.AccessibleName = resources.GetString("btnStartImportWizard.AccessibleName")
        Me.btnStartImportWizard.Anchor = CType(resources.GetObject("btnStartImportWizard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnStartImportWizard.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnStartImportWizard.BackgroundImage = CType(resources.GetObject("btnStartImportWizard.BackgroundImage"), System.Drawing.Image)
        Me.btnStartImportWizard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartImportWizard.Dock = CType(resources.GetObject("btnStartImportWizard.Dock"), System.Windows.Forms.DockStyle)
        Me.btnStartImportWizard.Enabled = CType(resources.GetObject("btnStartImportWizard.Enabled"), Boolean)
        Me.btnStartImportWizard.FlatStyle = CType(resources.GetObject("btnStartImportWizard.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnStartImportWizard.Font = CType(resources.GetObject("btnStartImportWizard.Font"), System.Drawing.Font)
        Me.btnStartImportWizard.Image = CType(resources.GetObject("btnStartImportWizard.Image"), System.Drawing.Image)
        Me.btnStartImportWizard.ImageAlign = CType(resources.GetObject("btnStartImportWizard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnStartImportWizard.ImageIndex = CType(resources.GetObject("btnStartImportWizard.ImageIndex"), Integer)
        Me.btnStartImportWizard.ImeMode = CType(resources.GetObject("btnStartImportWizard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnStartImportWizard.Location = CType(resources.GetObject("btnStartImportWizard.Location"), System.Drawing.Point)
        Me.btnStartImportWizard.Name = "btnStartImportWizard"
        Me.btnStartImportWizard.RightToLeft = CType(resources.GetObject("btnStartImportWizard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnStartImportWizard.Size = CType(resources.GetObject("btnStartImportWizard.Size"), System.Drawing.Size)
        Me.btnStartImportWizard.TabIndex = CType(resources.GetObject("btnStartImportWizard.TabIndex"), Integer)
        Me.btnStartImportWizard.Text = resources.GetString("btnStartImportWizard.Text")
        Me.btnStartImportWizard.TextAlign = CType(resources.GetObject("btnStartImportWizard.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnStartImportWizard, resources.GetString("btnStartImportWizard.ToolTip"))
        Me.btnStartImportWizard.Visible = CType(resources.GetObject("btnStartImportWizard.Visible"), Boolean)
        '
        'Label31
        '
        Me.Label31.AccessibleDescription = resources.GetString("Label31.AccessibleDescription")
        Me.Label31.AccessibleName = resources.GetString("Label31.AccessibleName")
        Me.Label31.Anchor = CType(resources.GetObject("Label31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = CType(resources.GetObject("Label31.AutoSize"), Boolean)
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Dock = CType(resources.GetObject("Label31.Dock"), System.Windows.Forms.DockStyle)
        Me.Label31.Enabled = CType(resources.GetObject("Label31.Enabled"), Boolean)
        Me.Label31.Font = CType(resources.GetObject("Label31.Font"), System.Drawing.Font)
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.ImageAlign = CType(resources.GetObject("Label31.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label31.ImageIndex = CType(resources.GetObject("Label31.ImageIndex"), Integer)
        Me.Label31.ImeMode = CType(resources.GetObject("Label31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label31.Location = CType(resources.GetObject("Label31.Location"), System.Drawing.Point)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = CType(resources.GetObject("Label31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label31.Size = CType(resources.GetObject("Label31.Size"), System.Drawing.Size)
        Me.Label31.TabIndex = CType(resources.GetObject("Label31.TabIndex"), Integer)
        Me.Label31.Text = resources.GetString("Label31.Text")
        Me.Label31.TextAlign = CType(resources.GetObject("Label31.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        Me.Label31.Visible = CType(resources.GetObject("Label31.Visible"), Boolean)
        '
        'frmDataOptions
        '
        Me.AcceptButton = Me.btnSave
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmDataOptions"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.nudCreditCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.nudConn1PhoneParkingTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConn1PhoneTimerCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConn1PhoneWaitTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.nudMailTimerCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInternetTimerCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        CType(Me.nudConn2PhoneTimerCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConn2PhoneWaitTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
