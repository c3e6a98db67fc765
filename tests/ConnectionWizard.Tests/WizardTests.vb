Imports System.Collections.Generic
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports Database_Connection_Wizard

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WizardTests
    Private Const Key As String = "Software\PriroRio\SchoolSMS\Database\DataReceiveSend"
    ' What to do with each step when it shows; a step left open afterwards is closed.
    Private Steps As New Dictionary(Of String, Action(Of Form))

    Private Sub Walk(ByVal start As Action)
        Using New WindowSteps(Steps, closeOthers:=True)
            start()
        End Using
    End Sub

    ' A Jet database (a SQLite file, as the Jet stand-in reads it): students, their marks, the marks' classes.
    Private Shared Function MakeDatabase() As String
        IO.File.Delete(TestDatabase.Path)
        TestDatabase.Execute("CREATE TABLE tblStudent (Id INTEGER, Phone TEXT, Name TEXT); CREATE TABLE tblMark (StudentId INTEGER, ClassId INTEGER, Mark INTEGER); " & _
            "CREATE TABLE tblClass (Id INTEGER, ClassName TEXT); INSERT INTO tblStudent VALUES (1, '111', 'Ann'), (2, '222', 'Bob'); " & _
            "INSERT INTO tblMark VALUES (1, 7, 5), (2, 7, 3); INSERT INTO tblClass VALUES (7, 'Maths')")
        Return TestDatabase.Path
    End Function

    Private Shared Sub DoubleClick(ByVal lst As ListBox, ByVal text As String)
        lst.SelectedItem = text
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lst, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function Reg(ByVal name As String) As Object
        Return Registry.LocalMachine.OpenSubKey(Key).GetValue(name)
    End Function

    Private Shared Function ReceiveSendStep(ByVal columns As String(), ByVal types As String()) As DataReceiveSend
        DataConn.SelectedColumnList.Clear() : DataConn.SelectedColumnList.AddRange(columns)
        DataConn.SelectedColumnType.Clear() : DataConn.SelectedColumnType.AddRange(types)
        Dim d As New DataReceiveSend
        d.Show()
        d.btnRefresh.PerformClick()
        Return d
    End Function

    <Fact>
    Public Sub WizardSavesTheChosenJoinForSchoolSMS()
        Dim path As String = MakeDatabase()
        Dim rows As Integer = -1
        Dim query As String = Nothing
        Steps("Welcome") = Sub(f)
                               Dim w As Welcome = DirectCast(f, Welcome)
                               w.txtDatabasePath.Text = path
                               w.txtPassword.Text = "secret"
                               w.btnNext.PerformClick()
                           End Sub
        Steps("SelectDatatables") = Sub(f)
                                        Dim t As SelectDatatables = DirectCast(f, SelectDatatables)
                                        t.lstDatatables.SetItemChecked(t.lstDatatables.Items.IndexOf("tblStudent"), True)
                                        t.lstDatatables.SetItemChecked(t.lstDatatables.Items.IndexOf("tblMark"), True)
                                        t.btnNext.PerformClick()
                                    End Sub
        Steps("SelectDataColumns") = Sub(f)
                                         Dim c As SelectDataColumns = DirectCast(f, SelectDataColumns)
                                         For Each lvi As ListViewItem In c.lvwDataColumns.Items
                                             lvi.Checked = lvi.Text <> "tblMark.ClassId"
                                         Next
                                         c.btnNext.PerformClick()
                                     End Sub
        Steps("DataReceiveSend") = Sub(f)
                                       Dim d As DataReceiveSend = DirectCast(f, DataReceiveSend)
                                       DoubleClick(d.lstPhone, "tblStudent.Phone")
                                       DoubleClick(d.lstReceive, "tblMark.Mark")
                                       DoubleClick(d.lstSend, "tblStudent.Name")
                                       d.CheckBox1.Checked = True
                                       d.cboCombo1.Text = "tblStudent.Id"
                                       d.cboCombo2.Text = "tblMark.StudentId"
                                       d.btnNext.PerformClick()
                                   End Sub
        Steps("CheckDatabase") = Sub(f)
                                     rows = DirectCast(f, CheckDatabase).lvwData.Items.Count
                                     DirectCast(f, CheckDatabase).btnNext.PerformClick()
                                 End Sub
        Steps("Finish") = Sub(f)
                              query = DirectCast(f, Finish).txtConnectionString.Text
                              DirectCast(f, Finish).btnFinish.PerformClick()
                          End Sub
        Walk(AddressOf modStart.Main)
        Assert.Equal(2, rows)
        Assert.Equal(1, Reg("Type"))
        Assert.Equal(path, Reg("Path"))
        Assert.Equal("secret", PrivateKey.Decrypt(CStr(Reg("Password"))))
        Assert.Equal("SELECT tblStudent.Phone AS Phone,STR(tblMark.Mark) AS Receive,tblStudent.Name AS Send FROM (tblStudent INNER JOIN tblMark ON tblStudent.Id = tblMark.StudentId) WHERE (tblStudent.Phone = @TelNo)", Reg("ConnectionString"))
        Assert.Equal(query, Reg("ConnectionString"))
        Assert.Equal("STR(tblMark.Mark)", Reg("ReceiveString"))
        Assert.Equal("tblStudent.Phone", Reg("PhoneString"))
    End Sub

    <Theory>
    <InlineData(0, "tblStudent")>
    <InlineData(1, "(tblStudent INNER JOIN tblMark ON tblStudent.Id = tblMark.StudentId)")>
    <InlineData(2, "((tblStudent INNER JOIN tblMark ON tblStudent.Id = tblMark.StudentId) INNER JOIN tblClass ON tblMark.ClassId = tblClass.Id)")>
    Public Sub CheckDatabaseJoinsTheTables(ByVal joins As Integer, ByVal from As String)
        DataConn.DatabasePath = MakeDatabase()
        DataConn.Password = ""
        DataConn.Phone = "tblStudent.Phone" : DataConn.Receive = "tblStudent.Name" : DataConn.Send = "tblStudent.Name"
        DataConn.Tables = "tblStudent"
        DataConn.InnerJoinList.Clear()
        DataConn.InnerJoinList.AddRange({"tblStudent.Id = tblMark.StudentId", "tblMark.ClassId = tblClass.Id"}.Take(joins).ToArray())
        Dim rows As Integer = -1
        Steps("CheckDatabase") = Sub(f)
                                     rows = DirectCast(f, CheckDatabase).lvwData.Items.Count
                                     DirectCast(f, CheckDatabase).btnNext.PerformClick()
                                 End Sub
        Walk(Sub() Call New CheckDatabase().ShowDialog())
        Assert.Equal("SELECT tblStudent.Phone AS Phone,tblStudent.Name AS Receive,tblStudent.Name AS Send FROM " & from & " WHERE (tblStudent.Phone = @TelNo)", DataConn.ConnectionString)
        Assert.Equal(2, rows)
    End Sub

    <Fact>
    Public Sub NextStaysDisabledUntilPhoneReceiveAndSendAreSet()
        Dim d As DataReceiveSend = ReceiveSendStep({"tblStudent.Phone", "tblStudent.Name"}, {"System.String", "System.String"})
        DoubleClick(d.lstPhone, "tblStudent.Phone")
        DoubleClick(d.lstReceive, "tblStudent.Name")
        Assert.False(d.btnNext.Enabled)
        DoubleClick(d.lstSend, "tblStudent.Name")
        Assert.True(d.btnNext.Enabled)
        d.Close()
    End Sub

    <Fact>
    Public Sub NonStringColumnsGoThroughStrAndTheDelimiterIsQuoted()
        Dim d As DataReceiveSend = ReceiveSendStep({"tblStudent.Name", "tblStudent.Id"}, {"System.String", "System.Int32"})
        d.txtDelimiter.Text = "'-"
        DoubleClick(d.lstReceive, "tblStudent.Id")
        DoubleClick(d.lstReceive, "tblStudent.Name")
        DoubleClick(d.lstSend, "tblStudent.Name")
        DoubleClick(d.lstSend, "tblStudent.Id")
        Assert.Equal("STR(tblStudent.Id) + '''-' + tblStudent.Name", DataConn.Receive)
        Assert.Equal("tblStudent.Name + '''-' + STR(tblStudent.Id)", DataConn.Send)
        Assert.Equal("tblStudent.Id'-tblStudent.Name", d.txtReceive.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub DefaultWritesTheBuiltInDatabase()
        Dim d As DataReceiveSend = ReceiveSendStep({}, {})
        d.btnDefault.PerformClick()
        Assert.Equal(0, Reg("Type"))
        Assert.Equal(Application.StartupPath & "\Database.mdb", Reg("Path"))
        Assert.Equal("SELECT tblSMSRS.TelNo AS Phone,tblSMSRS.SMSRecieve AS Receive,tblSMSRS.SMSSend AS Send FROM (tblSMSTelNo INNER JOIN tblSMSRS ON tblSMSTelNo.TelNo = tblSMSRS.TelNo) WHERE (tblSMSRS.TelNo = @TelNo)", Reg("ConnectionString"))
        Assert.Equal("SMSRecieve", Reg("ReceiveString"))
        Assert.Equal("TelNo", Reg("PhoneString"))
    End Sub
End Class
