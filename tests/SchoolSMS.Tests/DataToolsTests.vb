Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports SMSReciever

''' <summary>
''' Import/Export (F5) and Options (F6): each job through its window, then the rules they rest on.
''' </summary>
Public Class DataToolsTests
    Private Shared ReadOnly DataDir As String = Path.Combine(Application.StartupPath, "Data")
    Private Const Key As String = "Software\PriroRio\SchoolSMS"

    ' Every column that Import/Export moves, table by table, and the report logo.
    Private Shared ReadOnly Tables() As String = {
        "TelNo,Name,""Group"",Authorized,SMS2Meny,Email,Credits FROM tblSMSTelNo", """index"",""Group"" FROM tblSMSTelNoGroup",
        "* FROM tblSMSRS", "MessageDateTime,MessageType,MessageFromTo,MessageText FROM tblSMSdata", "* FROM tblAdminControl",
        "* FROM tblUsersControl", "* FROM tblSMSTimer", "Message FROM tblPresetSMS",
        "PhoneNumber,""DateTime"",Credits,Price FROM tblCreditsTrans", "Type,sFilePath,oPicture FROM tblLogos"}

    Private Shared Function All() As String()
        Return Tables.Select(Function(t) String.Join(";", TestDatabase.Query("SELECT " & t).Rows.Cast(Of DataRow).Select(
            Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Byte(), Convert.ToBase64String(CType(v, Byte())), Convert.ToString(v))))))).ToArray()
    End Function

    ''' <summary>A fresh database with rows in every table, the internal database in use, no Data folder.</summary>
    Private Shared Function Filled() As String()
        TestDatabase.Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo VALUES ('0701','Ann',5,1,0,'ann@school.test',7),('0702','Bob',5,0,1,'',0);" &
            "INSERT INTO tblSMSTelNoGroup VALUES (5,'Class 5'); INSERT INTO tblSMSRS VALUES ('0701','HW','Page 12');" &
            "INSERT INTO tblSMSdata (MessageDateTime,MessageType,MessageFromTo,MessageText) VALUES ('01.02.2024 10:00:00',1,'0701','HW');" &
            "INSERT INTO tblAdminControl VALUES ('ADD',1); INSERT INTO tblUsersControl VALUES ('BAL',2);" &
            "INSERT INTO tblSMSTimer VALUES ('2024-02-01 08:30:00','0701','Meeting',1); INSERT INTO tblPresetSMS (Message) VALUES ('See you');" &
            "INSERT INTO tblCreditsTrans (PhoneNumber,""DateTime"",Credits,Price) VALUES ('0701','01.02.2024',10,2.5)")
        TestDatabase.Execute("UPDATE tblLogos SET sFilePath='/logo.bmp', oPicture=?", Enumerable.Range(0, 250).Select(Function(i) CByte(i)).ToArray())
        Call New DatabaseConnection().SetDefaultValues()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Return All()
    End Function

    Private Shared Function Open(Of T As {Form, New})() As T
        Dim frm As New T
        frm.Show()
        Return frm
    End Function

    ''' <summary>Runs act and answers each message box it opens with result.</summary>
    Private Shared Sub Answering(ByVal result As DialogResult, ByVal act As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f.GetType().Name = "MessageBoxForm" Then f.DialogResult = result
                                       Next
                                   End Sub
            timer.Start()
            act()
        End Using
    End Sub

#Region " Import/Export "

    <Theory>
    <InlineData("txt")>
    <InlineData("xml")>
    Public Sub ExportThenImportGivesBackEveryTable(ByVal format As String)
        Dim before() As String = Filled()
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        frm.txtExportFileName.Text = "all"
        frm.rbExportText.Checked = format = "txt"
        frm.rbExportXml.Checked = format = "xml"
        Assert.False(frm.rbExportExcel.Enabled)
        frm.btnISelAll.PerformClick()
        frm.btnExport.PerformClick()
        frm.Close()
        Assert.Contains("Ann", File.ReadAllText(Path.Combine(DataDir, "all_PN." & format)))
        For Each table As String In {"tblSMSTelNo", "tblSMSTelNoGroup", "tblSMSRS", "tblSMSdata", "tblAdminControl", "tblUsersControl", "tblSMSTimer", "tblPresetSMS", "tblCreditsTrans"}
            TestDatabase.Execute("DELETE FROM " & table)
        Next
        frm = Open(Of frmDataImportExport)()
        Assert.Equal(9, frm.ListBoxImport.Items.Count)
        For i As Integer = 0 To 8
            frm.ListBoxImport.SetSelected(i, True)
        Next
        frm.btnImport.PerformClick()
        frm.Close()
        Assert.Equal(before, All())
    End Sub

    <Fact>
    Public Sub ATextImportGoesOnPastANumberAlreadyThereAndTakesNoValueFromTheRecordBefore()
        Filled()
        Directory.CreateDirectory(DataDir)
        File.WriteAllText(Path.Combine(DataDir, "more_PN.txt"), "0701|Ann||5|True|False|7|0703|Cid||0|False|False|9|0704|Dan||0|False|False||")
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        frm.ListBoxImport.SelectedItem = "more_PN.txt"
        frm.btnImport.PerformClick()
        frm.Close()
        Assert.Equal("0703|9;0704|0", String.Join(";", TestDatabase.Query("SELECT TelNo,Credits FROM tblSMSTelNo WHERE TelNo > '0702' ORDER BY TelNo").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1))))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenFiles()
        Filled()
        Directory.CreateDirectory(DataDir)
        File.WriteAllText(Path.Combine(DataDir, "a_PSET.txt"), "A|")
        File.WriteAllText(Path.Combine(DataDir, "b_PSET.txt"), "B|")
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        frm.ListBoxImport.SelectedItem = "a_PSET.txt"
        Answering(DialogResult.Yes, AddressOf frm.btnDelete.PerformClick)
        Assert.Equal({"b_PSET.txt"}, frm.ListBoxImport.Items.Cast(Of String))
        Assert.False(File.Exists(Path.Combine(DataDir, "a_PSET.txt")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub RestoreGivesBackWhatWasBackedUp()
        Dim before() As String = Filled()
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        Assert.Equal(SchoolSms.Text("strLastBackupNever"), frm.lblLatestBackup.Text)
        Dim backup As String = Path.Combine(DataDir, "Backup")
        Directory.CreateDirectory(backup)
        File.WriteAllBytes(Path.Combine(backup, "ReportsLogo.bmp"), New Byte(299) {})
        frm.btnBackup.PerformClick()
        Assert.Equal(SchoolSms.Text("strLastBackup") & File.GetLastWriteTime(Path.Combine(backup, "Backup_PN.xml")), frm.lblLatestBackup.Text)
        Assert.Equal(Enumerable.Range(0, 250).Select(Function(i) CByte(i)), File.ReadAllBytes(Path.Combine(backup, "ReportsLogo.bmp")))
        Assert.Equal(File.ReadAllBytes(TestDatabase.Path), File.ReadAllBytes(Path.Combine(backup, "Database.mdb")))
        TestDatabase.Execute("DELETE FROM tblSMSTelNo; DELETE FROM tblLogos; INSERT INTO tblPresetSMS (Message) VALUES ('new')")
        frm.btnRestore.PerformClick()
        frm.Close()
        Assert.Equal(before, All())
    End Sub

    <Fact>
    Public Sub DeleteDataEmptiesTheChosenTables()
        Dim before() As String = Filled()
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        frm.chkDLog.Checked = True
        frm.chkDPresetMsg.Checked = True
        frm.chkDMisc.Checked = True
        Answering(DialogResult.Yes, AddressOf frm.btnDeleteData.PerformClick)
        frm.Close()
        Dim after() As String = All()
        Assert.Equal({"", "", ""}, {after(3), after(7), after(9)})
        Assert.Equal(before.Where(Function(t, i) i <> 3 And i <> 7 And i <> 9), after.Where(Function(t, i) i <> 3 And i <> 7 And i <> 9))
    End Sub

    <Fact>
    Public Sub BackupAndRestoreOnANewDatabaseKeepTheBlankLogo()
        TestDatabase.Fresh()
        Call New DatabaseConnection().SetDefaultValues()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Dim errorLog As String = Path.Combine(Application.StartupPath, "ErrorLog.txt")
        File.Delete(errorLog)
        Dim frm As frmDataImportExport = Open(Of frmDataImportExport)()
        frm.btnBackup.PerformClick()
        frm.btnRestore.PerformClick()
        frm.Close()
        Assert.NotEmpty(File.ReadAllBytes(Path.Combine(DataDir, "Backup", "ReportsLogo.bmp")))
        Assert.False(File.Exists(errorLog))
    End Sub

#End Region

#Region " Options "

    ''' <summary>School SMS's settings as they are now; the action puts them back, for the tests after.</summary>
    Private Shared Function Kept() As Action
        ' The keys are opened again to put the values back: under Mono, the program's Close of a key ends every open handle to it.
        Dim open As Func(Of RegistryKey()) = Function() {"", "\Options", "\Options\InfoSMS", "\Connection1", "\Connection2", "\Reports"}.Select(Function(k) Registry.LocalMachine.CreateSubKey(Key & k)).ToArray()
        Dim saved = open().Select(Function(k) k.GetValueNames().ToDictionary(Function(n) n, Function(n) k.GetValue(n))).ToArray()
        Return Sub()
                   Dim keys() As RegistryKey = open()
                   For i As Integer = 0 To keys.Length - 1
                       For Each name As String In keys(i).GetValueNames().Except(saved(i).Keys).ToArray()
                           keys(i).DeleteValue(name)
                       Next
                       For Each value As KeyValuePair(Of String, Object) In saved(i)
                           keys(i).SetValue(value.Key, value.Value)
                       Next
                       keys(i).Flush()
                   Next
               End Sub
    End Function

    <Fact>
    Public Sub SaveWritesEachValueWhereItsReaderReadsIt()
        NewTrial()
        Dim putBack As Action = Kept()
        Try
            Dim opt As frmDataOptions = Open(Of frmDataOptions)()
            opt.chkConnectConn1.Checked = True : opt.chkConnectConn2.Checked = True : opt.chkMoveToTray.Checked = True
            opt.chkReadPhoneSms.Checked = True : opt.txtIntPhoneCode.Text = "+44" : opt.chkPassProtection.Checked = False
            opt.txtDataNotFound.Text = "nf" : opt.txtAuthorizationFailure.Text = "af" : opt.txtNoCreditsLeft.Text = "ncl" : opt.txtUserNotRegistered.Text = "unr"
            opt.chkConn1PhoneAutoDelete.Checked = False : opt.nudConn1PhoneWaitTime.Value = 20 : opt.nudConn1PhoneTimerCheck.Value = 7
            opt.nudConn1PhoneParkingTimer.Value = 9 : opt.nudMailTimerCheck.Value = 90 : opt.nudInternetTimerCheck.Value = 30
            opt.chkConn2PhoneAutoDelete.Checked = False : opt.nudConn2PhoneWaitTime.Value = 15 : opt.nudConn2PhoneTimerCheck.Value = 8
            opt.txtCurrency.Text = "GBP" : opt.nudCreditCost.Value = 0.25D : opt.txtTitleMain.Text = "Ours"
            opt.btnSave.PerformClick()
            opt.Close()
            For Each n As Integer In {1, 2}
                Registry.LocalMachine.OpenSubKey(Key & "\Connection" & n, True).DeleteValue("Connection" & n & "WorkAs", False)
            Next
            Registry.LocalMachine.OpenSubKey(Key & "\Connection2", True).DeleteValue("Connection", False)

            Dim sms As New clsSMS
            Assert.Equal({"True", "+44", "30000"}, {CStr(sms.ReadSmsPhoneMemory), sms.InternationalPhoneCode, CStr(sms.InternetTimerCheck)})
            Dim c1 As New clsConnection1
            Assert.Equal({True, False}, {c1.AutoConnect, c1.Phone_AutoDeleteMsg})
            Assert.Equal({20, 7000, 9000, 90000}, {c1.Phone_ConnWaitTime, c1.Phone_TimerCheck, c1.Phone_ParkingTimer, c1.MailTimerCheck})
            Assert.Equal(clsConnection1.SMSConnWorkAs.ReceiverSender, c1.ConnWorkAs)
            Dim c2 As New clsConnection2
            Assert.Equal({clsConnection2.SMSConnWorkAs.SenderSMSCClickatell, clsConnection2.SMSConnectionMode.SMSC}, {c2.ConnWorkAs, c2.ConnectionMode})
            Assert.Equal({"True", "False", "15", "8"}, {CStr(c2.AutoConnect), CStr(c2.Phone_AutoDeleteMsg), CStr(c2.Phone_ConnWaitTime), CStr(c2.Phone_TimerCheck)})
            Dim credits As New frmCredits
            credits.Show()
            Assert.Equal({"GBP", "0.25"}, {credits.lblCurrency1.Text, credits.lblCreditCost.Text})
            credits.Close()
            Dim main As frmSMSReciever = StartMain()
            Dim texts As Object = Field(main, "sMsgInfoText")
            Assert.Equal({"nf", "af", "ncl", "unr"}, {"DataNotFound", "AuthorizationFailure", "CreditsFailure", "UserNotRegistered"}.Select(Function(n) texts.GetType().GetField(n).GetValue(texts)))
            Assert.Equal({True, False}, {Field(main, "boolMoveToTray"), Field(main, "boolPasswordProtected")})
            main.Close()

            opt = Open(Of frmDataOptions)()
            Assert.Equal({"9", "ncl", "Ours"}, {CStr(opt.nudConn1PhoneParkingTimer.Value), opt.txtNoCreditsLeft.Text, opt.txtTitleMain.Text})
            opt.Close()
        Finally
            putBack()
        End Try
    End Sub

    <Fact>
    Public Sub TheSavedLanguageIsTheCultureOfTheNextStart()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentUICulture
        Dim putBack As Action = Kept()
        Try
            Dim opt As frmDataOptions = Open(Of frmDataOptions)()
            Assert.Equal(3, opt.cboLanguage.Items.Count)
            opt.cboLanguage.SelectedIndex = 1
            opt.btnSave.PerformClick()
            opt.Close()
            Call New frmSMSReciever().Dispose()
            Assert.Equal("ar", Threading.Thread.CurrentThread.CurrentUICulture.Name)
            opt = Open(Of frmDataOptions)()
            Assert.Equal(1, opt.cboLanguage.SelectedIndex)
            opt.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = culture
            putBack()
        End Try
    End Sub

    <Fact>
    Public Sub PasswordProtectionAsksAtTheNextStart()
        NewTrial()
        Dim putBack As Action = Kept()
        Dim opt As frmDataOptions = Open(Of frmDataOptions)()
        opt.chkMoveToTray.Checked = False
        opt.chkPassProtection.Checked = True
        opt.txtUserName.Text = "head"
        Answering(DialogResult.OK, AddressOf opt.btnSave.PerformClick)
        Assert.Null(Registry.LocalMachine.OpenSubKey(PP).GetValue("Su"))
        opt.txtPassword.Text = "pw8"
        opt.btnSave.PerformClick()
        opt.Close()
        Assert.Equal("pw8", PPValue("Sp"))
        Registry.LocalMachine.OpenSubKey(PP).Flush()
        Using p As Process = StartProgram()
            Try
                Answer("School SMS - Password", "=head", "Tab", "=pw8", "Return")
                Window("^School SMS$")
                Assert.False(p.HasExited)
            Finally
                p.Kill()
                NewTrial()
                putBack()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutoStartWritesTheRunKey()
        Dim run As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        Dim putBack As Action = Kept()
        Try
            Dim opt As frmDataOptions = Open(Of frmDataOptions)()
            opt.chkAutoStart.Checked = True
            opt.btnSave.PerformClick()
            Assert.Equal(Application.StartupPath & "\School SMS.exe", Registry.LocalMachine.OpenSubKey(run).GetValue("SchoolSMS"))
            opt.chkAutoStart.Checked = False
            opt.btnSave.PerformClick()
            opt.Close()
            Assert.Null(Registry.LocalMachine.OpenSubKey(run).GetValue("SchoolSMS"))
        Finally
            putBack()
        End Try
    End Sub

    <Fact>
    Public Sub SetLogoLoadsThePictureIntoTblLogos()
        TestDatabase.Fresh()
        Dim logo As String = Path.Combine(Path.GetTempPath(), "school-logo.bmp")
        File.WriteAllBytes(logo, {66, 77, 1, 2, 3})
        Dim opt As frmDataOptions = Open(Of frmDataOptions)()
        opt.TabControl1.SelectedTab = opt.TabPage8
        Dim user As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() Answer(SchoolSms.Text("strSelectReportLogo"), "=" & logo, "Return"))
        opt.btnSetLogo.PerformClick()
        user.Wait()
        Assert.Equal("school-logo.bmp", opt.lblLogoName.Text)
        opt.Close()
        Dim row As DataRow = TestDatabase.Query("SELECT sFilePath,oPicture FROM tblLogos WHERE Type='ReportsLogo'").Rows(0)
        Assert.Equal(logo, row(0))
        Assert.Equal(New Byte() {66, 77, 1, 2, 3}, row(1))
    End Sub

    <Fact>
    Public Sub DefaultValuesLinksSetTheDefaults()
        Dim opt As frmDataOptions = Open(Of frmDataOptions)()
        opt.chkConn1PhoneAutoDelete.Checked = False : opt.nudConn1PhoneWaitTime.Value = 20 : opt.nudConn1PhoneTimerCheck.Value = 7 : opt.nudConn1PhoneParkingTimer.Value = 9
        opt.chkConn2PhoneAutoDelete.Checked = False : opt.nudConn2PhoneWaitTime.Value = 15 : opt.nudConn2PhoneTimerCheck.Value = 8
        opt.nudInternetTimerCheck.Value = 30 : opt.nudMailTimerCheck.Value = 90
        For Each link As LinkLabel In {opt.linklblConn1PhoneDefault, opt.linklblConn2PhoneDefault, opt.linklblInetDefault}
            ClickLink(link)
        Next
        Assert.Equal({True, True}, {opt.chkConn1PhoneAutoDelete.Checked, opt.chkConn2PhoneAutoDelete.Checked})
        Assert.Equal({10D, 5D, 5D, 10D, 5D, 10D, 60D}, {opt.nudConn1PhoneWaitTime.Value, opt.nudConn1PhoneTimerCheck.Value, opt.nudConn1PhoneParkingTimer.Value,
                     opt.nudConn2PhoneWaitTime.Value, opt.nudConn2PhoneTimerCheck.Value, opt.nudInternetTimerCheck.Value, opt.nudMailTimerCheck.Value})
        opt.Close()
    End Sub

    <Fact>
    Public Sub DefaultDatabaseRewritesDataReceiveSend()
        Dim reg As RegistryKey = Registry.LocalMachine.CreateSubKey(Key & "\Database\DataReceiveSend")
        reg.SetValue("Type", 1)
        reg.SetValue("Path", "/elsewhere.mdb")
        reg.SetValue("ConnectionString", "SELECT a FROM b WHERE c")
        Dim opt As frmDataOptions = Open(Of frmDataOptions)()
        opt.TabControl1.SelectedTab = opt.TabPage2
        Answering(DialogResult.Yes, AddressOf opt.btnDefaultDatabase.PerformClick)
        opt.Close()
        Dim db As New DatabaseConnection
        Assert.Equal({"0", Application.StartupPath & "\Database.mdb", "SMSRecieve", "TelNo"}, {CStr(db.Type), db.Path, db.ReceiveString, db.PhoneString})
        Assert.StartsWith("SELECT tblSMSRS.TelNo AS Phone", db.ConnectionString)
    End Sub

    ''' <summary>
    ''' School SMS as it is installed, in the bin folder beside the three tools: Options' buttons on the
    ''' Database page, each answered Yes, start their tool's window.
    ''' </summary>
    <Fact>
    Public Sub TheDatabaseButtonsStartTheirTools()
        NewTrial()
        Registry.LocalMachine.OpenSubKey(PP).Flush()
        Dim opt As frmDataOptions = Open(Of frmDataOptions)()
        opt.TabControl1.SelectedTab = opt.TabPage2
        Application.DoEvents()
        Dim at As Func(Of Control, Rectangle, String()) = Function(c, r)
                                                              Dim pt As Point = opt.PointToClient(c.PointToScreen(New Point(r.X + r.Width \ 2, r.Y + r.Height \ 2)))
                                                              Return {CStr(pt.X), CStr(pt.Y)}
                                                          End Function
        Dim tab As String() = at(opt.TabControl1, opt.TabControl1.GetTabRect(opt.TabControl1.TabPages.IndexOf(opt.TabPage2)))
        Dim tools As New Dictionary(Of String, String()) From {
            {"Database Connection Wizard", at(opt.btnStartWizard, opt.btnStartWizard.ClientRectangle)},
            {"Database Import Wizard", at(opt.btnStartImportWizard, opt.btnStartImportWizard.ClientRectangle)},
            {"Database Compact And Repair", at(opt.LinklblCompactRepair, opt.LinklblCompactRepair.ClientRectangle)}}
        opt.Close()
        Dim bin As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "bin"))
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(bin, "School SMS.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = bin}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.EnvironmentVariables("MONO_PATH") = bin
        Using p As Process = Process.Start(psi)
            Try
                Answer("^School SMS$", "F6")
                Dim win As String = Window("^Options$")
                For Each tool As KeyValuePair(Of String, String()) In tools
                    For Each spot As String() In {tab, tool.Value}
                        Xdo("sleep", "1", "mousemove", "--window", win, spot(0), spot(1), "click", "1")
                    Next
                    Answer("^" & SchoolSms.Text("strDatabaseInfo") & "$", "Return")
                    Window("^" & tool.Key)
                    Process.Start("pkill", "-P " & p.Id).WaitForExit()
                Next
            Finally
                p.Kill()
            End Try
        End Using
    End Sub

#End Region

End Class
