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

    Private Shared Sub OnDialog(ByVal typeName As String, ByVal handle As Action(Of Form), ByVal act As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = typeName AndAlso f.Visible Then handle(f) : Exit For
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Runs act, answering Yes to each message box it shows.</summary>
    Private Shared Sub Yes(ByVal act As Action)
        OnDialog("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes, act)
    End Sub

    ''' <summary>Presses the key in the window (xdotool), answering Yes to what it asks.</summary>
    Private Shared Sub Press(ByVal frm As Form, ByVal key As String)
        Application.DoEvents()
        Process.Start("xdotool", "search --sync --onlyvisible --name ""^" & frm.Text & "$"" windowfocus --sync key " & key).WaitForExit()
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
        Call New DatabaseConnection().SetDefaultValues()
        Registry.LocalMachine.CreateSubKey(Root & "Options").SetValue("SendTextCorrection", 0)
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheDataWindowsAndThePhoneBookTheCredits()
        Fresh()
        Dim main As frmSMSReciever = StartMain()
        Dim shown As New List(Of String)
        Dim look As Action(Of Form) = Sub(f)
                                          shown.Add(f.Name & " " & String.Join(" ", f.Controls.OfType(Of Button).Where(Function(b) b.Visible).Count))
                                          f.Close()
                                      End Sub
        Try
            OnDialog("frmDataRS", look, AddressOf main.btnDataRS.PerformClick)
            OnDialog("frmDataPN", Sub(pn)
                                      OnDialog("frmCredits", look, AddressOf CType(pn, frmDataPN).btnCredits.PerformClick)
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
        Assert.Equal("frmDataRS 7|frmCredits 1|frmDataPN 7|7 5 User|frmDataSMS 1", String.Join("|", shown))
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
            Press(frm, "F2")
            Pick(frm.lvwSMSRS, 2, "DAYS")
            frm.txtSend.Text = "Friday"
            frm.txtSend.Focus()
            Press(frm, "F4")
            Assert.Equal("222,MARKS,A, B;222,DAYS,Friday", Rows("SELECT * FROM tblSMSRS"))
            Assert.Equal(2, frm.lvwSMSRS.Items.Count)
            Pick(frm.lvwSMSRS, 2, "MARKS")
            Assert.Equal("A, B", frm.txtSend.Text)
            Press(frm, "F3")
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
            Press(frm, "F2")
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
            Press(frm, "F3")
            Assert.Equal("111", Rows("SELECT TelNo FROM tblSMSTelNo"))
        Finally
            frm.Close()
        End Try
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

End Class
