Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSMSReciever))

        '
        'lvwServerMonitor
        '
        Me.lvwServerMonitor.Anchor = CType(resources.GetObject("lvwServerMonitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwServerMonitor.BackgroundImage = CType(resources.GetObject("lvwServerMonitor.BackgroundImage"), System.Drawing.Image)
        Me.lvwServerMonitor.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvwServerMonitor.ContextMenu = Me.ContextMenuServerMonitor
        Me.lvwServerMonitor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lvwServerMonitor.Dock = CType(resources.GetObject("lvwServerMonitor.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwServerMonitor.Enabled = CType(resources.GetObject("lvwServerMonitor.Enabled"), Boolean)
        Me.lvwServerMonitor.Font = CType(resources.GetObject("lvwServerMonitor.Font"), System.Drawing.Font)
        Me.lvwServerMonitor.FullRowSelect = True
        Me.lvwServerMonitor.GridLines = True
        Me.HelpProvider1.SetHelpKeyword(Me.lvwServerMonitor, resources.GetString("lvwServerMonitor.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lvwServerMonitor, CType(resources.GetObject("lvwServerMonitor.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lvwServerMonitor, resources.GetString("lvwServerMonitor.HelpString"))
        Me.lvwServerMonitor.ImeMode = CType(resources.GetObject("lvwServerMonitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwServerMonitor.LabelWrap = CType(resources.GetObject("lvwServerMonitor.LabelWrap"), Boolean)
        Me.lvwServerMonitor.Location = CType(resources.GetObject("lvwServerMonitor.Location"), System.Drawing.Point)
        Me.lvwServerMonitor.Name = "lvwServerMonitor"
        Me.lvwServerMonitor.RightToLeft = CType(resources.GetObject("lvwServerMonitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lvwServerMonitor, CType(resources.GetObject("lvwServerMonitor.ShowHelp"), Boolean))
        Me.lvwServerMonitor.Size = CType(resources.GetObject("lvwServerMonitor.Size"), System.Drawing.Size)
        Me.lvwServerMonitor.SmallImageList = Me.ImageList1
        Me.lvwServerMonitor.TabIndex = CType(resources.GetObject("lvwServerMonitor.TabIndex"), Integer)
        Me.lvwServerMonitor.Text = resources.GetString("lvwServerMonitor.Text")
        Me.ToolTip1.SetToolTip(Me.lvwServerMonitor, resources.GetString("lvwServerMonitor.ToolTip"))
        Me.lvwServerMonitor.View = System.Windows.Forms.View.Details
        Me.lvwServerMonitor.Visible = CType(resources.GetObject("lvwServerMonitor.Visible"), Boolean)
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = resources.GetString("ColumnHeader9.Text")
        Me.ColumnHeader9.TextAlign = CType(resources.GetObject("ColumnHeader9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader9.Width = CType(resources.GetObject("ColumnHeader9.Width"), Integer)
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = resources.GetString("ColumnHeader6.Text")
        Me.ColumnHeader6.TextAlign = CType(resources.GetObject("ColumnHeader6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader6.Width = CType(resources.GetObject("ColumnHeader6.Width"), Integer)
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = resources.GetString("ColumnHeader7.Text")
        Me.ColumnHeader7.TextAlign = CType(resources.GetObject("ColumnHeader7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader7.Width = CType(resources.GetObject("ColumnHeader7.Width"), Integer)
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = resources.GetString("ColumnHeader8.Text")
        Me.ColumnHeader8.TextAlign = CType(resources.GetObject("ColumnHeader8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader8.Width = CType(resources.GetObject("ColumnHeader8.Width"), Integer)
        '
        'ContextMenuServerMonitor
        '
        Me.ContextMenuServerMonitor.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.ContextMenuServerMonitor.RightToLeft = CType(resources.GetObject("ContextMenuServerMonitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 0
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuServerRemoveSel, Me.mnuServerRemoveAll})
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'mnuServerRemoveSel
        '
        Me.mnuServerRemoveSel.Enabled = CType(resources.GetObject("mnuServerRemoveSel.Enabled"), Boolean)
        Me.mnuServerRemoveSel.Index = 0
        Me.mnuServerRemoveSel.Shortcut = CType(resources.GetObject("mnuServerRemoveSel.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuServerRemoveSel.ShowShortcut = CType(resources.GetObject("mnuServerRemoveSel.ShowShortcut"), Boolean)
        Me.mnuServerRemoveSel.Text = resources.GetString("mnuServerRemoveSel.Text")
        Me.mnuServerRemoveSel.Visible = CType(resources.GetObject("mnuServerRemoveSel.Visible"), Boolean)
        '
        'mnuServerRemoveAll
        '
        Me.mnuServerRemoveAll.Enabled = CType(resources.GetObject("mnuServerRemoveAll.Enabled"), Boolean)
        Me.mnuServerRemoveAll.Index = 1
        Me.mnuServerRemoveAll.Shortcut = CType(resources.GetObject("mnuServerRemoveAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuServerRemoveAll.ShowShortcut = CType(resources.GetObject("mnuServerRemoveAll.ShowShortcut"), Boolean)
        Me.mnuServerRemoveAll.Text = resources.GetString("mnuServerRemoveAll.Text")
        Me.mnuServerRemoveAll.Visible = CType(resources.GetObject("mnuServerRemoveAll.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'LinklblClearLists
        '
        Me.LinklblClearLists.AccessibleDescription = resources.GetString("LinklblClearLists.AccessibleDescription")
        Me.LinklblClearLists.AccessibleName = resources.GetString("LinklblClearLists.AccessibleName")
        Me.LinklblClearLists.Anchor = CType(resources.GetObject("LinklblClearLists.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinklblClearLists.AutoSize = CType(resources.GetObject("LinklblClearLists.AutoSize"), Boolean)
        Me.LinklblClearLists.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinklblClearLists.Dock = CType(resources.GetObject("LinklblClearLists.Dock"), System.Windows.Forms.DockStyle)
        Me.LinklblClearLists.Enabled = CType(resources.GetObject("LinklblClearLists.Enabled"), Boolean)
        Me.LinklblClearLists.Font = CType(resources.GetObject("LinklblClearLists.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.LinklblClearLists, resources.GetString("LinklblClearLists.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LinklblClearLists, CType(resources.GetObject("LinklblClearLists.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LinklblClearLists, resources.GetString("LinklblClearLists.HelpString"))
        Me.LinklblClearLists.Image = CType(resources.GetObject("LinklblClearLists.Image"), System.Drawing.Image)
        Me.LinklblClearLists.ImageAlign = CType(resources.GetObject("LinklblClearLists.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinklblClearLists.ImageIndex = CType(resources.GetObject("LinklblClearLists.ImageIndex"), Integer)
        Me.LinklblClearLists.ImeMode = CType(resources.GetObject("LinklblClearLists.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinklblClearLists.LinkArea = CType(resources.GetObject("LinklblClearLists.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinklblClearLists.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinklblClearLists.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinklblClearLists.Location = CType(resources.GetObject("LinklblClearLists.Location"), System.Drawing.Point)
        Me.LinklblClearLists.Name = "LinklblClearLists"
        Me.LinklblClearLists.RightToLeft = CType(resources.GetObject("LinklblClearLists.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.LinklblClearLists, CType(resources.GetObject("LinklblClearLists.ShowHelp"), Boolean))
        Me.LinklblClearLists.Size = CType(resources.GetObject("LinklblClearLists.Size"), System.Drawing.Size)
        Me.LinklblClearLists.TabIndex = CType(resources.GetObject("LinklblClearLists.TabIndex"), Integer)
        Me.LinklblClearLists.TabStop = True
        Me.LinklblClearLists.Text = resources.GetString("LinklblClearLists.Text")
        Me.LinklblClearLists.TextAlign = CType(resources.GetObject("LinklblClearLists.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LinklblClearLists, resources.GetString("LinklblClearLists.ToolTip"))
        Me.LinklblClearLists.UseMnemonic = False
        Me.LinklblClearLists.Visible = CType(resources.GetObject("LinklblClearLists.Visible"), Boolean)
        Me.LinklblClearLists.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenu = Me.ContextMenuNotify
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = resources.GetString("NotifyIcon1.Text")
        Me.NotifyIcon1.Visible = CType(resources.GetObject("NotifyIcon1.Visible"), Boolean)
        '
        'ContextMenuNotify
        '
        Me.ContextMenuNotify.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNShowMain, Me.MenuItem6, Me.MenuItem14, Me.mnuNExit})
        Me.ContextMenuNotify.RightToLeft = CType(resources.GetObject("ContextMenuNotify.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuNShowMain
        '
        Me.mnuNShowMain.Enabled = CType(resources.GetObject("mnuNShowMain.Enabled"), Boolean)
        Me.mnuNShowMain.Index = 0
        Me.mnuNShowMain.Shortcut = CType(resources.GetObject("mnuNShowMain.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuNShowMain.ShowShortcut = CType(resources.GetObject("mnuNShowMain.ShowShortcut"), Boolean)
        Me.mnuNShowMain.Text = resources.GetString("mnuNShowMain.Text")
        Me.mnuNShowMain.Visible = CType(resources.GetObject("mnuNShowMain.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 1
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem8, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13})
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 0
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 3
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 4
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = CType(resources.GetObject("MenuItem13.Enabled"), Boolean)
        Me.MenuItem13.Index = 5
        Me.MenuItem13.Shortcut = CType(resources.GetObject("MenuItem13.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem13.ShowShortcut = CType(resources.GetObject("MenuItem13.ShowShortcut"), Boolean)
        Me.MenuItem13.Text = resources.GetString("MenuItem13.Text")
        Me.MenuItem13.Visible = CType(resources.GetObject("MenuItem13.Visible"), Boolean)
        '
        'MenuItem14
        '
        Me.MenuItem14.Enabled = CType(resources.GetObject("MenuItem14.Enabled"), Boolean)
        Me.MenuItem14.Index = 2
        Me.MenuItem14.Shortcut = CType(resources.GetObject("MenuItem14.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem14.ShowShortcut = CType(resources.GetObject("MenuItem14.ShowShortcut"), Boolean)
        Me.MenuItem14.Text = resources.GetString("MenuItem14.Text")
        Me.MenuItem14.Visible = CType(resources.GetObject("MenuItem14.Visible"), Boolean)
        '
        'mnuNExit
        '
        Me.mnuNExit.Enabled = CType(resources.GetObject("mnuNExit.Enabled"), Boolean)
        Me.mnuNExit.Index = 3
        Me.mnuNExit.Shortcut = CType(resources.GetObject("mnuNExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuNExit.ShowShortcut = CType(resources.GetObject("mnuNExit.ShowShortcut"), Boolean)
        Me.mnuNExit.Text = resources.GetString("mnuNExit.Text")
        Me.mnuNExit.Visible = CType(resources.GetObject("mnuNExit.Visible"), Boolean)
        '
        'tServer
        '
        Me.tServer.Interval = 5000
        '
        'tServer2
        '
        Me.tServer2.Interval = 5000
        '
        'tInetConn
        '
        Me.tInetConn.Interval = 10000
        '
        'tNotSentSms
        '
        Me.tNotSentSms.Interval = 5000
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = resources.GetString("HelpProvider1.HelpNamespace")
        '
        'ImageListSignal
        '
        Me.ImageListSignal.ImageSize = CType(resources.GetObject("ImageListSignal.ImageSize"), System.Drawing.Size)
        Me.ImageListSignal.ImageStream = CType(resources.GetObject("ImageListSignal.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSignal.TransparentColor = System.Drawing.Color.Transparent
        '
        'tSmsTimer
        '
        Me.tSmsTimer.Interval = 1000
        '
        'ImageListPhonePic
        '
        Me.ImageListPhonePic.ImageSize = CType(resources.GetObject("ImageListPhonePic.ImageSize"), System.Drawing.Size)
        Me.ImageListPhonePic.ImageStream = CType(resources.GetObject("ImageListPhonePic.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPhonePic.TransparentColor = System.Drawing.Color.Transparent
        '
        'tMailCheck
        '
        Me.tMailCheck.Interval = 30000
        '
        'frmSMSReciever
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.LinklblClearLists)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lvwServerMonitor)
        Me.Controls.Add(Me.lvwInfoMonitor)
        Me.Controls.Add(Me.lvwAppMessages)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBoxConn2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBoxConn1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.GroupBoxSmsStatus)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmSMSReciever"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Frame4.ResumeLayout(False)
        CType(Me.numValidity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxConn1.ResumeLayout(False)
        Me.panMail1.ResumeLayout(False)
        Me.panPhone1.ResumeLayout(False)
        Me.GroupBoxConn2.ResumeLayout(False)
        Me.panMail2.ResumeLayout(False)
        Me.panPhone2.ResumeLayout(False)
        Me.panSMSC.ResumeLayout(False)
        Me.GroupBoxSmsStatus.ResumeLayout(False)
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpSMSstatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpReceived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpParked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
