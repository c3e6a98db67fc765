''' <summary>
''' Shows the rows that DataConn.PNConnectionString selects from the external database.
''' </summary>
Public Class CheckDatabase

    Dim sqlConn As System.Data.OleDb.OleDbConnection
    Dim strConn As String

    Dim aPNtest As New System.Data.OleDb.OleDbDataAdapter
    Dim dsPNtest As New DataSet

    Private Sub CheckDatabase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in CheckDatabase2, a failing open or query stops the load and the error is shown.
        On Error GoTo LoadError

        If DataConn.ExtDatabasePassword = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If

        sqlConn = New System.Data.OleDb.OleDbConnection(strConn)
        sqlConn.Open()

        Dim cmdPNtest As New System.Data.OleDb.OleDbCommand(DataConn.PNConnectionString, sqlConn)
        cmdPNtest.CommandType = CommandType.Text
        aPNtest.SelectCommand = cmdPNtest
        aPNtest.Fill(dsPNtest)

        Dim I, J As Integer
        Dim lvw As ListViewItem
        ' A blank first column and a 1-based row number, then the seven columns of the query.
        For I = 0 To dsPNtest.Tables(0).Rows.Count - 1
            lvw = lvwSMSPN.Items.Add("")
            lvw.SubItems.Add(CStr((I + 1)))
            For J = 0 To 6
                lvw.SubItems.Add(dsPNtest.Tables(0).Rows(I).Item(J).ToString)
            Next J
        Next I

        sqlConn.Close()
        Exit Sub

LoadError:
        MessageBox.Show(Err.Description)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub CheckDatabase_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        sqlConn.Close()
    End Sub

End Class
