' Holds the settings of one SMS connection (COM port, connection mode, role, POP3 mailbox details,
' and phone and mail timer values) kept under HKEY_LOCAL_MACHINE. The constructor loads each
' setting once through its private fRead function. Each of these opens a subkey, reads one value
' and falls back to a fixed default when the subkey or value is missing or the read throws; only
' the auto-delete flag differs. Settable properties store the new value in the field and at once
' write it back through a matching Writte routine, which creates the subkey if needed; read-only
' properties are only loaded. The registry is never reread after construction, so a value changed
' elsewhere is seen only by a new instance.
Imports Microsoft.Win32

Public Class clsConnection1
    ''' <summary>
    ''' In-memory state only: Connect, Disconnect and the Connected setter flip it, and nothing here
    ''' opens a port or mailbox or saves the flag.
    ''' </summary>
    Private m_Connected As Boolean

#Region "Enums"
    ''' <summary>
    ''' Members take the implicit values 0 to 5 in declaration order, and that integer is what the
    ''' "Connection" registry value holds.
    ''' </summary>
    Public Enum SMSConnectionMode
        DAU9P
        DLR3
        InfraRed
        Bluetooth
        DKU5
        Internet
        ' The names the form's mode handlers use: the POP3 mailbox (index 5) and the default phone
        ' cable mode.
        Comaapi32 = Internet
        MscomLib = DAU9P
    End Enum

    ''' <summary>
    ''' Receiver is 0 and ReceiverSender is 1, stored as that integer under "Connection1WorkAs".
    ''' </summary>
    Public Enum SMSConnWorkAs
        Receiver
        ReceiverSender
    End Enum
#End Region

#Region "COM Port"
    Private m_ComPort As Short
    Public Property ComPort() As Short
        Get
            Return m_ComPort
        End Get
        Set(ByVal Value As Short)
            ' Only ports 1 through 31 are accepted. For example, 0 or 32 leaves both the field and
            ' the registry unchanged, and the caller gets no error.
            If Value > 0 And Value < 32 Then
                m_ComPort = Value
                WritteComPort(Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Gives the port saved by WritteComPort, or 1 when nothing usable is stored.
    ''' </summary>
    Private Function fReadComPort() As Short
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As Short = 1
        MyReg = Registry.LocalMachine
        Try
            ' OpenSubKey opens read-only and returns Nothing for an absent subkey, so the
            ' following GetValue throws and the Catch returns the default of 1.
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("COM port")
            ' An empty or missing value gives 1. A stored value such as "3" is converted to Short
            ' by the late-bound Return, and the 1 to 31 range is not rechecked here.
            If Pname <> "" Then
                Return Pname
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
    ''' <summary>
    ''' Called only after the setter's range check passes, and CreateSubKey opens the subkey for
    ''' writing, creating it on the first save.
    ''' </summary>
    Private Sub WritteComPort(ByVal ComPort As Short)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        MyReg.SetValue("COM port", ComPort)
        MyReg.Close()
    End Sub
#End Region

#Region "Connection Mode"
    Private m_ConnectionMode As SMSConnectionMode

    ''' <summary>
    ''' Unlike ComPort, any value is accepted and written straight to the registry.
    ''' </summary>
    Public Property ConnectionMode() As SMSConnectionMode
        Get
            Return m_ConnectionMode
        End Get
        Set(ByVal Value As SMSConnectionMode)
            m_ConnectionMode = Value
            WritteConnectionMode(Value)
        End Set
    End Property

    Private Function fReadConnectionMode() As SMSConnectionMode
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As SMSConnectionMode
        MyDefault = SMSConnectionMode.DAU9P
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("Connection")
            ' A negative stored value gives DAU9P. A value above 5 is returned as it stands,
            ' because CType to an enum does not check that the number is a declared member.
            If Pname >= 0 Then
                Return CType(Pname, SMSConnectionMode)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
    ''' <summary>
    ''' The enum widens to Integer, so the registry holds the member's number, not its name.
    ''' </summary>
    Private Sub WritteConnectionMode(ByVal ConnectionMode As Integer)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        MyReg.SetValue("Connection", ConnectionMode)
        MyReg.Close()
    End Sub
#End Region

#Region "Work As"
    Private m_ConnWorkAs As SMSConnWorkAs

    ''' <summary>
    ''' Role of the connection, saved on every set.
    ''' </summary>
    Public Property ConnWorkAs() As SMSConnWorkAs
        Get
            Return m_ConnWorkAs
        End Get
        Set(ByVal Value As SMSConnWorkAs)
            m_ConnWorkAs = Value
            WritteConnectionWorkAs(Value)
        End Set
    End Property

    ''' <summary>
    ''' Falls back to ReceiverSender, while the connection mode falls back to DAU9P.
    ''' </summary>
    Private Function fReadConnectionWorkAs() As SMSConnWorkAs
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As SMSConnWorkAs
        MyDefault = SMSConnWorkAs.ReceiverSender
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("Connection1WorkAs")
            ' A missing value gives the default, ReceiverSender, as a missing subkey does.
            If Not Pname Is Nothing AndAlso Pname >= 0 Then
                Return CType(Pname, SMSConnWorkAs)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
    Private Sub WritteConnectionWorkAs(ByVal ConnectionWorkAs As Integer)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        MyReg.SetValue("Connection1WorkAs", ConnectionWorkAs)
        MyReg.Close()
    End Sub
#End Region

#Region "Auto Connect Member"
    Private m_AutoConnect As Boolean

    ''' <summary>
    ''' No writer exists in this class, so the value comes only from the registry at construction.
    ''' </summary>
    Public ReadOnly Property AutoConnect() As Boolean
        Get
            Return m_AutoConnect
        End Get
    End Property

    ''' <summary>
    ''' Reads from the Options subkey, not Connection1. A missing value converts to False through
    ''' CType, and a stored "True" or nonzero number gives True.
    ''' </summary>
    Private Function fReadAutoConnect() As Boolean
        Dim MyReg As RegistryKey
        Dim Pname As Object
        MyReg = Registry.LocalMachine
        Dim MyDefault As Boolean = False
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Pname = MyReg.GetValue("Auto connect Conn1")
            Return CType(Pname, Boolean)
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail Pop3 Server"
    Private m_MailPop3Server As String

    ''' <summary>
    ''' The mail settings share the MailInfo subkey, and each setter rewrites only its own value
    ''' there.
    ''' </summary>
    Public Property MailPop3Server() As String
        Get
            Return m_MailPop3Server
        End Get
        Set(ByVal Value As String)
            m_MailPop3Server = Value
            WritteMailPop3Server(Value)
        End Set
    End Property

    Private Sub WritteMailPop3Server(ByVal Pop3Server As String)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
        MyReg.SetValue("Pop3Server", Pop3Server)
        MyReg.Close()
    End Sub
    Private Function fReadMailPop3Server() As String
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As String = ""
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
            Pname = MyReg.GetValue("Pop3Server")
            ' An empty or missing value gives "" rather than Nothing, so callers always receive a
            ' string.
            If Pname <> "" Then
                Return CType(Pname, String)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail Pop3 Port"
    Private m_MailPop3Port As Integer

    ''' <summary>
    ''' No range check is made, so any Integer, including 0 or a negative, is saved.
    ''' </summary>
    Public Property MailPop3Port() As Integer
        Get
            Return m_MailPop3Port
        End Get
        Set(ByVal Value As Integer)
            m_MailPop3Port = Value
            WritteMailPop3Port(Value)
        End Set
    End Property

    Private Sub WritteMailPop3Port(ByVal Pop3Port As Integer)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
        MyReg.SetValue("Pop3Port", Pop3Port)
        MyReg.Close()
    End Sub
    Private Function fReadMailPop3Port() As Integer
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As Integer = 110
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
            Pname = MyReg.GetValue("Pop3Port")
            ' A missing value, an absent MailInfo subkey or a failed read gives the 110
            ' default.
            If Not Pname Is Nothing AndAlso Pname >= 0 Then
                ' A negative stored port, for example -1, fails the check and gives 110. A
                ' non-numeric string makes the comparison throw, which also ends in 110.
                Return CType(Pname, Integer)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail Pop3 User Name"
    Private m_MailPop3UserName As String

    Public Property MailPop3UserName() As String
        Get
            Return m_MailPop3UserName
        End Get
        Set(ByVal Value As String)
            m_MailPop3UserName = Value
            WritteMailPop3UserName(Value)
        End Set
    End Property

    Private Sub WritteMailPop3UserName(ByVal Pop3UserName As String)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
        MyReg.SetValue("Pop3UserName", Pop3UserName)
        MyReg.Close()
    End Sub
    Private Function fReadMailPop3UserName() As String
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As String = ""
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
            Pname = MyReg.GetValue("Pop3UserName")
            If Pname <> "" Then
                Return CType(Pname, String)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail Pop3 Password"
    Private m_MailPop3Password As String

    ''' <summary>
    ''' The field holds the text as given to the setter or as returned by Decrypt, while the
    ''' registry holds only the output of PrivateKey.Encrypt.
    ''' </summary>
    Public Property MailPop3Password() As String
        Get
            Return m_MailPop3Password
        End Get
        Set(ByVal Value As String)
            m_MailPop3Password = Value
            WritteMailPop3Password(Value)
        End Set
    End Property

    Private Sub WritteMailPop3Password(ByVal Pop3Password As String)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
        ' The value is passed through PrivateKey.Encrypt before it is stored, so
        ' fReadMailPop3Password must apply the matching Decrypt.
        MyReg.SetValue("Pop3Password", PrivateKey.Encrypt(Pop3Password))
        MyReg.Close()
    End Sub
    Private Function fReadMailPop3Password() As String
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As String = ""
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
            Pname = MyReg.GetValue("Pop3Password")
            ' An empty stored value skips Decrypt. Any exception from Decrypt is caught below and
            ' turns into an empty password.
            If Pname <> "" Then
                Return PrivateKey.Decrypt(CType(Pname, String))
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail ConnName"
    Private m_MailConnName As String

    ''' <summary>
    ''' Written to MailInfo alongside the POP3 settings.
    ''' </summary>
    Public Property MailConnName() As String
        Get
            Return m_MailConnName
        End Get
        Set(ByVal Value As String)
            m_MailConnName = Value
            WritteMailConnName(Value)
        End Set
    End Property

    Private Sub WritteMailConnName(ByVal ConnName As String)
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
        MyReg.SetValue("ConnName", ConnName)
        MyReg.Close()
    End Sub
    Private Function fReadMailConnName() As String
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim MyDefault As String = ""
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
            Pname = MyReg.GetValue("ConnName")
            If Pname <> "" Then
                Return CType(Pname, String)
            Else
                Return MyDefault
            End If
        Catch
            Return MyDefault
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Phone AutoDeleteMsg"
    Private m_PhoneAutoDeleteMsg As Boolean

    Public ReadOnly Property Phone_AutoDeleteMsg() As Boolean
        Get
            Return m_PhoneAutoDeleteMsg
        End Get
    End Property

    ''' <summary>
    ''' Has two different fallbacks. A missing value gives False, because CType of Nothing to
    ''' Boolean is False, while an absent Connection1 subkey or a failed conversion reaches the
    ''' Catch and gives True.
    ''' </summary>
    Private Function fReadConn1PhoneAutoDelete() As Boolean
        Dim MyReg As RegistryKey
        Dim Pname As Object
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("PhoneAutoDelete")
            Return CType(Pname, Boolean)
        Catch
            Return True
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Phone PhoneConnWaitTime"
    Private m_PhoneConnWaitTime As Short

    Public ReadOnly Property Phone_ConnWaitTime() As Short
        Get
            Return m_PhoneConnWaitTime
        End Get
    End Property

    ''' <summary>
    ''' The value is read as Short. A stored number too large for Short fails the conversion and the
    ''' Catch returns 10.
    ''' </summary>
    Private Function fReadConn1PhoneWaitTime() As Short
        Dim MyReg As RegistryKey
        Dim Pname As Object

        MyReg = Registry.LocalMachine
        Dim DefaultValue As Short = 10
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("Phone connection wait time")
            If Not Pname Is Nothing Then
                Return CType(Pname, Short)
            Else
                Return DefaultValue
            End If
        Catch
            Return DefaultValue
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Phone Timer Check"
    Private m_PhoneTimerCheck As Integer

    Public ReadOnly Property Phone_TimerCheck() As Integer
        Get
            Return m_PhoneTimerCheck
        End Get
    End Property

    ''' <summary>
    ''' Gives 5000 when the value is missing, or when it cannot be converted to Integer.
    ''' </summary>
    Private Function fReadConn1PhoneTimerCheck() As Integer
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim DefaultValue As Integer = 5000

        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("Phone connection timer check")
            If Not Pname Is Nothing Then
                Return CType(Pname, Integer)
            Else
                Return DefaultValue
            End If
        Catch
            Return DefaultValue
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Phone Parking timer"
    Private m_PhoneParkingTimer As Integer

    Public ReadOnly Property Phone_ParkingTimer() As Integer
        Get
            Return m_PhoneParkingTimer
        End Get
    End Property

    ''' <summary>
    ''' Shares the 5000 default with the phone timer check, but reads its own "SMS Parking timer"
    ''' value.
    ''' </summary>
    Private Function fReadConn1PhoneParkingTimer() As Integer
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim DefaultValue As Integer = 5000

        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("SMS Parking timer")
            If Not Pname Is Nothing Then
                Return CType(Pname, Integer)
            Else
                Return DefaultValue
            End If
        Catch
            Return DefaultValue
        Finally
            CloseKey(MyReg)
        End Try
    End Function
#End Region

#Region "Mail timer check"
    Private m_MailTimerCheck As Integer

    Public ReadOnly Property MailTimerCheck() As Integer
        Get
            Return m_MailTimerCheck
        End Get
    End Property

    ''' <summary>
    ''' Read from the Connection1 subkey, not MailInfo, even though it concerns mail. It falls back
    ''' to 60000.
    ''' </summary>
    Private Function fReadConn1MailTimerCheck() As Integer
        Dim MyReg As RegistryKey
        Dim Pname As Object
        Dim DefaultValue As Integer = 60000
        MyReg = Registry.LocalMachine
        Try
            MyReg = MyReg.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")
            Pname = MyReg.GetValue("Mail timer check")
            If Not Pname Is Nothing Then
                Return CType(Pname, Integer)
            Else
                Return DefaultValue
            End If
        Catch
            Return DefaultValue
        Finally
            CloseKey(MyReg)
        End Try
    End Function

#End Region

#Region "Hali"
    ''' <summary>
    ''' Only sets the flag; no port or server is touched.
    ''' </summary>
    Public Sub Connect()
        m_Connected = True
    End Sub

    Public Sub Disconnect()
        m_Connected = False
    End Sub

    ''' <summary>
    ''' Setting this has the same effect as calling Connect or Disconnect.
    ''' </summary>
    Public Property Connected() As Boolean
        Get
            Return m_Connected
        End Get
        Set(ByVal Value As Boolean)
            m_Connected = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Fields are assigned directly rather than through the property setters, so loading writes
    ''' nothing back to the registry. Each reader opens and closes its own key, so the order of the
    ''' reads does not matter. m_Connected starts False whatever AutoConnect says.
    ''' </summary>
    Public Sub New()
        m_Connected = False
        m_ComPort = fReadComPort()
        m_ConnectionMode = fReadConnectionMode()
        m_ConnWorkAs = fReadConnectionWorkAs()
        m_AutoConnect = fReadAutoConnect()
        m_MailPop3Server = fReadMailPop3Server()
        m_MailPop3Port = fReadMailPop3Port()
        m_MailPop3UserName = fReadMailPop3UserName()
        m_MailPop3Password = fReadMailPop3Password()
        m_MailConnName = fReadMailConnName()
        m_PhoneAutoDeleteMsg = fReadConn1PhoneAutoDelete()
        m_PhoneConnWaitTime = fReadConn1PhoneWaitTime()
        m_PhoneTimerCheck = fReadConn1PhoneTimerCheck()
        m_PhoneParkingTimer = fReadConn1PhoneParkingTimer()
        m_MailTimerCheck = fReadConn1MailTimerCheck()

    End Sub

End Class
