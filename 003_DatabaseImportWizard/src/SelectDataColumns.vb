''' <summary>
''' Lists every column of the external Jet database's selected tables and lets the user drag them
''' into fields that together build a SELECT statement. Load opens the database named in DataConn,
''' fills the list view and both join combo boxes with "Table.Column" names, then closes the
''' connection. Drops into the text boxes and the join builder assemble the statement's parts. The
''' Next and Test buttons combine them into DataConn.PNConnectionString, which Next hands on to the
''' Finish step and Test to CheckDatabase. The Back button rebuilds the previous table-selection
''' step from the same shared DataConn table list.
''' </summary>
Public Class SelectDataColumns
    Inherits System.Windows.Forms.Form

    Private sqlConn As System.Data.OleDb.OleDbConnection
    Private strConn As String

#Region " Form Load Event "

    Private Sub SelectDataColumns_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no password stored, the Jet password clause is left out of the connection string
        ' altogether.
        If DataConn.ExtDatabasePassword = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If

        sqlConn = New System.Data.OleDb.OleDbConnection(strConn)
        ' The connection is opened before the Try, so the Finally below only runs, and only closes
        ' it, once the open has succeeded.
        sqlConn.Open()
        Try

        Dim sqlDA As System.Data.OleDb.OleDbDataAdapter
        Dim sqlCmd As System.Data.OleDb.OleDbCommand
        Dim sqlDS As System.Data.DataSet

        Dim i, y As Integer
        For i = 0 To DataConn.ExtDatatableList.Count - 1

            sqlDA = New System.Data.OleDb.OleDbDataAdapter
            sqlDS = New System.Data.DataSet
            ' Square brackets let table names that contain spaces or reserved words be queried.
            sqlCmd = New System.Data.OleDb.OleDbCommand("SELECT * FROM [" & DataConn.ExtDatatableList(i) & "]", sqlConn)
            sqlCmd.CommandType = Data.CommandType.Text
            sqlDA.SelectCommand = sqlCmd

            ' Fill puts the result into Tables(0); only its column names and data types are used
            ' below.
            sqlDA.Fill(sqlDS)

            For y = 0 To sqlDS.Tables(0).Columns.Count - 1
                ' The item text is the qualified name, for example "Contacts.Phone", and the
                ' subitem is the .NET type name, such as "System.String"; ItemDrag later sends
                ' this item text as the drag data.
                With lvwDataColumns.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDS.Tables(0).Columns(y).ColumnName).SubItems.Add(sqlDS.Tables(0).Columns(y).DataType.ToString)
                End With
                ' Both combo boxes get the same qualified names so btnAddPN can split off the
                ' table part for a join.
                cboCombo1.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDS.Tables(0).Columns(y).ColumnName)
                cboCombo2.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDS.Tables(0).Columns(y).ColumnName)
            Next

        Next

        Finally
            sqlConn.Close()
        End Try

    End Sub

#End Region

#Region " Button Click Events "

    ' Fires when the user clicks the cancel button
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ' Fires when the user clicks the back button
    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' A new table-selection form is refilled from the shared list, so the earlier choices
        ' reappear on it.
        Dim StepBack As New SelectDatatables

        Dim i As Integer
        For i = 0 To DataConn.ExtDatatableList.Count - 1
            StepBack.lstDatatables.Items.Add(DataConn.ExtDatatableList(i))
        Next

        ' ShowDialog blocks, so this form is closed only after the previous step's dialog returns.
        Me.Hide()
        StepBack.ShowDialog()

        Me.Close()

    End Sub

    ' Fires when the user clicks the next button
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Check to make sure the user has selected a field for the telephone number
        If txtPhone.Text.Length > 0 Then
            ' Set the phone number connectionstring
            DataConn.PNConnectionString = "SELECT " & txtPhone.Text & "," & txtName.Text & "," & txtEmail.Text & "," & txtGroup.Text & "," & txtAuthorized.Text & "," & txtSend2Many.Text & "," & txtCredits.Text

            Dim strTables As String
            ' With several tables and no join text, the FROM clause is a plain comma list such as
            ' "Contacts,Groups".
            If DataConn.ExtDatatableList.Count > 1 Then
                strTables = DataConn.ExtDatatableList(0)
                Dim i As Integer
                For i = 1 To DataConn.ExtDatatableList.Count - 1
                    strTables += "," & DataConn.ExtDatatableList(i)
                Next
                If txtJoinPN.Text.Length = 0 Then
                    DataConn.PNConnectionString += " FROM " & strTables
                Else
                    DataConn.PNConnectionString += " FROM " & txtJoinPN.Text
                End If
            Else
                If txtJoinPN.Text.Length = 0 Then
                    DataConn.PNConnectionString += " FROM " & DataConn.ExtDatatableList(0)
                Else
                    DataConn.PNConnectionString += " FROM " & txtJoinPN.Text
                End If
            End If
        Else
            ' With no phone expression the query isn't built and the form stays open.
            Exit Sub
        End If

        ' Reached only when a phone column was chosen.
        Me.Hide()
        ' Finish is shown only after PNConnectionString holds the full SELECT ... FROM statement.
        Dim DBGrid As New Finish
        DBGrid.ShowDialog()
        Me.Close()
    End Sub

#End Region

#Region " Functions to Drags and Drops "

    ' Mouse pointer enters the PhoneNumber textbox
    Private Sub txtPhone_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtPhone.DragEnter
        ' Without setting Effect to Copy in DragEnter, the text box wouldn't accept the drop.
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when PhoneNumber is dropped
    Private Sub txtPhone_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtPhone.DragDrop
        ' Phone number should only be one field
        txtPhone.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

#End Region

#Region " Drag & Drop Logic "

    ' When the user drags something from the datacolumns listview
    Private Sub lvwDataColumns_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvwDataColumns.ItemDrag
        ' The drag carries the first subitem text, the "Table.Column" name of the first selected
        ' item.
        lvwDataColumns.DoDragDrop(lvwDataColumns.SelectedItems(0).SubItems(0).Text, DragDropEffects.Copy)
    End Sub

    ' Mouse pointer enters the Name textbox
    Private Sub txtName_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtName.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when data is dropped in the Name textbox
    Private Sub txtName_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtName.DragDrop
        ' Text shorter than 3 characters, such as the "''" placeholder, is replaced; longer text
        ' is kept and joined to the new column as a string concatenation expression.
        If txtName.Text.Length < 3 Then
            txtName.Text = e.Data.GetData(DataFormats.Text).ToString
        Else
            ' For example "Contacts.First" then a drop of "Contacts.Last" with delimiter " " gives
            ' "Contacts.First + ' ' + Contacts.Last".
            txtName.Text = txtName.Text & " + '" & txtDelimiter.Text & "' + " & e.Data.GetData(DataFormats.Text).ToString
        End If
    End Sub

    ' Mouse pointer enters the Email textbox
    Private Sub txtEmail_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtEmail.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when data is dropped in the Email textbox
    Private Sub txtEmail_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtEmail.DragDrop
        txtEmail.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    ' Mouse pointer enters the Group textbox
    Private Sub txtGroup_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtGroup.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when something is dropped in the Group textbox
    Private Sub txtGroup_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtGroup.DragDrop
        txtGroup.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    ' Mouse pointer enters the Authorized textbox
    Private Sub txtAuthorized_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtAuthorized.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when something is dropped in the Authorized textbox
    Private Sub txtAuthorized_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtAuthorized.DragDrop
        txtAuthorized.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    ' Mouse pointer enters the Send2Many textbox
    Private Sub txtSend2Many_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSend2Many.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when something is dropped in the Send2Many textbox
    Private Sub txtSend2Many_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSend2Many.DragDrop
        txtSend2Many.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    ' Mouse pointer enters Credits textbox
    Private Sub txtCredits_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtCredits.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    ' Fires when something is dropped in the Credits textbox
    Private Sub txtCredits_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtCredits.DragDrop
        txtCredits.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

#End Region

#Region " Refresh Button Logic "

    ' Fires when the refresh button is clicked
    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Each field is reset to a SQL literal so every SELECT slot stays a valid expression; "''"
        ' also passes the phone length check in btnNext.
        txtPhone.Text = "''"
        txtName.Text = "''"
        txtEmail.Text = "''"
        ' With only the phone dropped, for example, the query becomes "SELECT
        ' Contacts.Phone,'','',0,False,False,0 FROM Contacts".
        txtGroup.Text = "0"
        txtAuthorized.Text = "False"
        txtSend2Many.Text = "False"
        txtCredits.Text = "0"
        ' An empty join text makes the FROM clause fall back to the table list.
        txtJoinPN.Text = ""
    End Sub

#End Region

#Region " Add PN Logic "

    Private Sub btnAddPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddPN.Click
        Dim table1, table2 As String
        ' Split on "." keeps the table part, so "Orders.CustID" gives "Orders".
        table1 = cboCombo1.Text.Split(".").GetValue(0)
        table2 = cboCombo2.Text.Split(".").GetValue(0)
        ' For example "(Orders INNER JOIN Customers ON Orders.CustID = Customers.ID)", which
        ' btnNext and btnTestPN use as the FROM source.
        txtJoinPN.Text = "(" & table1 & " INNER JOIN " & table2 & " ON " & cboCombo1.Text & " = " & cboCombo2.Text & ")"
    End Sub

#End Region

    ''' <summary>
    ''' Builds the same statement as btnNext but stays on this form; if no phone expression is set,
    ''' PNConnectionString keeps whatever value it had before.
    ''' </summary>
    Private Sub btnTestPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestPN.Click

        ' Check to make sure the user has selected a field for the telephone number
        If txtPhone.Text.Length > 0 Then
            ' Set the phone number connectionstring
            DataConn.PNConnectionString = "SELECT " & txtPhone.Text & "," & txtName.Text & "," & txtEmail.Text & "," & txtGroup.Text & "," & txtAuthorized.Text & "," & txtSend2Many.Text & "," & txtCredits.Text

            Dim strTables As String
            If DataConn.ExtDatatableList.Count > 1 Then
                strTables = DataConn.ExtDatatableList(0)
                Dim i As Integer
                For i = 1 To DataConn.ExtDatatableList.Count - 1
                    strTables += "," & DataConn.ExtDatatableList(i)
                Next
                If txtJoinPN.Text.Length = 0 Then
                    DataConn.PNConnectionString += " FROM " & strTables
                Else
                    DataConn.PNConnectionString += " FROM " & txtJoinPN.Text
                End If
            Else
                If txtJoinPN.Text.Length = 0 Then
                    DataConn.PNConnectionString += " FROM " & DataConn.ExtDatatableList(0)
                Else
                    DataConn.PNConnectionString += " FROM " & txtJoinPN.Text
                End If
            End If
        End If

        ' CheckDatabase opens whether or not the statement was rebuilt above.
        Dim DBTest As New CheckDatabase
        DBTest.ShowDialog()
    End Sub
End Class
