''' <summary>
''' First wizard step: the external database, its password and what to import.
''' </summary>
Public Class Welcome

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DataConn.ExtDatabasePath = txtDatabase.Text
        DataConn.ExtDatabasePassword = txtPassword.Text
        If rbPhonebook.Checked Then
            DataConn.eIntDatatable = DatabaseConnection.IntDatatable.Phonebook
        Else
            DataConn.eIntDatatable = DatabaseConnection.IntDatatable.ReceiveSend
        End If

        Me.Hide()
        Dim StepTables As New SelectDatatables
        StepTables.ShowDialog()
        Me.Close()
    End Sub

End Class
