Imports System.Data.OleDb

''' <summary>
''' Third step: the columns of the chosen tables as "Table.Column" with their DataType; the checked
''' ones go, in list order, into DataConn.SelectedColumnList and SelectedColumnType.
''' </summary>
Public Class SelectDataColumns

    Private Sub SelectDataColumns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strConn As String
        If DataConn.Password = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.DatabasePath & ";Jet OLEDB:Database Password=" & DataConn.Password & ";Mode=ReadWrite"
        End If
        Dim sqlConn As New OleDbConnection(strConn)
        sqlConn.Open()
        Try
        Dim i, y As Integer
        For i = 0 To DataConn.DatatableList.Count - 1
            Dim sqlDA As New OleDbDataAdapter(New OleDbCommand("SELECT * FROM [" & DataConn.DatatableList(i) & "]", sqlConn))
            Dim sqlDS As New DataSet
            sqlDA.Fill(sqlDS)
            For y = 0 To sqlDS.Tables(0).Columns.Count - 1
                lvwDataColumns.Items.Add(DataConn.DatatableList(i) & "." & sqlDS.Tables(0).Columns(y).ColumnName).SubItems.Add(sqlDS.Tables(0).Columns(y).DataType.ToString)
            Next
        Next
        Finally
            sqlConn.Close()
        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DataConn.SelectedColumnList.Clear()
        DataConn.SelectedColumnType.Clear()
        Dim lvi As ListViewItem
        For Each lvi In lvwDataColumns.CheckedItems
            DataConn.SelectedColumnList.Add(lvi.Text)
            DataConn.SelectedColumnType.Add(lvi.SubItems(1).Text)
        Next
        Me.Hide()
        Dim d As New DataReceiveSend
        d.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
        Dim d As New SelectDatatables
        d.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
