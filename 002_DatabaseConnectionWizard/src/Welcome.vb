''' <summary>
''' First step: the Jet database that holds the answers, and its password.
''' </summary>
Public Class Welcome

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Access Database (*.mdb)|*.mdb|All Files (*.*)|*.*"
        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then txtDatabasePath.Text = dialog.FileName
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DataConn.DatabasePath = txtDatabasePath.Text
        DataConn.Password = txtPassword.Text
        Me.Hide()
        Dim d As New SelectDatatables
        d.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
