' Holds the form's shared state: a resource manager for localized strings, paths based on the
' executable's folder, one DataSet and OleDbDataAdapter pair per table group, and an OLE DB
' connection to Database.mdb in that folder. The constructor runs the base constructor, then the
' field initializers, then InitializeComponent, so the connection and data objects already exist
' when the designer code builds the controls. The controls are declared WithEvents so that Handles
' clauses can attach event handlers to them.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' In VB the field initializers below run right after MyBase.New and before
    ''' InitializeComponent, so no control setup can see an unset path or connection field.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
    ''' <summary>
    ''' Lookups fail at GetString time, not here, if the base name does not match an embedded
    ''' resource in this form's assembly.
    ''' </summary>
    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataImportExport).Assembly)
    ''' <summary>
    ''' StartupPath has no trailing backslash, so the backslash is added when joining; for example,
    ''' C:\App becomes C:\App\Data.
    ''' </summary>
    Private strAppPath As String = System.Windows.Forms.Application.StartupPath
    Private strAppDataDir As String = strAppPath & "\Data"

    'declare data access object
    Private dsTelNo As New DataSet
    ''' <summary>
    ''' Each adapter is paired with the DataSet declared just before it; the adapter's Fill loads
    ''' rows into that set and its Update writes changes back.
    ''' </summary>
    Private adapterTelNo As New OleDbDataAdapter
    Private dsTelNoGroup As New DataSet
    Private aTelNoGroup As New OleDbDataAdapter

    Private dsSMSRS As New DataSet
    Private adapterSMSRS As New OleDbDataAdapter
    Private dsSMSdata As New DataSet
    Private adapterSMSdata As New OleDbDataAdapter

    Private dsAdminCtrl As New DataSet
    Private aAdminCtrl As New OleDbDataAdapter
    Private dsUsersCtrl As New DataSet
    Private aUsersCtrl As New OleDbDataAdapter
    Private dsSmsTimer As New DataSet
    Private aSmsTimer As New OleDbDataAdapter
    Private dsPresetMsg As New DataSet
    Private aPresetMsg As New OleDbDataAdapter
    Private dsCreditsTrans As New DataSet
    Private aCreditsTrans As New OleDbDataAdapter
    Private dsLogos As New DataSet
    Private aLogos As New OleDbDataAdapter

    Private DatabaseConnection As New DatabaseConnection
    ''' <summary>
    ''' Initializers run from top to bottom, so strAppPath must stay declared above this line;
    ''' otherwise it would still be Nothing here and the path would lose its folder.
    ''' </summary>
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + strAppPath + "\Database.mdb;;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Mode=ReadWrite"
    ''' <summary>
    ''' Constructing the connection does not open it; an adapter's Fill opens a closed connection
    ''' and closes it again afterward.
    ''' </summary>
    Private sqlConn As OleDbConnection = New OleDbConnection(strConn)

    ''' <summary>
    ''' These stay Nothing until assigned, so any use before assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Private strConn2 As String
    Private sqlConn2 As OleDbConnection

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call; during finalization, other managed
        ' objects must not be touched.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs in both cases so that the base form always releases its window handle and
        ' child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents rbExportXml As System.Windows.Forms.RadioButton
    Friend WithEvents rbExportText As System.Windows.Forms.RadioButton
    Friend WithEvents chkIPhoneNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents chkIReceiveSend As System.Windows.Forms.CheckBox
    Friend WithEvents chkILog As System.Windows.Forms.CheckBox
    Friend WithEvents ListBoxImport As System.Windows.Forms.ListBox
    Friend WithEvents txtExportFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents lblLatestBackup As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDPhoneNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents chkDReceiveSend As System.Windows.Forms.CheckBox
    Friend WithEvents chkDLog As System.Windows.Forms.CheckBox
    Friend WithEvents btnDeleteData As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rbExportExcel As System.Windows.Forms.RadioButton
    Friend WithEvents chkDAdminCtrl As System.Windows.Forms.CheckBox
    Friend WithEvents chkDUserCtrl As System.Windows.Forms.CheckBox
    Friend WithEvents chkIAdminCtrl As System.Windows.Forms.CheckBox
    Friend WithEvents chkIUserCtrl As System.Windows.Forms.CheckBox
    Friend WithEvents chkISmsTimer As System.Windows.Forms.CheckBox
    Friend WithEvents chkDSmsTimer As System.Windows.Forms.CheckBox
    Friend WithEvents btnDSelAll As System.Windows.Forms.Button
    Friend WithEvents btnDSelNone As System.Windows.Forms.Button
    Friend WithEvents btnISelNone As System.Windows.Forms.Button
    Friend WithEvents btnISelAll As System.Windows.Forms.Button
    Friend WithEvents chkDMisc As System.Windows.Forms.CheckBox
    Friend WithEvents chkDPresetMsg As System.Windows.Forms.CheckBox
    Friend WithEvents chkDCreditsTrans As System.Windows.Forms.CheckBox
    Friend WithEvents chkIPresetMsg As System.Windows.Forms.CheckBox
#End Region

End Class
