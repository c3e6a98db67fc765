' Loads the database settings for receive/send lookups from one registry key under
' HKEY_LOCAL_MACHINE into fields when an instance is built, and exposes them through read-only
' properties. Every reader falls back to a built-in value when reading throws, such as when the
' key cannot be opened. The password passes through PrivateKey.Decrypt when read and
' PrivateKey.Encrypt when written. SetDefaultValues is the only public way to change the stored
' data: it overwrites the values and then rereads them, so the instance's fields match the
' registry afterwards.
Imports Microsoft.Win32

Public Class DatabaseConnection

	''' <summary>
	''' The values of Type: 0 is the internal database (Database.mdb, as 002's DatabaseType.Intern),
	''' 1 an external one that the Database Connection Wizard set up.
	''' </summary>
	Public Enum Database As Integer
		Access = 0
		Extern = 1
	End Enum

#Region "CLASS VARIABLES"
	Private m_Path As String
	Private m_ConnectionString As String
	Private m_ReceiveString As String
	Private m_PhoneString As String
	''' <summary>
	''' Holds a Database value as a plain Integer, so any number found in the registry is kept
	''' without a range check.
	''' </summary>
	Private m_Type As Integer
	Private m_Password As String
	''' <summary>
	''' Either "Integer" or "String", derived from m_ReceiveString by ReadReceiveStringType, so it
	''' is only meaningful after that field has been read.
	''' </summary>
	Private m_ReceiveStringType As String

#End Region

#Region "PROPERTIES"
	Public ReadOnly Property Path() As String
		Get
			Return Me.m_Path
		End Get
	End Property
	Public ReadOnly Property ConnectionString() As String
		Get
			Return Me.m_ConnectionString
		End Get
	End Property
	Public ReadOnly Property ReceiveString() As String
		Get
			Return Me.m_ReceiveString
		End Get
	End Property
	Public ReadOnly Property PhoneString() As String
		Get
			Return Me.m_PhoneString
		End Get
	End Property
	Public ReadOnly Property Type() As Integer
		Get
			Return Me.m_Type
		End Get
	End Property
	Public ReadOnly Property Password() As String
		Get
			Return Me.m_Password
		End Get
	End Property
	Public ReadOnly Property ReceiveStringType() As String
		Get
			Return Me.m_ReceiveStringType
		End Get
	End Property
#End Region

#Region "INTERNALS"
	''' <summary>
	''' Looks for "STR(" in characters 8 to 11 of the receive string. "SELECT STR(SMSRecieve)" has
	''' "SELECT " in characters 1 to 7, so it gives "Integer". The default "SMSRecieve" has only
	''' "eve" there, so it gives "String", which is also the result of any exception.
	''' </summary>
	Private Sub ReadReceiveStringType()
		Try
			If Mid(Me.m_ReceiveString, 8, 4) = "STR(" Then
				Me.m_ReceiveStringType = "Integer"
			Else
				Me.m_ReceiveStringType = "String"
			End If
		Catch
			Me.m_ReceiveStringType = "String"
		End Try
	End Sub
#End Region

#Region "REGISTRY READ AND WRITE"
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	' READ AND WRITE TO REGIESTRY
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Function fReadPath() As String
		' If the subkey is missing, OpenSubKey returns Nothing and GetValue throws, so the Catch
		' returns Database.mdb beside the executable. If the key exists but has no Path value,
		' CType passes Nothing through instead of that default.
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objPath As Object = RegKey.GetValue("Path")
			Return CType(objPath, String)
		Catch
			Return Application.StartupPath & "\Database.mdb"
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadConnectionString() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objConnectionString As Object = RegKey.GetValue("ConnectionString")
			Return CType(objConnectionString, String)
		Catch
			' The fallback query joins tblSMSRS to tblSMSTelNo on TelNo and returns the Receive
			' and Send columns for the phone given in @TelNo. WritteRegistryDataDefault stores the
			' same text.
			Return "SELECT tblSMSRS.TelNo AS Phone,tblSMSRS.SMSRecieve AS Receive,tblSMSRS.SMSSend AS Send FROM (tblSMSTelNo INNER JOIN tblSMSRS ON tblSMSTelNo.TelNo = tblSMSRS.TelNo) WHERE (tblSMSRS.TelNo = @TelNo)"
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadReceiveString() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objReceiveString As Object = RegKey.GetValue("ReceiveString")
			Return CType(objReceiveString, String)
		Catch
			Return "SMSRecieve"
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadPhoneString() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objPhoneString As Object = RegKey.GetValue("PhoneString")
			Return CType(objPhoneString, String)
		Catch
			Return "TelNo"
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadType() As Integer
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objType As Object = RegKey.GetValue("Type")
			' A missing Type value under an existing key converts from Nothing to 0, the same
			' Access result the Catch gives.
			Return CType(objType, Integer)
		Catch
			Return 0
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Function fReadPassword() As String
		Dim RegKey As RegistryKey = Registry.LocalMachine
		Try
			RegKey = RegKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
			Dim objPassword As String = CType(RegKey.GetValue("Password"), String)
			' A missing key and a failed decryption both end in the Catch and yield an empty
			' password.
			Return PrivateKey.Decrypt(objPassword)
		Catch
			Return ""
		Finally
			CloseKey(RegKey)
		End Try
	End Function

	Private Sub WritteRegType(ByVal Type As Integer)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		' CreateSubKey opens the key for writing and creates it if it is absent. The writers have
		' no Try, so an exception such as lacking write access to HKEY_LOCAL_MACHINE reaches the
		' caller.
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("Type", Type)
		RegKey.Close()
	End Sub

	Private Sub WritteRegPath(ByVal Path As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("Path", Path)
		RegKey.Close()
	End Sub

	Private Sub WritteRegPassword(ByVal Password As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("Password", PrivateKey.Encrypt(Password)) ' Encrypt the Password
		RegKey.Close()
	End Sub

	Private Sub WritteRegConnectionString(ByVal ConnectionString As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("ConnectionString", ConnectionString)
		RegKey.Close()
	End Sub

	Private Sub WritteRegReceiveString(ByVal ReceiveString As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("ReceiveString", ReceiveString)
		RegKey.Close()
	End Sub

	Private Sub WritteRegPhoneString(ByVal PhoneString As String)
		Dim RegKey As RegistryKey = Registry.LocalMachine
		RegKey = RegKey.CreateSubKey("Software\PriroRio\SchoolSMS\Database\DataReceiveSend")
		RegKey.SetValue("PhoneString", PhoneString)
		RegKey.Close()
	End Sub


	''' <summary>
	''' Writes the same Type, Path, ConnectionString, ReceiveString and PhoneString defaults that
	''' the readers fall back to, and writes a password through the encrypting writer. ReadAllData
	''' must come last; otherwise the read-only properties would keep the values loaded before the
	''' overwrite.
	''' </summary>
	Private Sub WritteRegistryDataDefault()
		Me.WritteRegType(0)
		Me.WritteRegPath(Application.StartupPath & "\Database.mdb")
		Me.WritteRegPassword("DB_PASSWORD_PLACEHOLDER")
		Me.WritteRegConnectionString("SELECT tblSMSRS.TelNo AS Phone,tblSMSRS.SMSRecieve AS Receive,tblSMSRS.SMSSend AS Send FROM (tblSMSTelNo INNER JOIN tblSMSRS ON tblSMSTelNo.TelNo = tblSMSRS.TelNo) WHERE (tblSMSRS.TelNo = @TelNo)")
		Me.WritteRegReceiveString("SMSRecieve")
		Me.WritteRegPhoneString("TelNo")
		Me.ReadAllData()
	End Sub
#End Region


#Region "CLASS PROCEDURES (CONSTRUCTOR)"
	' Constructors to initialize the class variables.
	Public Sub New()
		Me.ReadAllData()
	End Sub

	Private Sub ReadAllData()
		Me.m_Path = Me.fReadPath()
		Me.m_ConnectionString = Me.fReadConnectionString()
		Me.m_ReceiveString = Me.fReadReceiveString()
		Me.m_PhoneString = Me.fReadPhoneString()
		Me.m_Type = Me.fReadType()
		Me.m_Password = Me.fReadPassword()
		' Must follow the assignment of m_ReceiveString, because it inspects that field.
		Me.ReadReceiveStringType()
	End Sub
#End Region

	Public Sub SetDefaultValues()
		Me.WritteRegistryDataDefault()
	End Sub

End Class

''' <summary>
''' DatabaseConnection.Type as the receive/send lookup (SMSSendData) names it.
''' </summary>
Public Enum ReceiveDatabaseConnectionType As Integer
	MSAccess = DatabaseConnection.Database.Access
	Extern = DatabaseConnection.Database.Extern
End Enum

''' <summary>
''' DatabaseConnection.Type as import and export name it. Receive/send pairs are exported and
''' imported, as text or XML, only into the internal database's tblSMSRS.
''' </summary>
Public Enum ConnectionType As Integer
	Access = DatabaseConnection.Database.Access
	''' <summary>
	''' dbTextFiles shares the value 0 with Access, so a Type of 0 matches both names and they
	''' cannot be told apart.
	''' </summary>
	dbTextFiles = DatabaseConnection.Database.Access
	Extern = DatabaseConnection.Database.Extern
End Enum
