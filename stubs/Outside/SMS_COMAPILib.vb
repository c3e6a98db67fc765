' Stand-in for SMS_COMAPILib.SMS, the Clickatell SMS gateway's COM API (its enums are 004's
' SMS_COMAPILib.dll). The gateway server can't be had here: the account is kept in
' <program folder>\Gateway\: balance.txt holds the credits left (StartBalance when the file is
' missing); each message sent is appended to outbox.txt as "destination<Tab>from<Tab>parts<Tab>text".
' One credit is taken per message part and destination.
Namespace SMS_COMAPILib

    Public Class SMS
        ' Credits of a new account (no balance.txt yet).
        Private Const StartBalance As Integer = 100

        Public Property smsUNICODE As Boolean
        Public Property smsFROM As String
        Public Property smsMSG_TYPE As eSMSMsgType
        Public Property smsCONCAT As eSMSConcatType
        Public Property smsERROR As eSMSErrors
        Public Property smsERROR_DESC As String

        Private m_Session As String

        Private ReadOnly Property Folder As String
            Get
                Return Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gateway")).FullName
            End Get
        End Property

        Private Function Answer(ByVal Code As eSMSErrors, ByVal Desc As String) As String
            smsERROR = Code
            smsERROR_DESC = Desc
            If Code = eSMSErrors.SMS_ERR_NONE Then Return "OK: " & m_Session
            Return "ERR: " & CInt(Code).ToString("000") & ", " & Desc
        End Function

        Public Function Authenticate(ByVal ApiId As String, ByVal User As String, ByVal Password As String, ByVal UseSession As Boolean) As String
            m_Session = Nothing
            If ApiId = "" Then Return Answer(eSMSErrors.SMS_ERR_INV_APIID, "Invalid API id")
            If User = "" OrElse Password = "" Then Return Answer(eSMSErrors.SMS_ERR_INV_USER_PASSWD, "Invalid username or password")
            m_Session = Guid.NewGuid().ToString("N")
            Return Answer(eSMSErrors.SMS_ERR_NONE, "")
        End Function

        Public Function Ping() As String
            If m_Session Is Nothing Then Return Answer(eSMSErrors.SMS_ERR_MISS_SESSION_ID, "Missing session ID")
            Return Answer(eSMSErrors.SMS_ERR_NONE, "")
        End Function

        Public Function QueryBalance() As String
            Dim file As String = Path.Combine(Folder, "balance.txt")
            If Not IO.File.Exists(file) Then IO.File.WriteAllText(file, StartBalance.ToString())
            Return CInt(IO.File.ReadAllText(file).Trim()).ToString()
        End Function

        ' Hex of the UTF-16 (UCS-2, big-endian) code units, four digits a character, as the gateway takes it.
        Public Function EncodeToUnicode(ByVal Text As String) As String
            Dim sb As New System.Text.StringBuilder
            For Each c As Char In Text
                sb.Append(AscW(c).ToString("X4"))
            Next
            Return sb.ToString()
        End Function

        Public Sub SendMsg(ByVal UseSession As Boolean, ByVal Text As String, ByVal Destinations As String)
            Dim err As eSMSErrors = eSMSErrors.SMS_ERR_NONE
            Dim dests() As String = Split(Destinations, ",")
            Dim chars As Integer = If(smsUNICODE, Len(Text) \ 4, Len(Text))
            Dim parts As Integer = CInt(Math.Ceiling(chars / If(smsUNICODE, 70, 160)))
            Dim balance As Integer = CInt(QueryBalance())
            If m_Session Is Nothing Then
                err = eSMSErrors.SMS_ERR_MISS_SESSION_ID
            ElseIf chars = 0 Then
                err = eSMSErrors.SMS_ERR_EMPTY_MESSAGE
            ElseIf Array.Exists(dests, Function(d) Trim(d) = "") Then
                err = eSMSErrors.SMS_ERR_INV_DEST_ADDR
            ElseIf parts > Math.Max(1, CInt(smsCONCAT)) Then
                err = eSMSErrors.SMS_ERR_MAX_PARTS_EXCEEDED
            ElseIf parts * dests.Length > balance Then
                err = eSMSErrors.SMS_ERR_NO_CREDIT_LEFT
            End If
            If err <> eSMSErrors.SMS_ERR_NONE Then
                Answer(err, [Enum].GetName(GetType(eSMSErrors), err))
                Throw New InvalidOperationException(smsERROR_DESC)
            End If
            If smsUNICODE Then
                Dim sb As New System.Text.StringBuilder
                For i As Integer = 0 To chars - 1
                    sb.Append(ChrW(Convert.ToInt32(Text.Substring(i * 4, 4), 16)))
                Next
                Text = sb.ToString()
            End If
            For Each d As String In dests
                IO.File.AppendAllText(Path.Combine(Folder, "outbox.txt"), Trim(d) & vbTab & smsFROM & vbTab & parts & vbTab & Text & vbCrLf)
            Next
            IO.File.WriteAllText(Path.Combine(Folder, "balance.txt"), (balance - parts * dests.Length).ToString())
            Answer(eSMSErrors.SMS_ERR_NONE, "")
        End Sub
    End Class

End Namespace
