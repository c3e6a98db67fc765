Option Compare Text

Imports Oxygen
Imports System.Data
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports iNetConn
Imports System.Web.Mail
Imports MailReceiver
Imports Microsoft.Win32

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' tServer, tServer2, tMailCheck, tInetConn, tSmsTimer and tNotSentSms are Windows Forms
    ''' timers. They raise Tick on the UI thread, so their handlers never run at the same time as
    ''' each other or as control events. A slow Tick handler freezes the window until it returns.
    ''' </summary>
    Friend WithEvents tServer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Friend makes each control reachable from other code in the same assembly, and WithEvents
    ''' lets methods declared with Handles react to its events. Assigning a new object to such a
    ''' field moves those handlers onto the new object. A ComboBox reports SelectedIndex -1 while
    ''' nothing is selected, so indexing Items with it needs a check first.
    ''' </summary>
    Friend WithEvents cboConnectionMode2 As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' An ImageList hands out images by zero-based index or by key. Picture boxes that take images
    ''' from it therefore depend on the order in which the images were added, and an index past the
    ''' last image throws.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pboConn2 As System.Windows.Forms.PictureBox
    Friend WithEvents cboConn2WorkAs As System.Windows.Forms.ComboBox
    Friend WithEvents cboConn1WorkAs As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Enabled starts or stops the Tick events, and Interval is in milliseconds. Stopping the timer
    ''' and enabling it again restarts the countdown from the full interval.
    ''' </summary>
    Friend WithEvents tServer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Value is a Decimal held between Minimum and Maximum. Setting it from code to a number
    ''' outside that range throws ArgumentOutOfRangeException rather than clamping it.
    ''' </summary>
    Friend WithEvents numValidity As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnImportExport As System.Windows.Forms.Button
    Friend WithEvents chkAuthorizationRequired As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' LinkLabel clicks arrive through LinkClicked, not Click, so handlers for these links must
    ''' handle that event.
    ''' </summary>
    Friend WithEvents LinklblPresetMsg As System.Windows.Forms.LinkLabel
    Friend WithEvents mnuNExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNShowMain As System.Windows.Forms.MenuItem
    Friend WithEvents chkCreditsRequired As System.Windows.Forms.CheckBox
    Friend WithEvents panSMSC As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents panMail2 As System.Windows.Forms.Panel
    Friend WithEvents panPhone2 As System.Windows.Forms.Panel
    Friend WithEvents panPhone1 As System.Windows.Forms.Panel
    Friend WithEvents panMail1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkWorkAsServer As System.Windows.Forms.CheckBox
    Friend WithEvents tMailCheck As System.Windows.Forms.Timer
    ''' <summary>
    ''' A MenuItem raises Click only while it is Enabled.
    ''' </summary>
    Friend WithEvents mnuParkedSMSDel As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDelParked As System.Windows.Forms.MenuItem
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDataRS As System.Windows.Forms.Button
    Friend WithEvents tInetConn As System.Windows.Forms.Timer
    Friend WithEvents LinklblReReadPhoneSms As System.Windows.Forms.LinkLabel
    Friend WithEvents LinklblClearLists As System.Windows.Forms.LinkLabel
    Friend WithEvents LinklblReadInfo2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinklblReadInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents btnPhoneNumbers As System.Windows.Forms.Button
    Friend WithEvents pboPhonePic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListPhonePic As System.Windows.Forms.ImageList
    Friend WithEvents pboPhonePic As System.Windows.Forms.PictureBox
    Friend WithEvents tSmsTimer As System.Windows.Forms.Timer
    Friend WithEvents btnTimer As System.Windows.Forms.Button
    Friend WithEvents mnuResetCounterUser As System.Windows.Forms.MenuItem
    Friend WithEvents sbpUser As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel9 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnUserControl As System.Windows.Forms.Button
    Friend WithEvents mnuResetCounterAdmin As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanel7 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' The tray icon appears only while Visible is True and an Icon has been set.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents sbpAdmin As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnAdminControl As System.Windows.Forms.Button
    Friend WithEvents lblSignal22 As System.Windows.Forms.Label
    Friend WithEvents lblBattery22 As System.Windows.Forms.Label
    Friend WithEvents lblBattery As System.Windows.Forms.Label
    Friend WithEvents cboAction As System.Windows.Forms.ComboBox
    Friend WithEvents lblSignal As System.Windows.Forms.Label
    Friend WithEvents pboSignalLevel2 As System.Windows.Forms.PictureBox
    Friend WithEvents pboBatteryLevel2 As System.Windows.Forms.PictureBox
    Friend WithEvents pboBatteryLevel As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListSignal As System.Windows.Forms.ImageList
    Friend WithEvents pboSignalLevel As System.Windows.Forms.PictureBox
    Friend WithEvents cboSendType As System.Windows.Forms.ComboBox
    Friend WithEvents btnSMSlog As System.Windows.Forms.Button
    Friend WithEvents chkUnicode As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxConn2 As System.Windows.Forms.GroupBox
    Friend WithEvents cboConnectionMode As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pboConn As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxConn1 As System.Windows.Forms.GroupBox
#End Region

#Region "Variables"


    ''' <summary>
    ''' String fields start as Nothing. With VB's = operator, Nothing compares equal to an empty
    ''' string, but calling a member such as Length or Trim on Nothing throws. Option Compare Text
    ''' at the top of this file makes =, &lt;&gt; and Like between strings ignore case throughout
    ''' the file.
    ''' </summary>
    Dim SessionID As String
    ''' <summary>
    ''' Integer fields start at 0, so comparing the new value with the old one before either is
    ''' assigned compares 0 with 0. VB checks integer arithmetic by default, so a result beyond the
    ''' Integer range throws OverflowException instead of wrapping.
    ''' </summary>
    Dim intSmscNewBalance As Integer
    Dim intSmscOldBalance As Integer
    Dim strSmscBalance As String

    ''' <summary>
    ''' Class-level Dim declares private fields. Like the other strings here, this starts as Nothing
    ''' until the code assigns it.
    ''' </summary>
    Dim strConn2 As String
    ''' <summary>
    ''' Starts as Nothing. An OleDbConnection must be opened before any command runs on it, and it
    ''' must be closed or disposed to release the provider connection it holds.
    ''' </summary>
    Dim sqlConn2 As OleDb.OleDbConnection

    ''' <summary>
    ''' Boolean fields start as False until the code sets them.
    ''' </summary>
    Dim boolMoveToTray As Boolean

    Dim boolPasswordProtected As Boolean
    Dim strPassUserName As String
    Dim strPassPassword As String

    Dim strAdminPhone As String

    Dim boolUserEnabled As Boolean
    Dim boolTimerEnabled As Boolean

    ''' <summary>
    ''' A Double starts at 0.0, so any difference taken against it before its first assignment
    ''' equals the other operand.
    ''' </summary>
    Dim TimeOld As Double

#End Region

End Class
