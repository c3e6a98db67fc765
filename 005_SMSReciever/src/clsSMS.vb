''' <summary>
''' Holds the settings and current message data for an SMS program, and keeps most of the option
''' values in a registry key under the local machine hive. The constructor loads each stored option
''' through its fRead function. Each of those functions falls back to a fixed default when the key
''' or value is missing or cannot be converted. Setters of stored properties assign the field first
''' and then write the same value back to the registry, so every such assignment is a registry
''' write. Status, the addresses, the text and TextType live only in memory. ReReadValues refreshes
''' just the phone-memory flag and the international code.
''' </summary>
Public Class clsSMS
    
    ''' <summary>
    ''' Kept only in memory through Status and never written to the registry; its zero value,
    ''' ReceivingSMS, is what a new instance starts with.
    ''' </summary>
    Public Enum SMSStatus
        ReceivingSMS
        SendingSMS
        FreeToSend
    End Enum

    ''' <summary>
    ''' Stored as its integer value under Action, so reordering or inserting members changes the
    ''' meaning of values already saved.
    ''' </summary>
    Public Enum SMSAction
        SendTextMessage
        SendNewsFlashMessage
    End Enum        

    ''' <summary>
    ''' Stored as an integer under SendType like SMSAction; a missing value reads back as 0, which
    ''' is Allways.
    ''' </summary>
    Public Enum SMSSendType
        Allways
        Never
        WhenDataFound
    End Enum
    
    ''' <summary>
    ''' Byte-backed and held only in memory through TextType; a new instance starts at OriginalText,
    ''' the zero value.
    ''' </summary>
    Public Enum SMSTextType As Byte
        OriginalText
        DataText
    End Enum

    Private m_SCAddress As String
    Private m_SmsOtherEndAddress As String
    Private m_SmsText As String
    Private m_Status As SMSStatus
    Private m_Action As SMSAction
    Private m_SendType As SMSSendType
    Private m_Validity As Short
    Private m_AuthorizationRequired As Boolean
    Private m_CreditsRequired As Boolean
    Private m_WorkAsServer As Boolean
    Private m_Parking As Boolean
    Private m_SMSTextType As SMSTextType
    Private m_ReadSmsPhoneMemory As Boolean
    Private m_InternationalPhoneCode As String
    ''' <summary>
    ''' Loaded once in the constructor and exposed read-only, so it changes only when a new instance
    ''' is created.
    ''' </summary>
    Private m_InternetTimerCheck As Integer

    Public Property Action() As SMSAction
        Get
            Return Me.m_Action
        End Get
        Set(ByVal Value As SMSAction)
            ' The field is assigned before the registry write, so if the write throws, the object
            ' keeps the new value while the registry keeps the old one.
            Me.m_Action = Value
            WritteAction(Value)
        End Set
    End Property

    Public Property Status() As SMSStatus
        Get
            Return Me.m_Status
        End Get
        Set(ByVal Value As SMSStatus)
            ' Changes only in-memory state; nothing is stored.
            Me.m_Status = Value
        End Set
    End Property

    Public Property SendType() As SMSSendType
        Get
            Return Me.m_SendType
        End Get
        Set(ByVal Value As SMSSendType)
            Me.m_SendType = Value
            WritteSendType(Value)
        End Set
    End Property

    Public Property Validity() As Short
        Get
            Return Me.m_Validity
        End Get
        Set(ByVal Value As Short)
            Me.m_Validity = Value
            WritteValidity(Value)
        End Set
    End Property

    Public Property AuthorizationRequired() As Boolean
        Get
            Return Me.m_AuthorizationRequired
        End Get
        Set(ByVal Value As Boolean)
            Me.m_AuthorizationRequired = Value
            WritteAuthorizationRequired(Value)
        End Set
    End Property

    Public Property CreditsRequired() As Boolean
        Get
            Return Me.m_CreditsRequired
        End Get
        Set(ByVal Value As Boolean)
            Me.m_CreditsRequired = Value
            WritteCreditsRequired(Value)
        End Set
    End Property

    Public ReadOnly Property TypeUnicode() As Boolean
        Get
            ' Always reports True; no field or registry value backs it.
            Return True
        End Get
    End Property

    Public Property SCAddress() As String
        Get
            Return Me.m_SCAddress
        End Get
        Set(ByVal Value As String)
            ' SCAddress, SmsOtherEndAddress and SmsText are plain in-memory values with no
            ' registry backing.
            Me.m_SCAddress = Value
        End Set
    End Property

    Public Property SmsOtherEndAddress() As String
        Get
            Return Me.m_SmsOtherEndAddress
        End Get
        Set(ByVal Value As String)
            Me.m_SmsOtherEndAddress = Value
        End Set
    End Property

    Public Property SmsText() As String
        Get
            Return Me.m_SmsText
        End Get
        Set(ByVal Value As String)
            Me.m_SmsText = Value
        End Set
    End Property

    Public Property WorkAsServer() As Boolean
        Get
            Return Me.m_WorkAsServer
        End Get
        Set(ByVal Value As Boolean)
            Me.m_WorkAsServer = Value
            WritteWorkAsServer(Value)
        End Set
    End Property

    Public Property Parking() As Boolean
        Get
            Return Me.m_Parking
        End Get
        Set(ByVal Value As Boolean)
            Me.m_Parking = Value
            WritteParking(Value)
        End Set
    End Property

    Public Property TextType() As SMSTextType
        Get
            Return Me.m_SMSTextType
        End Get
        Set(ByVal Value As SMSTextType)
            Me.m_SMSTextType = Value
        End Set
    End Property

    Public Property ReadSmsPhoneMemory() As Boolean
        Get
            Return Me.m_ReadSmsPhoneMemory
        End Get
        Set(ByVal Value As Boolean)
            Me.m_ReadSmsPhoneMemory = Value
            WritteReadSmsPhoneMemory(Value)
        End Set
    End Property

    Public Property InternationalPhoneCode() As String
        Get
            Return Me.m_InternationalPhoneCode
        End Get
        Set(ByVal Value As String)
            Me.m_InternationalPhoneCode = Value
            ' Nothing is checked: an empty string is written as-is and reads back the same as the
            ' missing-value default, while Nothing makes SetValue throw after the field has
            ' already changed.
            WritteInternationalPhoneCode(Value)
        End Set
    End Property

    Public ReadOnly Property InternetTimerCheck() As Integer
        Get
            Return Me.m_InternetTimerCheck
        End Get
    End Property

#Region " Registry Options"

    Private Function fReadAction() As SMSAction
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            ' OpenSubKey opens the key read-only; if the key is absent it returns Nothing, the
            ' GetValue call below then throws, and the Catch supplies the default.
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("Action")
            ' A missing value comes back as Nothing, which CType turns into 0, SendTextMessage,
            ' matching the Catch default; a stored integer outside the enum is returned unchanged.
            Return CType(OBJ, clsSMS.SMSAction)
        Catch
            Return SMSAction.SendTextMessage
        Finally
            ' CloseKey can receive the opened subkey, Nothing when the key is absent, or the
            ' LocalMachine root itself when OpenSubKey threw before the assignment.
            CloseKey(install)
        End Try

    End Function

    Private Function fReadSendType() As SMSSendType
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("SendType")
            ' A missing value gives 0, which is Allways, the same as the Catch default.
            Return CType(OBJ, clsSMS.SMSSendType)
        Catch
            Return SMSSendType.Allways
        Finally
            CloseKey(install)
        End Try

    End Function

    Private Sub WritteAction(ByVal Action As Integer)
        Dim install As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key for writing or creates it, so the first write also creates
        ' the key; without rights to change the local machine hive this throws back to the
        ' property setter.
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        ' Action arrives as Integer, so SetValue stores a DWORD, which GetValue later returns as
        ' an Integer that CType converts back to the enum.
        install.SetValue("Action", Action)
        install.Close()
    End Sub

    Private Sub WritteSendType(ByVal SendType As Integer)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        install.SetValue("SendType", SendType)
        install.Close()
    End Sub

    Private Function fReadAuthorizationRequired() As Boolean
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("Authorization")
            ' A missing value converts to False through CType(Nothing, Boolean), so an absent
            ' value and a failed read agree.
            Return CType(OBJ, Boolean)
        Catch
            Return False
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteAuthorizationRequired(ByVal AuthorizationRequired As Boolean)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        ' A Boolean is not an Integer, so SetValue stores its text form, True or False, which
        ' CType parses back into a Boolean on read.
        install.SetValue("Authorization", AuthorizationRequired)
        install.Close()
    End Sub

    Private Function fReadCreditsRequired() As Boolean
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("Credits")
            Return CType(OBJ, Boolean)
        Catch
            Return False
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteCreditsRequired(ByVal CreditsRequired As Boolean)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        install.SetValue("Credits", CreditsRequired)
        install.Close()
    End Sub

    Private Function fReadValidity() As Short
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("Validity")
            ' The explicit Nothing check is needed because the default is 255 rather than the 0
            ' that CType(Nothing, Short) would give; a missing value reads as 255, while a stored
            ' 167 reads as 167.
            If Not OBJ Is Nothing Then Return CType(OBJ, Short)
            Return 255
        Catch
            Return 255
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteValidity(ByVal Validity As Short)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        ' The Short is stored as text too, so a value outside the Short range entered by other
        ' means makes CType throw on read and fall back to 255.
        install.SetValue("Validity", Validity)
        install.Close()
    End Sub

    Private Function fReadWorkAsServer() As Boolean
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("WorkAsServer")
            ' The default is True both for a missing value and for a read failure, unlike the
            ' False defaults of the authorization and credits flags.
            If Not OBJ Is Nothing Then Return CType(OBJ, Boolean)
            Return True
        Catch
            Return True
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteWorkAsServer(ByVal WorkAsServer As Boolean)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        install.SetValue("WorkAsServer", WorkAsServer)
        install.Close()
    End Sub

    Private Function fReadParking() As Boolean
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS")
            Dim OBJ As Object = install.GetValue("SmsParking")
            ' The value is named SmsParking, not Parking; a missing value means True.
            If Not OBJ Is Nothing Then Return CType(OBJ, Boolean)
            Return True
        Catch
            Return True
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteParking(ByVal Parking As Boolean)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        install.SetValue("SmsParking", Parking)
        install.Close()
    End Sub

    Private Function fReadReadSmsPhoneMemory() As Boolean
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            ' This option and the next two live in the Options subkey, not the main key, so they
            ' are created separately on first write.
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim OBJ As Object = install.GetValue("ReadSmsPhoneMemory")
            If Not OBJ Is Nothing Then Return CType(OBJ, Boolean)
            Return False
        Catch
            Return False
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteReadSmsPhoneMemory(ByVal ReadSmsPhoneMemory As Boolean)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        install.SetValue("ReadSmsPhoneMemory", ReadSmsPhoneMemory)
        install.Close()
    End Sub

    Private Function fReadInternationalPhoneCode() As String
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim OBJ As Object = install.GetValue("InternationalPhoneCode")
            ' A missing value and a failed read both give an empty string, so callers cannot tell
            ' an unset code from one deliberately cleared.
            If Not OBJ Is Nothing Then Return CType(OBJ, String)
            Return ""
        Catch
            Return ""
        Finally
            CloseKey(install)
        End Try
    End Function

    Private Sub WritteInternationalPhoneCode(ByVal InternationalPhoneCode As String)
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        install.SetValue("InternationalPhoneCode", InternationalPhoneCode)
        install.Close()
    End Sub

    Private Function fReadInternetTimerCheck() As Integer
        Dim install As Microsoft.Win32.RegistryKey
        install = Microsoft.Win32.Registry.LocalMachine
        Try
            install = install.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            ' The value name contains spaces and the class never writes it, so the 10000 default
            ' applies until it is set by other means.
            Dim OBJ As Object = install.GetValue("Internet connection timer check")
            If Not OBJ Is Nothing Then Return CType(OBJ, Integer)
            Return 10000
        Catch
            Return 10000
        Finally
            CloseKey(install)
        End Try
    End Function


#End Region

    ''' <summary>
    ''' Each field is read independently, so one missing or unreadable value resets only that field
    ''' to its default; Status, TextType and the three text fields stay at their zero values or
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        Me.m_Action = fReadAction()
        Me.m_SendType = fReadSendType()
        Me.m_Validity = fReadValidity()
        Me.m_AuthorizationRequired = fReadAuthorizationRequired()
        Me.m_CreditsRequired = fReadCreditsRequired()
        Me.m_WorkAsServer = fReadWorkAsServer()
        Me.m_Parking = fReadParking()
        Me.m_ReadSmsPhoneMemory = fReadReadSmsPhoneMemory()
        Me.m_InternationalPhoneCode = fReadInternationalPhoneCode()
        Me.m_InternetTimerCheck = fReadInternetTimerCheck()
    End Sub

    ''' <summary>
    ''' Only ReadSmsPhoneMemory and InternationalPhoneCode are refreshed; every other field keeps
    ''' the value loaded in the constructor or last assigned, even if the registry has changed
    ''' since.
    ''' </summary>
    Public Sub ReReadValues()
        Me.m_ReadSmsPhoneMemory = fReadReadSmsPhoneMemory()
        Me.m_InternationalPhoneCode = fReadInternationalPhoneCode()
    End Sub


End Class
