Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports SMSReciever

''' <summary>
''' Admin and user rules, SMS timer, send to many, About, Register and preset messages, driven
''' through their windows. A modal window gets its step from Application.Idle; a message box
''' gets its answer from a timer, since one shown while a key is handled (in DoEvents) gets no Idle.
''' </summary>
Public Class ControlWindowsTests
    Implements IDisposable

    Private Const Key As String = "Software\PriroRio\SchoolSMS\"
    Private Steps As New Dictionary(Of String, Action(Of Form))
    Private Driver As New WindowSteps(Steps)
    Private Answers As New Queue(Of DialogResult)
    Private Boxes As New List(Of String)
    Private WithEvents Clock As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        NewTrial()
        TestDatabase.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
        Driver.Dispose()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" AndAlso Answers.Count > 0 Then
                Boxes.Add(CStr(Field(f, "msgbox_text")))
                f.DialogResult = Answers.Dequeue()
            End If
        Next
    End Sub

    ' Answers the message box that the action raises with Yes (or the answer given).
    Private Sub Confirm(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.Yes)
        Answers.Enqueue(answer)
        action()
    End Sub

    ' A key pressed in the window (xdotool on the test's X display), then handled. Its control
    ' is focused first, as a click would: once another program has had the focus, Mono drops
    ' the first key that comes to a window without a focused control.
    Private Shared Sub Press(ByVal f As Form, ByVal keyName As String)
        If f.ActiveControl IsNot Nothing Then f.ActiveControl.Focus()
        Xdo("windowfocus", "--sync", CStr(f.Handle.ToInt64()), "key", keyName)
        For i As Integer = 1 To 10
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
    End Sub

    Private Shared Function Reg(ByVal subKey As String, ByVal name As String) As String
        Return CStr(Registry.LocalMachine.OpenSubKey(Key & subKey).GetValue(name))
    End Function

    Private Shared Function Rules(ByVal table As String) As String
        Return String.Join(";", TestDatabase.Query("SELECT SmsStartText, Action FROM " & table).Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1)))
    End Function

    <Fact>
    Public Sub AdminRulesAreAddedChangedAndDeletedAndTheMainWindowReadsTheSettings()
        Dim main As frmSMSReciever = StartMain()
        Dim example As String = Nothing
        Steps("frmAdminCtrl") = Sub(f)
                                    Dim a As frmAdminCtrl = CType(f, frmAdminCtrl)
                                    a.txtSmsStartText.Text = "ADDANS"
                                    a.cboAction.SelectedIndex = 0
                                    Confirm(AddressOf a.btnAdd.PerformClick)
                                    a.txtSmsStartText.Text = "DELNO"
                                    a.cboAction.SelectedIndex = 6
                                    Confirm(Sub() Press(f, "F2"))
                                    a.lvwAdminCtrl.Focus()
                                    a.lvwAdminCtrl.Items(0).Selected = True
                                    example = a.lblExample.Text
                                    a.txtSmsStartText.Text = "NEWANS"
                                    a.cboAction.SelectedIndex = 1
                                    Confirm(Sub() Press(f, "F4"))
                                    a.lvwAdminCtrl.Focus()
                                    a.lvwAdminCtrl.Items(1).Selected = True
                                    Confirm(Sub() Press(f, "F3"))
                                    a.txtAdminPhoneNo.Text = "+38761000111"
                                    a.chkEnabled.Checked = True
                                    a.btnSave.PerformClick()
                                End Sub
        main.btnAdminControl.PerformClick()
        main.Close()
        Assert.Equal("NEWANS=1", Rules("tblAdminControl"))
        Assert.Equal("ADDANS" & Text("strExampleRStext") & vbCrLf & vbCrLf & Text("strExampleRSNew"), example)
        Assert.NotEqual("+38761000111", Reg("AdminCtrl", "PhoneNo"))
        Assert.Equal("+38761000111", Field(main, "strAdminPhone"))
        Assert.True(CBool(Field(main, "boolAdminEnabled")))
    End Sub

    <Fact>
    Public Sub UserRulesAreAddedChangedAndDeletedAndTheMainWindowReadsTheFlag()
        Dim main As frmSMSReciever = StartMain()
        Dim example As String = Nothing
        Steps("frmUserCtrl") = Sub(f)
                                   Dim u As frmUserCtrl = CType(f, frmUserCtrl)
                                   u.txtSmsStartText.Text = "REG"
                                   u.cboAction.SelectedIndex = 0
                                   Confirm(AddressOf u.btnAdd.PerformClick)
                                   u.txtSmsStartText.Text = "UNREG"
                                   u.cboAction.SelectedIndex = 3
                                   Confirm(Sub() Press(f, "F2"))
                                   u.lvwUserCtrl.Items(1).Selected = True
                                   example = u.lblExample.Text
                                   u.lvwUserCtrl.Items(0).Selected = True
                                   u.txtSmsStartText.Text = "SIGNUP"
                                   u.cboAction.SelectedIndex = 2
                                   Confirm(AddressOf u.btnChange.PerformClick)
                                   u.lvwUserCtrl.Items(1).Selected = True
                                   Confirm(AddressOf u.btnDelete.PerformClick)
                                   u.chkEnabled.Checked = True
                                   u.btnSave.PerformClick()
                               End Sub
        main.btnUserControl.PerformClick()
        main.Close()
        Assert.Equal("SIGNUP=2", Rules("tblUsersControl"))
        Assert.Equal("UNREG_" & vbCrLf & vbCrLf & Text("strExamplePNDelete2"), example)
        Assert.True(CBool(Field(main, "boolUserEnabled")))
    End Sub

    <Fact>
    Public Sub TheTraysOpenItemsOpenTheirWindowsAfterThePassword()
        SetPP("Su", "admin", "Sp", PrivateKey.Encrypt("secret"))
        Registry.LocalMachine.CreateSubKey(Key & "Options").SetValue("Auto move to tray", True)
        Try
            Dim main As frmSMSReciever = StartMain()
            Dim opened As New List(Of String)
            Dim password As String = "wrong"
            For Each item As MenuItem In {main.MenuItem7, main.MenuItem7, main.MenuItem8, main.MenuItem10, main.MenuItem11, main.MenuItem12, main.MenuItem13}
                Steps("frmPassword") = Sub(f)
                                           CType(f, frmPassword).txtUserName.Text = "admin"
                                           CType(f, frmPassword).txtPassword.Text = password
                                           f.DialogResult = DialogResult.OK
                                       End Sub
                For Each name As String In {"frmDataRS", "frmDataPN", "frmDataSMS", "frmTimer", "frmAdminCtrl", "frmUserCtrl"}
                    Steps(name) = Sub(f)
                                      opened.Add(f.Name)
                                      f.Close()
                                  End Sub
                Next
                item.PerformClick()
                password = "secret"
            Next
            main.Close()
            Assert.Equal("frmDataRS frmDataPN frmDataSMS frmTimer frmAdminCtrl frmUserCtrl", String.Join(" ", opened))
            Assert.Contains(Text("strInvalidUNorPass"), main.lvwAppMessages.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Finally
            NewTrial()
            Registry.LocalMachine.CreateSubKey(Key & "Options").DeleteValue("Auto move to tray", False)
        End Try
    End Sub

    <Fact>
    Public Sub TimerEntriesAreAddedSortedAndDeletedAndClosingStartsOrStopsTheTimer()
        Dim main As frmSMSReciever = StartMain()
        Dim early As Date = Date.Today.AddYears(1).AddHours(8)
        Dim listed As String = Nothing
        Steps("frmTimer") = Sub(f)
                                Dim t As frmTimer = CType(f, frmTimer)
                                For Each d As Date In {early.AddDays(1), early}
                                    t.dtpDateTime.Value = d
                                    t.txtPhoneNumber.Text = "+38761000222"
                                    t.txtSmsText.Text = "Exam " & d.Day
                                    Confirm(AddressOf t.btnAdd.PerformClick)
                                Next
                                listed = t.lvwSMStimer.Items(0).SubItems(2).Text
                                t.lvwSMStimer.Items(1).Selected = True
                                Confirm(AddressOf t.btnDelete.PerformClick)
                                t.chkEnabled.Checked = True
                                t.btnSave.PerformClick()
                            End Sub
        main.btnTimer.PerformClick()
        Assert.Equal("Exam " & early.Day, listed)
        Dim rows As DataTable = TestDatabase.Query("SELECT SmsText FROM tblSMSTimer")
        Assert.Equal("Exam " & early.Day, Assert.Single(rows.Rows.Cast(Of DataRow)).Item(0))
        Assert.True(main.tSmsTimer.Enabled)
        Steps("frmTimer") = Sub(f)
                                CType(f, frmTimer).chkEnabled.Checked = False
                                CType(f, frmTimer).btnSave.PerformClick()
                            End Sub
        main.btnTimer.PerformClick()
        Assert.False(main.tSmsTimer.Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub EnabledFlagsAreKeptEncryptedAndReadBack()
        For Each make As Func(Of Form) In New Func(Of Form)() {Function() New frmAdminCtrl, Function() New frmUserCtrl, Function() New frmTimer}
            For Each value As Boolean In {True, False}
                Dim f As Form = make()
                f.Show()
                Dim check As CheckBox = CType(f.Controls("chkEnabled"), CheckBox)
                check.Checked = value
                CType(f.Controls("btnSave"), Button).PerformClick()
                f.Close()
                f = make()
                f.Show()
                Assert.Equal(value, CType(f.Controls("chkEnabled"), CheckBox).Checked)
                f.Close()
            Next
        Next
        For Each subKey As String In {"AdminCtrl", "UsersCtrl", "Timer"}
            Assert.Equal("False", PrivateKey.Decrypt(Reg(subKey, "Enabled")))
            Assert.NotEqual("False", Reg(subKey, "Enabled"))
        Next
    End Sub

    <Fact>
    Public Sub TimerDeletesOnlyTheEntryOfTheSelectedDateAndTime()
        For Each s As String In {"2031-05-04 08:00:01", "2031-05-04 08:00:00"}
            TestDatabase.Execute("INSERT INTO tblSMSTimer VALUES (?, '+38761000222', 'Exam', 0)", s)
        Next
        Dim t As New frmTimer
        t.Show()
        t.lvwSMStimer.Items(1).Selected = True
        Confirm(AddressOf t.btnDelete.PerformClick)
        t.Close()
        Assert.Equal(#5/4/2031 8:00:00 AM#, CDate(TestDatabase.Query("SELECT DateTime FROM tblSMSTimer").Rows.Cast(Of DataRow).Single()(0)))
    End Sub

    Private Shared Sub AddNumbers()
        TestDatabase.Execute("INSERT INTO tblSMSTelNoGroup (""Group"") VALUES ('7a'), ('7b')")
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo, Name, ""Group"", Authorized, Credits) VALUES ('+387611', 'Ana', 1, 1, 3), ('+387612', 'Bob', 2, 0, 10), ('+387613', 'Cvijeta', 0, 1, 5)")
    End Sub

    <Fact>
    Public Sub SendToManySendsToTheNumbersChosen()
        AddNumbers()
        Dim sent As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Phones", "COM1", "sent.txt")
        IO.File.Delete(sent)
        Dim main As frmSMSReciever = StartMain()
        main.txtPort.Text = "1"
        main.cboConnectionMode.SelectedIndex = 0
        main.cboConn1WorkAs.SelectedIndex = 1
        main.btnConnect.PerformClick()
        main.txtTekst.Text = "No school tomorrow"
        Dim seen As New List(Of Integer)
        Steps("frmSend2Many") = Sub(f)
                                    Dim s As frmSend2Many = CType(f, frmSend2Many)
                                    For Each b As Button In {s.btnSMSPNSelAll, s.btnSMSPNSelNone, s.btnSMSPNSelInverse}
                                        b.PerformClick()
                                        seen.Add(s.lvwSMSPN.CheckedItems.Count)
                                    Next
                                    s.btnAdd.PerformClick()
                                    seen.Add(s.lvwSend2Many.Items.Count)
                                    s.btnClearSend2Many.PerformClick()
                                    s.btnRefresh.PerformClick()
                                    s.lvwSMSPN.Items(0).Checked = True
                                    s.lvwSMSPN.Items(2).Checked = True
                                    s.btnAdd.PerformClick()
                                    s.btnOK.PerformClick()
                                End Sub
        Confirm(AddressOf main.btnSendSMS2Meny.PerformClick)
        main.Close()
        Assert.Equal({3, 0, 3, 3}, seen)
        Assert.Equal("+387611;+387613", String.Join(";", TestDatabase.Query("SELECT TelNo FROM tblSMSTelNo WHERE SMS2Meny = 1").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal({"+387611" & vbTab & "No school tomorrow", "+387613" & vbTab & "No school tomorrow"}, IO.File.ReadAllLines(sent))
    End Sub

    <Fact>
    Public Sub SendToManyFiltersTickTheRowsTheyMatch()
        AddNumbers()
        Dim s As New frmSend2Many
        s.Show()
        s.cboGroup.SelectedIndex = 2
        s.btnMultiSelect.PerformClick()
        Dim ticked As Func(Of String) = Function() String.Join("", s.lvwSMSPN.Items.Cast(Of ListViewItem).Select(Function(i) If(i.Checked, "1", "0")))
        Assert.Equal("010", ticked())
        s.cboFilterCreditsSign.SelectedIndex = 1
        s.nudFilterCreditsCount.Value = 5
        s.btnMultiSelect.PerformClick()
        Assert.Equal("110", ticked())
        s.chkAuthorized.Checked = True
        s.btnMultiSelect.PerformClick()
        Assert.Equal("111", ticked())
        s.cboFilterCreditsSign.SelectedIndex = 2
        s.nudFilterCreditsCount.Value = 3
        s.rbUnselect.Checked = True
        s.btnMultiSelect.PerformClick()
        Assert.Equal("100", ticked())
        s.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramTheTrialAndSendsTheErrorLog()
        Dim trial As RegistryKey = Registry.LocalMachine.CreateSubKey(PP)
        trial.SetValue("SCr", PrivateKey.Encrypt(CStr(Date.Today.AddDays(-3))))
        trial.SetValue("SCr2", PrivateKey.Encrypt("7"))
        IO.File.WriteAllText(IO.Path.Combine(Application.StartupPath, "ErrorLog.txt"), "an error")
        Dim outbox As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MAPI", "outbox")
        If IO.Directory.Exists(outbox) Then IO.Directory.Delete(outbox, True)
        Dim a As New frmAbout
        a.Show()
        Assert.Equal("School SMS", a.lblTitle.Text)
        Assert.Equal("version " & GetType(frmAbout).Assembly.GetName().Version.ToString(), a.lblVersion.Text)
        Assert.Contains("PriroRio", a.lblCopyright.Text)
        Assert.True(a.btnRegister.Visible)
        Assert.Equal(Text("strRegTextInfo1") & " 12 " & Text("strRegTextInfo2") & " " & Text("strRegTextInfo3") & "7", a.lblDaysLeft.Text)
        Confirm(Sub() ClickLink(a.LinklblSendErrorMail), DialogResult.OK)
        Assert.Equal(Text("strSendErrorMailMsgSuccess"), Boxes.Single())
        Assert.False(a.LinklblSendErrorMail.Enabled)
        Dim mail As String = IO.Directory.GetDirectories(outbox).Single()
        Assert.StartsWith("To: dev@prirorio.com", IO.File.ReadAllText(IO.Path.Combine(mail, "message.txt")))
        Assert.Equal("an error", IO.File.ReadAllText(IO.Path.Combine(mail, "ErrorLog.txt")))
        a.Close()
    End Sub

    <Fact>
    Public Sub RegisterShowsTheUnlockCodeAndRefusesAWrongKey()
        StartMain().Close()
        Dim started As Object = Registry.LocalMachine.OpenSubKey(PP).GetValue("SCr")
        Dim code As String = Nothing
        Steps("frmRegister") = Sub(f)
                                   Dim r As frmRegister = CType(f, frmRegister)
                                   code = r.txtUnlockCode.Text
                                   r.txtInputKey.Text = "0123456789"
                                   Confirm(AddressOf r.btnRegister.PerformClick, DialogResult.OK)
                               End Sub
        Dim a As New frmAbout
        a.Show()
        a.btnRegister.PerformClick()
        Assert.Equal(Hex(New Scripting.FileSystemObject().Drives("C:\").SerialNumber), code)
        Assert.Equal(Text("strRegFailure"), Boxes.Single())
        Assert.False(PrivateKey.boolRegistered)
        Assert.Equal(started, Registry.LocalMachine.OpenSubKey(PP).GetValue("SCr"))
        Assert.Equal("29", PPValue("SCr2"))
    End Sub

    <Fact>
    Public Sub APresetMessageGoesIntoTheTextAndCancelKeepsIt()
        TestDatabase.Execute("INSERT INTO tblPresetSMS (Message) VALUES ('Parents meeting at 18h'), ('School trip on Friday')")
        Dim main As frmSMSReciever = StartMain()
        main.txtTekst.Text = "typed"
        For Each pick As Integer In {1, 0}
            Dim index As Integer = pick
            Steps("frmPresetSMS") = Sub(f)
                                        Dim p As frmPresetSMS = CType(f, frmPresetSMS)
                                        p.lstPresetMsg.SelectedIndex = index
                                        If index = 1 Then p.btnOK.PerformClick() Else p.btnCancel.PerformClick()
                                    End Sub
            ClickLink(main.LinklblPresetMsg)
            Assert.Equal("School trip on Friday", main.txtTekst.Text)
        Next
        main.Close()
    End Sub
End Class
