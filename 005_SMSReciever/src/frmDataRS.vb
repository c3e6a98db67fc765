' Declares the controls and data-access objects of a Windows form that works against a
' password-protected Jet database file kept beside the executable. The OleDb adapters, datasets,
' commands and connection are created together with the form but left unconfigured and unopened
' here. The constructor builds the controls through InitializeComponent. Dispose then releases the
' shared components container and hands off to the base form.
Imports System.Data.OleDb
Partial Public Class frmDataRS
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Strings are looked up in the "SMSReciever.WinFormStrings" resource set embedded in the
    ''' assembly that holds frmDataRS, matched to the current UI culture.
    ''' </summary>
    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataRS).Assembly)
    Private DatabaseConnection As New DatabaseConnection()
    Friend WithEvents lvwSMSRS As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtRecieve As System.Windows.Forms.TextBox
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblReceiveCharsLeft As System.Windows.Forms.Label
    Friend WithEvents lblSendCharsLeft As System.Windows.Forms.Label
    Friend WithEvents lblReceiveCharsCount As System.Windows.Forms.Label
    Friend WithEvents lblSendCharsCount As System.Windows.Forms.Label
    Friend WithEvents btnFormat As System.Windows.Forms.Button
    Friend WithEvents chkAutoFormat As System.Windows.Forms.CheckBox
    Friend WithEvents lblReceiveSMSNo As System.Windows.Forms.Label
    Friend WithEvents lblSendSMSNo As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numCorrection As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSendTextOptions As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilterReceive As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFilterSend As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblSend As System.Windows.Forms.Label
    Friend WithEvents lblReceive As System.Windows.Forms.Label
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents btnReSync As System.Windows.Forms.Button
    Friend WithEvents lblSmses As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The datasets, adapters and commands are created empty with the form, so they must get their
    ''' SQL and connection before any Fill or Execute call.
    ''' </summary>
    Private myDataSet As New DataSet
    Private adapterSMSRS As New OleDbDataAdapter
    Private dsPhoneNo As New DataSet()
    Private aPhoneNo As New OleDbDataAdapter()
    Private cmdTable As New OleDbCommand
    Private cmdFilter As New OleDbCommand
    ''' <summary>
    ''' Field initializers run in declaration order, so strAppPath must stay above strConn, and
    ''' strConn above sqlConn, or the concatenation would read a Nothing path.
    ''' </summary>
    Private strAppPath As String = Application.StartupPath
    ''' <summary>
    ''' The database file is always Database.mdb in the startup folder. If the program starts from
    ''' folder X, Data Source becomes X\Database.mdb, opened read-write with the embedded password.
    ''' </summary>
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;" & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Mode=ReadWrite"
    ''' <summary>
    ''' The connection is only constructed here, not opened, so whoever uses it must open it and
    ''' close it again.
    ''' </summary>
    Private sqlConn As New OleDbConnection(strConn)
    ''' <summary>
    ''' strConn2 and sqlConn2 stay Nothing until assigned, so code that reaches them first must
    ''' check for Nothing.
    ''' </summary>
    Private strConn2 As String
    Private sqlConn2 As OleDbConnection
    ''' <summary>
    ''' A Short holds only values from -32768 to 32767.
    ''' </summary>
    Private intCorrection As Short
    Private strTitleMain As String
    Private strTitleReceiveSend As String
    Private strExtDataPath As String
    Private strExtDataPass As String
    Private strExtDataConn As String
    Friend WithEvents rbUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents pbResync As System.Windows.Forms.ProgressBar

    Friend WithEvents rbAddRemove As System.Windows.Forms.RadioButton
    Friend WithEvents cboPhoneNo As System.Windows.Forms.ComboBox
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' With disposing True the managed components container is released. components may be Nothing
    ''' when no component needed a container. The base Dispose runs in every case.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
