Imports System.Data.OleDb

''' <summary>
''' Second step: the tables of the chosen database; the checked ones go into DataConn.DatatableList.
''' </summary>
Public Class SelectDatatables

    Private Sub SelectDatatables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strConn As String
        If DataConn.Password = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Jet OLEDB:Database Password=" & DataConn.Password & ";Mode=ReadWrite"
        End If
        Dim sqlConn As New OleDbConnection(strConn)
        sqlConn.Open()
        Dim dtTables As DataTable = sqlConn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
        Dim row As DataRow
        For Each row In dtTables.Rows
            lstDatatables.Items.Add(row("TABLE_NAME").ToString)
        Next
        sqlConn.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DataConn.DatatableList.Clear()
        Dim item As Object
        For Each item In lstDatatables.CheckedItems
            DataConn.DatatableList.Add(item.ToString)
        Next
        Me.Hide()
        Dim d As New SelectDataColumns
        d.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
