Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The Jet stand-in's rules that the programs' jobs rest on, driven through OleDb as the programs drive it.
Public Class JetTests
    Implements IDisposable
    Private Conn As OleDbConnection

    Public Sub New()
        TestDatabase.Fresh()
        Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database.mdb;;Jet OLEDB:Database Password=secret;Mode=ReadWrite")
        Conn.Open()
    End Sub

    Private Function Run(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim cmd As New OleDbCommand(sql, Conn)
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd.ExecuteNonQuery()
    End Function

    Private Function Fill(ByVal sql As String) As DataTable
        Dim ds As New DataSet
        Call New OleDbDataAdapter(New OleDbCommand(sql, Conn)).Fill(ds)
        Return ds.Tables(0)
    End Function

    <Fact> Public Sub JetSqlFormsRunAsWritten()
        Run("INSERT INTO tblSMSTelNoGroup ([index],[Group]) VALUES (?,?)", 2, "Staff")
        Run("INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits) VALUES (?,?,?,?,?,?,?)", "0123", "Ann", "a@x", "2", "True", False, 5D)
        Run("INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny) VALUES (?,?,?,?,?,?)", "0456", "Bob", "b@x", 0, False, False)
        Assert.Equal(1, Run("UPDATE tblSMSTelNo SET SMS2Meny = True, Credits = Credits + ? WHERE (TelNo = @TelNo)", 2D, "0123"))
        Dim t As DataTable = Fill("SELECT tblSMSTelNo.TelNo,tblSMSTelNo.Name,tblSMSTelNoGroup.Group,tblSMSTelNo.Authorized,tblSMSTelNo.SMS2Meny,tblSMSTelNo.Email,tblSMSTelNo.Credits FROM tblSMSTelNo LEFT JOIN tblSMSTelNoGroup ON tblSMSTelNo.Group = tblSMSTelNoGroup.index ORDER BY TelNo")
        Assert.Equal(New Object() {"0123", "Ann", "Staff", True, True, "a@x", 7L}, t.Rows(0).ItemArray)
        Assert.Equal(New Object() {"0456", "Bob", DBNull.Value, False, False, "b@x", 0L}, t.Rows(1).ItemArray)
        Assert.Equal(GetType(Boolean), t.Columns(3).DataType)
        Assert.Equal("0123", Fill("SELECT TelNo FROM tblSMSTelNo WHERE SMS2Meny = True").Rows(0)(0))
        Assert.Equal("Ann- 7", New OleDbCommand("SELECT Name + '-' + STR(Credits) FROM tblSMSTelNo WHERE Name LIKE '%nn'", Conn).ExecuteScalar())
        Run("INSERT INTO tblPresetSMS (Message) VALUES (?)", "Hi")
        Run("INSERT INTO tblPresetSMS (Message) VALUES (?)", "Bye")
        Dim ids As DataTable = Fill("SELECT ID, Message FROM tblPresetSMS ORDER BY ID")
        Assert.Equal(New Object() {1L, "Hi", 2L, "Bye"}, {ids.Rows(0)(0), ids.Rows(0)(1), ids.Rows(1)(0), ids.Rows(1)(1)})
        Run("DELETE * FROM tblSMSTelNo")
        Assert.Equal(0L, New OleDbCommand("SELECT COUNT(*) FROM tblSMSTelNo", Conn).ExecuteScalar())
    End Sub

    <Fact> Public Sub AdapterUpdateRunsTheCommandsSet()
        Dim adapter As New OleDbDataAdapter(New OleDbCommand("SELECT SmsStartText,Action FROM tblUsersControl", Conn))
        Dim ds As New DataSet
        adapter.Fill(ds)
        ds.Tables(0).Rows.Add("STOP", 1)
        adapter.InsertCommand = New OleDbCommand("INSERT INTO tblUsersControl (SmsStartText,[Action]) VALUES (?,?)", Conn)
        adapter.InsertCommand.Parameters.Add(New OleDbParameter("SmsStartText", OleDbType.VarWChar, 9, ParameterDirection.Input, False, 10, 0, "SmsStartText", DataRowVersion.Current, Nothing))
        adapter.InsertCommand.Parameters.Add(New OleDbParameter("Action", OleDbType.Integer, 50, ParameterDirection.Input, False, 10, 0, "Action", DataRowVersion.Current, Nothing))
        adapter.Update(ds)
        ds.Tables(0).Rows(0).Delete()
        adapter.DeleteCommand = New OleDbCommand("DELETE FROM tblUsersControl WHERE SmsStartText = ?", Conn)
        adapter.DeleteCommand.Parameters.AddWithValue("@SmsStartText", "STOP")
        Assert.Equal(1L, TestDatabase.Query("SELECT COUNT(*) FROM tblUsersControl WHERE Action = 1").Rows(0)(0))
        adapter.Update(ds)
        Assert.Equal(0L, TestDatabase.Query("SELECT COUNT(*) FROM tblUsersControl").Rows(0)(0))
    End Sub

    <Fact> Public Sub DatesAreKeptAsDates()
        Dim march As New Date(2025, 3, 2, 12, 0, 0), january As New Date(2025, 1, 20, 8, 30, 15)
        Run("INSERT INTO tblSMSTimer ([DateTime],PhoneNumber,SmsText,SendOriginalText) VALUES (?,?,?,0)", march, "1", "a")
        Run("INSERT INTO tblSMSTimer ([DateTime],PhoneNumber,SmsText,SendOriginalText) VALUES (?,?,?,1)", CStr(january), "2", "b")
        Dim t As DataTable = Fill("SELECT DateTime,PhoneNumber,SmsText,SendOriginalText FROM tblSMSTimer ORDER BY DateTime")
        Assert.Equal(GetType(Date), t.Columns(0).DataType)
        Assert.Equal(New Object() {january, march}, {t.Rows(0)(0), t.Rows(1)(0)})
        Assert.Equal(january.ToOADate(), New OleDbCommand("SELECT CDbl([DateTime]) FROM tblSMSTimer WHERE PhoneNumber = '2'", Conn).ExecuteScalar())
        Assert.Equal(1, Run("DELETE FROM tblSMSTimer  WHERE (CDbl([DateTime]) = ?) AND (PhoneNumber = ?) AND (SmsText = ?)", CStr(march.ToOADate()), "1", "a"))
        ' Text dates (dd.MM.yyyy, as School SMS logs them) against culture dates, through CDATE and DATEVALUE.
        Run("INSERT INTO tblSMSdata (MessageDateTime,MessageType,MessageFromTo,MessageText) VALUES (?,?,?,?)", "20.01.2025 23:59:00", 1, "2", "x")
        Assert.Equal(1, Fill("SELECT MessageText FROM tblSMSdata WHERE (DATEVALUE(CDATE(MessageDateTime)) BETWEEN CDATE('" & january.Date & "') AND CDATE('" & january.Date & "')) ORDER BY index").Rows.Count)
    End Sub

    <Fact> Public Sub ErrorsRaiseExceptions()
        Assert.Throws(Of OleDbException)(Sub() Run("SELECT Nothing FROM tblNowhere"))
        Assert.Throws(Of OleDbException)(Sub() Run("UPDATE tblSMSTelNo SET Name = ? WHERE TelNo = ?", "only one"))
        Assert.Throws(Of OleDbException)(Sub() Run("INSERT INTO tblSMSTimer ([DateTime]) VALUES (?)", "no date"))
        Assert.Throws(Of OleDbException)(Sub() Call New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Nowhere.mdb").Open())
        Assert.Throws(Of InvalidOperationException)(Sub() Conn.Open())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conn.Close()
    End Sub
End Class
