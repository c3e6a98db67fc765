' Holds the settings for the database that supplies received and sent SMS data, and saves them to
' one registry key under HKEY_LOCAL_MACHINE. Callers fill the properties and then call
' WritteRegistryDataReceiveSend, or call WritteRegistryDataDefault to store built-in values for
' the bundled database. Each public writer calls six private helpers in a fixed order, and each
' helper stores one named value. The type value written tells external settings (1) apart from the
' defaults (0).
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Win32

Public Class DatabaseConnection
    ''' <summary>
    ''' These values match the Type numbers the writers store: WritteRegistryDataDefault writes 0
    ''' and WritteRegistryDataReceiveSend writes 1.
    ''' </summary>
    Public Enum DatabaseType As Integer
        Intern = 0
        Extern = 1
    End Enum
    
    Private m_DatabaseName As String
    Private m_DatabasePath As String
    Public DatatableList As New ArrayList
    Public ColumnList As New ArrayList
    Public SelectedColumnList As New ArrayList
    Public SelectedColumnType As New ArrayList
    Private m_Receive As String
    Private m_Send As String
    Private m_Phone As String
    Private m_Tables As String
    Public InnerJoinList As New ArrayList
    Private m_ConnectionString As String
    Private m_Password As String

    Public Property DatabaseName() As String
        Get
            Return m_DatabaseName
        End Get
        Set(ByVal Value As String)
            m_DatabaseName = Value
        End Set
    End Property

    Public Property DatabasePath() As String
        Get
            Return m_DatabasePath
        End Get
        Set(ByVal Value As String)
            m_DatabasePath = Value
        End Set
    End Property

    Public Property Receive() As String
        Get
            Return m_Receive
        End Get
        Set(ByVal Value As String)
            m_Receive = Value
        End Set
    End Property

    Public Property Send() As String
        Get
            Return m_Send
        End Get
        Set(ByVal Value As String)
            m_Send = Value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal Value As String)
            m_Phone = Value
        End Set
    End Property

    Public Property Tables() As String
        Get
            Return m_Tables
        End Get
        Set(ByVal Value As String)
            m_Tables = Value
        End Set
    End Property

    Public Property ConnectionString() As String
        Get
            Return m_ConnectionString
        End Get
        Set(ByVal Value As String)
            m_ConnectionString = Value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal Value As String)
            m_Password = Value
        End Set
    End Property

    ''' <summary>
    ''' Each helper opens the key with CreateSubKey, which creates it if needed, sets one value and
    ''' closes the key. A failure in a later helper leaves the values written before it in place,
    ''' because every call commits on its own.
    ''' </summary>
    Private Sub WritteRegDatabaseType(ByVal [Type] As Integer)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")

        Reg.SetValue("Type", [Type])
        Reg.Close()
    End Sub

    Private Sub WritteRegDatabasePath(ByVal Path As String)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")

        Reg.SetValue("Path", Path)
        Reg.Close()
    End Sub

    ''' <summary>
    ''' An empty password is stored as an empty string with no encryption. Nothing also takes this
    ''' branch, because VB compares Nothing = "" as True. Any other value is passed through
    ''' PrivateKey.Encrypt before it is stored.
    ''' </summary>
    Private Sub WritteRegDatabasePassword(ByVal Password As String)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
        If Password = "" Then
            Reg.SetValue("Password", "")
        Else
            Reg.SetValue("Password", PrivateKey.Encrypt(Password))
        End If
        Reg.Close()
    End Sub

    Private Sub WritteRegDatabaseConnectionString(ByVal ConnectionString As String)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")

        Reg.SetValue("ConnectionString", ConnectionString)
        Reg.Close()
    End Sub

    Private Sub WritteRegDatabaseReceiveString(ByVal ReceiveString As String)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")

        Reg.SetValue("ReceiveString", ReceiveString)
        Reg.Close()
    End Sub

    Private Sub WritteRegDatabasePhoneString(ByVal PhoneString As String)
        Dim Reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")

        Reg.SetValue("PhoneString", PhoneString)
        Reg.Close()
    End Sub

    ''' <summary>
    ''' Restores the built-in setup: type 0, the file Database.mdb in the application's startup
    ''' folder, a fixed password, and the query and column names below.
    ''' </summary>
    Public Sub WritteRegistryDataDefault()
        Me.WritteRegDatabaseType(0)
        Me.WritteRegDatabasePath(Application.StartupPath + "\" + "Database.mdb")
        Me.WritteRegDatabasePassword("<database-password>")
        ' The value stored under ConnectionString is a SELECT query, not a provider string. It
        ' joins tblSMSTelNo to tblSMSRS on TelNo, filters on the @TelNo parameter, and aliases the
        ' columns as Phone, Receive and Send.
        Me.WritteRegDatabaseConnectionString("SELECT tblSMSRS.TelNo AS Phone,tblSMSRS.SMSRecieve AS Receive,tblSMSRS.SMSSend AS Send FROM (tblSMSTelNo " + _
    "INNER JOIN tblSMSRS ON tblSMSTelNo.TelNo = tblSMSRS.TelNo) WHERE (tblSMSRS.TelNo = @TelNo)")
        Me.WritteRegDatabaseReceiveString("SMSRecieve")
        Me.WritteRegDatabasePhoneString("TelNo")
    End Sub

    ''' <summary>
    ''' Stores the current property values with type 1. Send and Tables are not written. A property
    ''' left as Nothing, other than Password, makes RegistryKey.SetValue throw
    ''' ArgumentNullException, so set Path, ConnectionString, Receive and Phone before calling.
    ''' </summary>
    Public Sub WritteRegistryDataReceiveSend()
        Me.WritteRegDatabaseType(1)
        Me.WritteRegDatabasePath(m_DatabasePath)
        Me.WritteRegDatabasePassword(m_Password)
        Me.WritteRegDatabaseConnectionString(m_ConnectionString)
        Me.WritteRegDatabaseReceiveString(m_Receive)
        Me.WritteRegDatabasePhoneString(m_Phone)
    End Sub

End Class
