' Adds to frmDataRS the report, resync and combo box handling for the SMS receive/send table.
' ReportData loads RS_Report and points every report table at the application's Database.mdb. It
' then builds a record selection formula from the phone number and filter boxes, sets localized
' parameters and shows the report in a new frmReport. btnReSync_Click reads rows from an external
' Access database and, for each row, either deletes and reinserts or updates the matching row in
' tblSMSRS over sqlConn, then calls RefreshData. The phone and name combo boxes stay in step by
' using the same dsPhoneNo row index, with the number in column 0 and the name in column 1.
Imports System.Data.OleDb
Imports System.Resources
Imports CrystalDecisions.Shared
Imports SMSReciever.DBCollection
Imports SMSReciever.DatabaseConnection

Partial Public Class frmDataRS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds and shows the filtered report; the report is loaded first so that its Database.Tables
    ''' collection exists when logon info is applied below.
    ''' </summary>
    Private Sub ReportData()
        'Primary table logon information
        Dim mTableLogOnInfo As New TableLogOnInfo()
        Dim mConnectionInfo As New ConnectionInfo()
        Dim mTables As CrystalDecisions.CrystalReports.Engine.Tables


        Dim mFRM As New frmReport()
        Dim mRPT As New RS_Report


        'RPT loading
        mRPT.Load()

        ' One ConnectionInfo object is shared by every table in the loop below, so all report
        ' tables read from Database.mdb in strAppPath.
        mConnectionInfo.DatabaseName = strAppPath & "\Database.mdb"
        mConnectionInfo.Password = "DATABASE_PASSWORD_PLACEHOLDER"

        mTables = mRPT.Database.Tables

        Dim mTable As CrystalDecisions.CrystalReports.Engine.Table
        For Each mTable In mTables
            ' Each table's existing LogOnInfo is kept and only its ConnectionInfo is replaced, so
            ' other settings in it survive; ApplyLogOnInfo then pushes it back to the table.
            mTableLogOnInfo = mTable.LogOnInfo
            mTableLogOnInfo.ConnectionInfo = mConnectionInfo
            mTable.ApplyLogOnInfo(mTableLogOnInfo)
        Next


        'Select Case
        Dim strSelect As String

        If Me.DatabaseConnection.Type = DatabaseConnection.Database.Access Then
            ' The formula uses Crystal {table.field} syntax; single quotes in the input are
            ' doubled so they stay inside the literal, e.g. O'Neil becomes 'O''Neil'.
            strSelect = "{tblSMSRS.TelNo} = '" & Replace(cboPhoneNo.Text, "'", "''") & "'"

            If txtFilterReceive.Text <> "" Then
                ' The * wildcards on both sides match the text anywhere in the field, e.g. a
                ' filter of ok gives LIKE '*ok*'; each non-empty filter adds an AND, narrowing the
                ' same phone number.
                strSelect += " AND {tblSMSRS.SMSRecieve} LIKE '*" & Replace(txtFilterReceive.Text, "'", "''") & "*'"
            End If

            If txtFilterSend.Text <> "" Then
                strSelect += " AND {tblSMSRS.SMSSend} LIKE '*" & Replace(txtFilterSend.Text, "'", "''") & "*'"
            End If

        Else
            ' For other connection types only the receive filter goes into the formula, with its
            ' field reference taken from DatabaseConnection.ReceiveString; the phone number and
            ' send filter are not used here.
            If (txtFilterReceive.Text <> "") Then
                strSelect += Me.DatabaseConnection.ReceiveString & " LIKE '*" & Replace(txtFilterReceive.Text, "'", "''") & "*'"
            End If
        End If

        ' A failure while setting the formula or parameters, or while showing the form, is logged
        ' under this method's tag, and the steps after the failing one are skipped.
        Try
            'Report
            mRPT.DataDefinition.RecordSelectionFormula = strSelect
            'Report Parameters
            With mRPT
                ' Parameter names must match those defined in RS_Report; the heading values come
                ' from shared title strings and the labels from the LocRM resource manager.
                .SetParameterValue("Head1", strTitleMain)
                .SetParameterValue("Head2", strTitleReceiveSend)
                .SetParameterValue("Total", LocRM.GetString("strCRtotal"))
                .SetParameterValue("Receive", LocRM.GetString("strCRreceive"))
                .SetParameterValue("Send", LocRM.GetString("strCRsend"))
            End With

            'Show FRM
            mFRM.CrystalReportViewer1.ReportSource = mRPT
            ' The report window's caption gets this form's caption appended, e.g. "Report - SMS".
            mFRM.Text = mFRM.Text & " - " & Me.Text
            mFRM.Show()


        Catch
            ErrorLogger("frmDataRS_ReportData", Err)
        End Try
    End Sub


    Private Sub numCorrection_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCorrection.ValueChanged
        ' Convert.ToInt16 rounds the decimal to the nearest integer (halves to even) and throws
        ' OverflowException outside -32768..32767; each change is saved at once.
        intCorrection = Convert.ToInt16(numCorrection.Value)
        WritteRegSendTextCorrection()
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        FilterData()
    End Sub

    Private Sub lvwSMSRS_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwSMSRS.ColumnClick
        Try
            'Freeze ListView redrawing (Test)
            lvwSMSRS.BeginUpdate()

            ' Static locals keep their values between clicks: clicking column 2 sets True,
            ' clicking it again sets False, and then clicking column 3 resets to True.
            Static CurrentSort As Boolean = True
            Static LastColumnClicked As Integer = 0

            If LastColumnClicked = e.Column Then
                CurrentSort = Not CurrentSort
            Else
                CurrentSort = True
            End If
            LastColumnClicked = e.Column

            ' Column to sort by
            Dim LVSC As New ListViewItemSorterClass
            ' Assigning a sorter makes the ListView sort right away, so the sorter is cleared
            ' first and the new one is assigned only after it is fully set up.
            lvwSMSRS.ListViewItemSorter = Nothing


            ' Set the control's culture info name to decide the appropiate current (StrComp) compare statment to use
            LVSC.CultureInfoName = "iv"


            LVSC.Column = e.Column


            ' Set the control's sort mode            
            LVSC.SortOrder = lvwSMSRS.Sorting

            ' Set the StrComp compare method
            LVSC.CompareMethod = CompareMethod.Binary


            ' Get the column type information and set the appropiate sort method
            LVSC.DetectColumnType(lvwSMSRS, e.Column)


            ' The order is copied from lvwSMSRS.Sorting, so the first click on a column sorts
            ' opposite to Sorting and the next click on it keeps Sorting's order.
            If CurrentSort = True Then LVSC.InvertSortOrder()

            'Toggle the ListView sort order (Asc/Desc)
            lvwSMSRS.ListViewItemSorter = LVSC
            lvwSMSRS.Sort()

            ' Clear out the ListViewItemSorter property
            ' So the ColumnClick event stops setting the 
            ' ListViewItemSorter
            lvwSMSRS.ListViewItemSorter = Nothing

            'Reset ListView redrawing
            lvwSMSRS.EndUpdate()
        Catch
            ErrorLogger("frmDataRS_lvwSMSRS_ColumnClick", Err)
        End Try
    End Sub

    Private Sub cboPhoneNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPhoneNo.SelectedIndexChanged
        'Sinchronizacija dva ComboBox-a - Izaberi po imenu prikazi broj - izaberi po broju prikazi ime
        Try
            ' This relies on the combo items being in the same order as the rows of
            ' dsPhoneNo.Tables(0); an index of -1 or one out of range throws, and the name is
            ' cleared.
            cboName.Text = dsPhoneNo.Tables(0).Rows(cboPhoneNo.SelectedIndex).Item(1).ToString
        Catch ex As Exception
            cboName.Text = ""
        End Try
        ' RefreshData runs whether or not the lookup found a name.
        RefreshData()
    End Sub
    Private Sub cboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboName.SelectedIndexChanged
        'Sinchronizacija dva ComboBox-a - Izaberi po imenu prikazi broj - izaberi po broju prikazi ime
        Try
            ' Mirror of the phone lookup: the name's index selects the row and column 0 supplies
            ' the number; on failure the number box is cleared.
            cboPhoneNo.Text = dsPhoneNo.Tables(0).Rows(cboName.SelectedIndex).Item(0).ToString
        Catch ex As Exception
            cboPhoneNo.Text = ""
        End Try
        RefreshData()
    End Sub

    'MS Access Database
    Private Sub btnReSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReSync.Click
        Dim aExtData As New System.Data.DataSet()
        Dim adapExtData As New OleDbDataAdapter()
        Dim i As Integer 'Counters

        Dim ProviderString As String
        Dim cnnExtData As OleDbConnection

        Dim cmdExtDataDelete As OleDbCommand
        Dim cmdExtDataIns As OleDbCommand
        Dim cmdExtDataUpdt As OleDbCommand

        'Provider String
        'Ispitivanje da li je definisan ili nije
        If (strExtDataPass = "") Then
            ' The Jet password clause is added only when strExtDataPass is not empty; both forms
            ' open the file read-write.
            ProviderString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strExtDataPath & ";" & "Mode=ReadWrite"
        Else
            ProviderString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strExtDataPath & ";" & "Jet OLEDB:Database Password=" & strExtDataPass & ";Mode=ReadWrite"
        End If


        'Define connection with ProviderString
        cnnExtData = New OleDbConnection(ProviderString)

        Try
            ' Both opens share one Try, so if sqlConn fails to open, cnnExtData is not opened; the
            ' error is logged and the method carries on.
            sqlConn.Open()
            cnnExtData.Open()
        Catch
            ErrorLogger("frmDataRS_btnReSync_Click", Err)
        End Try

        ' strExtDataConn is run as the SELECT text on the external file; the loop reads its
        ' columns by position: 0 TelNo, 1 SMSRecieve, 2 SMSSend.
        Dim cmdExtData As OleDbCommand = New OleDbCommand(strExtDataConn, cnnExtData)
        cmdExtData.CommandType = CommandType.Text

        adapExtData.SelectCommand = cmdExtData
        Try
            adapExtData.Fill(aExtData)
        Catch
            ErrorLogger("frmDataRS_btnReSync_Click_aExtData.Fill", Err)
        End Try
        ' With no table filled, both connections are closed and nothing is copied. A table with
        ' zero rows still goes on, with a progress maximum of 0 and no loop passes.
        If aExtData.Tables.Count = 0 Then
            sqlConn.Close()
            cnnExtData.Close()
            Exit Sub
        End If


        'Prikazi ProgresBar
        With pbResync
            .Value = 0
            ' The maximum equals the row count, and PerformStep advances the bar by its Step once
            ' per row.
            .Maximum = aExtData.Tables(0).Rows.Count
            .Visible = True
        End With

        'Kopiranje Eksternal Baze U DZL
        For i = 0 To aExtData.Tables(0).Rows.Count - 1

            ' In add/remove mode every local row with the same TelNo and SMSRecieve is deleted and
            ' the external row is inserted, e.g. (123, "hi", "ok") replaces all local (123, "hi",
            ' …) rows with one.
            If (rbAddRemove.Checked = True) Then

                'Delete Satement
                cmdExtDataDelete = New OleDbCommand()
                cmdExtDataDelete.Connection = sqlConn
                cmdExtDataDelete.CommandText = "DELETE FROM tblSMSRS " & _
                                               " WHERE TelNo = ?" & _
                                               " AND SMSRecieve = ?"
                ' OleDb parameters are positional: the names are ignored, so the AddWithValue
                ' order must match the order of the ? marks.
                cmdExtDataDelete.Parameters.AddWithValue("@TelNo", aExtData.Tables(0).Rows(i).Item(0).ToString)
                cmdExtDataDelete.Parameters.AddWithValue("@SMSRecieve", aExtData.Tables(0).Rows(i).Item(1).ToString)
                cmdExtDataDelete.CommandType = CommandType.Text
                Try : cmdExtDataDelete.ExecuteNonQuery()
                Catch
                    ' A failed statement is cancelled and logged, and the loop goes on with the
                    ' next statement or row.
                    cmdExtDataDelete.Cancel()
                    ErrorLogger("frmDataRS_btnReSync_Click_cmdExtDataDel.ExecuteNonQuery", Err)
                End Try


                'INSERT STATEMENT
                cmdExtDataIns = New OleDbCommand()
                cmdExtDataIns.CommandText = "INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend)" & _
                                                " VALUES (?,?,?)"
                cmdExtDataIns.Parameters.AddWithValue("@TelNo", aExtData.Tables(0).Rows(i).Item(0).ToString)
                cmdExtDataIns.Parameters.AddWithValue("@SMSRecieve", aExtData.Tables(0).Rows(i).Item(1).ToString)
                cmdExtDataIns.Parameters.AddWithValue("@SMSSend", aExtData.Tables(0).Rows(i).Item(2).ToString)
                cmdExtDataIns.Connection = sqlConn
                cmdExtDataIns.CommandType = CommandType.Text
                Try : cmdExtDataIns.ExecuteNonQuery()
                Catch
                    cmdExtDataIns.Cancel()
                    ErrorLogger("frmDataRS_btnReSync_Click_cmdExtDataIns.ExecuteNonQuery", Err)
                End Try
            End If

            ' Update mode only overwrites SMSSend on rows that already match TelNo and SMSRecieve;
            ' external rows with no local match are not added.
            If (rbUpdate.Checked = True) Then

                'UPDATE STATEMENT
                cmdExtDataUpdt = New OleDbCommand()
                cmdExtDataUpdt.CommandText = "UPDATE tblSMSRS " & _
                                             " SET SMSSend = ?" & _
                                             " WHERE TelNo = ?" & _
                                             " AND SMSRecieve = ?"
                ' The order is SMSSend, TelNo, SMSRecieve, matching the SET ? followed by the two
                ' WHERE ? marks.
                cmdExtDataUpdt.Parameters.AddWithValue("@SMSSend", aExtData.Tables(0).Rows(i).Item(2).ToString)
                cmdExtDataUpdt.Parameters.AddWithValue("@TelNo", aExtData.Tables(0).Rows(i).Item(0).ToString)
                cmdExtDataUpdt.Parameters.AddWithValue("@SMSRecieve", aExtData.Tables(0).Rows(i).Item(1).ToString)
                cmdExtDataUpdt.Connection = sqlConn
                cmdExtDataUpdt.CommandType = CommandType.Text
                Try : cmdExtDataUpdt.ExecuteNonQuery()
                Catch
                    cmdExtDataUpdt.Cancel()
                    ErrorLogger("frmDataRS_btnReSync_Click_cmdExtDataUpdt.ExecuteNonQuery", Err)
                End Try
            End If

            'ProgresBar
            pbResync.PerformStep()
        Next

        '--ProgresBar
        pbResync.Visible = False

        sqlConn.Close()
        cnnExtData.Close()

        aExtData = Nothing
        adapExtData = Nothing

        ' The list is reloaded so that it shows the copied or updated rows.
        RefreshData()
    End Sub

#Region "AutoComplete Text"

    'Deljem AutoComplete Text
    Private Sub cboName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.TextChanged
        ' Set up
        Dim cbo As ComboBox = CType(sender, ComboBox)
        ' The caret position is the length of the typed prefix; the If treats any nonzero value as
        ' True, so a caret at 0 skips matching.
        Dim strText As String = cbo.Text
        Dim intSel As Integer = cbo.SelectionStart
        ' There is at least something to match against...
        If intSel Then
            ' Check all the items in the combo.
            Dim found As Boolean = False
            Dim i As Integer
            For i = 0 To cbo.Items.Count - 1
                ' Mid is 1-based; the first item whose first intSel characters match
                ' case-insensitively wins, e.g. items Marko and Milan with typed "Mi" and intSel 2
                ' give "Milan" with the caret at 2.
                If UCase(Mid(CStr(cbo.Items.Item(i)), 1, intSel)) = UCase(Mid(strText, 1, intSel)) Then
                    ' Match!
                    ' Set the text to display the selection
                    cbo.Text = CStr(cbo.Items.Item(i))
                    ' Extend the selection
                    cbo.SelectionStart = intSel
                    found = True
                    Exit For
                End If
            Next i
            ' With no match, the character just before the caret (the one just typed) is removed,
            ' e.g. "Mx" with intSel 2 becomes "M" and the caret moves to 1.
            If Not found Then
                ' No "match", so reset and leave user
                ' to deal with this problem
                ' Reset by overwriting with the search text
                cbo.Text = Mid(strText, 1, intSel - 1) & _
                Mid(strText, intSel + 1)
                ' Reset the text selection
                cbo.SelectionStart = intSel - 1
            End If
        End If
    End Sub

    'AutoComplete Text
    Private Sub cboPhoneNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPhoneNo.TextChanged
        ' Set up
        Dim cbo As ComboBox = CType(sender, ComboBox)
        Dim strText As String = cbo.Text
        ' Same prefix autocomplete as for names, applied to the phone number list.
        Dim intSel As Integer = cbo.SelectionStart
        ' There is at least something to match against...
        If intSel Then
            ' Check all the items in the combo.
            Dim found As Boolean = False
            Dim i As Integer
            For i = 0 To cbo.Items.Count - 1
                If UCase(Mid(CStr(cbo.Items.Item(i)), 1, intSel)) = _
                UCase(Mid(strText, 1, intSel)) Then
                    ' Match!
                    ' Set the text to display the selection
                    cbo.Text = CStr(cbo.Items.Item(i))
                    ' Extend the selection
                    cbo.SelectionStart = intSel
                    found = True
                    Exit For
                End If
            Next i
            If Not found Then
                ' No "match", so reset and leave user
                ' to deal with this problem
                ' Reset by overwriting with the search text
                cbo.Text = Mid(strText, 1, intSel - 1) & _
                Mid(strText, intSel + 1)
                ' Reset the text selection
                cbo.SelectionStart = intSel - 1
            End If
        End If
    End Sub

#End Region

End Class
