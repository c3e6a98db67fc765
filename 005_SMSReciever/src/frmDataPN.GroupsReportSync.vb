' Keeps phone-number groups, bulk flags and imported contacts in the form's Access database in
' step with the form, and builds the filtered Crystal report of those numbers. Group add, rename
' and delete change the dataset rows in dsSMSPNgroup and then write them through adapterSMSPNgroup
' on the shared sqlConn, which each routine opens and closes itself. Bulk flag updates, credit
' edits and the external re-sync run SQL directly on the same connection. After writing, each
' routine calls RefreshData or RefreshDataGroups to reload the display. Errors are sent to
' ErrorLogger or passed over with On Error Resume Next.
Imports System.Data.OleDb
Imports Crystaldecisions.Shared
Imports Crystaldecisions.CrystalReports.Engine

Partial Public Class frmDataPN
    Inherits System.Windows.Forms.Form


#Region " Dim's & Const's "

#End Region

#Region " Windows Form Designer generated code "

#End Region

#Region " Public Functions "

    ''' <summary>
    ''' Adds the text in txtGroup as a new group. The row is added to the dataset first, so that
    ''' adapter Update sees it as an added row and runs the InsertCommand set here.
    ''' </summary>
    Private Sub AddGroup()
        If txtGroup.Text = "" Then Exit Sub
        Try
            Dim intGroupID As Integer
            sqlConn.Open()
            ' An empty table gives ID 1.
            If dsSMSPNgroup.Tables(0).Rows.Count = 0 Then
                intGroupID = 1
            Else
                ' The new ID is the first column of the last row plus one, not the largest ID, so
                ' it relies on row order. For example, a last row with index 4 gives 5.
                intGroupID = CInt(dsSMSPNgroup.Tables(0).Rows(dsSMSPNgroup.Tables(0).Rows.Count - 1)(0)) + 1
            End If
            Dim myRow As DataRow = dsSMSPNgroup.Tables(0).NewRow()
            myRow("index") = intGroupID
            myRow("Group") = txtGroup.Text
            dsSMSPNgroup.Tables(0).Rows.Add(myRow)
            ' The ID is built into the SQL text, while the group name goes in as the single
            ' positional OLE DB parameter.
            Dim cmdAdd As New OleDbCommand("INSERT INTO tblSMSTelNoGroup ([index],[Group]) VALUES (" & intGroupID & ",?)", sqlConn)
            cmdAdd.Parameters.AddWithValue("@Group", txtGroup.Text)
            cmdAdd.CommandType = CommandType.Text
            adapterSMSPNgroup.InsertCommand = cmdAdd
            adapterSMSPNgroup.Update(dsSMSPNgroup)
        Catch
            ErrorLogger("frmDataPN_AddGroup", Err)
        Finally
            ' Closed in Finally so a failed insert does not leave sqlConn open, and the group list
            ' is reloaded in either case.
            sqlConn.Close()
        End Try
        RefreshDataGroups()
    End Sub

#End Region

#Region " Events "

    ''' <summary>
    ''' Deletes the group picked in lstGroups and moves its phone numbers to group 0. Because of On
    ''' Error Resume Next, a failing step is skipped and the steps after it still run.
    ''' </summary>
    Private Sub btnDeleteGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGroup.Click
        If txtGroup.Text = "" Then Exit Sub
        On Error Resume Next
        sqlConn.Open()
        Dim intGroupID As Integer
        Dim intGroupIndex As Integer = lstGroups.SelectedIndex

        ' The ID must be read before Delete marks the row, because a deleted row's current values
        ' can no longer be read.
        intGroupID = dsSMSPNgroup.Tables(0).Rows(intGroupIndex)("index")
        dsSMSPNgroup.Tables(0).Rows(intGroupIndex).Delete()

        ' Rows are deleted by the selected group's index.
        Dim cmdDelete As New OleDb.OleDbCommand("DELETE FROM tblSMSTelNoGroup " & _
            " WHERE [index] = ?", sqlConn)
        cmdDelete.Parameters.AddWithValue("@index", intGroupID)
        cmdDelete.CommandType = CommandType.Text
        adapterSMSPNgroup.DeleteCommand = cmdDelete
        ' Update sends the DELETE only for the row marked deleted just above.
        adapterSMSPNgroup.Update(dsSMSPNgroup)

        ' Every number that belonged to the removed group is reset to group 0, so no number points
        ' at an ID that is gone.
        Dim cmdUpdate As New OleDb.OleDbCommand( _
            "UPDATE tblSMSTelNo SET [Group] = 0 WHERE " & _
            "([Group] = " & intGroupID & ")", sqlConn)
        cmdUpdate.CommandType = CommandType.Text
        cmdUpdate.ExecuteNonQuery()

        sqlConn.Close()
        RefreshData()
    End Sub

    ''' <summary>
    ''' Renames the group picked in lstGroups to the text in txtGroup. The dataset row is edited
    ''' first so that adapter Update runs the UpdateCommand for it.
    ''' </summary>
    Private Sub btnChangeGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeGroup.Click
        If txtGroup.Text = "" Then Exit Sub
        On Error Resume Next
        sqlConn.Open()
        Dim intGroupIndex As Integer = lstGroups.SelectedIndex
        dsSMSPNgroup.Tables(0).Rows(intGroupIndex)(1) = txtGroup.Text

        Dim cmdUpdate As New OleDb.OleDbCommand( _
            "UPDATE tblSMSTelNoGroup SET [Group]= ? WHERE [index] = " & fGroupID(txtGroup.Text), sqlConn)
        cmdUpdate.Parameters.AddWithValue("@Group", txtGroup.Text)
        cmdUpdate.CommandType = CommandType.Text
        adapterSMSPNgroup.UpdateCommand = cmdUpdate
        adapterSMSPNgroup.Update(dsSMSPNgroup)

        sqlConn.Close()
        RefreshData()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ReportData()
    End Sub

    ''' <summary>
    ''' Opens PN_Report in a new viewer window. The report is filtered by the phone, name and credit
    ''' boxes, and its captions come from localized strings.
    ''' </summary>
    Private Sub ReportData()
        Dim strFilter As String
        Dim tblSMSTelNo As CrystalDecisions.CrystalReports.Engine.Table
        Dim connectionInfo As New ConnectionInfo()
        Dim tblLogOnInfo As New TableLogOnInfo()
        connectionInfo.DatabaseName = strAppPath & "\Database.mdb"
        connectionInfo.Password = "YOUR_DATABASE_PASSWORD"

        Dim tables As CrystalDecisions.CrystalReports.Engine.Tables

        Dim vwr As New frmReport
        Dim repvwSMSPN As New PN_Report
        repvwSMSPN.Load()
        tables = repvwSMSPN.Database.Tables

        ' Every table in the report gets the same ConnectionInfo, which points at Database.mdb
        ' under strAppPath, so the report reads the form's own database.
        For Each tblSMSTelNo In tables
            tblLogOnInfo = tblSMSTelNo.LogOnInfo
            tblLogOnInfo.ConnectionInfo = connectionInfo
            tblSMSTelNo.ApplyLogOnInfo(tblLogOnInfo)
        Next

        Dim strFilterPhone As String
        If txtFilterPhone.Text <> "" Then
            ' Single quotes are doubled so the typed text stays inside the quoted LIKE pattern,
            ' and * matches any text on either side.
            strFilterPhone = "{tblSMSTelNo.TelNo} LIKE '*" & txtFilterPhone.Text.Replace("'", "''") & "*'"
        End If
        Dim strFilterName As String
        If txtFilterName.Text <> "" Then
            ' A part gets a leading " AND " only when an earlier part is present, so the three
            ' strings can simply be joined.
            If txtFilterPhone.Text <> "" Then
                strFilterName = " AND {tblSMSTelNo.Name} LIKE '*" & txtFilterName.Text.Replace("'", "''") & "*'"
            Else
                strFilterName = "{tblSMSTelNo.Name} LIKE '*" & txtFilterName.Text.Replace("'", "''") & "*'"
            End If
        End If
        Dim strFilterCreditsCount As String
        ' Index 0 of the sign combo means no credit filter; 1, 2 and 3 pick <, > and =.
        If cboFilterCreditsSign.SelectedIndex > 0 Then
            If txtFilterPhone.Text.Length = 0 AndAlso _
                            txtFilterName.Text.Length = 0 Then
                Select Case cboFilterCreditsSign.SelectedIndex
                    Case 1
                        strFilterCreditsCount = "{tblSMSTelNo.Credits} < " & nudFilterCreditsCount.Value
                    Case 2
                        strFilterCreditsCount = "{tblSMSTelNo.Credits} > " & nudFilterCreditsCount.Value
                    Case 3
                        strFilterCreditsCount = "{tblSMSTelNo.Credits} = " & nudFilterCreditsCount.Value
                End Select
            Else
                Select Case cboFilterCreditsSign.SelectedIndex
                    Case 1
                        strFilterCreditsCount = " AND {tblSMSTelNo.Credits} < " & nudFilterCreditsCount.Value
                    Case 2
                        strFilterCreditsCount = " AND {tblSMSTelNo.Credits} > " & nudFilterCreditsCount.Value
                    Case 3
                        strFilterCreditsCount = " AND {tblSMSTelNo.Credits} = " & nudFilterCreditsCount.Value
                End Select
            End If
        End If
        ' For example, phone "38" with sign index 2 and count 10 gives "{tblSMSTelNo.TelNo} LIKE
        ' '*38*' AND {tblSMSTelNo.Credits} > 10". With no filter set, the formula is empty.
        strFilter = strFilterPhone & strFilterName & strFilterCreditsCount
        Try
            repvwSMSPN.DataDefinition.RecordSelectionFormula = strFilter
            With repvwSMSPN
                ' Column captions are passed as report parameters so the report shows the strings
                ' from the LocRM resources.
                .SetParameterValue("Phone number", LocRM.GetString("strCRphonenumber"))
                .SetParameterValue("Name", LocRM.GetString("strCRname"))
                .SetParameterValue("Email", LocRM.GetString("strCRemail"))
                .SetParameterValue("Group", LocRM.GetString("strCRgroup"))
                .SetParameterValue("Authorized", LocRM.GetString("strCRauthorized"))
                .SetParameterValue("Send2Many", LocRM.GetString("strCRsms2many"))
                .SetParameterValue("Credits", LocRM.GetString("strCRcredits"))
                .SetParameterValue("Total", LocRM.GetString("strCRtotal"))
                .SetParameterValue("Head1", strTitleMain)
                .SetParameterValue("Head2", strTitlePhoneNumbers)
            End With
            vwr.CrystalReportViewer1.ReportSource = repvwSMSPN
            vwr.Text = vwr.Text & " - " & Me.Text
            ' The viewer is shown modeless, so several reports can be open at the same time.
            vwr.Show()
        Catch
            ErrorLogger("frmDataPN_ReportData", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Authorized or SMS2Meny for many numbers at once. The radio button picks the column.
    ''' Combo index 0 sets it true for all, 1 false for all, 2 true for the group in txtGroup, and 3
    ''' false for that group.
    ''' </summary>
    Private Sub btnMultiSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiSelect.Click
        Dim cmdMultiSelect As OleDb.OleDbCommand

        On Error Resume Next
        sqlConn.Open()

        If rbAuthorized.Checked Then
            Select Case cboMultiSelect.SelectedIndex
                Case 0
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                    "UPDATE tblSMSTelNo SET Authorized = True", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 1
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                    "UPDATE tblSMSTelNo SET Authorized = False", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 2
                    ' The group cases need a group name, because fGroupID turns the text into the
                    ' ID used in the WHERE clause.
                    If txtGroup.Text = "" Then Exit Select
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                        "UPDATE tblSMSTelNo SET Authorized = True WHERE " & _
                        "([Group] = " & fGroupID(txtGroup.Text) & ")", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 3
                    If txtGroup.Text = "" Then Exit Select
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                        "UPDATE tblSMSTelNo SET Authorized = False WHERE " & _
                        "([Group] = " & fGroupID(txtGroup.Text) & ")", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
            End Select
        End If

        ' Checked separately from rbAuthorized, so if both were checked, both updates would run.
        If rbSend2Many.Checked Then
            Select Case cboMultiSelect.SelectedIndex
                Case 0
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                    "UPDATE tblSMSTelNo SET SMS2Meny = True", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 1
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                    "UPDATE tblSMSTelNo SET SMS2Meny = False", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 2
                    If txtGroup.Text = "" Then Exit Select
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                        "UPDATE tblSMSTelNo SET SMS2Meny = True WHERE " & _
                        "([Group] = " & fGroupID(txtGroup.Text) & ")", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
                Case 3
                    If txtGroup.Text = "" Then Exit Select
                    cmdMultiSelect = New OleDb.OleDbCommand( _
                        "UPDATE tblSMSTelNo SET SMS2Meny = False WHERE " & _
                        "([Group] = " & fGroupID(txtGroup.Text) & ")", sqlConn)
                    cmdMultiSelect.CommandType = CommandType.Text
                    cmdMultiSelect.ExecuteNonQuery()
            End Select
        End If
        sqlConn.Close()
        RefreshData()
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        FilterData()
    End Sub

    ''' <summary>
    ''' Sorts the list view by the clicked column. Clicking the same column again flips the order,
    ''' and a new column starts descending.
    ''' </summary>
    Private Sub lvwSMSPN_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwSMSPN.ColumnClick
        Try
            lvwSMSPN.BeginUpdate()
            ' Static locals keep the last column and direction between clicks for the life of the
            ' form.
            Static blnIsDesc As Boolean = True
            Static intPrevColumn As Integer = 0
            If intPrevColumn = e.Column Then
                blnIsDesc = Not blnIsDesc
            Else
                blnIsDesc = True
            End If
            intPrevColumn = e.Column
            Dim lvwItemSorter As New ListViewItemSorterClass()
            lvwSMSPN.ListViewItemSorter = Nothing
            lvwItemSorter.CultureInfoName = "iv"
            lvwItemSorter.Column = e.Column
            lvwItemSorter.SortOrder = lvwSMSPN.Sorting
            lvwItemSorter.CompareMethod = CompareMethod.Binary
            ' The sorter checks the column's contents to choose how to compare it, before the
            ' order is inverted for descending.
            lvwItemSorter.DetectColumnType(lvwSMSPN, e.Column)
            If blnIsDesc Then lvwItemSorter.InvertSortOrder()
            lvwSMSPN.ListViewItemSorter = lvwItemSorter
            lvwSMSPN.Sort()
            ' The sorter is removed after sorting, so items added later are not re-sorted
            ' automatically.
            lvwSMSPN.ListViewItemSorter = Nothing
            lvwSMSPN.EndUpdate()
        Catch
            ErrorLogger("frmDataRS_lvwSMSPN_ColumnClick", Err)
        End Try
    End Sub

    Private Sub btnCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredits.Click
        ' Opens the credits dialog for the number in txtPhoneNo. It is modal, so RefreshData runs
        ' only after the dialog closes and shows any changed credits.
        Dim vCredits As New frmCredits(txtPhoneNo.Text)
        vCredits.ShowDialog()
        RefreshData()
    End Sub

    ''' <summary>
    ''' Imports phone numbers from an external Access database into tblSMSTelNo. Rows are read with
    ''' the query text in strExtDataConn, and each one whose number is not already present is
    ''' inserted.
    ''' </summary>
    Private Sub btnReSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReSync.Click
        Dim resDataSet As New DataSet
        Dim resData As New OleDb.OleDbDataAdapter
        Dim cmdSource As OleDb.OleDbCommand
        Dim i As Integer
        Dim aExtData As OleDb.OleDbConnection
        Dim strExtDataConnString As String
        Dim strSelect As String
        Dim intRowCount As Integer
        Dim cmdSelect As OleDb.OleDbCommand
        Dim cmdExtDataIns As OleDb.OleDbCommand

        ' The password part is added to the Jet connection string only when strExtDataPass is not
        ' empty.
        If strExtDataPass = "" Then 'ako pass ne postoji
            strExtDataConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                            strExtDataPath & ";Mode=ReadWrite"
        Else 'ako je zadat pass
            strExtDataConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                            strExtDataPath & ";Jet OLEDB:Database Password=" & _
                            strExtDataPass & ";Mode=ReadWrite"
        End If
        aExtData = New OleDb.OleDbConnection(strExtDataConnString)
        ' A failed open is only logged. The Fill below then fails, leaves no table, and the
        ' routine exits.
        Try
            sqlConn.Open()
            aExtData.Open()
        Catch
            ErrorLogger("frmDataRS_btnReSync_Click", Err)
        End Try
        cmdSource = New OleDb.OleDbCommand(strExtDataConn, aExtData)
        cmdSource.CommandType = CommandType.Text
        resData.SelectCommand = cmdSource
        Try
            resData.Fill(resDataSet)
        Catch
            ErrorLogger("frmDataRS_btnReSync_Click_aExtData.Fill", Err)
        End Try
        ' With no table loaded there is nothing to import, so both connections are closed here.
        If resDataSet.Tables.Count = 0 Then
            sqlConn.Close()
            aExtData.Close()
            Exit Sub
        End If
        With pbResync
            .Value = 0
            .Maximum = resDataSet.Tables(0).Rows.Count
            .Visible = True
        End With
        ' The progress bar steps once per source row whether or not rbAddRemove is checked.
        ' Without it, the loop only moves the bar.
        For i = 0 To resDataSet.Tables(0).Rows.Count - 1
            If rbAddRemove.Checked Then
                'Prebacivanje svih telefonskih brojeva koji nisu u bazi
                cmdSelect = New OleDb.OleDbCommand
                cmdSelect.Connection = sqlConn
                strSelect = "SELECT COUNT(*) FROM tblSMSTelNo " & _
                    " WHERE TelNo = ?"
                cmdSelect.CommandType = CommandType.Text
                cmdSelect.CommandText = strSelect
                ' The source columns are read by position: 0 TelNo, 1 Name, 2 Email, 3 Group, 4
                ' Authorized, 5 SMS2Meny and 6 Credits, matching the INSERT column list.
                cmdSelect.Parameters.AddWithValue("@TelNo", resDataSet.Tables(0).Rows(i).Item(0).ToString)
                intRowCount = cmdSelect.ExecuteScalar
                ' Only numbers not already in the table are inserted. Existing numbers are neither
                ' duplicated nor overwritten with the source values.
                If intRowCount = 0 Then
                    cmdExtDataIns = New OleDb.OleDbCommand
                    cmdExtDataIns.CommandText = _
                        "INSERT INTO tblSMSTelNo " & _
                        "(TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits) " & _
                        "VALUES (?,?,?,?,?,?,?)"
                    cmdExtDataIns.Parameters.AddWithValue("@TelNo", resDataSet.Tables(0).Rows(i).Item(0).ToString)
                    cmdExtDataIns.Parameters.AddWithValue("@Name", resDataSet.Tables(0).Rows(i).Item(1).ToString)
                    cmdExtDataIns.Parameters.AddWithValue("@Email", resDataSet.Tables(0).Rows(i).Item(2).ToString)
                    cmdExtDataIns.Parameters.AddWithValue("@Group", resDataSet.Tables(0).Rows(i).Item(3))
                    cmdExtDataIns.Parameters.AddWithValue("@Authorized", resDataSet.Tables(0).Rows(i).Item(4))
                    cmdExtDataIns.Parameters.AddWithValue("@SMS2Meny", resDataSet.Tables(0).Rows(i).Item(5))
                    cmdExtDataIns.Parameters.AddWithValue("@Credits", resDataSet.Tables(0).Rows(i).Item(6))
                    cmdExtDataIns.Connection = sqlConn
                    cmdExtDataIns.CommandType = CommandType.Text
                    Try
                        cmdExtDataIns.ExecuteNonQuery()
                    Catch
                        cmdExtDataIns.Cancel()
                        ErrorLogger("frmDataRS_btnReSync_Click_cmdExtDataIns.ExecuteNonQuery", Err)
                    End Try
                End If
            End If
            pbResync.PerformStep()
        Next
        pbResync.Visible = False
        sqlConn.Close()
        aExtData.Close()
        resDataSet = Nothing
        resData = Nothing
        ' The list is reloaded so the imported numbers appear.
        RefreshData()
    End Sub

#End Region

End Class
