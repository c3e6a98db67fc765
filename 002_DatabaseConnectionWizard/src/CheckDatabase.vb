' Lets the user check the data source chosen in earlier wizard steps before finishing. On load it
' builds a Jet OLE DB connection string from DataConn and opens it. It then composes a SELECT that
' aliases the chosen phone, receive and send columns, taking its FROM clause from one table or
' from the join conditions in DataConn.InnerJoinList, and lists each returned row in lvwData. Two
' forms of the query are kept: a test form with no WHERE clause, run here, and a form filtered on
' @TelNo, which Next hands on. Back clears the chosen fields and returns to DataReceiveSend, and
' Default writes registry defaults and closes.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class CheckDatabase
	Inherits System.Windows.Forms.Form
	
	Dim sqlConn As OleDbConnection
	Dim strConn As String
	Dim adapter As New OleDbDataAdapter()
	Dim dsDataset As New DataSet()	
	Dim strSelectCommandString As String
	Dim strSelectTestString As String
	
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

   Private Sub CheckDatabase_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Any error below jumps to LoadError, which reports it and keeps Next from passing on
        ' a failed open or badly formed join text.
        On Error GoTo LoadError

        Dim i As Integer
        Dim lvi As ListViewItem
        Dim lvsi As ListViewItem.ListViewSubItem

        ' 验证密码
        If DataConn.Password = "" Then
            ' The password part is added only when a password is set; Mode=ReadWrite opens the
            ' database for both reading and writing.
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Jet OLEDB:Database Password=" & DataConn.Password & ";Mode=ReadWrite"
        End If

        ' 打开连接
        sqlConn = New OleDbConnection(strConn)
        sqlConn.Open()

        ' 根据客户设置的内连接数目,组合查询字符串
        Select Case DataConn.InnerJoinList.Count()
            Case 0
                strSelectCommandString = "SELECT " & DataConn.Phone & " AS Phone," & DataConn.Receive & " AS Receive," & DataConn.Send & " AS Send " & "FROM " & DataConn.Tables
                ' Taken before the WHERE clause is added, so the check lists every row and needs
                ' no value for @TelNo.
                strSelectTestString = strSelectCommandString
                strSelectCommandString = strSelectCommandString & " WHERE (" & DataConn.Phone & " = @TelNo)"

            Case 1
                Dim first As String = CStr(DataConn.InnerJoinList(0))
                ' Each join condition is read as "Left.Col = Right.Col", taking table names from
                ' the text before the first dot and from two places after "=" up to the next dot.
                ' For "Orders.CustID = Customers.ID", pot is 7, giving Orders; equal is 15 and
                ' pot1 is 26, giving 9 characters from 17, Customers. This relies on exactly one
                ' space after "=".
                Dim pot As Integer = InStr(first, ".")
                Dim filter1 As String = Mid(first, 1, pot - 1) ' condition belong to table1
                Dim equal As Integer = InStr(first, "=")
                Dim pot1 As Integer = InStr(equal, first, ".")
                Dim filter2 As String = Mid(first, equal + 2, pot1 - (equal + 2))

                strSelectCommandString = "SELECT " & DataConn.Phone & " AS Phone," & DataConn.Receive & " AS Receive," & DataConn.Send & " AS Send " & "FROM ("
                strSelectCommandString = strSelectCommandString & filter1 & " INNER JOIN " & filter2
                strSelectCommandString = strSelectCommandString + " ON " & DataConn.InnerJoinList(0) + ")"
                strSelectTestString = strSelectCommandString
                strSelectCommandString = strSelectCommandString & " WHERE (" & DataConn.Phone & " = @TelNo)"

            Case 2
                Dim first As String = CStr(DataConn.InnerJoinList(0))
                Dim pot As Integer = InStr(first, ".")
                Dim filter1 As String = Mid(first, 1, pot - 1)
                Dim equal As Integer = InStr(first, "=")
                Dim pot1 As Integer = InStr(equal, first, ".")
                Dim filter2 As String = Mid(first, equal + 2, pot1 - (equal + 2))
                Dim second As String = CStr(DataConn.InnerJoinList(1))
                Dim pot00 As Integer = InStr(second, ".")
                Dim filter3 As String = Mid(second, 1, pot00 - 1)
                Dim equal0 As Integer = InStr(second, "=")
                Dim pot01 As Integer = InStr(equal0, second, ".")
                Dim filter4 As String = Mid(second, equal0 + 2, pot01 - (equal0 + 2))

                Dim filter As String
                ' The third table is whichever side of the second condition is not yet joined.
                ' With "Customers.RegionID = Regions.ID" after Orders–Customers, filter3 is
                ' Customers, already joined, so Regions is used.
                If (filter3 <> filter1) And (filter3 <> filter2) Then
                    filter = filter3
                Else
                    filter = filter4
                End If

                strSelectCommandString = "SELECT " & DataConn.Phone & " AS Phone," & DataConn.Receive & " AS Receive," & DataConn.Send & " AS Send " & "FROM (("
                strSelectCommandString = strSelectCommandString & filter1 & " INNER JOIN " & filter2
                strSelectCommandString = strSelectCommandString + " ON " & DataConn.InnerJoinList(0) + ")"
                strSelectCommandString = strSelectCommandString & " INNER JOIN " & filter
                strSelectCommandString = strSelectCommandString + " ON " & DataConn.InnerJoinList(1) + ")"
                strSelectTestString = strSelectCommandString
                strSelectCommandString = strSelectCommandString & " WHERE (" & DataConn.Phone & " = @TelNo)"

            Case 3
        End Select

        ' Runs the unfiltered test query, so no parameter needs a value here.
        Dim sqlCmd As New OleDbCommand(strSelectTestString, sqlConn)

        sqlCmd.CommandType = CommandType.Text
        adapter.SelectCommand = sqlCmd
        adapter.Fill(dsDataset)

        For i = 0 To dsDataset.Tables(0).Rows.Count - 1 Step 1
            lvi = lvwData.Items.Add("")

            ' The item text stays empty; the sub items hold a 1-based row number, then phone,
            ' receive and send in select order.
            lvsi = lvi.SubItems.Add(CStr(i + 1))

            lvsi = lvi.SubItems.Add(dsDataset.Tables(0).Rows(i).Item(0).ToString())

            lvsi = lvi.SubItems.Add(dsDataset.Tables(0).Rows(i).Item(1).ToString())

            lvsi = lvi.SubItems.Add(dsDataset.Tables(0).Rows(i).Item(2).ToString())

        Next i

        sqlConn.Close()
        Exit Sub

LoadError:
        MsgBox(Err.Description)
        btnNext.Enabled = False
        ' sqlConn is Nothing if creating the connection failed, so it is closed only when it
        ' exists.
        If sqlConn IsNot Nothing Then sqlConn.Close()

    End Sub
	Private Sub btnBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBack.Click
		
		' Clears the column, table and join choices so the previous step sets them afresh; the
		' path, password and phone field are kept.
		DataConn.ConnectionString = ""
		DataConn.Receive = ""
		DataConn.Send = ""
		DataConn.InnerJoinList.Clear()
		DataConn.Tables = ""
		
		Me.Hide()
		Dim objDataReceiveSend As New DataReceiveSend()
		objDataReceiveSend.ShowDialog()
		Me.Close()
		
	End Sub
	
	Private Sub btnNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNext.Click
		
		' ConnectionString carries the filtered SELECT text, not a connection string, to the
		' Finish step.
		DataConn.ConnectionString = strSelectCommandString
		Me.Hide()
		Dim objFinish As New Finish
		objFinish.ShowDialog()
		Me.Close()
		
	End Sub
	
	Private Sub btnDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDefault.Click
		' Closes without going through Finish.
		DataConn.WritteRegistryDataDefault()
        Me.Close()

	End Sub
End Class
