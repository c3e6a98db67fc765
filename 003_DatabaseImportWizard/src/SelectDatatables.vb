''' <summary>
''' Wizard step that lists the tables of the external database; the ticked ones go to
''' DataConn.ExtDatatableList. Tables the caller put in lstDatatables before ShowDialog stay ticked.
''' </summary>
Public Class SelectDatatables

    Private sqlConn As System.Data.OleDb.OleDbConnection
    Private strConn As String

    Private Sub SelectDatatables_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To lstDatatables.Items.Count - 1
            lstDatatables.SetItemChecked(i, True)
        Next

        If DataConn.ExtDatabasePassword = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If
        sqlConn = New System.Data.OleDb.OleDbConnection(strConn)
        sqlConn.Open()

        Dim dtTables As DataTable = sqlConn.GetOleDbSchemaTable(System.Data.OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
        For i = 0 To dtTables.Rows.Count - 1
            If Not lstDatatables.Items.Contains(dtTables.Rows(i).Item("TABLE_NAME")) Then
                lstDatatables.Items.Add(dtTables.Rows(i).Item("TABLE_NAME"))
            End If
        Next

        sqlConn.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim i As Integer
        DataConn.ExtDatatableList.Clear()
        For i = 0 To lstDatatables.CheckedItems.Count - 1
            DataConn.ExtDatatableList.Add(lstDatatables.CheckedItems(i))
        Next

        Me.Hide()
        Select Case DataConn.eIntDatatable
            Case DatabaseConnection.IntDatatable.Phonebook
                Dim dlg As New SelectDataColumns
                dlg.ShowDialog()
            Case DatabaseConnection.IntDatatable.ReceiveSend
                Dim dlg2 As New SelectDataColumns2
                dlg2.ShowDialog()
        End Select
        Me.Close()
    End Sub

End Class
