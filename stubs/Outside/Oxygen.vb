' Stand-in for the Oxygen phone component (Oxygen.Mobile / MobileClass, a COM device SDK for
' Nokia phones on a serial port), which can't be had here. It simulates one phone per port in
' <program folder>\Phones\COM<n>\: inbox\ holds the incoming messages, one file each (first line
' the sender's number, the rest the text); every message sent is appended to sent.txt as
' "number<Tab>text". Phone details (name, levels, IMEI...) are fixed values of this simulated device.

Namespace Oxygen

    Public Enum TMState
        msClosed = 0
        msOpened = 1
    End Enum

    Public Class Mobile
        Public Property AutoDeleteMessages As Boolean
        Public Property AutoDeleteReports As Boolean
        Public Property ConnectionWaitTime As Integer
        Public Property ComNumber As Integer
        Public Property ConnectionMode As Integer
        Public Property SMSCenterNumber As String
        Public ReadOnly Property State As TMState
        Public ReadOnly Property LastConnectionError As Integer
        Public ReadOnly Property MSGType As Integer
        Public ReadOnly Property MSGPhoneNumber As String
        Public ReadOnly Property MSGText As String

        Public ReadOnly Property PhoneName As String = "6310i"
        Public ReadOnly Property PhoneType As String = "NPL-1"
        Public ReadOnly Property IMEI As String = "350000000000001"
        Public ReadOnly Property HW As String = "0800"
        Public ReadOnly Property SW As String = "V 5.50"
        Public ReadOnly Property SWDate As String = "25-02-03"
        Public ReadOnly Property SIMCapacity As Integer = 30
        Public ReadOnly Property PhoneCapacity As Integer = 150
        Public ReadOnly Property SIMBusy As Integer = 0
        Public ReadOnly Property SignalLevel As Integer = 75
        Public ReadOnly Property BatteryLevel As Integer = 90

        Private m_Locations As New Dictionary(Of Integer, String)

        Private ReadOnly Property PortFolder As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Phones", "COM" & ComNumber)
            End Get
        End Property

        ' The messages now in the inbox (phone memory).
        Public ReadOnly Property PhoneBusy As Integer
            Get
                If _State = TMState.msClosed Then Return 0
                Return Directory.GetFiles(Path.Combine(PortFolder, "inbox")).Length
            End Get
        End Property

        ' 1: no port given.
        Public Function Open() As Boolean
            If ComNumber <= 0 Then
                _LastConnectionError = 1
                Return False
            End If
            Directory.CreateDirectory(Path.Combine(PortFolder, "inbox"))
            _LastConnectionError = 0
            _State = TMState.msOpened
            Return True
        End Function

        Public Sub Close()
            _State = TMState.msClosed
        End Sub

        Public Function GetDefaultSMSCenterNumber() As String
            Return "+15550000100"
        End Function

        ' Comma-separated locations of the inbox messages, numbered from 1 in file-name order.
        Public ReadOnly Property MessageLocations As String
            Get
                m_Locations.Clear()
                If _State = TMState.msClosed Then Return ""
                Dim files() As String = Directory.GetFiles(Path.Combine(PortFolder, "inbox"))
                Array.Sort(files, StringComparer.Ordinal)
                For i As Integer = 0 To files.Length - 1
                    m_Locations(i + 1) = files(i)
                Next
                Return String.Join(",", m_Locations.Keys)
            End Get
        End Property

        Public Function ReadSMSMessage(ByVal Location As Integer) As Boolean
            If _State = TMState.msClosed OrElse Not m_Locations.ContainsKey(Location) OrElse Not File.Exists(m_Locations(Location)) Then Return False
            Dim lines() As String = File.ReadAllLines(m_Locations(Location))
            If lines.Length = 0 Then Return False
            _MSGType = 0
            _MSGPhoneNumber = lines(0).Trim()
            _MSGText = String.Join(vbCrLf, lines, 1, lines.Length - 1)
            If AutoDeleteMessages Then File.Delete(m_Locations(Location))
            Return True
        End Function

        Public Sub DeleteSMSMessage(ByVal Location As Integer)
            If _State <> TMState.msClosed AndAlso m_Locations.ContainsKey(Location) Then File.Delete(m_Locations(Location))
        End Sub

        Public Function SendSMSMessage(ByVal Number As String, ByVal Text As String, ByVal Validity As Integer, ByVal StatusReport As Boolean, ByVal Unicode As Boolean, ByVal UserData As String) As Boolean
            If _State = TMState.msClosed OrElse Number = "" Then Return False
            File.AppendAllText(Path.Combine(PortFolder, "sent.txt"), Number & vbTab & Text & vbCrLf)
            Return True
        End Function

        Public Function SendConcatenatedSMSMessage(ByVal Number As String, ByVal Text As String, ByVal Validity As Integer, ByVal StatusReport As Boolean, ByVal Unicode As Boolean) As Boolean
            Return SendSMSMessage(Number, Text, Validity, StatusReport, Unicode, "")
        End Function

        Public Function SendNewsFlashMessage(ByVal Number As String, ByVal Text As String, ByVal Validity As Integer, ByVal StatusReport As Boolean, ByVal Unicode As Boolean) As Boolean
            Return SendSMSMessage(Number, Text, Validity, StatusReport, Unicode, "")
        End Function
    End Class

    Public Class MobileClass
        Inherits Mobile
    End Class

End Namespace
