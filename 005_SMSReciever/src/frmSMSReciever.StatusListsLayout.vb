Option Compare Text
#Region " Imports  "
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports System.Drawing
Imports System.Web
Imports Microsoft.VisualBasic
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text
Imports System.Configuration.ConfigurationSettings
Imports Microsoft.Win32
Imports SMSReciever.Utils
Imports System.Diagnostics
Imports MS_MAPI
Imports System.Security.Cryptography
Imports System.Xml.XPath
Imports SMSReciever.BL
Imports SMSReciever.BL.Classes
Imports MailReceiver
Imports System.Net.Mail

#End Region

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Visual UI Controls (Part 9/21) "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSMSReciever))
        Dim columnHeaderRange() As System.Windows.Forms.ColumnHeader
        Dim menuItemRange() As System.Windows.Forms.MenuItem
        Dim statusBarPanelRange(16) As System.Windows.Forms.StatusBarPanel
        '
        'Label11
        '
        Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label12, resources.GetString("Label12.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label12, CType(resources.GetObject("Label12.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label12, resources.GetString("Label12.HelpString"))
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label13, resources.GetString("Label13.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label13, CType(resources.GetObject("Label13.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label13, resources.GetString("Label13.HelpString"))
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'lblStatus
        '
        Me.lblStatus.AccessibleDescription = resources.GetString("lblStatus.AccessibleDescription")
        Me.lblStatus.AccessibleName = resources.GetString("lblStatus.AccessibleName")
        Me.lblStatus.Anchor = CType(resources.GetObject("lblStatus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.AutoSize = CType(resources.GetObject("lblStatus.AutoSize"), Boolean)
        Me.lblStatus.Dock = CType(resources.GetObject("lblStatus.Dock"), System.Windows.Forms.DockStyle)
        Me.lblStatus.Enabled = CType(resources.GetObject("lblStatus.Enabled"), Boolean)
        Me.lblStatus.Font = CType(resources.GetObject("lblStatus.Font"), System.Drawing.Font)
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.HelpProvider1.SetHelpKeyword(Me.lblStatus, resources.GetString("lblStatus.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lblStatus, CType(resources.GetObject("lblStatus.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lblStatus, resources.GetString("lblStatus.HelpString"))
        Me.lblStatus.Image = CType(resources.GetObject("lblStatus.Image"), System.Drawing.Image)
        Me.lblStatus.ImageAlign = CType(resources.GetObject("lblStatus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblStatus.ImageIndex = CType(resources.GetObject("lblStatus.ImageIndex"), Integer)
        Me.lblStatus.ImeMode = CType(resources.GetObject("lblStatus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblStatus.Location = CType(resources.GetObject("lblStatus.Location"), System.Drawing.Point)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = CType(resources.GetObject("lblStatus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lblStatus, CType(resources.GetObject("lblStatus.ShowHelp"), Boolean))
        Me.lblStatus.Size = CType(resources.GetObject("lblStatus.Size"), System.Drawing.Size)
        Me.lblStatus.TabIndex = CType(resources.GetObject("lblStatus.TabIndex"), Integer)
        Me.lblStatus.Text = resources.GetString("lblStatus.Text")
        Me.lblStatus.TextAlign = CType(resources.GetObject("lblStatus.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblStatus, resources.GetString("lblStatus.ToolTip"))
        Me.lblStatus.Visible = CType(resources.GetObject("lblStatus.Visible"), Boolean)
        '
        'GroupBoxSmsStatus
        '
        Me.GroupBoxSmsStatus.AccessibleDescription = resources.GetString("GroupBoxSmsStatus.AccessibleDescription")
        Me.GroupBoxSmsStatus.AccessibleName = resources.GetString("GroupBoxSmsStatus.AccessibleName")
        Me.GroupBoxSmsStatus.Anchor = CType(resources.GetObject("GroupBoxSmsStatus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSmsStatus.BackgroundImage = CType(resources.GetObject("GroupBoxSmsStatus.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxSmsStatus.Controls.Add(Me.lblStatus)
        Me.GroupBoxSmsStatus.Dock = CType(resources.GetObject("GroupBoxSmsStatus.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBoxSmsStatus.Enabled = CType(resources.GetObject("GroupBoxSmsStatus.Enabled"), Boolean)
        Me.GroupBoxSmsStatus.Font = CType(resources.GetObject("GroupBoxSmsStatus.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBoxSmsStatus, resources.GetString("GroupBoxSmsStatus.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBoxSmsStatus, CType(resources.GetObject("GroupBoxSmsStatus.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBoxSmsStatus, resources.GetString("GroupBoxSmsStatus.HelpString"))
        Me.GroupBoxSmsStatus.ImeMode = CType(resources.GetObject("GroupBoxSmsStatus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBoxSmsStatus.Location = CType(resources.GetObject("GroupBoxSmsStatus.Location"), System.Drawing.Point)
        Me.GroupBoxSmsStatus.Name = "GroupBoxSmsStatus"
        Me.GroupBoxSmsStatus.RightToLeft = CType(resources.GetObject("GroupBoxSmsStatus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.GroupBoxSmsStatus, CType(resources.GetObject("GroupBoxSmsStatus.ShowHelp"), Boolean))
        Me.GroupBoxSmsStatus.Size = CType(resources.GetObject("GroupBoxSmsStatus.Size"), System.Drawing.Size)
        Me.GroupBoxSmsStatus.TabIndex = CType(resources.GetObject("GroupBoxSmsStatus.TabIndex"), Integer)
        Me.GroupBoxSmsStatus.TabStop = False
        Me.GroupBoxSmsStatus.Text = resources.GetString("GroupBoxSmsStatus.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBoxSmsStatus, resources.GetString("GroupBoxSmsStatus.ToolTip"))
        Me.GroupBoxSmsStatus.Visible = CType(resources.GetObject("GroupBoxSmsStatus.Visible"), Boolean)
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.ContextMenu = Me.ContextMenuStatusBar
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.StatusBar1, resources.GetString("StatusBar1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.StatusBar1, CType(resources.GetObject("StatusBar1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.StatusBar1, resources.GetString("StatusBar1.HelpString"))
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        statusBarPanelRange(0) = Me.StatusBarPanel2
        statusBarPanelRange(1) = Me.sbpSMSstatus
        statusBarPanelRange(2) = Me.StatusBarPanel3
        statusBarPanelRange(3) = Me.sbpReceived
        statusBarPanelRange(4) = Me.StatusBarPanel1
        statusBarPanelRange(5) = Me.sbpSent
        statusBarPanelRange(6) = Me.StatusBarPanel4
        statusBarPanelRange(7) = Me.sbpInfo
        statusBarPanelRange(8) = Me.StatusBarPanel5
        statusBarPanelRange(9) = Me.sbpFailed
        statusBarPanelRange(10) = Me.StatusBarPanel7
        statusBarPanelRange(11) = Me.sbpAdmin
        statusBarPanelRange(12) = Me.StatusBarPanel9
        statusBarPanelRange(13) = Me.sbpUser
        statusBarPanelRange(14) = Me.StatusBarPanel8
        statusBarPanelRange(15) = Me.sbpParked
        statusBarPanelRange(16) = Me.StatusBarPanel6
        Me.StatusBar1.Panels.AddRange(statusBarPanelRange)
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.StatusBar1, CType(resources.GetObject("StatusBar1.ShowHelp"), Boolean))
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.ToolTip1.SetToolTip(Me.StatusBar1, resources.GetString("StatusBar1.ToolTip"))
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
        '
        'ContextMenuStatusBar
        '
        ReDim menuItemRange(1)
        menuItemRange(0) = Me.mnuDelParked
        menuItemRange(1) = Me.MenuItem4
        Me.ContextMenuStatusBar.MenuItems.AddRange(menuItemRange)
        Me.ContextMenuStatusBar.RightToLeft = CType(resources.GetObject("ContextMenuStatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuDelParked
        '
        Me.mnuDelParked.Enabled = CType(resources.GetObject("mnuDelParked.Enabled"), Boolean)
        Me.mnuDelParked.Index = 0
        Me.mnuDelParked.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuParkedSMSDel})
        Me.mnuDelParked.Shortcut = CType(resources.GetObject("mnuDelParked.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuDelParked.ShowShortcut = CType(resources.GetObject("mnuDelParked.ShowShortcut"), Boolean)
        Me.mnuDelParked.Text = resources.GetString("mnuDelParked.Text")
        Me.mnuDelParked.Visible = CType(resources.GetObject("mnuDelParked.Visible"), Boolean)
        '
        'mnuParkedSMSDel
        '
        Me.mnuParkedSMSDel.Enabled = CType(resources.GetObject("mnuParkedSMSDel.Enabled"), Boolean)
        Me.mnuParkedSMSDel.Index = 0
        Me.mnuParkedSMSDel.Shortcut = CType(resources.GetObject("mnuParkedSMSDel.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuParkedSMSDel.ShowShortcut = CType(resources.GetObject("mnuParkedSMSDel.ShowShortcut"), Boolean)
        Me.mnuParkedSMSDel.Text = resources.GetString("mnuParkedSMSDel.Text")
        Me.mnuParkedSMSDel.Visible = CType(resources.GetObject("mnuParkedSMSDel.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuResetCounterReceived, Me.mnuResetCounterSent, Me.mnuResetCounterInfo, Me.mnuResetCounterFailed, Me.mnuResetCounterAdmin, Me.mnuResetCounterUser, Me.MenuItem9, Me.mnuResetCounterAll})
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'mnuResetCounterReceived
        '
        Me.mnuResetCounterReceived.Enabled = CType(resources.GetObject("mnuResetCounterReceived.Enabled"), Boolean)
        Me.mnuResetCounterReceived.Index = 0
        Me.mnuResetCounterReceived.Shortcut = CType(resources.GetObject("mnuResetCounterReceived.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterReceived.ShowShortcut = CType(resources.GetObject("mnuResetCounterReceived.ShowShortcut"), Boolean)
        Me.mnuResetCounterReceived.Text = resources.GetString("mnuResetCounterReceived.Text")
        Me.mnuResetCounterReceived.Visible = CType(resources.GetObject("mnuResetCounterReceived.Visible"), Boolean)
        '
        'mnuResetCounterSent
        '
        Me.mnuResetCounterSent.Enabled = CType(resources.GetObject("mnuResetCounterSent.Enabled"), Boolean)
        Me.mnuResetCounterSent.Index = 1
        Me.mnuResetCounterSent.Shortcut = CType(resources.GetObject("mnuResetCounterSent.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterSent.ShowShortcut = CType(resources.GetObject("mnuResetCounterSent.ShowShortcut"), Boolean)
        Me.mnuResetCounterSent.Text = resources.GetString("mnuResetCounterSent.Text")
        Me.mnuResetCounterSent.Visible = CType(resources.GetObject("mnuResetCounterSent.Visible"), Boolean)
        '
        'mnuResetCounterInfo
        '
        Me.mnuResetCounterInfo.Enabled = CType(resources.GetObject("mnuResetCounterInfo.Enabled"), Boolean)
        Me.mnuResetCounterInfo.Index = 2
        Me.mnuResetCounterInfo.Shortcut = CType(resources.GetObject("mnuResetCounterInfo.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterInfo.ShowShortcut = CType(resources.GetObject("mnuResetCounterInfo.ShowShortcut"), Boolean)
        Me.mnuResetCounterInfo.Text = resources.GetString("mnuResetCounterInfo.Text")
        Me.mnuResetCounterInfo.Visible = CType(resources.GetObject("mnuResetCounterInfo.Visible"), Boolean)
        '
        'mnuResetCounterFailed
        '
        Me.mnuResetCounterFailed.Enabled = CType(resources.GetObject("mnuResetCounterFailed.Enabled"), Boolean)
        Me.mnuResetCounterFailed.Index = 3
        Me.mnuResetCounterFailed.Shortcut = CType(resources.GetObject("mnuResetCounterFailed.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterFailed.ShowShortcut = CType(resources.GetObject("mnuResetCounterFailed.ShowShortcut"), Boolean)
        Me.mnuResetCounterFailed.Text = resources.GetString("mnuResetCounterFailed.Text")
        Me.mnuResetCounterFailed.Visible = CType(resources.GetObject("mnuResetCounterFailed.Visible"), Boolean)
        '
        'mnuResetCounterAdmin
        '
        Me.mnuResetCounterAdmin.Enabled = CType(resources.GetObject("mnuResetCounterAdmin.Enabled"), Boolean)
        Me.mnuResetCounterAdmin.Index = 4
        Me.mnuResetCounterAdmin.Shortcut = CType(resources.GetObject("mnuResetCounterAdmin.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterAdmin.ShowShortcut = CType(resources.GetObject("mnuResetCounterAdmin.ShowShortcut"), Boolean)
        Me.mnuResetCounterAdmin.Text = resources.GetString("mnuResetCounterAdmin.Text")
        Me.mnuResetCounterAdmin.Visible = CType(resources.GetObject("mnuResetCounterAdmin.Visible"), Boolean)
        '
        'mnuResetCounterUser
        '
        Me.mnuResetCounterUser.Enabled = CType(resources.GetObject("mnuResetCounterUser.Enabled"), Boolean)
        Me.mnuResetCounterUser.Index = 5
        Me.mnuResetCounterUser.Shortcut = CType(resources.GetObject("mnuResetCounterUser.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterUser.ShowShortcut = CType(resources.GetObject("mnuResetCounterUser.ShowShortcut"), Boolean)
        Me.mnuResetCounterUser.Text = resources.GetString("mnuResetCounterUser.Text")
        Me.mnuResetCounterUser.Visible = CType(resources.GetObject("mnuResetCounterUser.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 6
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'mnuResetCounterAll
        '
        Me.mnuResetCounterAll.Enabled = CType(resources.GetObject("mnuResetCounterAll.Enabled"), Boolean)
        Me.mnuResetCounterAll.Index = 7
        Me.mnuResetCounterAll.Shortcut = CType(resources.GetObject("mnuResetCounterAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuResetCounterAll.ShowShortcut = CType(resources.GetObject("mnuResetCounterAll.ShowShortcut"), Boolean)
        Me.mnuResetCounterAll.Text = resources.GetString("mnuResetCounterAll.Text")
        Me.mnuResetCounterAll.Visible = CType(resources.GetObject("mnuResetCounterAll.Visible"), Boolean)
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = CType(resources.GetObject("StatusBarPanel2.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.Icon = CType(resources.GetObject("StatusBarPanel2.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel2.MinWidth = CType(resources.GetObject("StatusBarPanel2.MinWidth"), Integer)
        Me.StatusBarPanel2.Text = resources.GetString("StatusBarPanel2.Text")
        Me.StatusBarPanel2.ToolTipText = resources.GetString("StatusBarPanel2.ToolTipText")
        Me.StatusBarPanel2.Width = CType(resources.GetObject("StatusBarPanel2.Width"), Integer)
        '
        'sbpSMSstatus
        '
        Me.sbpSMSstatus.Alignment = CType(resources.GetObject("sbpSMSstatus.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpSMSstatus.Icon = CType(resources.GetObject("sbpSMSstatus.Icon"), System.Drawing.Icon)
        Me.sbpSMSstatus.MinWidth = CType(resources.GetObject("sbpSMSstatus.MinWidth"), Integer)
        Me.sbpSMSstatus.Text = resources.GetString("sbpSMSstatus.Text")
        Me.sbpSMSstatus.ToolTipText = resources.GetString("sbpSMSstatus.ToolTipText")
        Me.sbpSMSstatus.Width = CType(resources.GetObject("sbpSMSstatus.Width"), Integer)
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Alignment = CType(resources.GetObject("StatusBarPanel3.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel3.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel3.Icon = CType(resources.GetObject("StatusBarPanel3.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel3.MinWidth = CType(resources.GetObject("StatusBarPanel3.MinWidth"), Integer)
        Me.StatusBarPanel3.Text = resources.GetString("StatusBarPanel3.Text")
        Me.StatusBarPanel3.ToolTipText = resources.GetString("StatusBarPanel3.ToolTipText")
        Me.StatusBarPanel3.Width = CType(resources.GetObject("StatusBarPanel3.Width"), Integer)
        '
        'sbpReceived
        '
        Me.sbpReceived.Alignment = CType(resources.GetObject("sbpReceived.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpReceived.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpReceived.Icon = CType(resources.GetObject("sbpReceived.Icon"), System.Drawing.Icon)
        Me.sbpReceived.MinWidth = CType(resources.GetObject("sbpReceived.MinWidth"), Integer)
        Me.sbpReceived.Text = resources.GetString("sbpReceived.Text")
        Me.sbpReceived.ToolTipText = resources.GetString("sbpReceived.ToolTipText")
        Me.sbpReceived.Width = CType(resources.GetObject("sbpReceived.Width"), Integer)
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Alignment = CType(resources.GetObject("StatusBarPanel1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.Icon = CType(resources.GetObject("StatusBarPanel1.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel1.MinWidth = CType(resources.GetObject("StatusBarPanel1.MinWidth"), Integer)
        Me.StatusBarPanel1.Text = resources.GetString("StatusBarPanel1.Text")
        Me.StatusBarPanel1.ToolTipText = resources.GetString("StatusBarPanel1.ToolTipText")
        Me.StatusBarPanel1.Width = CType(resources.GetObject("StatusBarPanel1.Width"), Integer)
        '
        'sbpSent
        '
        Me.sbpSent.Alignment = CType(resources.GetObject("sbpSent.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpSent.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpSent.Icon = CType(resources.GetObject("sbpSent.Icon"), System.Drawing.Icon)
        Me.sbpSent.MinWidth = CType(resources.GetObject("sbpSent.MinWidth"), Integer)
        Me.sbpSent.Text = resources.GetString("sbpSent.Text")
        Me.sbpSent.ToolTipText = resources.GetString("sbpSent.ToolTipText")
        Me.sbpSent.Width = CType(resources.GetObject("sbpSent.Width"), Integer)
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.Alignment = CType(resources.GetObject("StatusBarPanel4.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel4.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel4.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel4.Icon = CType(resources.GetObject("StatusBarPanel4.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel4.MinWidth = CType(resources.GetObject("StatusBarPanel4.MinWidth"), Integer)
        Me.StatusBarPanel4.Text = resources.GetString("StatusBarPanel4.Text")
        Me.StatusBarPanel4.ToolTipText = resources.GetString("StatusBarPanel4.ToolTipText")
        Me.StatusBarPanel4.Width = CType(resources.GetObject("StatusBarPanel4.Width"), Integer)
        '
        'sbpInfo
        '
        Me.sbpInfo.Alignment = CType(resources.GetObject("sbpInfo.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpInfo.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpInfo.Icon = CType(resources.GetObject("sbpInfo.Icon"), System.Drawing.Icon)
        Me.sbpInfo.MinWidth = CType(resources.GetObject("sbpInfo.MinWidth"), Integer)
        Me.sbpInfo.Text = resources.GetString("sbpInfo.Text")
        Me.sbpInfo.ToolTipText = resources.GetString("sbpInfo.ToolTipText")
        Me.sbpInfo.Width = CType(resources.GetObject("sbpInfo.Width"), Integer)
        '
        'StatusBarPanel5
        '
        Me.StatusBarPanel5.Alignment = CType(resources.GetObject("StatusBarPanel5.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel5.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel5.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel5.Icon = CType(resources.GetObject("StatusBarPanel5.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel5.MinWidth = CType(resources.GetObject("StatusBarPanel5.MinWidth"), Integer)
        Me.StatusBarPanel5.Text = resources.GetString("StatusBarPanel5.Text")
        Me.StatusBarPanel5.ToolTipText = resources.GetString("StatusBarPanel5.ToolTipText")
        Me.StatusBarPanel5.Width = CType(resources.GetObject("StatusBarPanel5.Width"), Integer)
        '
        'sbpFailed
        '
        Me.sbpFailed.Alignment = CType(resources.GetObject("sbpFailed.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpFailed.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpFailed.Icon = CType(resources.GetObject("sbpFailed.Icon"), System.Drawing.Icon)
        Me.sbpFailed.MinWidth = CType(resources.GetObject("sbpFailed.MinWidth"), Integer)
        Me.sbpFailed.Text = resources.GetString("sbpFailed.Text")
        Me.sbpFailed.ToolTipText = resources.GetString("sbpFailed.ToolTipText")
        Me.sbpFailed.Width = CType(resources.GetObject("sbpFailed.Width"), Integer)
        '
        'StatusBarPanel7
        '
        Me.StatusBarPanel7.Alignment = CType(resources.GetObject("StatusBarPanel7.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel7.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel7.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel7.Icon = CType(resources.GetObject("StatusBarPanel7.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel7.MinWidth = CType(resources.GetObject("StatusBarPanel7.MinWidth"), Integer)
        Me.StatusBarPanel7.Text = resources.GetString("StatusBarPanel7.Text")
        Me.StatusBarPanel7.ToolTipText = resources.GetString("StatusBarPanel7.ToolTipText")
        Me.StatusBarPanel7.Width = CType(resources.GetObject("StatusBarPanel7.Width"), Integer)
        '
        'sbpAdmin
        '
        Me.sbpAdmin.Alignment = CType(resources.GetObject("sbpAdmin.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpAdmin.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpAdmin.Icon = CType(resources.GetObject("sbpAdmin.Icon"), System.Drawing.Icon)
        Me.sbpAdmin.MinWidth = CType(resources.GetObject("sbpAdmin.MinWidth"), Integer)
        Me.sbpAdmin.Text = resources.GetString("sbpAdmin.Text")
        Me.sbpAdmin.ToolTipText = resources.GetString("sbpAdmin.ToolTipText")
        Me.sbpAdmin.Width = CType(resources.GetObject("sbpAdmin.Width"), Integer)
        '
        'StatusBarPanel9
        '
        Me.StatusBarPanel9.Alignment = CType(resources.GetObject("StatusBarPanel9.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel9.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel9.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel9.Icon = CType(resources.GetObject("StatusBarPanel9.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel9.MinWidth = CType(resources.GetObject("StatusBarPanel9.MinWidth"), Integer)
        Me.StatusBarPanel9.Text = resources.GetString("StatusBarPanel9.Text")
        Me.StatusBarPanel9.ToolTipText = resources.GetString("StatusBarPanel9.ToolTipText")
        Me.StatusBarPanel9.Width = CType(resources.GetObject("StatusBarPanel9.Width"), Integer)
        '
        'sbpUser
        '
        Me.sbpUser.Alignment = CType(resources.GetObject("sbpUser.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpUser.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpUser.Icon = CType(resources.GetObject("sbpUser.Icon"), System.Drawing.Icon)
        Me.sbpUser.MinWidth = CType(resources.GetObject("sbpUser.MinWidth"), Integer)
        Me.sbpUser.Text = resources.GetString("sbpUser.Text")
        Me.sbpUser.ToolTipText = resources.GetString("sbpUser.ToolTipText")
        Me.sbpUser.Width = CType(resources.GetObject("sbpUser.Width"), Integer)
        '
        'StatusBarPanel8
        '
        Me.StatusBarPanel8.Alignment = CType(resources.GetObject("StatusBarPanel8.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel8.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel8.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel8.Icon = CType(resources.GetObject("StatusBarPanel8.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel8.MinWidth = CType(resources.GetObject("StatusBarPanel8.MinWidth"), Integer)
        Me.StatusBarPanel8.Text = resources.GetString("StatusBarPanel8.Text")
        Me.StatusBarPanel8.ToolTipText = resources.GetString("StatusBarPanel8.ToolTipText")
        Me.StatusBarPanel8.Width = CType(resources.GetObject("StatusBarPanel8.Width"), Integer)
        '
        'sbpParked
        '
        Me.sbpParked.Alignment = CType(resources.GetObject("sbpParked.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.sbpParked.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.sbpParked.Icon = CType(resources.GetObject("sbpParked.Icon"), System.Drawing.Icon)
        Me.sbpParked.MinWidth = CType(resources.GetObject("sbpParked.MinWidth"), Integer)
        Me.sbpParked.Text = resources.GetString("sbpParked.Text")
        Me.sbpParked.ToolTipText = resources.GetString("sbpParked.ToolTipText")
        Me.sbpParked.Width = CType(resources.GetObject("sbpParked.Width"), Integer)
        '
        'StatusBarPanel6
        '
        Me.StatusBarPanel6.Alignment = CType(resources.GetObject("StatusBarPanel6.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel6.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel6.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel6.Icon = CType(resources.GetObject("StatusBarPanel6.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel6.MinWidth = CType(resources.GetObject("StatusBarPanel6.MinWidth"), Integer)
        Me.StatusBarPanel6.Text = resources.GetString("StatusBarPanel6.Text")
        Me.StatusBarPanel6.ToolTipText = resources.GetString("StatusBarPanel6.ToolTipText")
        Me.StatusBarPanel6.Width = CType(resources.GetObject("StatusBarPanel6.Width"), Integer)
        '
        'lvwAppMessages
        '
        Me.lvwAppMessages.AccessibleDescription = resources.GetString("lvwAppMessages.AccessibleDescription")
        Me.lvwAppMessages.AccessibleName = resources.GetString("lvwAppMessages.AccessibleName")
        Me.lvwAppMessages.Alignment = CType(resources.GetObject("lvwAppMessages.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwAppMessages.Anchor = CType(resources.GetObject("lvwAppMessages.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwAppMessages.BackgroundImage = CType(resources.GetObject("lvwAppMessages.BackgroundImage"), System.Drawing.Image)
        ReDim columnHeaderRange(1)
        columnHeaderRange(0) = Me.ColumnHeader1
        columnHeaderRange(1) = Me.ColumnHeader2
        Me.lvwAppMessages.Columns.AddRange(columnHeaderRange)
        Me.lvwAppMessages.ContextMenu = Me.ContextMenulvwApp
        Me.lvwAppMessages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lvwAppMessages.Dock = CType(resources.GetObject("lvwAppMessages.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwAppMessages.Enabled = CType(resources.GetObject("lvwAppMessages.Enabled"), Boolean)
        Me.lvwAppMessages.Font = CType(resources.GetObject("lvwAppMessages.Font"), System.Drawing.Font)
        Me.lvwAppMessages.FullRowSelect = True
        Me.lvwAppMessages.GridLines = True
        Me.HelpProvider1.SetHelpKeyword(Me.lvwAppMessages, resources.GetString("lvwAppMessages.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lvwAppMessages, CType(resources.GetObject("lvwAppMessages.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lvwAppMessages, resources.GetString("lvwAppMessages.HelpString"))
        Me.lvwAppMessages.ImeMode = CType(resources.GetObject("lvwAppMessages.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwAppMessages.LabelWrap = CType(resources.GetObject("lvwAppMessages.LabelWrap"), Boolean)
        Me.lvwAppMessages.Location = CType(resources.GetObject("lvwAppMessages.Location"), System.Drawing.Point)
        Me.lvwAppMessages.Name = "lvwAppMessages"
        Me.lvwAppMessages.RightToLeft = CType(resources.GetObject("lvwAppMessages.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lvwAppMessages, CType(resources.GetObject("lvwAppMessages.ShowHelp"), Boolean))
        Me.lvwAppMessages.Size = CType(resources.GetObject("lvwAppMessages.Size"), System.Drawing.Size)
        Me.lvwAppMessages.TabIndex = CType(resources.GetObject("lvwAppMessages.TabIndex"), Integer)
        Me.lvwAppMessages.Text = resources.GetString("lvwAppMessages.Text")
        Me.ToolTip1.SetToolTip(Me.lvwAppMessages, resources.GetString("lvwAppMessages.ToolTip"))
        Me.lvwAppMessages.View = System.Windows.Forms.View.Details
        Me.lvwAppMessages.Visible = CType(resources.GetObject("lvwAppMessages.Visible"), Boolean)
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
        'ContextMenulvwApp
        '
        ReDim menuItemRange(0)
        menuItemRange(0) = Me.MenuItem1
        Me.ContextMenulvwApp.MenuItems.AddRange(menuItemRange)
        Me.ContextMenulvwApp.RightToLeft = CType(resources.GetObject("ContextMenulvwApp.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAppRemoveSel, Me.mnuAppRemoveAll})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnuAppRemoveSel
        '
        Me.mnuAppRemoveSel.Enabled = CType(resources.GetObject("mnuAppRemoveSel.Enabled"), Boolean)
        Me.mnuAppRemoveSel.Index = 0
        Me.mnuAppRemoveSel.Shortcut = CType(resources.GetObject("mnuAppRemoveSel.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAppRemoveSel.ShowShortcut = CType(resources.GetObject("mnuAppRemoveSel.ShowShortcut"), Boolean)
        Me.mnuAppRemoveSel.Text = resources.GetString("mnuAppRemoveSel.Text")
        Me.mnuAppRemoveSel.Visible = CType(resources.GetObject("mnuAppRemoveSel.Visible"), Boolean)
        '
        'mnuAppRemoveAll
        '
        Me.mnuAppRemoveAll.Enabled = CType(resources.GetObject("mnuAppRemoveAll.Enabled"), Boolean)
        Me.mnuAppRemoveAll.Index = 1
        Me.mnuAppRemoveAll.Shortcut = CType(resources.GetObject("mnuAppRemoveAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAppRemoveAll.ShowShortcut = CType(resources.GetObject("mnuAppRemoveAll.ShowShortcut"), Boolean)
        Me.mnuAppRemoveAll.Text = resources.GetString("mnuAppRemoveAll.Text")
        Me.mnuAppRemoveAll.Visible = CType(resources.GetObject("mnuAppRemoveAll.Visible"), Boolean)
        '
        'lvwInfoMonitor
        '
        Me.lvwInfoMonitor.AccessibleDescription = resources.GetString("lvwInfoMonitor.AccessibleDescription")
        Me.lvwInfoMonitor.AccessibleName = resources.GetString("lvwInfoMonitor.AccessibleName")
        Me.lvwInfoMonitor.Alignment = CType(resources.GetObject("lvwInfoMonitor.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwInfoMonitor.Anchor = CType(resources.GetObject("lvwInfoMonitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwInfoMonitor.BackgroundImage = CType(resources.GetObject("lvwInfoMonitor.BackgroundImage"), System.Drawing.Image)
        ReDim columnHeaderRange(2)
        columnHeaderRange(0) = Me.ColumnHeader3
        columnHeaderRange(1) = Me.ColumnHeader5
        columnHeaderRange(2) = Me.ColumnHeader4
        Me.lvwInfoMonitor.Columns.AddRange(columnHeaderRange)
        Me.lvwInfoMonitor.ContextMenu = Me.ContextMenulvwInfoMonitor
        Me.lvwInfoMonitor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lvwInfoMonitor.Dock = CType(resources.GetObject("lvwInfoMonitor.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwInfoMonitor.Enabled = CType(resources.GetObject("lvwInfoMonitor.Enabled"), Boolean)
        Me.lvwInfoMonitor.Font = CType(resources.GetObject("lvwInfoMonitor.Font"), System.Drawing.Font)
        Me.lvwInfoMonitor.FullRowSelect = True
        Me.lvwInfoMonitor.GridLines = True
        Me.HelpProvider1.SetHelpKeyword(Me.lvwInfoMonitor, resources.GetString("lvwInfoMonitor.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lvwInfoMonitor, CType(resources.GetObject("lvwInfoMonitor.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lvwInfoMonitor, resources.GetString("lvwInfoMonitor.HelpString"))
        Me.lvwInfoMonitor.ImeMode = CType(resources.GetObject("lvwInfoMonitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwInfoMonitor.LabelWrap = CType(resources.GetObject("lvwInfoMonitor.LabelWrap"), Boolean)
        Me.lvwInfoMonitor.Location = CType(resources.GetObject("lvwInfoMonitor.Location"), System.Drawing.Point)
        Me.lvwInfoMonitor.Name = "lvwInfoMonitor"
        Me.lvwInfoMonitor.RightToLeft = CType(resources.GetObject("lvwInfoMonitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lvwInfoMonitor, CType(resources.GetObject("lvwInfoMonitor.ShowHelp"), Boolean))
        Me.lvwInfoMonitor.Size = CType(resources.GetObject("lvwInfoMonitor.Size"), System.Drawing.Size)
        Me.lvwInfoMonitor.TabIndex = CType(resources.GetObject("lvwInfoMonitor.TabIndex"), Integer)
        Me.lvwInfoMonitor.Text = resources.GetString("lvwInfoMonitor.Text")
        Me.ToolTip1.SetToolTip(Me.lvwInfoMonitor, resources.GetString("lvwInfoMonitor.ToolTip"))
        Me.lvwInfoMonitor.View = System.Windows.Forms.View.Details
        Me.lvwInfoMonitor.Visible = CType(resources.GetObject("lvwInfoMonitor.Visible"), Boolean)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
        Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'ContextMenulvwInfoMonitor
        '
        ReDim menuItemRange(0)
        menuItemRange(0) = Me.MenuItem2
        Me.ContextMenulvwInfoMonitor.MenuItems.AddRange(menuItemRange)
        Me.ContextMenulvwInfoMonitor.RightToLeft = CType(resources.GetObject("ContextMenulvwInfoMonitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInfoRemoveSel, Me.mnuInfoRemoveAll})
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'mnuInfoRemoveSel
        '
        Me.mnuInfoRemoveSel.Enabled = CType(resources.GetObject("mnuInfoRemoveSel.Enabled"), Boolean)
        Me.mnuInfoRemoveSel.Index = 0
        Me.mnuInfoRemoveSel.Shortcut = CType(resources.GetObject("mnuInfoRemoveSel.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuInfoRemoveSel.ShowShortcut = CType(resources.GetObject("mnuInfoRemoveSel.ShowShortcut"), Boolean)
        Me.mnuInfoRemoveSel.Text = resources.GetString("mnuInfoRemoveSel.Text")
        Me.mnuInfoRemoveSel.Visible = CType(resources.GetObject("mnuInfoRemoveSel.Visible"), Boolean)
        '
        'mnuInfoRemoveAll
        '
        Me.mnuInfoRemoveAll.Enabled = CType(resources.GetObject("mnuInfoRemoveAll.Enabled"), Boolean)
        Me.mnuInfoRemoveAll.Index = 1
        Me.mnuInfoRemoveAll.Shortcut = CType(resources.GetObject("mnuInfoRemoveAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuInfoRemoveAll.ShowShortcut = CType(resources.GetObject("mnuInfoRemoveAll.ShowShortcut"), Boolean)
        Me.mnuInfoRemoveAll.Text = resources.GetString("mnuInfoRemoveAll.Text")
        Me.mnuInfoRemoveAll.Visible = CType(resources.GetObject("mnuInfoRemoveAll.Visible"), Boolean)
        '
        'lvwServerMonitor
        '
        Me.lvwServerMonitor.AccessibleDescription = resources.GetString("lvwServerMonitor.AccessibleDescription")
        Me.lvwServerMonitor.AccessibleName = resources.GetString("lvwServerMonitor.AccessibleName")
        Me.lvwServerMonitor.Alignment = CType(resources.GetObject("lvwServerMonitor.Alignment"), System.Windows.Forms.ListViewAlignment)
    End Sub
#End Region

End Class
