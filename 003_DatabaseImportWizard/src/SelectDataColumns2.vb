' Builds the record-selection query for the wizard from the tables chosen earlier. On load, it
' lists every column of each table in DataConn.ExtDatatableList as "Table.Column" with its type.
' The user drags columns into the phone, receive and send boxes and can build an INNER JOIN from
' the combo boxes. Next and Test combine these into a SELECT stored in
' DataConn.RSConnectionString, which Finish and CheckDatabase2 read. Back and Next hide this form,
' show the other wizard form modally, then close this one.
Imports System.Data.OleDb
Public Class SelectDataColumns2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opened and closed within the Load handler only; the other handlers never touch the database.
    ''' </summary>
    Private sqlConn As OleDbConnection
    Private strConn As String

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Runs one query per chosen table and reads the column schema from the filled DataTable, so
    ''' load time grows with the row count of each table.
    ''' </summary>
    Private Sub SelectDataColumns2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Jet password segment is added to the connection string only when a password was
        ' given in the earlier step.
        If DataConn.ExtDatabasePassword = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If
        sqlConn = New OleDbConnection(strConn)
        ' Opened before the Try, so if Open fails there is nothing to close; once it is open, the
        ' Finally closes it even if a table query throws.
        sqlConn.Open()
        Try
        Dim i As Integer
        Dim j As Integer
        Dim qqq As Object
        For i = 0 To DataConn.ExtDatatableList.Count - 1
            Dim sqlDataAdapter As New OleDbDataAdapter()
            Dim sqlDataSet As New DataSet()
            ' The table name is wrapped in brackets so names with spaces still parse in Jet SQL.
            Dim sqlSelect As New OleDbCommand("SELECT * FROM [" & DataConn.ExtDatatableList(i) & "]", sqlConn)
            sqlSelect.CommandType = CommandType.Text
            sqlDataAdapter.SelectCommand = sqlSelect
            sqlDataAdapter.Fill(sqlDataSet)
            For j = 0 To sqlDataSet.Tables(0).Columns.Count - 1
                ' The list view shows the qualified name plus the .NET type name as a second
                ' column; drag operations read only the first column.
                qqq = lvwDataColumns.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName).SubItems.Add(sqlDataSet.Tables(0).Columns(j).DataType.ToString)
                qqq = Nothing
                ' All eight combos get the same "Table.Column" entries, so any pair can name the
                ' two sides of a join.
                cboCombo1.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo2.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo3.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo4.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo5.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo6.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo7.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
                cboCombo8.Items.Add(DataConn.ExtDatatableList(i) & "." & sqlDataSet.Tables(0).Columns(j).ColumnName)
            Next
        Next
        Finally
            sqlConn.Close()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A fresh table-selection form is refilled from the shared list so the earlier choices
    ''' reappear when going back.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Dim SelectDatatables As New SelectDatatables
        Dim i As Integer
        For i = 0 To DataConn.ExtDatatableList.Count - 1
            SelectDatatables.lstDatatables.Items.Add(DataConn.ExtDatatableList(i))
        Next
        Me.Hide()
        SelectDatatables.ShowDialog()
        ' Runs only after the modal dialog returns, which keeps this form alive until the user
        ' leaves the previous step.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The query is built and Finish opened only when phone and send both have text.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim i As Integer
        Dim s As String
        If txtPhone2.Text.Length > 0 And txtSend.Text.Length > 0 Then
            ' The columns always appear in the order phone, receive, send, and receive goes in
            ' even if empty. Example: "SELECT Orders.Phone,Orders.Name,Orders.Msg".
            DataConn.RSConnectionString = "SELECT " & txtPhone2.Text & "," & txtReceive.Text & "," & txtSend.Text
            ' With several tables and no join text, the FROM clause lists them comma-separated,
            ' e.g. tables A and B give "FROM A,B", which Jet treats as a cross join.
            If DataConn.ExtDatatableList.Count > 1 Then
                s = DataConn.ExtDatatableList(0)
                For i = 1 To DataConn.ExtDatatableList.Count - 1
                    s += "," & DataConn.ExtDatatableList(i)
                Next
                ' Join text from btnAddRS or typed by hand replaces the plain table list entirely.
                If txtJoinRS.Text.Length = 0 Then
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & s
                Else
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & txtJoinRS.Text
                End If
            Else
                If txtJoinRS.Text.Length = 0 Then
                    DataConn.RSConnectionString += " FROM " & DataConn.ExtDatatableList(0)
                Else
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & txtJoinRS.Text
                End If
            End If
        Else
            Exit Sub
        End If
        Me.Hide()
        Dim Finish As New Finish
        Finish.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' The two-quote placeholder has length 2, below the drop handlers' threshold of 3, so the
        ' first column dropped afterwards replaces it instead of being appended to it.
        txtPhone2.Text = "''"
        txtReceive.Text = "''"
        txtSend.Text = "''"
        txtJoinRS.Text = ""
    End Sub

    Private Sub lvwDataColumns_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvwDataColumns.ItemDrag
        'Allow data to be dragged from the listview control.  You can only drag data into a text box.
        lvwDataColumns.DoDragDrop(lvwDataColumns.SelectedItems(0).SubItems(0).Text, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Uses only the first two combos. The table name is the text before the first dot. Example:
    ''' "Orders.CustID" and "Customers.ID" give "(Orders INNER JOIN Customers ON Orders.CustID =
    ''' Customers.ID)".
    ''' </summary>
    Private Sub btnAddRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRS.Click
        Dim DT1 As String = cboCombo1.Text.Split(".").GetValue(0)
        Dim DT2 As String = cboCombo2.Text.Split(".").GetValue(0)
        txtJoinRS.Text = "(" & DT1 & " INNER JOIN " & DT2 & " ON " & cboCombo1.Text & " = " & cboCombo2.Text & ")"
    End Sub

    Private Sub btnTestRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestRS.Click
        Dim i As Integer
        Dim s As String
        ' This builds the same query as btnNext, but if phone or send is empty, RSConnectionString
        ' keeps its previous value and the check dialog still opens.
        If txtPhone2.Text.Length > 0 And txtSend.Text.Length > 0 Then
            DataConn.RSConnectionString = "SELECT " & txtPhone2.Text & "," & txtReceive.Text & "," & txtSend.Text
            If DataConn.ExtDatatableList.Count > 1 Then
                s = DataConn.ExtDatatableList(0)
                For i = 1 To DataConn.ExtDatatableList.Count - 1
                    s += "," & DataConn.ExtDatatableList(i)
                Next
                If txtJoinRS.Text.Length = 0 Then
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & s
                Else
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & txtJoinRS.Text
                End If
            Else
                If txtJoinRS.Text.Length = 0 Then
                    DataConn.RSConnectionString += " FROM " & DataConn.ExtDatatableList(0)
                Else
                    DataConn.RSConnectionString = DataConn.RSConnectionString & " FROM " & txtJoinRS.Text
                End If
            End If
        End If
        Dim CheckDatabase2 As New CheckDatabase2
        CheckDatabase2.ShowDialog()
    End Sub

    Private Sub txtReceive_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtReceive.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub txtReceive_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtReceive.DragDrop
        ' Text shorter than three characters, such as the refresh placeholder, counts as empty.
        ' Example: "Orders.Name", delimiter "-", then drop "Orders.Code" gives "Orders.Name + '-'
        ' + Orders.Code".
        If txtReceive.Text.Length < 3 Then
            txtReceive.Text = e.Data.GetData(DataFormats.Text).ToString
        Else
            txtReceive.Text = txtReceive.Text & " + '" & txtDelimiter.Text & "' + " & e.Data.GetData(DataFormats.Text).ToString
        End If
    End Sub

    Private Sub txtSend_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSend.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub txtSend_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSend.DragDrop
        ' Follows the same concatenation rule as the receive box, using the same delimiter text.
        If txtSend.Text.Length < 3 Then
            txtSend.Text = e.Data.GetData(DataFormats.Text).ToString
        Else
            txtSend.Text = txtSend.Text & " + '" & txtDelimiter.Text & "' + " & e.Data.GetData(DataFormats.Text).ToString
        End If
    End Sub

    Private Sub txtPhone2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtPhone2.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub txtPhone2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtPhone2.DragDrop
        ' The phone box holds a single column, so each drop overwrites it.
        txtPhone2.Text = e.Data.GetData(DataFormats.Text).ToString
    End Sub

    Private Sub cboCombo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo1.SelectedIndexChanged
        ' The combos are unlocked in pairs: filling both 1 and 2 enables 3 and 4, and the handlers
        ' below continue the chain up to 7 and 8. Nothing here disables them again.
        If cboCombo1.Text.Length > 0 AndAlso cboCombo2.Text.Length > 0 Then
            cboCombo3.Enabled = True
            cboCombo4.Enabled = True
        End If
    End Sub

    Private Sub cboCombo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo2.SelectedIndexChanged
        If cboCombo1.Text.Length > 0 AndAlso cboCombo2.Text.Length > 0 Then
            cboCombo3.Enabled = True
            cboCombo4.Enabled = True
        End If
    End Sub

    Private Sub cboCombo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo3.SelectedIndexChanged
        ' Both 3 and 4 must have text before 5 and 6 are enabled.
        If cboCombo3.Text.Length > 0 AndAlso cboCombo4.Text.Length > 0 Then
            cboCombo5.Enabled = True
            cboCombo6.Enabled = True
        End If
    End Sub

    Private Sub cboCombo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo4.SelectedIndexChanged
        If cboCombo3.Text.Length > 0 AndAlso cboCombo4.Text.Length > 0 Then
            cboCombo5.Enabled = True
            cboCombo6.Enabled = True
        End If
    End Sub

    Private Sub cboCombo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo5.SelectedIndexChanged
        ' Filling both 5 and 6 enables the last pair, 7 and 8, which have no handlers of their
        ' own.
        If cboCombo5.Text.Length > 0 AndAlso cboCombo6.Text.Length > 0 Then
            cboCombo7.Enabled = True
            cboCombo8.Enabled = True
        End If
    End Sub

    Private Sub cboCombo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCombo6.SelectedIndexChanged
        If cboCombo5.Text.Length > 0 AndAlso cboCombo6.Text.Length > 0 Then
            cboCombo7.Enabled = True
            cboCombo8.Enabled = True
        End If
    End Sub
End Class
