' This form is the last step of an import wizard. It shows two stored query texts, lets the user
' edit and save them, and copies rows from an external Jet database into the local tables
' tblSMSTelNo and tblSMSRS. Both import handlers share the form-level connections, adapters and
' datasets, and follow the same order: close both connections, reopen them, fill from the external
' query, insert row by row into the local file, then close again. The Closing handler closes
' whatever is still open.
Option Strict Off
Option Explicit On
Public Class Finish

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' The local database is Database.mdb in the program's startup folder, and sqlConn is built
    ''' when the form is created. It is only opened inside the import handlers.
    ''' </summary>
    Dim strAppPath As String = System.Windows.Forms.Application.StartupPath
    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=<database-password>;Mode=ReadWrite"
    Dim sqlConn As New System.Data.OleDb.OleDbConnection(strConn)
    ''' <summary>
    ''' sqlConn2 stays Nothing until the first import and is replaced on each import, because the
    ''' external path and password are read from DataConn at click time.
    ''' </summary>
    Dim sqlConn2 As System.Data.OleDb.OleDbConnection
    Dim strConn2 As String

    ''' <summary>
    ''' The adapters and datasets live at form level so repeated imports reuse them. Each import
    ''' clears its dataset before filling, so rows from an earlier click are not imported again.
    ''' </summary>
    Dim aPNtest As New System.Data.OleDb.OleDbDataAdapter
    Dim dsPNtest As New DataSet
    Dim aRStest As New System.Data.OleDb.OleDbDataAdapter
    Dim dsRStest As New DataSet

    Private Sub Finish_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPNConnectionString.Text = DataConn.PNConnectionString
        txtRSConnectionString.Text = DataConn.RSConnectionString
    End Sub

    ''' <summary>
    ''' The form hides while the earlier column-selection dialog runs modally, and closes once that
    ''' dialog returns. If eIntDatatable matches neither case, the form simply closes.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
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

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Me.Close()
    End Sub

    Private Sub chkPNConnString_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPNConnString.CheckedChanged
        txtPNConnectionString.Enabled = chkPNConnString.Checked
    End Sub

    ''' <summary>
    ''' Imports the external query result into tblSMSTelNo.
    ''' </summary>
    Private Sub btnAcceptPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcceptPN.Click
        Dim i As Integer
        Dim cmdUpdate As System.Data.OleDb.OleDbCommand
        ' When the password is empty, the Jet password part is left out of the string entirely.
        If DataConn.ExtDatabasePassword = "" Then
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If
        ' Both connections are closed before they are opened again. Opening an OleDbConnection
        ' that is already open throws, so a second click on the button depends on this.
        If Not sqlConn2 Is Nothing Then sqlConn2.Close()
        sqlConn.Close()
        sqlConn2 = New System.Data.OleDb.OleDbConnection(strConn2)
        sqlConn2.Open()
        sqlConn.Open()
        ' The query runs from the stored DataConn.PNConnectionString, not from the textbox. Edits
        ' in the textbox only take effect here after btnWrittePN has saved them.
        Dim cmd2 As New System.Data.OleDb.OleDbCommand(DataConn.PNConnectionString, sqlConn2)
        cmd2.CommandType = CommandType.Text
        aPNtest.SelectCommand = cmd2
        dsPNtest.Clear()
        aPNtest.Fill(dsPNtest)
        With pbPN
            .Value = 0
            ' With zero rows the maximum is 0 and the loop body never runs.
            .Maximum = dsPNtest.Tables(0).Rows.Count
            .Visible = True
        End With
        For i = 0 To dsPNtest.Tables(0).Rows.Count - 1
            ' Rows whose first column is blank after trimming are skipped. The progress bar still
            ' steps for them.
            If Trim(dsPNtest.Tables(0).Rows.Item(i).Item(0).ToString()).Length > 0 Then
                cmdUpdate = New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits) VALUES (?,?,?,?,?,?,?)", sqlConn)
                cmdUpdate.CommandType = System.Data.CommandType.Text
                ' OleDb parameters are positional, so their order must match the column list. The
                ' query must return at least seven columns in that order. Columns 0 to 2 are sent
                ' as strings, and columns 3 to 6 are sent as their raw values.
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(0).ToString()))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(1).ToString()))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(2).ToString()))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(3)))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(4)))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(5)))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsPNtest.Tables(0).Rows.Item(i).Item(6)))
                ' If an insert fails, for example on a duplicate key, only that row is dropped and
                ' the loop goes on to the next one.
                Try
                    cmdUpdate.ExecuteNonQuery()
                Catch exc As System.Exception
                    cmdUpdate.Cancel()
                End Try
            End If
            pbPN.PerformStep()
        Next i
        pbPN.Visible = False
        sqlConn2.Close()
        sqlConn.Close()
    End Sub

    Private Sub chkRSConnString_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRSConnString.CheckedChanged
        txtRSConnectionString.Enabled = chkRSConnString.Checked
    End Sub

    ''' <summary>
    ''' Same flow as the PN import, writing three columns into tblSMSRS.
    ''' </summary>
    Private Sub btnAcceptRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcceptRS.Click
        Dim i As Integer
        Dim cmdUpdate As System.Data.OleDb.OleDbCommand
        If DataConn.ExtDatabasePassword = "" Then
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"
        End If
        If Not sqlConn2 Is Nothing Then sqlConn2.Close()
        sqlConn.Close()
        sqlConn2 = New System.Data.OleDb.OleDbConnection(strConn2)
        sqlConn2.Open()
        sqlConn.Open()
        Dim cmd2 As New System.Data.OleDb.OleDbCommand(DataConn.RSConnectionString, sqlConn2)
        cmd2.CommandType = CommandType.Text
        aRStest.SelectCommand = cmd2
        dsRStest.Clear()
        aRStest.Fill(dsRStest)
        With pbRS
            .Value = 0
            .Maximum = dsRStest.Tables(0).Rows.Count
            .Visible = True
        End With
        For i = 0 To dsRStest.Tables(0).Rows.Count - 1
            If Trim(dsRStest.Tables(0).Rows.Item(i).Item(0).ToString()).Length > 0 Then
                cmdUpdate = New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend) VALUES (?,?,?)", sqlConn)
                cmdUpdate.CommandType = System.Data.CommandType.Text
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsRStest.Tables(0).Rows.Item(i).Item(0).ToString()))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsRStest.Tables(0).Rows.Item(i).Item(1).ToString))
                cmdUpdate.Parameters.Add(New System.Data.OleDb.OleDbParameter("?", dsRStest.Tables(0).Rows.Item(i).Item(2).ToString()))
                Try
                    cmdUpdate.ExecuteNonQuery()
                Catch exc As System.Exception
                    cmdUpdate.Cancel()
                End Try
            End If
            pbRS.PerformStep()
        Next i
        pbRS.Visible = False
        ' Unlike the PN import, this handler also saves the textbox text as the RS query and
        ' persists it once the rows are copied.
        DataConn.RSConnectionString = txtRSConnectionString.Text
        DataConn.WritteRegConnRS()
        DataConn.WritteRegistryDatabaseConn()
        sqlConn2.Close()
        sqlConn.Close()
    End Sub

    ''' <summary>
    ''' The edited text is copied into DataConn first, because the Writte calls that follow take
    ''' their value from DataConn, not from the textbox.
    ''' </summary>
    Private Sub btnWrittePN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrittePN.Click
        DataConn.PNConnectionString = txtPNConnectionString.Text
        DataConn.WritteRegConnPN()
        DataConn.WritteRegistryDatabaseConn()
    End Sub

    Private Sub btnWritteRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWritteRS.Click
        DataConn.RSConnectionString = txtRSConnectionString.Text
        DataConn.WritteRegConnRS()
        DataConn.WritteRegistryDatabaseConn()
    End Sub

    Private Sub Finish_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' On Error Resume Next lets the form close when no import has run and sqlConn2 is still
        ' Nothing.
        On Error Resume Next
        sqlConn2.Close()
        sqlConn.Close()
        aPNtest = Nothing
        dsPNtest = Nothing
        aRStest = Nothing
        dsRStest = Nothing
    End Sub

End Class
