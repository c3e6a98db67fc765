' Holds the settings the import wizard collects for an external database: name, path, password,
' two query strings, a public ArrayList and a selected internal table kind. These values are saved
' to a single registry key under HKEY_LOCAL_MACHINE. The properties only store and return their
' fields; nothing is written until one of the three public Writte methods runs. Each of those
' methods writes the current field values, so the properties must be set first. Path and password
' are saved together, and each query string is saved on its own.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32.RegistryKey

Public Class DatabaseConnection

    ''' <summary>
    ''' eIntDatatable holds the selected member and stays Phonebook (0) until it is assigned.
    ''' </summary>
    Public Enum IntDatatable
        Phonebook = 0
        ReceiveSend = 1
    End Enum

    Private m_ExtDatabaseName As String
    Private m_ExtDatabasePath As String
    Private m_ExtDatabasePassword As String
    Public ExtDatatableList As New ArrayList
    Private m_PNConnectionString As String
    Private m_RSConnectionString As String

    Public eIntDatatable As IntDatatable


    Public Property ExtDatabaseName() As String
        Get
            Return m_ExtDatabaseName
        End Get
        Set(ByVal Value As String)
            m_ExtDatabaseName = Value
        End Set
    End Property

    Public Property ExtDatabasePath() As String
        Get
            Return m_ExtDatabasePath
        End Get
        Set(ByVal Value As String)
            m_ExtDatabasePath = Value
        End Set
    End Property
    Public Property PNConnectionString() As String
        Get
            Return m_PNConnectionString
        End Get
        Set(ByVal Value As String)
            m_PNConnectionString = Value
        End Set
    End Property

    Public Property RSConnectionString() As String
        Get
            Return m_RSConnectionString
        End Get
        Set(ByVal Value As String)
            m_RSConnectionString = Value
        End Set
    End Property
    Public Property ExtDatabasePassword() As String
        Get
            Return m_ExtDatabasePassword
        End Get
        Set(ByVal Value As String)
            m_ExtDatabasePassword = Value
        End Set
    End Property


    Private Sub WritteRegExtDatabasePath(ByVal Path As String)

        Dim sk As Microsoft.Win32.RegistryKey
        Dim strKey As String

        strKey = "Software\PriroRio\SchoolSMS\Database\Import"

        ' CreateSubKey opens the key if it exists or creates it otherwise, so a repeated call
        ' overwrites the Path value.
        sk = LocalMachine.CreateSubKey(strKey)
        sk.SetValue("Path", Path)
        sk.Close()


    End Sub

    Private Sub WritteRegExtDatabasePassword(ByVal Password As String)

        Dim sk As Microsoft.Win32.RegistryKey
        Dim strKey As String

        strKey = "Software\PriroRio\SchoolSMS\Database\Import"

        sk = LocalMachine.CreateSubKey(strKey)
        ' An empty password is stored as is, and any other password is first passed through
        ' PrivateKey.Encrypt; an empty stored value therefore means no password.
        If Password = "" Then
            sk.SetValue("Password", Password)
        Else
            sk.SetValue("Password", PrivateKey.Encrypt(Password))
        End If
        sk.Close()

    End Sub

    Private Sub WritteRegExtDatabasePNConnectionString(ByVal ConnectionString As String)

        Dim sk As Microsoft.Win32.RegistryKey
        Dim strKey As String

        strKey = "Software\PriroRio\SchoolSMS\Database\Import"
        sk = LocalMachine.CreateSubKey(strKey)
        ' This uses the same key as the path and password and is stored under its own value name;
        ' the RS string is stored the same way.
        sk.SetValue("ExtPNConnectionString", ConnectionString)
        sk.Close()
    End Sub

    Private Sub WritteRegExtDatabaseRSConnectionString(ByVal ConnectionString As String)

        Dim sk As Microsoft.Win32.RegistryKey
        Dim strKey As String

        strKey = "Software\PriroRio\SchoolSMS\Database\Import"
        sk = LocalMachine.CreateSubKey(strKey)
        sk.SetValue("ExtRSConnectionString", ConnectionString)
        sk.Close()
    End Sub
    ''' <summary>
    ''' Writes the current ExtDatabasePath and then ExtDatabasePassword, so set both properties
    ''' before calling this.
    ''' </summary>
    Public Sub WritteRegistryDatabaseConn()


        WritteRegExtDatabasePath(ExtDatabasePath)
        WritteRegExtDatabasePassword(ExtDatabasePassword)

    End Sub

    ''' <summary>
    ''' Persists whatever PNConnectionString holds at this moment.
    ''' </summary>
    Public Sub WritteRegConnPN()

        WritteRegExtDatabasePNConnectionString(m_PNConnectionString)

    End Sub

    ''' <summary>
    ''' Persists whatever RSConnectionString holds at this moment; CheckDatabase2 runs that text as
    ''' its query.
    ''' </summary>
    Public Sub WritteRegConnRS()

        WritteRegExtDatabaseRSConnectionString(m_RSConnectionString)

    End Sub

End Class
