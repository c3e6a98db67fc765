' Defines the startup entry point, constructor and shared fields of the SMS receiver form. Main
' starts the message loop on a new form, and the constructor reads a language code from the
' registry and sets the UI culture before the designer controls are built. The fields are created
' once per form and shared by its other methods: two modem connection objects, SMS and mail
' objects, a resource manager for localized strings, and paired DataSet and OleDbDataAdapter
' instances over a Jet database file in the startup folder. Option Strict Off allows implicit
' conversions and late binding throughout the class.
Option Compare Text
Option Strict Off
Option Explicit On 
Imports iNetConn
Imports Oxygen
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports ExcelReader
Imports ExcelFileFormats
Imports ExcelFileFormatsIO
Imports CDO
Imports ToDoItemFileSpace
Imports System.Security.Permissions
Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents txtTekst As System.Windows.Forms.TextBox
    Public WithEvents txtOtherEndAddress As System.Windows.Forms.TextBox
    Public WithEvents txtSCAddress As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents btnSendSMS As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents btnDisconnect As System.Windows.Forms.Button
    Public WithEvents btnConnect As System.Windows.Forms.Button
    Public WithEvents txtPort As System.Windows.Forms.TextBox
    Public WithEvents lblModel As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents btnSendSMS2Meny As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents btnDisconnect2 As System.Windows.Forms.Button
    Public WithEvents btnConnect2 As System.Windows.Forms.Button
    Public WithEvents txtPort2 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtAccount As System.Windows.Forms.TextBox
    Public WithEvents lblAccount As System.Windows.Forms.Label
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents lblPassword As System.Windows.Forms.Label
    Public WithEvents lblBattery2 As System.Windows.Forms.Label
    Public WithEvents lblSignal2 As System.Windows.Forms.Label
    Public WithEvents txtFrom As System.Windows.Forms.TextBox
    Public WithEvents lblFrom As System.Windows.Forms.Label
#End Region

#Region " Main constructor and window startup application"

    ''' <summary>
    ''' Windows Forms and the COM SMS component need a single-threaded apartment on the main thread.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Blocks until the form closes, so the process lives exactly as long as this form.
        Application.Run(New frmSMSReciever)
    End Sub
    Dim Connection1 As New clsConnection1
    Dim Connection2 As New clsConnection2
    Dim SMS As New clsSMS
    Private DatabaseConnection As New DatabaseConnection 'DatabaseConnection
    Private InetConnection As New clsConnClass 'device connection
    ''' <summary>
    ''' Strings are looked up with the thread's CurrentUICulture at each call, so the culture set in
    ''' the constructor decides which language is returned.
    ''' </summary>
    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmSMSReciever).Assembly)
    Private Mobile1 As New MobileClass 'prva
    Private Mobile2 As New MobileClass 'druga
    Dim oSMSC As New SMS_COMAPILib.SMS 'sms mail
    Dim eMailSend As New System.Web.Mail.MailMessage 'sms mail
    Dim eMailReceive As New MailReceiver.Pop3 'sms mail

    Public Sub New()
        Dim m_strLanguage As String

        'Proverava izbor jezika, default je engleski
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.LocalMachine
        ' A missing key makes OpenSubKey return Nothing, so GetValue throws and the Catch falls
        ' back to English.
        Try
            regKey = regKey.OpenSubKey(("Software\PriroRio\SchoolSMS"))
            m_strLanguage = CStr(regKey.GetValue("Language"))
            regKey.Close()
        Catch
            m_strLanguage = "en"
        End Try
        ' A key without a Language value gives Nothing from GetValue, which CStr turns into an
        ' empty string, so this also falls back to English.
        If m_strLanguage = "" Then
            m_strLanguage = "en"
        End If
        ' The culture must be set before InitializeComponent so localized designer resources load
        ' in the chosen language; an unrecognised code throws here because this line is outside
        ' the Try.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(m_strLanguage)

        InitializeComponent()
    End Sub 'New

    ''' <summary>
    ''' Designer components are released only on an explicit Dispose (disposing True), while the
    ''' base form is always disposed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region


#Region " My Global Variables "

    ''' <summary>
    ''' Each DataSet is paired by name with the adapter of the same suffix below.
    ''' </summary>
    Dim dsSMSRS As New DataSet
    Dim dsTelNo As New DataSet
    Dim dsSMS2Meny As New DataSet
    Dim dsAdminCtrl As New DataSet
    Dim dsUserCtrl As New DataSet
    Dim dsSmsTimer As New DataSet

    Dim adapterSMSRS As New OleDbDataAdapter
    Dim adapterTelNo As New OleDbDataAdapter
    Dim adapterSMS2Meny As New OleDbDataAdapter
    Dim adapterAdminCtrl As New OleDbDataAdapter
    Dim adapterUserCtrl As New OleDbDataAdapter
    Dim adapterSmsTimer As New OleDbDataAdapter

    Dim strAppPath As String = Application.StartupPath
    ''' <summary>
    ''' Points at Database.mdb beside the executable and opens it read-write through the Jet OLE DB
    ''' provider.
    ''' </summary>
    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;" & _
                                           ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;" & _
                                           "Mode=ReadWrite"
    ''' <summary>
    ''' Constructing the connection does not open it.
    ''' </summary>
    Dim sqlConn As New OleDbConnection(strConn)

    Dim strConnT As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;" & _
                                           ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;" & _
                                           "Mode=ReadWrite"
    ''' <summary>
    ''' A second connection object with the same string lets two connections to the file be open
    ''' independently.
    ''' </summary>
    Dim sqlConnT As New OleDbConnection(strConnT)

    Dim boolInfoReceived As Boolean = False

    Dim boolAdminEnabled As Boolean = False

    Dim NotSentSmsArray As New ArrayList 'Automatically increases sizes ,store is sms indexes


#End Region

#Region " Statuses on conn1 or conn2 on specific port "

    ''' <summary>
    ''' One status object is shared by the whole form for both connections.
    ''' </summary>
    Dim sStatusSMS As New StatusSMS

#End Region

#Region " MsgInfoText "

    Dim sMsgInfoText As New MsgInfoText

#End Region

End Class
