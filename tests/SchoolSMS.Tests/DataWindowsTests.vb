Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports SMSReciever

''' <summary>
''' The Answers, Phone book, Credits and SMS log windows, driven as a user drives them, and the
''' rules they rest on. A modal window that a click opens (a message box, frmCredits) is handled
''' by OnDialog from a timer while the click runs.
''' </summary>
Public Class DataWindowsTests
    Private Const Root As String = "Software\PriroRio\SchoolSMS\"

    ''' <summary>Runs act; the first visible window of that type that shows meanwhile goes to handle.</summary>
    Private Shared Sub OnDialog(ByVal typeName As String, ByVal handle As Action(Of Form), ByVal act As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.GetType().Name = typeName AndAlso o.Visible)
                               If f IsNot Nothing Then t.Stop() : handle(f)
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Runs act, answering Yes to the message box it shows.</summary>
    Private Shared Sub Yes(ByVal act As Action)
        OnDialog("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes, act)
    End Sub

    ''' <summary>Presses the key in the field (xdotool), answering Yes to what the window asks.</summary>
    Private Shared Sub Press(ByVal field As Control, ByVal key As String)
        Dim frm As Form = field.FindForm()
        field.Focus()
        Application.DoEvents()
        Xdo("search", "--sync", "--onlyvisible", "--name", "^" & frm.Text & "$", "windowfocus", "--sync", "key", key)
        Yes(Sub()
                Dim stopAt As Date = Now.AddMilliseconds(500)
                While Now < stopAt
                    Application.DoEvents()
                End While
            End Sub)
    End Sub

    ''' <summary>The report window that the click opened: the viewer's lines. It is closed.</summary>
    Private Shared Function Report(ByVal click As Action) As String
        click()
        Dim vwr As frmReport = Application.OpenForms.OfType(Of frmReport)().Last()
        vwr.Close()
        Return vwr.CrystalReportViewer1.Text
    End Function

    Private Shared Function Rows(ByVal sql As String, ByVal ParamArray values() As Object) As String
        Return String.Join(";", TestDatabase.Query(sql, values).Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    Private Shared Function Cells(ByVal lvw As ListView, ByVal column As Integer) As String
        Return String.Join(",", lvw.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(column).Text))
    End Function

    Private Shared Sub Pick(ByVal lvw As ListView, ByVal column As Integer, ByVal text As String)
        lvw.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(column).Text = text).Selected = True
    End Sub

    Private Shared Sub Fresh()
        NewTrial()
        TestDatabase.Fresh()
        Registry.LocalMachine.DeleteSubKeyTree(Root & "Database\DataReceiveSend", False)
        Registry.LocalMachine.CreateSubKey(Root & "Options").SetValue("SendTextCorrection", 0)
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheDataWindowsAndThePhoneBookTheCredits()
        Fresh()
        Dim main As frmSMSReciever = StartMain()
        Dim shown As New List(Of String)
        Dim look As Action(Of Form) = Sub(f)
                                          shown.Add(f.Name & " " & f.Controls.OfType(Of Button).Count(Function(b) b.Visible))
                                          f.Close()
                                      End Sub
        Try
            OnDialog("frmDataRS", look, AddressOf main.btnDataRS.PerformClick)
            OnDialog("frmDataPN", Sub(f)
                                      Dim pn As frmDataPN = CType(f, frmDataPN)
                                      shown.Add(pn.cboMultiSelect.Items.Count & " " & pn.cboFilterCreditsSign.Items.Count)
                                      OnDialog("frmCredits", look, AddressOf pn.btnCredits.PerformClick)
                                      look(pn)
                                  End Sub, AddressOf main.btnPhoneNumbers.PerformClick)
            OnDialog("frmDataSMS", Sub(f)
                                       Dim sms As frmDataSMS = CType(f, frmDataSMS)
                                       shown.Add(sms.cboSMStype.Items.Count & " " & sms.cboSMSdate.Items.Count & " " & sms.lblUserSMS.Text)
                                       look(f)
                                   End Sub, AddressOf main.btnSMSlog.PerformClick)
        Finally
            main.Close()
        End Try
        Assert.Equal("frmDataRS 7|4 4|frmCredits 1|frmDataPN 7|7 5 User|frmDataSMS 1", String.Join("|", shown))
    End Sub

    <Fact>
    Public Sub AnswersAreAddedChangedDeletedFilteredAndReported()
        Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name) VALUES ('111','Ann'), ('222','Bob')")
        Dim frm As New frmDataRS
        frm.Show()
        Try
            frm.cboName.SelectedIndex = 1
            Assert.Equal("222", frm.cboPhoneNo.Text)
            frm.txtRecieve.Text = "MARKS"
            frm.txtSend.Text = "A, B"
            Yes(AddressOf frm.btnAdd.PerformClick)
            frm.txtRecieve.Text = "DAYS"
            frm.txtSend.Text = "Monday"
            Press(frm.txtSend, "F2")
            Pick(frm.lvwSMSRS, 2, "DAYS")
            frm.txtSend.Text = "Friday"
            Press(frm.txtSend, "F4")
            Assert.Equal("222,MARKS,A, B;222,DAYS,Friday", Rows("SELECT * FROM tblSMSRS"))
            Assert.Equal(2, frm.lvwSMSRS.Items.Count)
            Pick(frm.lvwSMSRS, 2, "MARKS")
            Assert.Equal("A, B", frm.txtSend.Text)
            Press(frm.txtSend, "F3")
            Assert.Equal("222,DAYS,Friday", Rows("SELECT * FROM tblSMSRS"))
            frm.txtFilterReceive.Text = "AY"
            frm.btnFilter.PerformClick()
            Assert.Equal("DAYS", Cells(frm.lvwSMSRS, 2))
            frm.txtFilterReceive.Text = "X"
            frm.btnFilter.PerformClick()
            Assert.Equal(0, frm.lvwSMSRS.Items.Count)
            Dim text As String = Report(AddressOf frm.btnReport.PerformClick)
            Assert.Contains("{tblSMSRS.TelNo} = '222' AND {tblSMSRS.SMSRecieve} LIKE '*X*'", text)
            Assert.Contains("Head2: (receive-send)", text)
            frm.btnRefresh.PerformClick()
            Assert.Equal("", frm.txtFilterReceive.Text)
            Assert.Equal(1, frm.lvwSMSRS.Items.Count)
            frm.numCorrection.Value = 5
            Assert.Equal("5", CStr(Registry.LocalMachine.OpenSubKey(Root & "Options").GetValue("SendTextCorrection")))
        Finally
            frm.Close()
        End Try
        Dim again As New frmDataRS
        again.Show()
        again.txtSend.Text = "abc"
        Assert.Equal("212", again.lblSendCharsLeft.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub PhoneNumbersAndGroupsAreKeptFilteredSetForManyAndReported()
        Fresh()
        Dim frm As New frmDataPN
        frm.Show()
        Try
            For Each g As String In {"Pupils", "Teachers"}
                frm.txtGroup.Text = g
                frm.btnAddGroup.PerformClick()
            Next
            frm.txtPhoneNo.Text = "111"
            frm.txtName.Text = "Ann"
            frm.txtEmail.Text = "ann@school"
            frm.cboGroup.SelectedIndex = 1
            frm.chkAuthorized.Checked = True
            Yes(AddressOf frm.btnAdd.PerformClick)
            frm.txtPhoneNo.Text = "222"
            frm.txtName.Text = "Bob"
            frm.cboGroup.SelectedIndex = 0
            Press(frm.txtName, "F2")
            frm.lvwSMSPN.Items(1).Selected = True
            frm.txtEmail.Text = "bob@school"
            frm.chkSend2Meny.Checked = True
            Yes(AddressOf frm.btnChange.PerformClick)
            Assert.Equal("111,Ann,2,True,False,ann@school,0;222,Bob,1,False,True,bob@school,0", Rows("SELECT * FROM tblSMSTelNo ORDER BY TelNo"))
            frm.lstGroups.SelectedIndex = 1
            frm.txtGroup.Text = "Staff"
            frm.btnChangeGroup.PerformClick()
            Assert.Equal("1,Pupils;2,Staff", Rows("SELECT * FROM tblSMSTelNoGroup"))
            frm.txtGroup.Text = "Pupils"
            frm.cboMultiSelect.SelectedIndex = 2
            frm.btnMultiSelect.PerformClick()
            frm.rbSend2Many.Checked = True
            frm.cboMultiSelect.SelectedIndex = 1
            frm.btnMultiSelect.PerformClick()
            Assert.Equal("111,True,False;222,True,False", Rows("SELECT TelNo,Authorized,SMS2Meny FROM tblSMSTelNo ORDER BY TelNo"))
            frm.lstGroups.SelectedIndex = 0
            frm.btnDeleteGroup.PerformClick()
            Assert.Equal("2,Staff", Rows("SELECT * FROM tblSMSTelNoGroup"))
            Assert.Equal("111,2;222,0", Rows("SELECT TelNo,[Group] FROM tblSMSTelNo ORDER BY TelNo"))
            frm.txtFilterName.Text = "nn"
            frm.btnFilter.PerformClick()
            Assert.Equal("|1|111|Ann|ann@school|Staff|True|False|0", String.Join("|", frm.lvwSMSPN.Items.Cast(Of ListViewItem).Single().SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text)))
            Dim text As String = Report(AddressOf frm.btnReport.PerformClick)
            Assert.Contains("{tblSMSTelNo.Name} LIKE '*nn*'", text)
            Assert.Contains("Head2: (phone book)", text)
            frm.btnRefresh.PerformClick()
            frm.lvwSMSPN.Items(1).Selected = True
            Press(frm.lvwSMSPN, "F3")
            Assert.Equal("111", Rows("SELECT TelNo FROM tblSMSTelNo"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ANumberAddedTwiceStaysOneRow()
        Fresh()
        Dim frm As New frmDataPN
        frm.Show()
        For Each name As String In {"Ann", "Anna"}
            frm.txtPhoneNo.Text = "111"
            frm.txtName.Text = name
            Yes(AddressOf frm.btnAdd.PerformClick)
        Next
        Assert.Equal("111,Ann", Rows("SELECT TelNo,Name FROM tblSMSTelNo"))
        Assert.Equal("111", Cells(frm.lvwSMSPN, 2))
        frm.Close()
    End Sub

    <Fact>
    Public Sub CreditsAddedFromThePhoneBookRaiseTheBalanceAndShowTheTransactions()
        Fresh()
        Registry.LocalMachine.CreateSubKey(Root & "Options").SetValue("Credit cost", 0.5D)
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name,Credits) VALUES ('111','Ann',3)")
        Dim frm As New frmDataPN
        frm.Show()
        Dim seen As String = ""
        frm.lvwSMSPN.Items(0).Selected = True
        OnDialog("frmCredits", Sub(f)
                                   Dim cr As frmCredits = CType(f, frmCredits)
                                   cr.nudCreditsAdd.Value = 10
                                   seen = cr.lblName.Text & " " & cr.lblTotalCost.Text
                                   cr.btnAdd.PerformClick()
                                   seen &= " " & cr.lblCredits.Text & " " & Cells(cr.lvwTransaction, 3)
                                   cr.Close()
                               End Sub, AddressOf frm.btnCredits.PerformClick)
        Assert.Equal("13", frm.lvwSMSPN.Items(0).SubItems(8).Text)
        frm.Close()
        Assert.Equal("Ann 5 13 5", seen)
        Assert.Equal("111,10,0.5", Rows("SELECT PhoneNumber,Credits,Price FROM tblCreditsTrans"))
        Dim again As New frmCredits("111")
        again.Show()
        Assert.Equal("10", Cells(again.lvwTransaction, 1))
        again.Close()
    End Sub

    Private Shared Function SmsLog() As frmDataSMS
        Fresh()
        Dim y As Integer = Today.Year
        TestDatabase.Execute("INSERT INTO tblSMSdata (MessageDateTime,MessageType,MessageFromTo,MessageText) VALUES (?,1,'111','Hello pupils'), ('05.03.' || ?,2,'222','Marks sent'), (?,4,'222','Failed once')",
                             Format(Now, "dd.MM.yyyy 08:00:00"), y - 2 & " 09:00:00", Format(Now, "dd.MM.yyyy 00:01:00"))
        Dim frm As New frmDataSMS
        frm.Show()
        frm.dtpFrom.Value = New Date(y - 2, 3, 1)
        frm.dtpTo.Value = New Date(y - 2, 3, 10)
        Return frm
    End Function

    <Fact>
    Public Sub TheSmsLogShowsItsRowsFilteredReportedAndChartedInEachLanguage()
        Dim frm As frmDataSMS = SmsLog()
        Dim lang As RegistryKey = Registry.LocalMachine.CreateSubKey(Root.TrimEnd("\"c))
        Dim before As Object = lang.GetValue("Language")
        Try
            frm.btnDisplay.PerformClick()
            Assert.Equal("Hello pupils,Marks sent,Failed once", Cells(frm.lvwSMSdata, 4))
            Assert.Equal(Drawing.Color.Red, frm.lvwSMSdata.Items(2).SubItems(4).ForeColor)
            frm.cboSMStype.SelectedIndex = 2
            frm.cboSMSdate.SelectedIndex = 4
            frm.txtSMSphone.Text = "22"
            frm.txtSMStext.Text = "ark"
            frm.btnDisplay.PerformClick()
            Assert.Equal("Marks sent", Cells(frm.lvwSMSdata, 4))
            Dim text As String = Report(AddressOf frm.btnReport.PerformClick)
            Assert.Contains("{tblSMSdata.MessageType} = 2 AND (CDATE({tblSMSdata.MessageDateTime}) >= ", text)
            Assert.Contains("AND {tblSMSdata.MessageText} LIKE '*ark*'", text)
            Assert.Contains("Head2: (SMS log)", text)
            For Each l As String In {"en", "sr-SP-Latn", "ar"}
                lang.SetValue("Language", l)
                text = Report(AddressOf frm.btnCharts.PerformClick)
                Assert.StartsWith(If(l = "ar", "SMS Charts_ar.rpt", "SMS Charts.rpt"), text)
                Assert.Contains("Head2: (SMS log - charts)", text)
            Next
            lang.DeleteValue("Language")
            Assert.Contains("{tblSMSdata.MessageFromTo} LIKE '*22*'", Report(AddressOf frm.btnCharts.PerformClick))
        Finally
            If before IsNot Nothing Then lang.SetValue("Language", before)
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ResyncReadsTheImportDatabaseWithItsEncryptedPassword()
        Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name,Credits) VALUES ('111','Ann',4); INSERT INTO tblSMSRS VALUES ('111','MARKS','5, 4'), ('111','DAYS','Mon')")
        Dim import As String = IO.Path.Combine(Application.StartupPath, "Import.mdb")
        IO.File.Copy(TestDatabase.Path, import, True)
        TestDatabase.Execute("DELETE FROM tblSMSTelNo; DELETE FROM tblSMSRS; INSERT INTO tblSMSTelNo (TelNo,Name) VALUES ('111','Ann'); INSERT INTO tblSMSRS VALUES ('111','MARKS','old')")
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey(Root & "Database\Import")
        key.SetValue("Path", import)
        key.SetValue("Password", PrivateKey.Encrypt("pupils"))
        key.SetValue("ExtRSConnectionString", "SELECT TelNo,SMSRecieve,SMSSend FROM tblSMSRS")
        key.SetValue("ExtPNConnectionString", "SELECT TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits FROM tblSMSTelNo")
        Dim pn As New frmDataPN
        pn.Show()
        Assert.Equal("pupils", Field(pn, "strExtDataPass"))
        TestDatabase.Execute("DELETE FROM tblSMSTelNo")
        pn.btnReSync.PerformClick()
        Assert.Equal("111,Ann,4", Rows("SELECT TelNo,Name,Credits FROM tblSMSTelNo"))
        pn.Close()
        Dim rs As New frmDataRS
        rs.Show()
        Assert.Equal("pupils", Field(rs, "strExtDataPass"))
        rs.cboPhoneNo.SelectedIndex = 0
        rs.btnReSync.PerformClick()
        Assert.Equal("MARKS,5, 4", Rows("SELECT SMSRecieve,SMSSend FROM tblSMSRS"))
        rs.rbAddRemove.Checked = True
        rs.btnReSync.PerformClick()
        Assert.Equal("MARKS,5, 4;DAYS,Mon", Rows("SELECT SMSRecieve,SMSSend FROM tblSMSRS"))
        Assert.Equal(2, rs.lvwSMSRS.Items.Count)
        key.SetValue("ExtRSConnectionString", "SELECT Nothing FROM tblNothing")
        rs.Close()
        rs = New frmDataRS
        rs.Show()
        rs.btnReSync.PerformClick()
        Assert.Equal("MARKS,5, 4;DAYS,Mon", Rows("SELECT SMSRecieve,SMSSend FROM tblSMSRS"))
        rs.Close()
        Registry.LocalMachine.DeleteSubKeyTree(Root & "Database\Import")
    End Sub

    <Fact>
    Public Sub SendTextIsPaddedAtTheSmsBordersAndCutAt210()
        Fresh()
        Dim frm As New frmDataRS
        frm.Show()
        Dim a As New String("a"c, 65), b As New String("b"c, 10)
        frm.txtSend.Text = a & " " & b
        Assert.Equal("76 134 2", frm.lblSendCharsCount.Text & " " & frm.lblSendCharsLeft.Text & " " & frm.lblSendSMSNo.Text)
        frm.btnFormat.PerformClick()
        Assert.Equal(a & "     " & b, frm.txtSend.Text)
        Dim c As String = New String("a"c, 69) & " " & New String("b"c, 65)
        frm.txtSend.Text = c & " " & b
        frm.btnFormat.PerformClick()
        Assert.Equal(c & "     " & b, frm.txtSend.Text)
        Assert.Equal("3", frm.lblSendSMSNo.Text)
        frm.chkAutoFormat.Checked = True
        frm.txtSend.Text = New String("x"c, 250)
        Assert.Equal(210, frm.txtSend.TextLength)
        frm.txtRecieve.Text = New String("r"c, 75)
        Assert.Equal("-5 1", frm.lblReceiveCharsLeft.Text & " " & frm.lblReceiveSMSNo.Text)
        frm.Close()
    End Sub

    <Theory>
    <InlineData(1, 0, "", "", "Hello pupils")>
    <InlineData(0, 1, "", "", "Hello pupils,Failed once")>
    <InlineData(0, 2, "", "", "Hello pupils,Failed once")>
    <InlineData(0, 3, "", "", "Hello pupils,Failed once")>
    <InlineData(0, 4, "", "", "Marks sent")>
    <InlineData(0, 0, "22", "", "Marks sent,Failed once")>
    <InlineData(0, 0, "", "ail", "Failed once")>
    <InlineData(4, 1, "2", "F", "Failed once")>
    Public Sub TheSmsLogFiltersSelectByTypeDateNumberAndText(ByVal type As Integer, ByVal period As Integer, ByVal phone As String, ByVal text As String, ByVal shown As String)
        Dim frm As frmDataSMS = SmsLog()
        frm.cboSMStype.SelectedIndex = type
        frm.cboSMSdate.SelectedIndex = period
        frm.txtSMSphone.Text = phone
        frm.txtSMStext.Text = text
        frm.btnDisplay.PerformClick()
        Assert.Equal(shown, Cells(frm.lvwSMSdata, 4))
        frm.Close()
    End Sub

    <Theory>
    <InlineData("", "", 1, 5, "111,333")>
    <InlineData("", "Ann", 2, 1, "111")>
    <InlineData("22", "", 3, 10, "222")>
    <InlineData("1", "nn", 0, 0, "111")>
    Public Sub ThePhoneBookFiltersSelectByNumberNameAndCredits(ByVal phone As String, ByVal name As String, ByVal sign As Integer, ByVal count As Integer, ByVal shown As String)
        Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name,Credits) VALUES ('111','Ann',3), ('222','Bob',10), ('333','Marianne',0)")
        Dim frm As New frmDataPN
        frm.Show()
        frm.txtFilterPhone.Text = phone
        frm.txtFilterName.Text = name
        frm.cboFilterCreditsSign.SelectedIndex = sign
        frm.nudFilterCreditsCount.Value = count
        frm.btnFilter.PerformClick()
        Assert.Equal(shown, Cells(frm.lvwSMSPN, 2))
        frm.Close()
    End Sub

    <Fact>
    Public Sub DeletingAGroupMovesOnlyItsNumbersToGroupNone()
        Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNoGroup VALUES (1,'Pupils'), (2,'Staff'), (3,'Parents'); INSERT INTO tblSMSTelNo (TelNo,[Group]) VALUES ('111',1), ('222',2), ('333',3), ('444',2)")
        Dim frm As New frmDataPN
        frm.Show()
        frm.lstGroups.SelectedIndex = 1
        frm.btnDeleteGroup.PerformClick()
        Assert.Equal("1,Pupils;3,Parents", Rows("SELECT * FROM tblSMSTelNoGroup"))
        Assert.Equal("111,1;222,0;333,3;444,0", Rows("SELECT TelNo,[Group] FROM tblSMSTelNo ORDER BY TelNo"))
        Assert.Equal("Pupils,Parents", String.Join(",", frm.lstGroups.Items.Cast(Of String)))
        frm.Close()
    End Sub

    <Theory>
    <InlineData("0.25", 6, "1.5")>
    <InlineData(Nothing, 7, "0")>
    Public Sub TheCreditsTotalIsThePriceFromTheOptionsTimesTheCredits(ByVal cost As String, ByVal credits As Integer, ByVal total As String)
        Fresh()
        Dim options As RegistryKey = Registry.LocalMachine.CreateSubKey(Root & "Options")
        If cost Is Nothing Then options.DeleteValue("Credit cost", False) Else options.SetValue("Credit cost", cost)
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo) VALUES ('111')")
        Dim frm As New frmCredits("111")
        frm.Show()
        frm.nudCreditsAdd.Value = credits
        Assert.Equal(total, frm.lblTotalCost.Text)
        frm.btnAdd.PerformClick()
        Assert.Equal(credits & "|" & total, Cells(frm.lvwTransaction, 1) & "|" & Cells(frm.lvwTransaction, 3))
        Assert.Equal(CStr(credits), frm.lblCredits.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColumnsSortAsTextNumbersOrDates()
        Fresh()
        TestDatabase.Execute("INSERT INTO tblSMSTelNo (TelNo,Name,Credits) VALUES ('111','bob',9), ('222','Ann',10), ('333','Cy',0)")
        Dim frm As New frmDataPN
        frm.Show()
        Dim click As Reflection.MethodInfo = GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        click.Invoke(frm.lvwSMSPN, {New ColumnClickEventArgs(3)})
        Assert.Equal("bob,Cy,Ann", Cells(frm.lvwSMSPN, 3))
        click.Invoke(frm.lvwSMSPN, {New ColumnClickEventArgs(3)})
        Assert.Equal("Ann,Cy,bob", Cells(frm.lvwSMSPN, 3))
        click.Invoke(frm.lvwSMSPN, {New ColumnClickEventArgs(8)})
        Assert.Equal("10,9,0", Cells(frm.lvwSMSPN, 8))
        frm.Close()
        Dim lvw As New ListView
        lvw.CreateControl()
        For Each d As String In {"2026-10-01", "2026-2-1", "2025-12-31"}
            lvw.Items.Add(d)
        Next
        Dim sorter As New ListViewItemSorterClass
        sorter.DetectColumnType(lvw, 0)
        lvw.ListViewItemSorter = sorter
        Assert.Equal("2025-12-31,2026-2-1,2026-10-01", String.Join(",", lvw.Items.Cast(Of ListViewItem).Select(Function(i) i.Text)))
    End Sub

End Class
