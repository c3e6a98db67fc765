' Holds the settings of a second connection, read from several subkeys under HKEY_LOCAL_MACHINE
' when an instance is built. Connection2 holds the port, mode, role and phone timing, Options
' holds auto-connect, SMScInfo holds the Smsc properties and MailInfo holds the Mail properties.
' Setters other than Connected's store the new value in the field and write it straight back to
' the registry, so no separate save is needed; the read-only properties change only on
' construction. Every reader returns a default when reading throws. Connected lives only in
' memory, and Connect and Disconnect merely set it.
Imports Microsoft.Win32

Public Class clsConnection2

#Region "CLASS ENUMS"
	Public Enum SMSConnectionMode
		DAU9P = 0
		DLR3 = 1
		InfraRed = 2
		Bluetooth = 3
		DKU5 = 4
		SMSC = 5
		Internet = 6
	End Enum
	Public Enum SMSConnWorkAs
		None = 0
		SenderSMSphone = 1
		SenderSMSCClickatell = 2
		SenderEmail = 3
	End Enum
#End Region

#Region "CLASS VARIABLES"
	Private m_Connected As Boolean
	''' <summary>
	''' The 1 to 31 range is enforced only by the ComPort setter; the value loaded at construction
	''' is taken as stored.
	''' </summary>
	Private m_ComPort As Short
	Private m_ConnectionMode As SMSConnectionMode
	Private m_ConnWorkAs As SMSConnWorkAs
	''' <summary>
	''' Loaded from the Options subkey rather than Connection2, and this class never writes it.
	''' </summary>
	Private m_AutoConnect As Boolean

	Private m_SmscApiID As String
	Private m_SmscAccount As String
	Private m_SmscPassword As String
	Private m_SmscFrom As String

	Private m_MailFrom As String
	Private m_MailSubject As String
	Private m_MailSmtpServer As String
	Private m_MailConnName As String

	Private m_PhoneAutoDeleteMsg As Boolean
	Private m_PhoneConnWaitTime As Short
	Private m_PhoneTimerCheck As Integer
#End Region

#Region "PROPERTIES"
	Public Property ComPort() As Short
		Get
			Return Me.m_ComPort
		End Get
		Set(ByVal Value As Short)
			' Only 1 to 31 is accepted. Any other value, such as 0 or 40, is ignored without an
			' error, leaving both the field and the registry unchanged.
			If Value > 0 AndAlso Value < 32 Then
				Me.m_ComPort = Value
				Me.WritteComPort(Value)
			End If
		End Set
	End Property
	Public Property ConnectionMode() As SMSConnectionMode
		Get
			Return Me.m_ConnectionMode
		End Get
		Set(ByVal Value As SMSConnectionMode)
			Me.m_ConnectionMode = Value
			' The enum is stored as its integer, which fReadConnectionMode casts back to the enum.
			Me.WritteConnectionMode(CType(Value, Integer))
		End Set
	End Property
	Public Property ConnWorkAs() As SMSConnWorkAs
		Get
			Return Me.m_ConnWorkAs
		End Get
		Set(ByVal Value As SMSConnWorkAs)
			Me.m_ConnWorkAs = Value
			Me.WritteConnectionWorkAs(CType(Value, Integer))
		End Set
	End Property
	Public ReadOnly Property AutoConnect() As Boolean
		Get
			Return Me.m_AutoConnect
		End Get
	End Property
	Public Property SmscApiID() As String
		Get
			Return Me.m_SmscApiID
		End Get
		Set(ByVal Value As String)
			Me.m_SmscApiID = Value
			Me.WritteSmscApiID(Value)
		End Set
	End Property
	Public Property SmscAccount() As String
		Get
			Return Me.m_SmscAccount
		End Get
		Set(ByVal Value As String)
			Me.m_SmscAccount = Value
			Me.WritteSmscAccount(Value)
		End Set
	End Property
	Public Property SmscPassword() As String
		Get
			Return Me.m_SmscPassword
		End Get
		Set(ByVal Value As String)
			Me.m_SmscPassword = Value
			Me.WritteSmscPassword(Value)
		End Set
	End Property
	Public Property SmscFrom() As String
		Get
			Return Me.m_SmscFrom
		End Get
		Set(ByVal Value As String)
			Me.m_SmscFrom = Value
			Me.WritteSmscFrom(Value)
		End Set
	End Property
	Public Property MailFrom() As String
		Get
			Return Me.m_MailFrom
		End Get
		Set(ByVal Value As String)
			Me.m_MailFrom = Value
			Me.WritteMailFrom(Value)
		End Set
	End Property
	Public Property MailSubject() As String
		Get
			Return Me.m_MailSubject
		End Get
		Set(ByVal Value As String)
			Me.m_MailSubject = Value
			Me.WritteMailSubject(Value)
		End Set
	End Property
	Public Property MailSmtpServer() As String
		Get
			Return Me.m_MailSmtpServer
		End Get
		Set(ByVal Value As String)
			Me.m_MailSmtpServer = Value
			Me.WritteMailSmtpServer(Value)
		End Set
	End Property
	Public Property MailConnName() As String
		Get
			Return Me.m_MailConnName
		End Get
		Set(ByVal Value As String)
			Me.m_MailConnName = Value
			Me.WritteMailConnName(Value)
		End Set
	End Property

	Public ReadOnly Property Phone_AutoDeleteMsg() As Boolean
		Get
			Return Me.m_PhoneAutoDeleteMsg
		End Get
	End Property
	Public ReadOnly Property Phone_ConnWaitTime() As Short
		Get
			Return Me.m_PhoneConnWaitTime
		End Get
	End Property
	Public ReadOnly Property Phone_TimerCheck() As Integer
		Get
			Return Me.m_PhoneTimerCheck
		End Get
	End Property
#End Region

#Region "CLASS PROCEDURES (FUNCTIONS AND SUBS)"
	Public Sub Connect()
		Me.m_Connected = True
	End Sub
	Public Sub Disconnect()
		Me.m_Connected = False
	End Sub
	''' <summary>
	''' The setter changes only the flag, exactly as Connect and Disconnect do; nothing here opens
	''' or closes a device or a link.
	''' </summary>
	Public Property Connected() As Boolean
		Get
			Return Me.m_Connected
		End Get
		Set(ByVal Value As Boolean)
			Me.m_Connected = Value
		End Set
	End Property
#End Region

#Region "CLASS PROCEDURES (READERS)"
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	' READ FROM REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Function fReadComPort() As Short
		' Nothing or an empty string gives port 1, and a value that cannot convert to Short throws
		' into the Catch, which also gives 1. Out-of-range numbers such as 50 are returned
		' unchanged.
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objComPort As Object = RegKey.GetValue("COM port")
			If Not objComPort Is Nothing AndAlso CStr(objComPort) <> "" Then
				Return CType(objComPort, Short)
			Else
				Return 1
			End If
		Catch
			Return 1
		Finally
			CloseKey(RegKey)
		End Try
	End Function
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'WRITTE TO REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub WritteComPort(ByVal ComPort As Short)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
		' SetValue without a kind infers it from the object: only an Int32 becomes a DWORD, so
		' this Short is stored as a string such as "3". That is why fReadComPort also checks for
		' an empty string.
		RegKey.SetValue("COM port", ComPort)
		RegKey.Close()
	End Sub

	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	' READ FROM REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Function fReadConnectionMode() As SMSConnectionMode
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objConnectionMode As Object = RegKey.GetValue("Connection")
			' Missing or negative values are replaced by SMSC; any other integer is cast to the enum as
			' is. A missing key also gives SMSC through the Catch.
			If Not objConnectionMode Is Nothing AndAlso objConnectionMode >= 0 Then
				Return CType(objConnectionMode, SMSConnectionMode)
			Else
				Return SMSConnectionMode.SMSC
			End If
		Catch
			Return SMSConnectionMode.SMSC
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'WRITTE TO REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub WritteConnectionMode(ByVal ConnectionMode As Integer)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
		RegKey.SetValue("Connection", ConnectionMode)
		RegKey.Close()
	End Sub


	' READ FROM REGIESTRY
	Private Function fReadConnectionWorkAs() As SMSConnWorkAs
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objConnectionWorkAs As Object = RegKey.GetValue("Connection2WorkAs")
			' Follows the same rule as fReadConnectionMode, with a different default. Nothing or a
			' negative number gives SenderSMSCClickatell, as does any exception, and other
			' integers, including ones above 3, are cast without a check.
			If Not objConnectionWorkAs Is Nothing AndAlso objConnectionWorkAs >= 0 Then
				Return CType(objConnectionWorkAs, SMSConnWorkAs)
			Else
				Return SMSConnWorkAs.SenderSMSCClickatell
			End If
		Catch
			Return SMSConnWorkAs.SenderSMSCClickatell
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	'WRITTE TO REGIESTRY
	Private Sub WritteConnectionWorkAs(ByVal ConnectionWorkAs As Integer)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
		RegKey.SetValue("Connection2WorkAs", ConnectionWorkAs)
		RegKey.Close()
	End Sub


	' READ FROM REGIESTRY
	Private Function fReadAutoConnect() As Boolean
		' A missing value converts from Nothing to False, and a value that cannot convert to
		' Boolean falls into the Catch, which also gives False.
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Dim AutoConnect As Boolean = False
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
			Dim objAutoConnect As Object = RegKey.GetValue("Auto connect Conn2")
			AutoConnect = CType(objAutoConnect, Boolean)
		Catch
			AutoConnect = False
		Finally
			CloseKey(RegKey)
		End Try
		Return AutoConnect
	End Function

	Private Sub WritteSmscApiID(ByVal ApiID As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		' The API id, account name, password and sender are kept together under SMScInfo. Each one
		' is written as soon as its property is set.
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
		RegKey.SetValue("APIid", ApiID)
		RegKey.Close()
	End Sub
	Private Function fReadSmscApiID() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
			Dim objApiID As Object = RegKey.GetValue("APIid")
			' A missing value is Nothing, which VB string comparison treats as equal to "", so
			' both cases return an empty string. The other SMScInfo and MailInfo readers use the
			' same test.
			If objApiID <> "" Then
				Return CType(objApiID, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteSmscAccount(ByVal Account As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
		RegKey.SetValue("UserName", Account)
		RegKey.Close()
	End Sub
	Private Function fReadSmscAccount() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
			Dim objAccount As Object = RegKey.GetValue("UserName")
			If objAccount <> "" Then
				Return CType(objAccount, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteSmscPassword(ByVal Password As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
		' This is a separate Password value from the database one, kept under SMScInfo, and it is
		' encrypted before storing so that fReadSmscPassword can decrypt it.
		RegKey.SetValue("Password", PrivateKey.Encrypt(Password))
		RegKey.Close()
	End Sub
	Private Function fReadSmscPassword() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
			Dim objPassword As Object = RegKey.GetValue("Password")
			' Only non-empty text is decrypted, so a missing or empty value gives "" without
			' calling Decrypt. A decryption that throws is caught and also gives "".
			If objPassword <> "" Then
				Return PrivateKey.Decrypt(CType(objPassword, String))
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteSmscFrom(ByVal From As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
		' SMScInfo and MailInfo each hold a value named From; only the subkey keeps them apart.
		RegKey.SetValue("From", From)
		RegKey.Close()
	End Sub
	Private Function fReadSmscFrom() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\SMScInfo")
			Dim objFrom As Object = RegKey.GetValue("From")
			If objFrom <> "" Then
				Return CType(objFrom, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	' MAIL INFO READ AND WRITE TO REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub WritteMailFrom(ByVal From As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
		RegKey.SetValue("From", From)
		RegKey.Close()
	End Sub
	Private Function fReadMailFrom() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
			Dim objFrom As Object = RegKey.GetValue("From")
			If objFrom <> "" Then
				Return CType(objFrom, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteMailSubject(ByVal Subject As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
		RegKey.SetValue("Subject", Subject)
		RegKey.Close()
	End Sub
	Private Function fReadMailSubject() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
			Dim objSubject As Object = RegKey.GetValue("Subject")
			If objSubject <> "" Then
				Return CType(objSubject, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteMailSmtpServer(ByVal SmtpServer As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
		RegKey.SetValue("SmtpServer", SmtpServer)
		RegKey.Close()
	End Sub
	Private Function fReadMailSmtpServer() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
			Dim objSmtpServer As Object = RegKey.GetValue("SmtpServer")
			If objSmtpServer <> "" Then
				Return CType(objSmtpServer, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteMailConnName(ByVal ConnName As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\MailInfo")
		RegKey.SetValue("ConnName", ConnName)
		RegKey.Close()
	End Sub
	Private Function fReadMailConnName() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo")
			Dim ConnName As Object = RegKey.GetValue("ConnName")
			If ConnName <> "" Then
				Return CType(ConnName, String)
			Else
				Return ""
			End If
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	' PHONE SMS MODE AUTO DELETE
	Private Function fReadConn2PhoneAutoDelete() As Boolean
		' The default depends on the case. If the Connection2 key cannot be opened, the Catch
		' returns True, but if the key exists without a PhoneAutoDelete value, CType turns Nothing
		' into False.
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objPhoneAutoDeleteMsg As Object = RegKey.GetValue("PhoneAutoDelete")
			Return CType(objPhoneAutoDeleteMsg, Boolean)
		Catch
			Return True
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadConn2PhoneWaitTime() As Short
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objTmp As Object = RegKey.GetValue("Phone connection wait time")
			' Nothing gives 10. A stored value is converted to Short without a range check, and
			' one that cannot convert falls to the Catch, which also gives 10.
			If Not objTmp Is Nothing Then
				Return CType(objTmp, Short)
			Else
				Return 10
			End If
		Catch
			Return 10
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadConn2PhoneTimerCheck() As Integer
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")
			Dim objTmp As Object = RegKey.GetValue("Phone connection timer check")
			If Not objTmp Is Nothing Then
				' The stored number is divided by 1000 with floating-point division, then CType
				' rounds to the nearest Integer with halves going to even. For example, 5000 gives
				' 5, 2500 gives 2 and 3500 gives 4, while anything of 500 or less gives 0.
				Return CType(objTmp / 1000, Integer)
			Else
				Return 5
			End If
		Catch
			Return 5
		Finally
			CloseKey(RegKey)
		End Try
	End Function
#End Region

#Region "CLASS PROCEDURES (CONSTRUCTOR)"

	''' <summary>
	''' Every field is loaded once here, and each reader opens and closes its own key. A failure in
	''' one reader only replaces that field with its default and does not stop the rest.
	''' </summary>
	Public Sub New()
		' READ
		Me.m_Connected = False
		Me.m_ComPort = Me.fReadComPort
		Me.m_ConnectionMode = Me.fReadConnectionMode
		Me.m_ConnWorkAs = Me.fReadConnectionWorkAs()
		Me.m_AutoConnect = Me.fReadAutoConnect

		Me.m_SmscApiID = Me.fReadSmscApiID()
		Me.m_SmscAccount = Me.fReadSmscAccount()
		Me.m_SmscPassword = Me.fReadSmscPassword()
		Me.m_SmscFrom = Me.fReadSmscFrom()

		Me.m_MailFrom = Me.fReadMailFrom()
		Me.m_MailSubject = Me.fReadMailSubject()
		Me.m_MailSmtpServer = Me.fReadMailSmtpServer()
		Me.m_MailConnName = Me.fReadMailConnName()

		Me.m_PhoneAutoDeleteMsg = Me.fReadConn2PhoneAutoDelete()
		Me.m_PhoneConnWaitTime = Me.fReadConn2PhoneWaitTime()
		Me.m_PhoneTimerCheck = Me.fReadConn2PhoneTimerCheck()
	End Sub
#End Region

End Class
