Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports SMSReciever

''' <summary>Connections and sending (issue 10): the phone, gateway and SMTP stand-ins, driven through the main window.</summary>
Public Class SendingTests
    Implements IDisposable

    Private Shared Function Folder(ByVal ParamArray parts As String()) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, IO.Path.Combine(parts))
    End Function

    Private Shared Function Sent(ByVal port As Integer) As String
        Dim file As String = Folder("Phones", "COM" & port, "sent.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    Private Shared Function Outbox() As String
        Return IO.File.ReadAllText(Folder("Gateway", "outbox.txt"))
    End Function

    Private Shared Function Logged(ByVal type As Integer) As String
        Return String.Join("|", TestDatabase.Query("SELECT MessageFromTo || ':' || MessageText FROM tblSMSdata WHERE MessageType = ? ORDER BY [index]", type).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Function

    ''' <summary>A fresh database, phones and gateway account, and the main window as Main creates it.</summary>
    Private Shared Function Start(Optional ByVal timerEnabled As Boolean = False, Optional ByVal sql As String = "", Optional ByVal values As Object() = Nothing) As frmSMSReciever
        NewTrial()
        TestDatabase.Fresh()
        If sql <> "" Then TestDatabase.Execute(sql, If(values, {}))
        For Each d As String In {"Phones", "Gateway"}
            If IO.Directory.Exists(Folder(d)) Then IO.Directory.Delete(Folder(d), True)
        Next
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        For Each name As String In {"Credits", "Authorization"}
            key.SetValue(name, False)
        Next
        key.SetValue("SmsParking", True)
        key.SetValue("Action", 0)
        Dim options As RegistryKey = key.CreateSubKey("Options")
        options.SetValue("Auto connect Conn1", False)
        options.SetValue("Auto connect Conn2", False)
        options.SetValue("InternationalPhoneCode", "")
        options.SetValue("Internet connection timer check", 300)
        key.CreateSubKey("Connection1").SetValue("SMS Parking timer", 300)
        key.CreateSubKey("Connection2").SetValue("Phone connection timer check", 1000)
        key.CreateSubKey("Timer").SetValue("Enabled", PrivateKey.Encrypt(CStr(timerEnabled)))
        Return StartMain()
    End Function

    ''' <summary>Takes away the timings and the timer switch that Start set, for the other tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")
        key.CreateSubKey("Options").DeleteValue("Internet connection timer check", False)
        key.CreateSubKey("Connection1").DeleteValue("SMS Parking timer", False)
        key.CreateSubKey("Connection2").DeleteValue("Phone connection timer check", False)
        key.CreateSubKey("Timer").DeleteValue("Enabled", False)
    End Sub

    Private Shared Sub Phone1(ByVal frm As frmSMSReciever, Optional ByVal mode As Integer = 0)
        frm.cboConnectionMode.SelectedIndex = mode
        frm.cboConn1WorkAs.SelectedIndex = 1
        frm.txtPort.Text = "1"
        frm.btnConnect.PerformClick()
    End Sub

    ''' <summary>Connection 2 as 1 phone (COM2), 2 the gateway, 3 SMTP on 127.0.0.1.</summary>
    Private Shared Sub Connect2(ByVal frm As frmSMSReciever, ByVal workAs As Integer)
        frm.cboConn2WorkAs.SelectedIndex = workAs
        frm.txtPort2.Text = "2"
        frm.txtApiId.Text = "3001"
        frm.txtAccount.Text = "school"
        frm.txtPassword.Text = "secret"
        frm.txtFrom.Text = "School"
        frm.txtMailServerName.Text = "dialup"
        frm.txtMailSmtpServer.Text = "127.0.0.1"
        frm.txtMailSubject.Text = "SMS"
        frm.txtMailFrom.Text = "sms@school.test"
        frm.btnConnect2.PerformClick()
    End Sub

    Private Shared Sub Send(ByVal frm As frmSMSReciever, ByVal number As String, ByVal text As String)
        frm.txtOtherEndAddress.Text = number
        frm.txtTekst.Text = text
        frm.btnSendSMS.PerformClick()
    End Sub

    Private Shared Function Last(ByVal frm As frmSMSReciever) As String
        Return frm.lvwAppMessages.Items(0).SubItems(1).Text
    End Function

    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 15)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do Until done() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(done())
    End Sub

    ''' <summary>Runs act while the dialogs it opens are answered: Yes, and in frmSend2Many every number.</summary>
    Private Shared Sub Answering(ByVal act As Action)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If TypeOf f Is frmSend2Many Then
                                           Dim s As frmSend2Many = CType(f, frmSend2Many)
                                           s.btnSMSPNSelAll.PerformClick()
                                           s.btnAdd.PerformClick()
                                           s.btnOK.PerformClick()
                                       ElseIf f.Modal Then
                                           f.DialogResult = DialogResult.Yes
                                       End If
                                   Next
                               End Sub
            t.Start()
            act()
        End Using
    End Sub

    ''' <summary>A small SMTP server on 127.0.0.1:25 that keeps the whole dialogue.</summary>
    Private Class SmtpServer
        Implements IDisposable
        Private ReadOnly Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 25)
        Private ReadOnly Log As New Text.StringBuilder

        Public Sub New()
            Listener.Start()
            Dim t As New Threading.Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start()
        End Sub

        Public ReadOnly Property Dialogue As String
            Get
                SyncLock Log
                    Return Log.ToString()
                End SyncLock
            End Get
        End Property

        Private Sub Serve()
            Try
                Do
                    Using c As Net.Sockets.TcpClient = Listener.AcceptTcpClient(), r As New IO.StreamReader(c.GetStream()), w As New IO.StreamWriter(c.GetStream())
                        w.AutoFlush = True
                        w.Write("220 test" & vbCrLf)
                        Dim data As Boolean = False
                        Dim l As String = r.ReadLine()
                        Do Until l Is Nothing
                            SyncLock Log
                                Log.AppendLine(l)
                            End SyncLock
                            If data Then
                                If l = "." Then data = False : w.Write("250 ok" & vbCrLf)
                            ElseIf l.StartsWith("DATA") Then
                                data = True : w.Write("354 go" & vbCrLf)
                            ElseIf l.StartsWith("QUIT") Then
                                w.Write("221 bye" & vbCrLf) : Exit Do
                            Else
                                w.Write("250 ok" & vbCrLf)
                            End If
                            l = r.ReadLine()
                        Loop
                    End Using
                Loop
            Catch
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Listener.Stop()
        End Sub
    End Class

    <Fact>
    Public Sub Connection1ConnectsAndDisconnectsInEachPhoneMode()
        Dim frm As frmSMSReciever = Start()
        Try
            For mode As Integer = 0 To 4
                Phone1(frm, mode)
                Assert.Equal(Text("strOpenedConn1"), Last(frm))
                Assert.True(frm.btnDisconnect.Enabled And frm.tServer.Enabled And frm.LinklblReadInfo.Enabled)
                Assert.Equal({"NOKIA", "6310i", "75%", "90%"}, {frm.lblPhoneName.Text, frm.lblModel.Text, frm.lblSignal.Text, frm.lblBattery.Text})
                frm.btnDisconnect.PerformClick()
                Assert.Equal(Text("strClosedConn1"), Last(frm))
                Assert.False(frm.tServer.Enabled Or frm.btnDisconnect.Enabled)
                Assert.Equal("", frm.lblModel.Text)
            Next
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Connection2ConnectsAndDisconnectsAsPhoneGatewayAndSmtp()
        Dim frm As frmSMSReciever = Start()
        Try
            Connect2(frm, 1)
            Assert.Equal("6310i", frm.lblModel2.Text)
            Assert.True(frm.tServer2.Enabled)
            Assert.Equal(1000, frm.tServer2.Interval)
            frm.btnDisconnect2.PerformClick()
            Assert.False(frm.tServer2.Enabled)
            Assert.Equal(Text("strClosedConn2"), Last(frm))

            Connect2(frm, 2)
            Dim texts As String() = frm.lvwAppMessages.Items.Cast(Of ListViewItem).Take(3).Select(Function(i) i.SubItems(1).Text).ToArray()
            Assert.Equal({Text("strOpenedConn2"), Text("strPingOk"), Text("strClickatellCredLeft") & "100"}, texts)
            Assert.True(frm.tInetConn.Enabled And frm.btnDisconnect2.Enabled)
            Assert.Equal(PrivateKey.Encrypt("secret"), Registry.LocalMachine.OpenSubKey("Software\PriroRio\SchoolSMS\SMScInfo").GetValue("Password"))
            Assert.Equal("secret", New clsConnection2().SmscPassword)
            frm.btnDisconnect2.PerformClick()
            Assert.False(frm.tInetConn.Enabled Or frm.btnDisconnect2.Enabled)
            IO.File.WriteAllText(Folder("Gateway", "balance.txt"), "none")
            Connect2(frm, 2)
            Assert.False(frm.tInetConn.Enabled Or frm.btnDisconnect2.Enabled)
            Assert.True(frm.btnConnect2.Enabled)

            Connect2(frm, 3)
            Assert.Equal(Text("strOpenedConn2"), Last(frm))
            Assert.Equal("127.0.0.1", Registry.LocalMachine.OpenSubKey("Software\PriroRio\SchoolSMS\MailInfo").GetValue("SmtpServer"))
            frm.btnDisconnect2.PerformClick()
            Assert.Equal(Text("strClosedConn2"), Last(frm))
            Assert.True(frm.btnConnect2.Enabled)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SendGoesOutOnEverySendingConnectionAndIsLoggedAndCounted()
        Dim frm As frmSMSReciever = Start()
        Try
            Phone1(frm)
            Connect2(frm, 2)
            Send(frm, "5551234", "Hello")
            Assert.Equal("5551234" & vbTab & "Hello" & vbCrLf, Sent(1))
            Assert.Equal("5551234" & vbTab & "School" & vbTab & "1" & vbTab & "Hello" & vbCrLf, Outbox())
            Assert.Equal("99", IO.File.ReadAllText(Folder("Gateway", "balance.txt")))
            Assert.Equal("5551234:Hello", Logged(2))
            Assert.Equal("1", frm.sbpSent.Text)
            Assert.Equal("Hello", frm.lvwServerMonitor.Items(0).SubItems(3).Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SendToManySendsOneSmsEachOnAPhoneAndOneJoinedSendOnTheGateway()
        Dim frm As frmSMSReciever = Start()
        Try
            TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo, Name) VALUES ('111', 'Ann'), ('222', 'Bob')")
            Phone1(frm)
            frm.txtTekst.Text = "School closed"
            Answering(AddressOf frm.btnSendSMS2Meny.PerformClick)
            Assert.Equal("111" & vbTab & "School closed" & vbCrLf & "222" & vbTab & "School closed" & vbCrLf, Sent(1))

            Connect2(frm, 2)
            frm.txtTekst.Text = "Exams"
            Answering(AddressOf frm.btnSendSMS2Meny.PerformClick)
            Assert.Equal("111,222:Exams", Logged(2).Split("|"c).Last())
            Assert.Equal(4, IO.File.ReadAllLines(Folder("Gateway", "outbox.txt")).Length)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AFailedSendIsParkedAndTheNextTickSendsItOnceAConnectionIsUp()
        Dim frm As frmSMSReciever = Start()
        Try
            Send(frm, "5551234", "First")
            Send(frm, "5551234", "Second")
            Assert.Equal({"2", "2"}, {frm.sbpFailed.Text, frm.sbpParked.Text})
            frm.mnuParkedSMSDel.PerformClick()
            Assert.Equal("0", frm.sbpParked.Text)
            Send(frm, "5551234", "Third")
            Assert.Equal({"3", "1"}, {frm.sbpFailed.Text, frm.sbpParked.Text})
            Phone1(frm)
            WaitFor(Function() Sent(1) <> "")
            Assert.Equal("5551234" & vbTab & "Third" & vbCrLf, Sent(1))
            WaitFor(Function() frm.sbpParked.Text = "0")
            Assert.Equal("1", frm.sbpSent.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DueTimerEntriesGoOutInDateOrderAsTextOrAsTheAnswerFromTheData()
        Dim due As Date = Date.Now.AddSeconds(9)
        Dim frm As frmSMSReciever = Start(True, "INSERT INTO tblSMSRS VALUES ('111', 'grades', 'A, B, A'); INSERT INTO tblSMSTimer VALUES (?, '222', 'Trip at 8', 0), (?, '111', 'grades', 1)",
                                          {due.AddSeconds(1).ToString("yyyy-MM-dd HH:mm:ss"), due.ToString("yyyy-MM-dd HH:mm:ss")})
        Try
            Assert.True(frm.tSmsTimer.Enabled)
            Phone1(frm)
            WaitFor(Function() Sent(1).Contains("222"), 20)
            Assert.Equal("111" & vbTab & "A, B, A" & vbCrLf & "222" & vbTab & "Trip at 8" & vbCrLf, Sent(1))
            Assert.Equal(0, TestDatabase.Query("SELECT * FROM tblSMSTimer").Rows.Count)
            Assert.False(frm.tSmsTimer.Enabled)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheDialUpWatchdogRedialsADroppedLinkAndStopsOnDisconnect()
        Dim frm As frmSMSReciever = Start()
        Try
            Connect2(frm, 3)
            Dim link As Object = Field(frm, "InetConnection")
            link.HangUp()
            WaitFor(Function() link.IsConnected)
            Assert.True(frm.tInetConn.Enabled)
            frm.btnDisconnect2.PerformClick()
            Assert.False(frm.tInetConn.Enabled Or link.IsConnected)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Connection2EndsWhenItsPhoneHasClosed()
        Dim frm As frmSMSReciever = Start()
        Try
            Connect2(frm, 1)
            Field(frm, "Mobile2").Close()
            WaitFor(Function() frm.btnConnect2.Enabled)
            Assert.Equal(Text("strClosedConn2"), Last(frm))
            Assert.False(frm.tServer2.Enabled)
            Assert.Equal("", frm.lblModel2.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheGatewayConcatenatesPast70CharactersAndCountsAnUnchangedBalanceAsFailed()
        Dim frm As frmSMSReciever = Start()
        Try
            Connect2(frm, 2)
            Send(frm, "111", New String("a"c, 70))
            Send(frm, "111", New String("b"c, 71))
            Assert.Equal({"1", "2"}, Outbox().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split(vbTab)(2)))
            Send(frm, "111", New String("c"c, 211))
            Assert.Equal("97", IO.File.ReadAllText(Folder("Gateway", "balance.txt")))
            Assert.Equal({"2", "1"}, {frm.sbpSent.Text, frm.sbpFailed.Text})
            Assert.Equal("111:" & New String("c"c, 211), Logged(4))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MailGoesToTheAddressOfANumberAndTheGatewayToTheNumberOfAnAddress()
        Dim frm As frmSMSReciever = Start(sql:="INSERT INTO tblSMSTelNo (TelNo, Name, Email) VALUES ('555', 'Kid', 'kid@school.test')")
        Try
            Using smtp As New SmtpServer
                Connect2(frm, 3)
                Send(frm, "555", "Home at 3")
                Assert.Contains("RCPT TO: <kid@school.test>", smtp.Dialogue)
                Assert.Contains("Home at 3", smtp.Dialogue)
            End Using
            frm.btnDisconnect2.PerformClick()
            Connect2(frm, 2)
            Send(frm, "kid@school.test", "Bus late")
            Assert.StartsWith("555" & vbTab, Outbox())
        Finally
            frm.Close()
        End Try
    End Sub

End Class
