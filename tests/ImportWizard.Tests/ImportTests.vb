Imports System.Collections.Generic
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports Database_Import_Wizard

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ImportTests
    Implements IDisposable

    ' What to do with each wizard step (by form name) when it shows; ShowDialog blocks, so steps run from Idle.
    Private Steps As New Dictionary(Of String, Action(Of Form))
    Private Driver As New WindowSteps(Steps)
    Private Ext As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")

    Public Sub New()
        TestDatabase.Fresh()
        ExtSql("CREATE TABLE Pupils (Id INTEGER, Phone TEXT, Name TEXT); CREATE TABLE Answers (Id INTEGER, Phone TEXT, Question TEXT, Answer TEXT);" &
               "INSERT INTO Pupils VALUES (1, '111', 'Ann'), (2, '222', 'Bob'); INSERT INTO Answers VALUES (1, '111', 'Q1', 'A1'), (2, '222', 'Q2', 'A2');")
        DataConn.ExtDatabasePath = Ext
        DataConn.ExtDatabasePassword = ""
        DataConn.ExtDatatableList.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Ext)
        Driver.Dispose()
    End Sub

    ' The external database the wizard imports from (a SQLite file, as the Jet stand-in keeps databases).
    Private Sub ExtSql(ByVal sql As String)
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Ext), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, conn)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Reg(ByVal name As String) As Object
        Return Registry.LocalMachine.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import").GetValue(name)
    End Function

    ' Welcome, then the tables step ticking the given table.
    Private Sub WalkTo(ByVal table As String, ByVal answers As Boolean)
        Steps("SelectDatatables") = Sub(f)
                                        Dim s As SelectDatatables = CType(f, SelectDatatables)
                                        s.lstDatatables.SetItemChecked(s.lstDatatables.Items.IndexOf(table), True)
                                        s.btnNext.PerformClick()
                                    End Sub
        Dim w As New Welcome
        w.txtDatabase.Text = Ext
        w.txtPassword.Text = "pw"
        w.rbReceiveSend.Checked = answers
        Steps("Welcome") = Sub(f) w.btnNext.PerformClick()
        w.ShowDialog()
    End Sub

    Private Function ColumnsStep(ByVal ParamArray tables() As String) As SelectDataColumns
        DataConn.ExtDatatableList.AddRange(tables)
        Dim c As New SelectDataColumns
        c.Show()
        c.btnRefresh.PerformClick()
        Return c
    End Function

    <Fact>
    Public Sub PhoneBookPathImportsThePupils()
        Steps("SelectDataColumns") = Sub(f)
                                         Dim c As SelectDataColumns = CType(f, SelectDataColumns)
                                         c.btnRefresh.PerformClick()
                                         c.txtPhone.Text = "Pupils.Phone"
                                         c.txtName.Text = "Pupils.Name"
                                         c.btnNext.PerformClick()
                                     End Sub
        Steps("Finish") = Sub(f)
                              CType(f, Finish).btnAcceptPN.PerformClick()
                              CType(f, Finish).btnFinish.PerformClick()
                          End Sub
        WalkTo("Pupils", False)
        Dim rows As DataTable = TestDatabase.Query("SELECT TelNo, Name FROM tblSMSTelNo ORDER BY TelNo")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("222", rows.Rows(1)(0))
        Assert.Equal("Bob", rows.Rows(1)(1))
    End Sub

    <Fact>
    Public Sub AnswersPathImportsTheAnswersAndSavesTheQuery()
        Steps("SelectDataColumns2") = Sub(f)
                                          Dim c As SelectDataColumns2 = CType(f, SelectDataColumns2)
                                          c.btnRefresh.PerformClick()
                                          c.txtPhone2.Text = "Answers.Phone"
                                          c.txtReceive.Text = "Answers.Question"
                                          c.txtSend.Text = "Answers.Answer"
                                          c.btnNext.PerformClick()
                                      End Sub
        Steps("Finish") = Sub(f)
                              CType(f, Finish).btnAcceptRS.PerformClick()
                              CType(f, Finish).btnFinish.PerformClick()
                          End Sub
        WalkTo("Answers", True)
        Dim rows As DataTable = TestDatabase.Query("SELECT TelNo, SMSRecieve, SMSSend FROM tblSMSRS ORDER BY TelNo")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("Q2", rows.Rows(1)(1))
        Assert.Equal("A2", rows.Rows(1)(2))
        Assert.Equal("SELECT Answers.Phone,Answers.Question,Answers.Answer FROM Answers", Reg("ExtRSConnectionString"))
        Assert.Equal(Ext, Reg("Path"))
        Assert.Equal(PrivateKey.Encrypt("pw"), Reg("Password"))
    End Sub

    <Fact>
    Public Sub WritePNSavesThePhoneBookQuery()
        Dim f As New Finish
        f.Show()
        f.chkPNConnString.Checked = True
        f.txtPNConnectionString.Text = "SELECT Phone,Name,'',0,False,False,0 FROM Pupils"
        f.btnWrittePN.PerformClick()
        f.Close()
        Assert.Equal("SELECT Phone,Name,'',0,False,False,0 FROM Pupils", Reg("ExtPNConnectionString"))
        Assert.Equal(Ext, Reg("Path"))
        Assert.Equal("", Reg("Password"))
    End Sub

    <Fact>
    Public Sub AddBuildsTheJoinOfTheTwoColumnsTables()
        Dim c As SelectDataColumns = ColumnsStep("Pupils", "Answers")
        c.cboCombo1.SelectedItem = "Pupils.Id"
        c.cboCombo2.SelectedItem = "Answers.Id"
        c.btnAddPN.PerformClick()
        Assert.Equal("(Pupils INNER JOIN Answers ON Pupils.Id = Answers.Id)", c.txtJoinPN.Text)
        c.Close()
    End Sub

    <Fact>
    Public Sub TestBuildsTheSelectFromTheTablesOrTheJoinAndShowsItsRows()
        Dim shown As New List(Of Integer)
        Dim c As SelectDataColumns = ColumnsStep("Pupils", "Answers")
        c.txtPhone.Text = "Pupils.Phone"
        Dim test As Action(Of String) = Sub(from)
                                            Steps("CheckDatabase") = Sub(f)
                                                                         shown.Add(CType(f, CheckDatabase).lvwSMSPN.Items.Count)
                                                                         CType(f, CheckDatabase).btnBack.PerformClick()
                                                                     End Sub
                                            c.btnTestPN.PerformClick()
                                            Assert.Equal("SELECT Pupils.Phone,'','',0,False,False,0 FROM " & from, DataConn.PNConnectionString)
                                        End Sub
        test("Pupils,Answers")
        c.txtJoinPN.Text = "(Pupils INNER JOIN Answers ON Pupils.Id = Answers.Id)"
        test(c.txtJoinPN.Text)
        DataConn.ExtDatatableList.Remove("Answers")
        c.txtJoinPN.Text = ""
        test("Pupils")
        Assert.Equal("4,2,2", String.Join(",", shown))
        c.Close()
    End Sub

    <Fact>
    Public Sub RowsWithAnEmptyPhoneAreSkipped()
        ExtSql("INSERT INTO Pupils VALUES (3, ' ', 'Cid'), (4, NULL, 'Dan')")
        DataConn.PNConnectionString = "SELECT Phone,Name,'',0,False,False,0 FROM Pupils"
        Dim f As New Finish
        f.Show()
        f.btnAcceptPN.PerformClick()
        f.Close()
        Assert.Equal(2L, TestDatabase.Query("SELECT COUNT(*) FROM tblSMSTelNo").Rows(0)(0))
    End Sub
End Class
