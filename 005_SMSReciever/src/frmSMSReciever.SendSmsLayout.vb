Option Compare Text

#Region "Options and References"

Option Strict On
Option Explicit On

#End Region

#Region "Imports statements"

Imports System
Imports System.Web.HttpServerUtility
Imports System.ComponentModel
Imports System.Text
Imports System.Diagnostics
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.DateTime
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
#End Region

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSMSReciever))
        '
        'chkSmsParking
        '
        Me.chkSmsParking.Size = CType(resources.GetObject("chkSmsParking.Size"), System.Drawing.Size)
        Me.chkSmsParking.TabIndex = CType(resources.GetObject("chkSmsParking.TabIndex"), Integer)
        Me.chkSmsParking.Text = resources.GetString("chkSmsParking.Text")
        Me.chkSmsParking.TextAlign = CType(resources.GetObject("chkSmsParking.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkSmsParking, resources.GetString("chkSmsParking.ToolTip"))
        Me.chkSmsParking.Visible = CType(resources.GetObject("chkSmsParking.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label7, resources.GetString("Label7.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label7, CType(resources.GetObject("Label7.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label7, resources.GetString("Label7.HelpString"))
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'numValidity
        '
        Me.numValidity.AccessibleDescription = resources.GetString("numValidity.AccessibleDescription")
        Me.numValidity.AccessibleName = resources.GetString("numValidity.AccessibleName")
        Me.numValidity.Anchor = CType(resources.GetObject("numValidity.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.numValidity.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.numValidity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.numValidity.Dock = CType(resources.GetObject("numValidity.Dock"), System.Windows.Forms.DockStyle)
        Me.numValidity.Enabled = CType(resources.GetObject("numValidity.Enabled"), Boolean)
        Me.numValidity.Font = CType(resources.GetObject("numValidity.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.numValidity, resources.GetString("numValidity.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.numValidity, CType(resources.GetObject("numValidity.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.numValidity, resources.GetString("numValidity.HelpString"))
        Me.numValidity.ImeMode = CType(resources.GetObject("numValidity.ImeMode"), System.Windows.Forms.ImeMode)
        Me.numValidity.Location = CType(resources.GetObject("numValidity.Location"), System.Drawing.Point)
        Me.numValidity.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numValidity.Name = "numValidity"
        Me.numValidity.ReadOnly = True
        Me.numValidity.RightToLeft = CType(resources.GetObject("numValidity.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.numValidity, CType(resources.GetObject("numValidity.ShowHelp"), Boolean))
        Me.numValidity.Size = CType(resources.GetObject("numValidity.Size"), System.Drawing.Size)
        Me.numValidity.TabIndex = CType(resources.GetObject("numValidity.TabIndex"), Integer)
        Me.numValidity.TextAlign = CType(resources.GetObject("numValidity.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.numValidity.ThousandsSeparator = CType(resources.GetObject("numValidity.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.numValidity, resources.GetString("numValidity.ToolTip"))
        Me.numValidity.UpDownAlign = CType(resources.GetObject("numValidity.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.numValidity.Value = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numValidity.Visible = CType(resources.GetObject("numValidity.Visible"), Boolean)
        '
        'chkWorkAsServer
        '
        Me.chkWorkAsServer.AccessibleDescription = resources.GetString("chkWorkAsServer.AccessibleDescription")
        Me.chkWorkAsServer.AccessibleName = resources.GetString("chkWorkAsServer.AccessibleName")
        Me.chkWorkAsServer.Anchor = CType(resources.GetObject("chkWorkAsServer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkWorkAsServer.Appearance = CType(resources.GetObject("chkWorkAsServer.Appearance"), System.Windows.Forms.Appearance)
        Me.chkWorkAsServer.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.chkWorkAsServer.BackgroundImage = CType(resources.GetObject("chkWorkAsServer.BackgroundImage"), System.Drawing.Image)
        Me.chkWorkAsServer.CheckAlign = CType(resources.GetObject("chkWorkAsServer.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkWorkAsServer.Checked = True
        Me.chkWorkAsServer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWorkAsServer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWorkAsServer.Dock = CType(resources.GetObject("chkWorkAsServer.Dock"), System.Windows.Forms.DockStyle)
        Me.chkWorkAsServer.Enabled = CType(resources.GetObject("chkWorkAsServer.Enabled"), Boolean)
        Me.chkWorkAsServer.FlatStyle = CType(resources.GetObject("chkWorkAsServer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkWorkAsServer.Font = CType(resources.GetObject("chkWorkAsServer.Font"), System.Drawing.Font)
        Me.chkWorkAsServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.chkWorkAsServer, resources.GetString("chkWorkAsServer.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chkWorkAsServer, CType(resources.GetObject("chkWorkAsServer.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chkWorkAsServer, resources.GetString("chkWorkAsServer.HelpString"))
        Me.chkWorkAsServer.Image = CType(resources.GetObject("chkWorkAsServer.Image"), System.Drawing.Image)
        Me.chkWorkAsServer.ImageAlign = CType(resources.GetObject("chkWorkAsServer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkWorkAsServer.ImageIndex = CType(resources.GetObject("chkWorkAsServer.ImageIndex"), Integer)
        Me.chkWorkAsServer.ImeMode = CType(resources.GetObject("chkWorkAsServer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkWorkAsServer.Location = CType(resources.GetObject("chkWorkAsServer.Location"), System.Drawing.Point)
        Me.chkWorkAsServer.Name = "chkWorkAsServer"
        Me.chkWorkAsServer.RightToLeft = CType(resources.GetObject("chkWorkAsServer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chkWorkAsServer, CType(resources.GetObject("chkWorkAsServer.ShowHelp"), Boolean))
        Me.chkWorkAsServer.Size = CType(resources.GetObject("chkWorkAsServer.Size"), System.Drawing.Size)
        Me.chkWorkAsServer.TabIndex = CType(resources.GetObject("chkWorkAsServer.TabIndex"), Integer)
        Me.chkWorkAsServer.Text = resources.GetString("chkWorkAsServer.Text")
        Me.chkWorkAsServer.TextAlign = CType(resources.GetObject("chkWorkAsServer.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkWorkAsServer, resources.GetString("chkWorkAsServer.ToolTip"))
        Me.chkWorkAsServer.Visible = CType(resources.GetObject("chkWorkAsServer.Visible"), Boolean)
        '
        'btnSendSMS2Meny
        '
        Me.btnSendSMS2Meny.AccessibleDescription = resources.GetString("btnSendSMS2Meny.AccessibleDescription")
        Me.btnSendSMS2Meny.AccessibleName = resources.GetString("btnSendSMS2Meny.AccessibleName")
        Me.btnSendSMS2Meny.Anchor = CType(resources.GetObject("btnSendSMS2Meny.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSendSMS2Meny.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSendSMS2Meny.BackgroundImage = CType(resources.GetObject("btnSendSMS2Meny.BackgroundImage"), System.Drawing.Image)
        Me.btnSendSMS2Meny.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendSMS2Meny.Dock = CType(resources.GetObject("btnSendSMS2Meny.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSendSMS2Meny.Enabled = CType(resources.GetObject("btnSendSMS2Meny.Enabled"), Boolean)
        Me.btnSendSMS2Meny.FlatStyle = CType(resources.GetObject("btnSendSMS2Meny.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSendSMS2Meny.Font = CType(resources.GetObject("btnSendSMS2Meny.Font"), System.Drawing.Font)
        Me.btnSendSMS2Meny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.btnSendSMS2Meny, resources.GetString("btnSendSMS2Meny.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnSendSMS2Meny, CType(resources.GetObject("btnSendSMS2Meny.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnSendSMS2Meny, resources.GetString("btnSendSMS2Meny.HelpString"))
        Me.btnSendSMS2Meny.Image = CType(resources.GetObject("btnSendSMS2Meny.Image"), System.Drawing.Image)
        Me.btnSendSMS2Meny.ImageAlign = CType(resources.GetObject("btnSendSMS2Meny.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSendSMS2Meny.ImageIndex = CType(resources.GetObject("btnSendSMS2Meny.ImageIndex"), Integer)
        Me.btnSendSMS2Meny.ImeMode = CType(resources.GetObject("btnSendSMS2Meny.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSendSMS2Meny.Location = CType(resources.GetObject("btnSendSMS2Meny.Location"), System.Drawing.Point)
        Me.btnSendSMS2Meny.Name = "btnSendSMS2Meny"
        Me.btnSendSMS2Meny.RightToLeft = CType(resources.GetObject("btnSendSMS2Meny.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnSendSMS2Meny, CType(resources.GetObject("btnSendSMS2Meny.ShowHelp"), Boolean))
        Me.btnSendSMS2Meny.Size = CType(resources.GetObject("btnSendSMS2Meny.Size"), System.Drawing.Size)
        Me.btnSendSMS2Meny.TabIndex = CType(resources.GetObject("btnSendSMS2Meny.TabIndex"), Integer)
        Me.btnSendSMS2Meny.Text = resources.GetString("btnSendSMS2Meny.Text")
        Me.btnSendSMS2Meny.TextAlign = CType(resources.GetObject("btnSendSMS2Meny.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSendSMS2Meny, resources.GetString("btnSendSMS2Meny.ToolTip"))
        Me.btnSendSMS2Meny.Visible = CType(resources.GetObject("btnSendSMS2Meny.Visible"), Boolean)
        '
        'chkUnicode
        '
        Me.chkUnicode.AccessibleDescription = resources.GetString("chkUnicode.AccessibleDescription")
        Me.chkUnicode.AccessibleName = resources.GetString("chkUnicode.AccessibleName")
        Me.chkUnicode.Anchor = CType(resources.GetObject("chkUnicode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkUnicode.Appearance = CType(resources.GetObject("chkUnicode.Appearance"), System.Windows.Forms.Appearance)
        Me.chkUnicode.BackColor = System.Drawing.Color.Transparent
        Me.chkUnicode.BackgroundImage = CType(resources.GetObject("chkUnicode.BackgroundImage"), System.Drawing.Image)
        Me.chkUnicode.CheckAlign = CType(resources.GetObject("chkUnicode.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkUnicode.Checked = True
        Me.chkUnicode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUnicode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkUnicode.Dock = CType(resources.GetObject("chkUnicode.Dock"), System.Windows.Forms.DockStyle)
        Me.chkUnicode.Enabled = CType(resources.GetObject("chkUnicode.Enabled"), Boolean)
        Me.chkUnicode.FlatStyle = CType(resources.GetObject("chkUnicode.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkUnicode.Font = CType(resources.GetObject("chkUnicode.Font"), System.Drawing.Font)
        Me.chkUnicode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.chkUnicode, resources.GetString("chkUnicode.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.chkUnicode, CType(resources.GetObject("chkUnicode.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.chkUnicode, resources.GetString("chkUnicode.HelpString"))
        Me.chkUnicode.Image = CType(resources.GetObject("chkUnicode.Image"), System.Drawing.Image)
        Me.chkUnicode.ImageAlign = CType(resources.GetObject("chkUnicode.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkUnicode.ImageIndex = CType(resources.GetObject("chkUnicode.ImageIndex"), Integer)
        Me.chkUnicode.ImeMode = CType(resources.GetObject("chkUnicode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkUnicode.Location = CType(resources.GetObject("chkUnicode.Location"), System.Drawing.Point)
        Me.chkUnicode.Name = "chkUnicode"
        Me.chkUnicode.RightToLeft = CType(resources.GetObject("chkUnicode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.chkUnicode, CType(resources.GetObject("chkUnicode.ShowHelp"), Boolean))
        Me.chkUnicode.Size = CType(resources.GetObject("chkUnicode.Size"), System.Drawing.Size)
        Me.chkUnicode.TabIndex = CType(resources.GetObject("chkUnicode.TabIndex"), Integer)
        Me.chkUnicode.Text = resources.GetString("chkUnicode.Text")
        Me.chkUnicode.TextAlign = CType(resources.GetObject("chkUnicode.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkUnicode, resources.GetString("chkUnicode.ToolTip"))
        Me.chkUnicode.Visible = CType(resources.GetObject("chkUnicode.Visible"), Boolean)
        '
        'cboAction
        '
        Me.cboAction.AccessibleDescription = resources.GetString("cboAction.AccessibleDescription")
        Me.cboAction.AccessibleName = resources.GetString("cboAction.AccessibleName")
        Me.cboAction.Anchor = CType(resources.GetObject("cboAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboAction.BackgroundImage = CType(resources.GetObject("cboAction.BackgroundImage"), System.Drawing.Image)
        Me.cboAction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboAction.Dock = CType(resources.GetObject("cboAction.Dock"), System.Windows.Forms.DockStyle)
        Me.cboAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAction.Enabled = CType(resources.GetObject("cboAction.Enabled"), Boolean)
        Me.cboAction.Font = CType(resources.GetObject("cboAction.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.cboAction, resources.GetString("cboAction.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cboAction, CType(resources.GetObject("cboAction.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cboAction, resources.GetString("cboAction.HelpString"))
        Me.cboAction.ImeMode = CType(resources.GetObject("cboAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboAction.IntegralHeight = CType(resources.GetObject("cboAction.IntegralHeight"), Boolean)
        Me.cboAction.ItemHeight = CType(resources.GetObject("cboAction.ItemHeight"), Integer)
        Me.cboAction.Items.AddRange(New Object() {resources.GetString("cboAction.Items"), resources.GetString("cboAction.Items1")})
        Me.cboAction.Location = CType(resources.GetObject("cboAction.Location"), System.Drawing.Point)
        Me.cboAction.MaxDropDownItems = CType(resources.GetObject("cboAction.MaxDropDownItems"), Integer)
        Me.cboAction.MaxLength = CType(resources.GetObject("cboAction.MaxLength"), Integer)
        Me.cboAction.Name = "cboAction"
        Me.cboAction.RightToLeft = CType(resources.GetObject("cboAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.cboAction, CType(resources.GetObject("cboAction.ShowHelp"), Boolean))
        Me.cboAction.Size = CType(resources.GetObject("cboAction.Size"), System.Drawing.Size)
        Me.cboAction.TabIndex = CType(resources.GetObject("cboAction.TabIndex"), Integer)
        Me.cboAction.Text = resources.GetString("cboAction.Text")
        Me.ToolTip1.SetToolTip(Me.cboAction, resources.GetString("cboAction.ToolTip"))
        Me.cboAction.Visible = CType(resources.GetObject("cboAction.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label4, resources.GetString("Label4.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label4, CType(resources.GetObject("Label4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label4, resources.GetString("Label4.HelpString"))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'btnSendSMS
        '
        Me.btnSendSMS.AccessibleDescription = resources.GetString("btnSendSMS.AccessibleDescription")
        Me.btnSendSMS.AccessibleName = resources.GetString("btnSendSMS.AccessibleName")
        Me.btnSendSMS.Anchor = CType(resources.GetObject("btnSendSMS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSendSMS.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSendSMS.BackgroundImage = CType(resources.GetObject("btnSendSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnSendSMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendSMS.Dock = CType(resources.GetObject("btnSendSMS.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSendSMS.Enabled = CType(resources.GetObject("btnSendSMS.Enabled"), Boolean)
        Me.btnSendSMS.FlatStyle = CType(resources.GetObject("btnSendSMS.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSendSMS.Font = CType(resources.GetObject("btnSendSMS.Font"), System.Drawing.Font)
        Me.btnSendSMS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.btnSendSMS, resources.GetString("btnSendSMS.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnSendSMS, CType(resources.GetObject("btnSendSMS.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnSendSMS, resources.GetString("btnSendSMS.HelpString"))
        Me.btnSendSMS.Image = CType(resources.GetObject("btnSendSMS.Image"), System.Drawing.Image)
        Me.btnSendSMS.ImageAlign = CType(resources.GetObject("btnSendSMS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSendSMS.ImageIndex = CType(resources.GetObject("btnSendSMS.ImageIndex"), Integer)
        Me.btnSendSMS.ImeMode = CType(resources.GetObject("btnSendSMS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSendSMS.Location = CType(resources.GetObject("btnSendSMS.Location"), System.Drawing.Point)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.RightToLeft = CType(resources.GetObject("btnSendSMS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnSendSMS, CType(resources.GetObject("btnSendSMS.ShowHelp"), Boolean))
        Me.btnSendSMS.Size = CType(resources.GetObject("btnSendSMS.Size"), System.Drawing.Size)
        Me.btnSendSMS.TabIndex = CType(resources.GetObject("btnSendSMS.TabIndex"), Integer)
        Me.btnSendSMS.Text = resources.GetString("btnSendSMS.Text")
        Me.btnSendSMS.TextAlign = CType(resources.GetObject("btnSendSMS.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSendSMS, resources.GetString("btnSendSMS.ToolTip"))
        Me.btnSendSMS.Visible = CType(resources.GetObject("btnSendSMS.Visible"), Boolean)
        '
        'txtTekst
        '
        Me.txtTekst.AcceptsReturn = True
        Me.txtTekst.AccessibleDescription = resources.GetString("txtTekst.AccessibleDescription")
        Me.txtTekst.AccessibleName = resources.GetString("txtTekst.AccessibleName")
        Me.txtTekst.Anchor = CType(resources.GetObject("txtTekst.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTekst.AutoSize = CType(resources.GetObject("txtTekst.AutoSize"), Boolean)
        Me.txtTekst.BackColor = System.Drawing.SystemColors.Window
        Me.txtTekst.BackgroundImage = CType(resources.GetObject("txtTekst.BackgroundImage"), System.Drawing.Image)
        Me.txtTekst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTekst.Dock = CType(resources.GetObject("txtTekst.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTekst.Enabled = CType(resources.GetObject("txtTekst.Enabled"), Boolean)
        Me.txtTekst.Font = CType(resources.GetObject("txtTekst.Font"), System.Drawing.Font)
        Me.txtTekst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtTekst, resources.GetString("txtTekst.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtTekst, CType(resources.GetObject("txtTekst.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtTekst, resources.GetString("txtTekst.HelpString"))
        Me.txtTekst.ImeMode = CType(resources.GetObject("txtTekst.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTekst.Location = CType(resources.GetObject("txtTekst.Location"), System.Drawing.Point)
        Me.txtTekst.MaxLength = CType(resources.GetObject("txtTekst.MaxLength"), Integer)
        Me.txtTekst.Multiline = CType(resources.GetObject("txtTekst.Multiline"), Boolean)
        Me.txtTekst.Name = "txtTekst"
        Me.txtTekst.PasswordChar = CType(resources.GetObject("txtTekst.PasswordChar"), Char)
        Me.txtTekst.RightToLeft = CType(resources.GetObject("txtTekst.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTekst.ScrollBars = CType(resources.GetObject("txtTekst.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtTekst, CType(resources.GetObject("txtTekst.ShowHelp"), Boolean))
        Me.txtTekst.Size = CType(resources.GetObject("txtTekst.Size"), System.Drawing.Size)
        Me.txtTekst.TabIndex = CType(resources.GetObject("txtTekst.TabIndex"), Integer)
        Me.txtTekst.Text = resources.GetString("txtTekst.Text")
        Me.txtTekst.TextAlign = CType(resources.GetObject("txtTekst.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtTekst, resources.GetString("txtTekst.ToolTip"))
        Me.txtTekst.Visible = CType(resources.GetObject("txtTekst.Visible"), Boolean)
        Me.txtTekst.WordWrap = CType(resources.GetObject("txtTekst.WordWrap"), Boolean)
        '
        'txtOtherEndAddress
        '
        Me.txtOtherEndAddress.AcceptsReturn = True
        Me.txtOtherEndAddress.AccessibleDescription = resources.GetString("txtOtherEndAddress.AccessibleDescription")
        Me.txtOtherEndAddress.AccessibleName = resources.GetString("txtOtherEndAddress.AccessibleName")
        Me.txtOtherEndAddress.Anchor = CType(resources.GetObject("txtOtherEndAddress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtOtherEndAddress.AutoSize = CType(resources.GetObject("txtOtherEndAddress.AutoSize"), Boolean)
        Me.txtOtherEndAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtOtherEndAddress.BackgroundImage = CType(resources.GetObject("txtOtherEndAddress.BackgroundImage"), System.Drawing.Image)
        Me.txtOtherEndAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherEndAddress.Dock = CType(resources.GetObject("txtOtherEndAddress.Dock"), System.Windows.Forms.DockStyle)
        Me.txtOtherEndAddress.Enabled = CType(resources.GetObject("txtOtherEndAddress.Enabled"), Boolean)
        Me.txtOtherEndAddress.Font = CType(resources.GetObject("txtOtherEndAddress.Font"), System.Drawing.Font)
        Me.txtOtherEndAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtOtherEndAddress, resources.GetString("txtOtherEndAddress.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtOtherEndAddress, CType(resources.GetObject("txtOtherEndAddress.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtOtherEndAddress, resources.GetString("txtOtherEndAddress.HelpString"))
        Me.txtOtherEndAddress.ImeMode = CType(resources.GetObject("txtOtherEndAddress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtOtherEndAddress.Location = CType(resources.GetObject("txtOtherEndAddress.Location"), System.Drawing.Point)
        Me.txtOtherEndAddress.MaxLength = CType(resources.GetObject("txtOtherEndAddress.MaxLength"), Integer)
        Me.txtOtherEndAddress.Multiline = CType(resources.GetObject("txtOtherEndAddress.Multiline"), Boolean)
        Me.txtOtherEndAddress.Name = "txtOtherEndAddress"
        Me.txtOtherEndAddress.PasswordChar = CType(resources.GetObject("txtOtherEndAddress.PasswordChar"), Char)
        Me.txtOtherEndAddress.RightToLeft = CType(resources.GetObject("txtOtherEndAddress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtOtherEndAddress.ScrollBars = CType(resources.GetObject("txtOtherEndAddress.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtOtherEndAddress, CType(resources.GetObject("txtOtherEndAddress.ShowHelp"), Boolean))
        Me.txtOtherEndAddress.Size = CType(resources.GetObject("txtOtherEndAddress.Size"), System.Drawing.Size)
        Me.txtOtherEndAddress.TabIndex = CType(resources.GetObject("txtOtherEndAddress.TabIndex"), Integer)
        Me.txtOtherEndAddress.Text = resources.GetString("txtOtherEndAddress.Text")
        Me.txtOtherEndAddress.TextAlign = CType(resources.GetObject("txtOtherEndAddress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtOtherEndAddress, resources.GetString("txtOtherEndAddress.ToolTip"))
        Me.txtOtherEndAddress.Visible = CType(resources.GetObject("txtOtherEndAddress.Visible"), Boolean)
        Me.txtOtherEndAddress.WordWrap = CType(resources.GetObject("txtOtherEndAddress.WordWrap"), Boolean)
        '
        'txtSCAddress
        '
        Me.txtSCAddress.AcceptsReturn = True
        Me.txtSCAddress.AccessibleDescription = resources.GetString("txtSCAddress.AccessibleDescription")
        Me.txtSCAddress.AccessibleName = resources.GetString("txtSCAddress.AccessibleName")
        Me.txtSCAddress.Anchor = CType(resources.GetObject("txtSCAddress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSCAddress.AutoSize = CType(resources.GetObject("txtSCAddress.AutoSize"), Boolean)
        Me.txtSCAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtSCAddress.BackgroundImage = CType(resources.GetObject("txtSCAddress.BackgroundImage"), System.Drawing.Image)
        Me.txtSCAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSCAddress.Dock = CType(resources.GetObject("txtSCAddress.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSCAddress.Enabled = CType(resources.GetObject("txtSCAddress.Enabled"), Boolean)
        Me.txtSCAddress.Font = CType(resources.GetObject("txtSCAddress.Font"), System.Drawing.Font)
        Me.txtSCAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HelpProvider1.SetHelpKeyword(Me.txtSCAddress, resources.GetString("txtSCAddress.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtSCAddress, CType(resources.GetObject("txtSCAddress.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtSCAddress, resources.GetString("txtSCAddress.HelpString"))
        Me.txtSCAddress.ImeMode = CType(resources.GetObject("txtSCAddress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSCAddress.Location = CType(resources.GetObject("txtSCAddress.Location"), System.Drawing.Point)
        Me.txtSCAddress.MaxLength = CType(resources.GetObject("txtSCAddress.MaxLength"), Integer)
        Me.txtSCAddress.Multiline = CType(resources.GetObject("txtSCAddress.Multiline"), Boolean)
        Me.txtSCAddress.Name = "txtSCAddress"
        Me.txtSCAddress.PasswordChar = CType(resources.GetObject("txtSCAddress.PasswordChar"), Char)
        Me.txtSCAddress.ReadOnly = True
        Me.txtSCAddress.RightToLeft = CType(resources.GetObject("txtSCAddress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSCAddress.ScrollBars = CType(resources.GetObject("txtSCAddress.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtSCAddress, CType(resources.GetObject("txtSCAddress.ShowHelp"), Boolean))
        Me.txtSCAddress.Size = CType(resources.GetObject("txtSCAddress.Size"), System.Drawing.Size)
        Me.txtSCAddress.TabIndex = CType(resources.GetObject("txtSCAddress.TabIndex"), Integer)
        Me.txtSCAddress.TabStop = False
        Me.txtSCAddress.Text = resources.GetString("txtSCAddress.Text")
        Me.txtSCAddress.TextAlign = CType(resources.GetObject("txtSCAddress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtSCAddress, resources.GetString("txtSCAddress.ToolTip"))
        Me.txtSCAddress.Visible = CType(resources.GetObject("txtSCAddress.Visible"), Boolean)
        Me.txtSCAddress.WordWrap = CType(resources.GetObject("txtSCAddress.WordWrap"), Boolean)
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
        Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label17, resources.GetString("Label17.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label17, CType(resources.GetObject("Label17.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label17, resources.GetString("Label17.HelpString"))
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpProvider1.SetHelpKeyword(Me.Label16, resources.GetString("Label16.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label16, CType(resources.GetObject("Label16.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label16, resources.GetString("Label16.HelpString"))
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)

    End Sub

#End Region

End Class
