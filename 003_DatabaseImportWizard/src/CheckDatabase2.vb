' A wizard form that, when loaded, opens the external Jet database using DataConn's stored path
' and optional password. It then runs the SQL text held in DataConn.RSConnectionString and lists
' the first three columns of each returned row, numbered from 1. The connection, adapter and
' dataset are form fields, so the Closing handler can close the connection and release them
' whether or not loading finished. Back just closes the form.
Option Strict Off
Option Explicit On 

Public Class CheckDatabase2

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Dim sqlConn As System.Data.OleDb.OleDbConnection
    Dim strConn As String

    Dim aRStest As New System.Data.OleDb.OleDbDataAdapter
    Dim dsRStest As New DataSet
    

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()

        Dim FinishForm As New Finish
        FinishForm.ShowDialog()
        Me.Close()
    End Sub

    Private Sub CheckDatabase2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With this setting a failing open or query stops the load and the error is shown to the
        ' user; the list may be left empty or partly filled.
        On Error GoTo LoadError

        ' An empty password leaves the Jet password clause out of the connection string; otherwise
        ' the clause goes between the data source and the read-write mode.
        If DataConn.ExtDatabasePassword = "" Then
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Mode=ReadWrite"
        Else
            strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DataConn.ExtDatabasePath & ";Jet OLEDB:Database Password=" & DataConn.ExtDatabasePassword & ";Mode=ReadWrite"

        End If

        sqlConn = New System.Data.OleDb.OleDbConnection(strConn)
        sqlConn.Open()

        ' RSConnectionString is used here as the command's SQL text, not as a connection string;
        ' each result row must have at least three columns, since items 0 to 2 are read.
        Dim cmdRStest As New System.Data.OleDb.OleDbCommand(DataConn.RSConnectionString, sqlConn)
        cmdRStest.CommandType = CommandType.Text

        aRStest.SelectCommand = cmdRStest
        aRStest.Fill(dsRStest)

        Dim I As Integer
        Dim lvw As ListViewItem

        For I = 0 To dsRStest.Tables(0).Rows.Count - 1
            ' The main column is left blank; the subitems hold the row number (1 for row index 0)
            ' and then the three field values.
            lvw = lvwSMSRS.Items.Add("")
            lvw.SubItems.Add(CStr((I + 1)))
            lvw.SubItems.Add(dsRStest.Tables(0).Rows(I).Item(0).ToString)
            lvw.SubItems.Add(dsRStest.Tables(0).Rows(I).Item(1).ToString)
            lvw.SubItems.Add(dsRStest.Tables(0).Rows(I).Item(2).ToString)

        Next I

        sqlConn.Close()
        Exit Sub

LoadError:
        MessageBox.Show(Err.Description)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub CheckDatabase2_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Errors are skipped so closing still works when loading stopped before sqlConn was
        ' created.
        On Error Resume Next

        sqlConn.Close()

        aRStest = Nothing
        dsRStest = Nothing
    End Sub
End Class
