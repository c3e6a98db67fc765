' Lets the user pick which contacts are flagged for a message to many recipients and saves that
' choice to the database. On load, group names and all contacts (joined to their group name) are
' read through OleDb into two DataSets. The contacts fill lvwSMSPN, where each row's check starts
' from its stored SMS2Meny flag. Checked or double-clicked rows are copied into lvwSend2Many, and
' the filter controls check or uncheck rows by group, credits or authorization. OK clears SMS2Meny
' on every contact, then sets it again for each checked row of lvwSend2Many, matched by TelNo.
Option Strict Off
Option Explicit On
Public Class frmSend2Many
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataPN).Assembly)
    ''' <summary>
    ''' Holds the contact rows from cmdTable. Its row order must match the item order of lvwSMSPN,
    ''' because btnMultiSelect pairs them by index.
    ''' </summary>
    Dim myDataSet As New DataSet
    Dim adapterSMSPN As New OleDb.OleDbDataAdapter
    Dim cmdTable As OleDb.OleDbCommand
    Dim cmdFilter As New OleDb.OleDbCommand
    ''' <summary>
    ''' Holds the group rows (index, Group) that feed cboGroup.
    ''' </summary>
    Dim dsSMSPNgroup As New DataSet
    Dim adapterSMSPNgroup As New OleDb.OleDbDataAdapter


    'Database Connection
    Dim strAppPath As String = Application.StartupPath
    ''' <summary>
    ''' Points at Database.mdb in the application's startup folder. The connection is opened and
    ''' closed around each use rather than kept open.
    ''' </summary>
    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;" & "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;Mode=ReadWrite"
    Dim sqlConn As New OleDb.OleDbConnection(strConn)

    ''' <summary>
    ''' Both DataSets must be filled before the controls are built, since PopulatecboGroup and
    ''' PopulatelvwSMSPN read only from them.
    ''' </summary>
    Private Sub frmSend2Many_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlConn.Open()
        Catch
            ErrorLogger("frmSend2Many_Load", Err)
        End Try
        Dim cmdTableGroup As New OleDb.OleDbCommand("SELECT index,Group FROM tblSMSTelNoGroup", sqlConn)
        cmdTableGroup.CommandType = CommandType.Text
        adapterSMSPNgroup.SelectCommand = cmdTableGroup
        Try
            adapterSMSPNgroup.Fill(dsSMSPNgroup)
        Catch
            ErrorLogger("frmDataPN_Load", Err)
        End Try
        ' Runs even if the group fill failed. Table 0 is then missing, so the Catch is reached
        ' after the blank entry is added, and cboGroup holds only that entry.
        PopulatecboGroup()
        ' Column positions 0 TelNo, 1 Name, 2 Group, 3 Authorized, 4 SMS2Meny, 5 Email and 6
        ' Credits are used by index in PopulatelvwSMSPN and btnMultiSelect. The LEFT JOIN keeps
        ' contacts with no matching group; their Group column is null.
        cmdTable = New OleDb.OleDbCommand("SELECT tblSMSTelNo.TelNo,tblSMSTelNo.Name,tblSMSTelNoGroup.Group,tblSMSTelNo.Authorized,tblSMSTelNo.SMS2Meny,tblSMSTelNo.Email,tblSMSTelNo.Credits FROM tblSMSTelNo LEFT JOIN tblSMSTelNoGroup ON tblSMSTelNo.Group = tblSMSTelNoGroup.index", sqlConn)
        cmdTable.CommandType = CommandType.Text
        cmdFilter.Connection = sqlConn
        cmdFilter.CommandType = CommandType.Text
        adapterSMSPN.SelectCommand = cmdTable
        Try
            adapterSMSPN.Fill(myDataSet)
        Catch
            ErrorLogger("frmSend2Many_Load", Err)
        End Try
        PopulatelvwSMSPN()
        ' Closed after both fills; RefreshData, btnOK and btnMultiSelect open it again themselves.
        sqlConn.Close()
    End Sub

    Private Sub PopulatecboGroup() 'Filter
        Try
            Dim intMyCounter As Integer
            cboGroup.Items.Clear()
            ' The blank entry at index 0 means no group filter, so group row n appears at combo
            ' index n+1.
            cboGroup.Items.Add("")
            For intMyCounter = 0 To dsSMSPNgroup.Tables(0).Rows.Count - 1
                cboGroup.Items.Add(dsSMSPNgroup.Tables(0).Rows(intMyCounter).Item(1).ToString)
            Next
        Catch
            ErrorLogger("frmSend2Many_PopulatecboGroup", Err)
        End Try
    End Sub

    Private Sub PopulatelvwSMSPN()
        Try
            Dim intMyCounter As Integer
            Dim itmItem As System.Windows.Forms.ListViewItem
            Dim lstsub1 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub2 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub3 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub4 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub5 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub6 As System.Windows.Forms.ListViewItem.ListViewSubItem
            For intMyCounter = 0 To myDataSet.Tables(0).Rows.Count - 1
                ' Subitems are added in the order 1 running number, 2 TelNo, 3 Name, 4 Email, 5
                ' Group, 6 Authorized, 7 Credits. PopulatelvwSend2Many and the double-click
                ' handler copy subitems 2 to 7 by these positions.
                itmItem = lvwSMSPN.Items.Add("")
                ' The initial check comes from the stored SMS2Meny column, converted implicitly
                ' because Option Strict is off.
                itmItem.Checked = myDataSet.Tables(0).Rows(intMyCounter).Item(4)
                ' Numbering is 1-based, so data row 0 shows 1.
                lstsub1 = itmItem.SubItems.Add(intMyCounter + 1)
                lstsub1 = Nothing
                lstsub2 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(0).ToString)
                lstsub2 = Nothing
                lstsub3 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(1).ToString)
                lstsub3 = Nothing
                lstsub4 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(5).ToString)
                lstsub4 = Nothing
                lstsub5 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(2).ToString)
                lstsub5 = Nothing
                lstsub6 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(3).ToString)
                lstsub6 = Nothing
                lstsub6 = itmItem.SubItems.Add(myDataSet.Tables(0).Rows(intMyCounter).Item(6).ToString)
                lstsub6 = Nothing

                itmItem = Nothing
            Next
        Catch
            ErrorLogger("frmSend2Many_PopulatelvwSMSPN", Err)
        End Try
    End Sub

    Private Sub PopulatelvwSend2Many()
        Try
            lvwSend2Many.BeginUpdate()
            Dim intMyCounter As Integer
            Dim itmItem As System.Windows.Forms.ListViewItem
            Dim lstsub1 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub2 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub3 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub4 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub5 As System.Windows.Forms.ListViewItem.ListViewSubItem
            Dim lstsub6 As System.Windows.Forms.ListViewItem.ListViewSubItem
            ' Rows are appended and never replaced. Pressing Add twice with the same checks lists
            ' those contacts twice.
            For intMyCounter = 0 To lvwSMSPN.CheckedItems.Count - 1
                itmItem = lvwSend2Many.Items.Add("")
                itmItem.Checked = True
                ' The count already includes the item just added, so with 3 existing rows the new
                ' one is numbered 4.
                lstsub1 = itmItem.SubItems.Add(lvwSend2Many.Items.Count)
                lstsub1 = Nothing
                lstsub2 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(2).Text)
                lstsub2 = Nothing
                lstsub3 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(3).Text)
                lstsub3 = Nothing
                lstsub4 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(4).Text)
                lstsub4 = Nothing
                lstsub5 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(5).Text)
                lstsub5 = Nothing
                lstsub6 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(6).Text)
                lstsub6 = Nothing
                lstsub6 = itmItem.SubItems.Add(lvwSMSPN.CheckedItems.Item(intMyCounter).SubItems(7).Text)
                lstsub6 = Nothing

                itmItem = Nothing
            Next
            lvwSend2Many.EndUpdate()
        Catch
            ErrorLogger("frmSend2Many_PopulatelvwSend2Many", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Called from Closing. Resume Next lets the form close even if a step raises an error.
    ''' </summary>
    Private Sub ExitCleanout()
        On Error Resume Next
        sqlConn.Close()
        myDataSet = Nothing
        adapterSMSPN = Nothing
        dsSMSPNgroup = Nothing
        adapterSMSPNgroup = Nothing
    End Sub

    Private Sub frmSend2Many_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ExitCleanout()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The copy must run before ClearChecks; in the reverse order no item would be checked and
        ' nothing would be copied.
        PopulatelvwSend2Many()
        ClearChecks()
    End Sub

    Private Sub ClearChecks()
        Try
            Dim intMyCounter As Integer
            For intMyCounter = 0 To lvwSMSPN.Items.Count - 1
                lvwSMSPN.Items.Item(intMyCounter).Checked = False
            Next
        Catch
            ErrorLogger("frmSend2Many_ClearChecks", Err)
        End Try
    End Sub

    Private Sub lvwSMSPN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSMSPN.DoubleClick
        ' Errors are skipped statement by statement. If no item has focus, the new row is still
        ' added, but the subitems that read FocusedItem are not.
        On Error Resume Next
        Dim lstsub1 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub2 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub3 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub4 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub5 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub6 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim lstsub7 As System.Windows.Forms.ListViewItem.ListViewSubItem
        Dim itmItem As System.Windows.Forms.ListViewItem

        itmItem = lvwSend2Many.Items.Add("")
        itmItem.Checked = True
        ' As in PopulatelvwSend2Many, the count includes the new item, giving a 1-based position.
        lstsub1 = itmItem.SubItems.Add(lvwSend2Many.Items.Count)
        lstsub1 = Nothing
        lstsub2 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(2).Text)
        lstsub2 = Nothing
        lstsub3 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(3).Text)
        lstsub3 = Nothing
        lstsub4 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(4).Text)
        lstsub4 = Nothing
        lstsub5 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(5).Text)
        lstsub5 = Nothing
        lstsub6 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(6).Text)
        lstsub6 = Nothing
        lstsub7 = itmItem.SubItems.Add(lvwSMSPN.FocusedItem.SubItems.Item(7).Text)
        lstsub7 = Nothing
        itmItem = Nothing
        ' Clears the source check so a later Add does not copy this contact a second time.
        lvwSMSPN.FocusedItem.Checked = False
    End Sub

    Private Sub btnClearSend2Many_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSend2Many.Click
        ' Empties only the picked list; checks in lvwSMSPN stay as they are.
        lvwSend2Many.Items.Clear()
    End Sub

    Private Sub btnSMSPNSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSPNSelAll.Click
        Try
            Dim intMyCounter As Integer
            For intMyCounter = 0 To lvwSMSPN.Items.Count - 1
                lvwSMSPN.Items.Item(intMyCounter).Checked = True
            Next
        Catch
            ErrorLogger("frmSend2Many_btnSMSPNSelAll_Click", Err)
        End Try
    End Sub

    Private Sub btnSMSPNSelNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSPNSelNone.Click
        Try
            Dim intMyCounter As Integer
            For intMyCounter = 0 To lvwSMSPN.Items.Count - 1
                lvwSMSPN.Items.Item(intMyCounter).Checked = False
            Next
        Catch
            ErrorLogger("frmSend2Many_btnSMSPNSelNone_Click", Err)
        End Try
    End Sub

    Private Sub btnSMSPNSelInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSPNSelInverse.Click
        Try
            Dim intMyCounter As Integer
            For intMyCounter = 0 To lvwSMSPN.Items.Count - 1
                lvwSMSPN.Items.Item(intMyCounter).Checked = Not (lvwSMSPN.Items.Item(intMyCounter).Checked)
            Next
        Catch
            ErrorLogger("frmSend2Many_btnSMSPNSelInverse_Click", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 in both combos means no filter, which is the case btnMultiSelect ignores. rbSelect
    ''' checked puts filters back into select mode rather than deselect mode.
    ''' </summary>
    Private Sub ResetFilterControls()
        cboGroup.SelectedIndex = 0
        cboFilterCreditsSign.SelectedIndex = 0
        nudFilterCreditsCount.Value = 0
        chkAuthorized.Checked = False
        rbSelect.Checked = True
    End Sub

    ''' <summary>
    ''' Reloads contacts from the database and rebuilds lvwSMSPN inside one BeginUpdate/EndUpdate
    ''' pair.
    ''' </summary>
    Private Sub RefreshData()
        lvwSMSPN.BeginUpdate()
        lvwSMSPN.Items.Clear()
        ResetFilterControls()
        adapterSMSPN.SelectCommand = cmdTable
        ' Fill adds rows to the existing table, so without this Clear each refresh would list
        ' every contact again.
        myDataSet.Clear()
        Try
            sqlConn.Open()
            adapterSMSPN.Fill(myDataSet)
        Catch
            ErrorLogger("frmSend2Many_RefreshData", Err)
        Finally
            sqlConn.Close()
        End Try
        ' The picked list is discarded because its rows came from the earlier data.
        lvwSend2Many.Items.Clear()
        PopulatelvwSMSPN()
        lvwSMSPN.EndUpdate()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            sqlConn.Open()
        Catch
            ErrorLogger("frmSend2Many_btnOK_Click", Err)
        End Try
        ' Resetting every contact first means only rows still checked in lvwSend2Many end with
        ' SMS2Meny True. If this fails, the loop below still runs.
        Dim cmdReset As New OleDb.OleDbCommand("UPDATE tblSMSTelNo SET SMS2Meny = False", sqlConn)
        cmdReset.CommandType = CommandType.Text
        Try
            cmdReset.ExecuteNonQuery()
        Catch ex As Exception
            cmdReset.Cancel()
            ErrorLogger("frmSend2Many_btnOK_Click", Err)
        End Try
        Dim intMyCounter As Integer
        For intMyCounter = 0 To lvwSend2Many.CheckedItems.Count - 1
            ' OleDb binds parameters by position to the ?, so the name "@TelNo" is not used for
            ' matching. Unchecked rows in lvwSend2Many are not flagged. A TelNo listed twice is
            ' simply set True twice.
            Dim cmdUpdate As New OleDb.OleDbCommand("UPDATE tblSMSTelNo SET SMS2Meny = True WHERE (TelNo = ?)", sqlConn)
            cmdUpdate.CommandType = CommandType.Text
            ' Subitem 2 is the TelNo copied from lvwSMSPN.
            cmdUpdate.Parameters.AddWithValue("@TelNo", lvwSend2Many.CheckedItems.Item(intMyCounter).SubItems(2).Text)
            Try
                cmdUpdate.ExecuteNonQuery()
            Catch ex As Exception
                cmdUpdate.Cancel()
                ErrorLogger("frmSend2Many_btnOK_Click", Err)
            End Try
        Next
        sqlConn.Close()
        ' Closing the form raises Closing, which runs ExitCleanout.
        Me.Close()
    End Sub

    Private Sub btnMultiSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiSelect.Click
        ' With no group, no credits comparison and Authorized unchecked, there is nothing to
        ' match, so the method returns. The credits count alone does not start a run.
        If cboGroup.SelectedIndex = 0 And cboFilterCreditsSign.SelectedIndex = 0 And chkAuthorized.Checked = False Then Exit Sub
        Try
            sqlConn.Open()
            Dim intMyCounter As Integer
            For intMyCounter = 0 To lvwSMSPN.Items.Count - 1
                ' Data row i and list item i describe the same contact because both come from the
                ' same fill. VB's And evaluates both operands, so this comparison runs on every
                ' row.
                If cboGroup.SelectedIndex > 0 And myDataSet.Tables(0).Rows(intMyCounter).Item(2).ToString = cboGroup.Text Then
                    ' Each matching filter sets the check to rbSelect.Checked, so the same filters
                    ' select or deselect. The three filters act separately: a row matching any one
                    ' of them is changed.
                    lvwSMSPN.Items.Item(intMyCounter).Checked = rbSelect.Checked
                End If
                If cboFilterCreditsSign.SelectedIndex > 0 Then
                    Select Case cboFilterCreditsSign.SelectedIndex
                        ' Example: sign index 1 with count 5 and a row holding 3 credits gives 3 <
                        ' 5, so that row is changed. A row with 5 credits is left alone.
                        Case 1
                            ' <
                            If CLng(myDataSet.Tables(0).Rows(intMyCounter).Item(6)) < nudFilterCreditsCount.Value Then
                                lvwSMSPN.Items.Item(intMyCounter).Checked = rbSelect.Checked
                            End If
                        Case 2
                            ' >
                            If CLng(myDataSet.Tables(0).Rows(intMyCounter).Item(6)) > nudFilterCreditsCount.Value Then
                                lvwSMSPN.Items.Item(intMyCounter).Checked = rbSelect.Checked
                            End If
                        Case 3
                            ' =
                            If CLng(myDataSet.Tables(0).Rows(intMyCounter).Item(6)) = nudFilterCreditsCount.Value Then
                                lvwSMSPN.Items.Item(intMyCounter).Checked = rbSelect.Checked
                            End If
                    End Select
                End If
                ' The Authorized column is converted for every row, even when the checkbox is
                ' clear, because And does not short-circuit.
                If chkAuthorized.Checked = True And CBool(myDataSet.Tables(0).Rows(intMyCounter).Item(3)) Then
                    lvwSMSPN.Items.Item(intMyCounter).Checked = rbSelect.Checked
                End If
            Next
        Catch
            ErrorLogger("frmSend2Many_btnMultiSelect_Click", Err)
        Finally
            sqlConn.Close()
        End Try

        ' Filters are cleared after each run, so the next run starts from no filter in select
        ' mode.
        ResetFilterControls()
    End Sub
End Class
