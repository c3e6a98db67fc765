Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports SMSReciever

''' <summary>
''' Receiving: messages in COM1's inbox or in a POP3 mailbox (a server run in the test) are logged,
''' counted, carried out as admin/user commands or answered from the data.
''' </summary>
Public Class ReceivingTests
    Implements IDisposable

    Private Const Key As String = "Software\PriroRio\SchoolSMS"
    Private Shared ReadOnly Com1 As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Phones", "COM1")
    Private frm As frmSMSReciever

    ' Ann (+111) is authorized with one credit, Ben (+222) is not; +555 has an answer but no entry.
    Public Sub New()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Close() ' a window another test left connected would read COM1's inbox too
        Next
        NewTrial()
        TestDatabase.Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name,Authorized,Credits,Email) VALUES ('+111','Ann',1,1,'ann@school.test'),('+222','Ben',0,0,NULL)")
        TestDatabase.Execute("INSERT INTO tblSMSRS VALUES ('+111','CODE12','Grade A'),('+222','CODE12','Grade B'),('+555','CODE12','Grade C')")
        Registry.LocalMachine.DeleteSubKeyTree(Key & "\Options\InfoSMS", False)
        Registry.LocalMachine.DeleteSubKeyTree(Key & "\Database\DataReceiveSend", False)
        SetValues("SmsParking", False, "WorkAsServer", True, "SendType", 0, "Authorization", False, "Credits", False,
                  "Connection1\Phone connection timer check", 100, "Connection1\Mail timer check", 100,
                  "Options\ReadSmsPhoneMemory", False, "Options\Auto connect Conn1", False, "Options\Auto connect Conn2", False,
                  "AdminCtrl\Enabled", PrivateKey.Encrypt("True"), "AdminCtrl\PhoneNo", PrivateKey.Encrypt("+999"), "UsersCtrl\Enabled", PrivateKey.Encrypt("True"))
        If IO.Directory.Exists(Com1) Then IO.Directory.Delete(Com1, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If frm IsNot Nothing Then frm.Close()
        Registry.LocalMachine.DeleteSubKeyTree(Key & "\Database\DataReceiveSend", False)
    End Sub

    ' Pairs of "subkey\name" (under SchoolSMS) and value.
    Private Shared Sub SetValues(ByVal ParamArray pairs() As Object)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Dim cut As Integer = CStr(pairs(i)).LastIndexOf("\"c)
            Registry.LocalMachine.CreateSubKey(Key & If(cut < 0, "", "\" & CStr(pairs(i)).Substring(0, cut))).SetValue(CStr(pairs(i)).Substring(cut + 1), pairs(i + 1))
        Next
    End Sub

    ' School SMS with these settings, connection 1 opened on COM1's phone to receive and send.
    Private Sub Connect(ByVal ParamArray settings() As Object)
        SetValues(settings)
        frm = StartMain()
        frm.txtPort.Text = "1"
        frm.cboConnectionMode.SelectedIndex = 0
        frm.cboConn1WorkAs.SelectedIndex = 1
        frm.btnConnect.PerformClick()
    End Sub

    Private Shared Function Inbox(ByVal number As String, ByVal text As String) As String
        Dim file As String = IO.Path.Combine(Com1, "inbox", Date.Now.Ticks & ".txt")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, number & vbCrLf & text)
        Return file
    End Function

    ' Everything the phone sent so far, "number text" lines joined by "|".
    Private Shared Function Sent() As String
        Dim file As String = IO.Path.Combine(Com1, "sent.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim().Replace(vbTab, " ").Replace(vbCrLf, "|"), "")
    End Function

    ' Drops the message into the inbox and lets School SMS run until it has read it; returns what it sent.
    Private Shared Function Receive(ByVal number As String, ByVal text As String) As String
        Dim before As String = Sent()
        Dim file As String = Inbox(number, text)
        Pump(Function() Not IO.File.Exists(file))
        Return Sent().Substring(before.Length).TrimStart("|"c)
    End Function

    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(20)
        Do Until done() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function Rows(ByVal sql As String) As String
        Return String.Join("|", TestDatabase.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Function

    ' A server on 127.0.0.25:port (apart from other servers on 127.0.0.1) that greets, answers each line with reply(line) (Nothing: no answer)
    ' and closes after QUIT.
    Private Shared Function Serve(ByVal port As Integer, ByVal greeting As String, ByVal reply As Func(Of String, String)) As Net.Sockets.TcpListener
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Parse("127.0.0.25"), port)
        listener.Start()
        Dim t As New Threading.Thread(
            Sub()
                Try
                    Do
                        Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient(), r As New IO.StreamReader(client.GetStream()), w As New IO.StreamWriter(client.GetStream())
                            w.NewLine = vbCrLf
                            w.AutoFlush = True
                            w.WriteLine(greeting)
                            Dim line As String = r.ReadLine()
                            Do While line IsNot Nothing
                                Dim answer As String = reply(line)
                                If answer IsNot Nothing Then w.WriteLine(answer)
                                If line.ToUpper.StartsWith("QUIT") Then Exit Do
                                line = r.ReadLine()
                            Loop
                        End Using
                    Loop
                Catch
                End Try
            End Sub)
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    ' An SMTP server on 127.0.0.25:25 that keeps the mails it is given in outbox.
    Private Shared Function ServeSmtp(ByVal outbox As Text.StringBuilder) As Net.Sockets.TcpListener
        Dim inData As Boolean
        Return Serve(25, "220 test", Function(line)
                                         If inData Then
                                             inData = line <> "."
                                             outbox.AppendLine(line)
                                             Return If(inData, Nothing, "250 OK")
                                         End If
                                         inData = line.StartsWith("DATA")
                                         Return If(inData, "354 go on", If(line.StartsWith("QUIT"), "221 bye", "250 OK"))
                                     End Function)
    End Function

    <Fact>
    Public Sub AMessageOnThePhoneIsAnsweredFromTheData()
        Connect()
        Assert.Equal("+111 Grade A", Receive("+111", "code12"))
        Assert.Equal("+111 Data Not found!", Receive("+111", "CODE99"))
        Assert.Equal("1 +111 code12|2 +111 Grade A|1 +111 CODE99|3 +111 CODE99|2 +111 Data Not found!",
                     Rows("SELECT MessageType,MessageFromTo,MessageText FROM tblSMSdata ORDER BY [index]"))
        Assert.Equal("2 2 1", frm.sbpReceived.Text & " " & frm.sbpSent.Text & " " & frm.sbpInfo.Text)
        Assert.Equal("CODE99", frm.lvwInfoMonitor.Items(0).SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub ReadPhoneMemoryHandlesTheStoredMessages()
        ' At connect, by the option; then by the link (the phone is not checked in between).
        Inbox("+111", "CODE12")
        Connect("Options\ReadSmsPhoneMemory", True, "Connection1\Phone connection timer check", 600000)
        Assert.Equal("+111 Grade A", Sent())
        Inbox("+222", "CODE12")
        ClickLink(frm.LinklblReReadPhoneSms)
        Assert.Equal("+111 Grade A|+222 Grade B", Sent())
        Assert.Equal("2", frm.sbpReceived.Text)
    End Sub

    <Fact>
    Public Sub AMailToTheMailboxIsAnsweredByMail()
        Dim mailbox As New List(Of String) From {"From: Ann Kovac <ann@school.test>" & vbCrLf & "Subject: marks" & vbCrLf & vbCrLf & "CODE12"}
        Dim outbox As New Text.StringBuilder
        Dim pop3 As Net.Sockets.TcpListener = Serve(1110, "+OK", Function(line)
                                                                    Dim arg() As String = line.Split(" "c)
                                                                    Select Case arg(0)
                                                                        Case "STAT" : Return "+OK " & mailbox.Count & " 0"
                                                                        Case "RETR" : Return "+OK" & vbCrLf & mailbox(CInt(arg(1)) - 1) & vbCrLf & "."
                                                                        Case "DELE" : mailbox(CInt(arg(1)) - 1) = ""
                                                                        Case "QUIT" : mailbox.RemoveAll(Function(m) m = "")
                                                                    End Select
                                                                    Return "+OK"
                                                                End Function)
        Dim smtp As Net.Sockets.TcpListener = ServeSmtp(outbox)
        Try
            SetValues("MailInfo\Pop3Server", "127.0.0.25", "MailInfo\Pop3Port", 1, "MailInfo\Pop3UserName", "school", "MailInfo\Pop3Password", PrivateKey.Encrypt("secret"),
                      "MailInfo\ConnName", "dial-up", "MailInfo\SmtpServer", "127.0.0.25", "MailInfo\Subject", "School SMS", "MailInfo\From", "sms@school.test")
            frm = StartMain()
            frm.cboConnectionMode2.SelectedIndex = 6
            frm.btnConnect2.PerformClick()
            frm.cboConnectionMode.SelectedIndex = 5
            frm.txtPop3ServerPort.Text = "1110"
            frm.btnConnect.PerformClick()
            Pump(Function() mailbox.Count = 0)
            Assert.Empty(mailbox)
            Assert.Contains("ann@school.test", outbox.ToString)
            Assert.Contains("Grade A", outbox.ToString)
            Assert.Equal("1 +111 CODE12|2 ann@school.test Grade A", Rows("SELECT MessageType,MessageFromTo,MessageText FROM tblSMSdata ORDER BY [index]"))
            Assert.Equal("1", frm.sbpReceived.Text)
        Finally
            pop3.Stop()
            smtp.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub AnSmsIsAnsweredByMailToTheSendersAddress()
        Dim outbox As New Text.StringBuilder
        Dim smtp As Net.Sockets.TcpListener = ServeSmtp(outbox)
        Try
            SetValues("MailInfo\SmtpServer", "127.0.0.25", "MailInfo\From", "sms@school.test", "MailInfo\ConnName", "dial-up")
            Connect()
            frm.cboConnectionMode2.SelectedIndex = 6
            frm.btnConnect2.PerformClick()
            Inbox("+111", "CODE12")
            Pump(Function() outbox.ToString.Contains("Grade A"))
            Assert.Contains("To: <ann@school.test>", outbox.ToString)
        Finally
            smtp.Stop()
        End Try
    End Sub

    ' The rules' start texts in action order; each command is sent from the sender and then the query's rows are compared.
    Private Sub Commands(ByVal table As String, ByVal starts As String, ByVal sender As String, ByVal query As String, ByVal ParamArray steps() As String)
        For Each start As String In starts.Split(" "c)
            TestDatabase.Execute("INSERT INTO " & table & " VALUES (?,?)", start, Array.IndexOf(starts.Split(" "c), start))
        Next
        Connect()
        For i As Integer = 0 To steps.Length - 1 Step 2
            Assert.Equal("", Receive(sender, steps(i)))
            Assert.Equal(steps(i + 1), Rows(query))
        Next
    End Sub

    <Fact>
    Public Sub EachAdminCommandChangesItsTable()
        Commands("tblAdminControl", "ADDANS CHGANS DELANS ADDNO AUTH MANY DELNO", "+999",
                 "SELECT TelNo,SMSRecieve,SMSSend FROM tblSMSRS WHERE TelNo = '+999' UNION ALL SELECT TelNo,Name,(Authorized+0) || (SMS2Meny+0) FROM tblSMSTelNo WHERE TelNo = '+333'",
                 "ADDANS CODE7;Well done", "+999 CODE7 Well done", "CHGANS CODE7;Better", "+999 CODE7 Better", "DELANS CODE7", "",
                 "ADDNO +333;Cid", "+333 Cid 00", "AUTH +333;1", "+333 Cid 10", "MANY +333;1", "+333 Cid 11", "DELNO +333", "")
        Assert.Equal("7 7", frm.sbpAdmin.Text & " " & Rows("SELECT COUNT(*) FROM tblSMSdata WHERE MessageType = 5"))
    End Sub

    <Fact>
    Public Sub EachUserCommandChangesTheSendersEntry()
        Commands("tblUsersControl", "REG NAME MANY UNREG", "+444", "SELECT TelNo,Name,SMS2Meny+0 FROM tblSMSTelNo WHERE TelNo = '+444'",
                 "REG Dan", "+444 Dan 0", "NAME Don", "+444 Don 0", "MANY 1", "+444 Don 1", "UNREG", "")
        Assert.Equal("4 4", frm.sbpUser.Text & " " & Rows("SELECT COUNT(*) FROM tblSMSdata WHERE MessageType = 6"))
    End Sub

    <Fact>
    Public Sub AnAdminCommandFromAnotherNumberIsAnOrdinaryMessage()
        TestDatabase.Execute("INSERT INTO tblAdminControl VALUES ('ADDANS',0)")
        Connect()
        Assert.Equal("+111 Data Not found!", Receive("+111", "ADDANS CODE7;Well done"))
        Assert.Equal("0 1", Rows("SELECT COUNT(*) FROM tblSMSRS WHERE SMSRecieve = 'CODE7'") & " " & frm.sbpInfo.Text)
    End Sub

    <Fact>
    Public Sub WithAuthorizationRequiredOnlyAuthorizedNumbersGetTheAnswer()
        Connect("Authorization", True)
        Assert.Equal("+111 Grade A", Receive("+111", "CODE12"))
        Assert.Equal("+222 Authorization failure!", Receive("+222", "CODE12"))
        Assert.Equal("+555 User not registered!", Receive("+555", "CODE12"))
    End Sub

    <Fact>
    Public Sub WithCreditsRequiredEachAnswerTakesACredit()
        Connect("Credits", True)
        Assert.Equal("+111 Grade A", Receive("+111", "CODE12"))
        Assert.Equal("0", Rows("SELECT Credits FROM tblSMSTelNo WHERE TelNo = '+111'"))
        Assert.Equal("+111 No credits left!", Receive("+111", "CODE12"))
    End Sub

    <Theory>
    <InlineData(0, "+111 Grade A|+111 Data Not found!")>
    <InlineData(1, "|")>
    <InlineData(2, "+111 Grade A|")>
    Public Sub TheSendTypeSaysWhichAnswersGoOut(ByVal sendType As Integer, ByVal expected As String)
        Connect("SendType", sendType)
        Assert.Equal(expected, Receive("+111", "CODE12") & "|" & Receive("+111", "CODE99"))
        Assert.Equal("2 1", frm.sbpReceived.Text & " " & frm.sbpInfo.Text)
    End Sub

    <Fact>
    Public Sub WithAnExternalDatabaseTheAnswerComesFromIt()
        Dim external As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReceivingExternal.mdb")
        IO.File.Delete(external)
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & external), cmd As Mono.Data.Sqlite.SqliteCommand = conn.CreateCommand()
            conn.Open()
            cmd.CommandText = "CREATE TABLE Marks (Phone TEXT, Code TEXT, Mark TEXT); INSERT INTO Marks VALUES ('+111','CODE12','Mark 5')"
            cmd.ExecuteNonQuery()
        End Using
        Connect("Database\DataReceiveSend\Type", 1, "Database\DataReceiveSend\Path", external, "Database\DataReceiveSend\ReceiveString", "Code",
                "Database\DataReceiveSend\ConnectionString", "SELECT Phone,Code,Mark FROM Marks WHERE (Phone = ?)")
        Assert.Equal("+111 Mark 5", Receive("+111", "CODE12"))
    End Sub

End Class
