' Keeps a phone book of SMS contacts in an OleDb database and lets the user list, filter, add,
' change and delete entries and pick groups. Loading fills two datasets, one for groups and one
' for contacts joined to their group names. The populate methods copy those datasets into the list
' view, list box and combo box in row order. Each edit method changes a dataset row, attaches a
' parameterized command to the adapter, calls Update and then RefreshData to reload everything.
' Every database step opens and closes the shared sqlConn around its own work. The change and
' delete paths assume list view item j is dataset row j, so the populate methods must keep the two
' aligned.
Imports Microsoft.Win32
Imports System.Resources


Partial Public Class frmDataPN
    Inherits System.Windows.Forms.Form

    '***Start of section - Report code for phone book
    '***End of section

    '***Start of section - Report code for phone book
    Private Sub ReadRegReportsTitles()
        'Read the registry entries that hold report titles if defined by user

        Dim regKey As RegistryKey
        ' Each lookup needs its own variable because the first one is reassigned to the opened
        ' subkey and then closed, so the second lookup has to start again from LocalMachine.
        Dim regKey2 As RegistryKey
        regKey = Registry.LocalMachine
        regKey2 = Registry.LocalMachine

        'get the registry entries for report titles
        'Get main title used in all reports
        Try
            ' OpenSubKey returns Nothing when the key is absent, so GetValue then throws and the
            ' Catch falls back to the default title.
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            Dim regTestString As Object = regKey.GetValue("Main title")
            regKey.Close()
            ' GetValue returns Nothing for a missing value, and the late-bound comparison treats
            ' Nothing as equal to "", so a missing value also gets the default.
            If regTestString <> "" Then
                strTitleMain = CStr(regTestString)
            Else : strTitleMain = "MarketSMS Reports"
            End If
        Catch
            strTitleMain = "MarketSMS Reports"
        End Try

        'Get title used in phone book report
        Try
            regKey2 = regKey2.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            Dim regTestString As Object = regKey2.GetValue("Phone book title")
            regKey2.Close()
            If regTestString <> "" Then
                strTitlePhoneNumbers = CStr(regTestString)
            Else : strTitlePhoneNumbers = "(phone book)"
            End If
        Catch
            strTitlePhoneNumbers = "(phone book)"
        End Try

    End Sub

    ''' <summary>
    ''' Reads three settings from the same Import subkey. Each has its own Try so that one missing
    ''' value still lets the others load, and any failure leaves that setting as an empty string.
    ''' </summary>
    Private Sub ReadRegExtData()
        Dim regKey As RegistryKey
        Dim regKey1 As RegistryKey
        Dim regKey2 As RegistryKey
        regKey = Registry.LocalMachine
        regKey1 = Registry.LocalMachine
        regKey2 = Registry.LocalMachine

        'get the registry entry for import data path
        'path to external data folder
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim regTestString As Object = regKey.GetValue("Path")
            regKey.Close()
            If regTestString <> "" Then
                strExtDataPath = CStr(regTestString)
            Else : strExtDataPath = ""
            End If
        Catch
            strExtDataPath = ""
        End Try

        'get the registry entry for import data password
        'password for external data
        Try
            regKey1 = regKey1.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim regTestString As Object = regKey1.GetValue("Password")
            regKey1.Close()
            If regTestString <> "" Then
                ' The stored value is passed through PrivateKey.Decrypt before it is kept, and an
                ' exception from decryption also ends in the Catch with an empty password.
                strExtDataPass = PrivateKey.Decrypt(CStr(regTestString))
            Else : strExtDataPass = ""
            End If
        Catch
            strExtDataPass = ""
        End Try

        'Get the registry entry for ext data connectionstring
        Try
            regKey2 = regKey2.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim regTestString As Object = regKey2.GetValue("ExtPNConnectionString")
            regKey2.Close()
            If regTestString <> "" Then
                ' frmDataPN_Load tests this value's length to decide whether btnReSync is enabled.
                strExtDataConn = CStr(regTestString)
            Else : strExtDataConn = ""
            End If
        Catch
            strExtDataConn = ""
        End Try

    End Sub
    '***End of section


#Region " Handlers "


    ''' <summary>
    ''' Enter moves focus through the entry fields in a ring: phone, name, email, group, authorized,
    ''' send-to-many, the add button and back to phone.
    ''' </summary>
    Private Sub txtPhoneNo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhoneNo.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.txtName.Focus()
        End If
    End Sub

    Private Sub txtName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.txtEmail.Focus()
        End If
    End Sub

    Private Sub txtEmail_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEmail.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.cboGroup.Focus()
        End If
    End Sub

    Private Sub cboGroup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGroup.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.chkAuthorized.Focus()
        End If
    End Sub

    Private Sub chkAuthorized_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkAuthorized.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.chkSend2Meny.Focus()
        End If
    End Sub

    Private Sub chkSend2Meny_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkSend2Meny.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.btnAdd.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This closes the ring, so focus returns to the phone box ready for the next entry.
    ''' </summary>
    Private Sub btnAdd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAdd.KeyUp
        ' Moves to next textbox
        If e.KeyValue = Keys.Enter Then
            Me.txtPhoneNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the group box runs AddGroup, which is the same action btnAddGroup triggers.
    ''' </summary>
    Private Sub txtGroup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGroup.KeyUp
        If e.KeyValue = Keys.Enter Then
            AddGroup()
        End If
    End Sub

    ''' <summary>
    ''' Form-level shortcuts: F2 adds, F3 deletes, F4 changes, F5 refreshes, F7 reports and F8
    ''' closes. Any other key falls through the Select and does nothing.
    ''' </summary>
    Private Sub frmDataPN_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyValue
            Case (Keys.F2)
                AddData()
            Case (Keys.F3)
                DeleteData()
            Case (Keys.F4)
                ChangeData()
            Case (Keys.F5)
                RefreshData()
            Case (Keys.F7)
                ReportData()
            Case (Keys.F8)
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Enter in either filter box runs FilterData, which reads both filter boxes and the credits
    ''' filter at once.
    ''' </summary>
    Private Sub txtFilterPhone_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilterPhone.KeyUp
        If e.KeyValue = Keys.Enter Then
            FilterData()
        End If
    End Sub

    Private Sub txtFilterName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilterName.KeyUp
        If e.KeyValue = Keys.Enter Then
            FilterData()
        End If
    End Sub

#End Region


#Region " Forms controls code "

    ''' <summary>
    ''' Errors at each step are logged and the load goes on, so the form still opens with whatever
    ''' data it could read. DataAdapter.Fill opens a closed connection by itself, so a failed Open
    ''' here does not block the fills.
    ''' </summary>
    Private Sub frmDataPN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Open the database connection
        Try
            sqlConn.Open()
        Catch
            ErrorLogger("frmDataPN_Load", Err)
        End Try

        'Create command and adapter to retrieve the list of groups 
        Dim cmdTableGroups As New OleDb.OleDbCommand("SELECT [index],[Group] FROM tblSMSTelNoGroup", sqlConn)
        cmdTableGroups.CommandType = CommandType.Text
        ' The group query returns the id in column 0 and the name in column 1. fGroupID and both
        ' group populate methods index those two columns.
        adapterSMSPNgroup.SelectCommand = cmdTableGroups

        Try
            adapterSMSPNgroup.Fill(dsSMSPNgroup)
        Catch
            ErrorLogger("frmDataPN_Load", Err)
        End Try
        PopulatelstGroups()
        PopulatecboGroup()


        '***Start of section - Report code for phone book
        cmdTable = New OleDb.OleDbCommand("SELECT tblSMSTelNo.TelNo,tblSMSTelNo.Name,tblSMSTelNoGroup.Group,tblSMSTelNo.Authorized,tblSMSTelNo.SMS2Meny,tblSMSTelNo.Email,tblSMSTelNo.Credits FROM tblSMSTelNo LEFT JOIN tblSMSTelNoGroup ON tblSMSTelNo.Group = tblSMSTelNoGroup.index", sqlConn)
        '***End of section

        cmdTable.CommandType = CommandType.Text
        ' cmdFilter only gets its connection here. FilterData rebuilds its text and parameters on
        ' every call.
        cmdFilter.Connection = sqlConn
        cmdFilter.CommandType = CommandType.Text

        ' cmdTable is the adapter's default select. FilterData swaps in cmdFilter and RefreshData
        ' puts cmdTable back. Both queries return TelNo, Name, group name, Authorized, SMS2Meny,
        ' Email and Credits as columns 0 to 6, and the left join keeps contacts that have no
        ' matching group.
        adapterSMSPN.SelectCommand = cmdTable

        Try
            adapterSMSPN.Fill(myDataSet)
        Catch
            ErrorLogger("frmDataPN_Load", Err)
        End Try
        PopulatelvwSMSPN() 'Populate the listview control.

        '***Start of section - Report code for phone book
        'Read the registry entries that hold report titles
        ReadRegReportsTitles()
        ReadRegExtData()
        ' ReadRegExtData always assigns a string, so Length is safe to read here.
        If strExtDataConn.Length > 0 Then
            btnReSync.Enabled = True
        End If
        '***End of section

        sqlConn.Close()

    End Sub

    ''' <summary>
    ''' Adds the group names in dataset order, so list item i is group row i.
    ''' </summary>
    Private Sub PopulatelstGroups()
        Try
            Dim i As Int32
            Me.lstGroups.Items.Clear()
            For i = 0 To (dsSMSPNgroup.Tables(0).Rows.Count) - 1
                Me.lstGroups.Items.Add(dsSMSPNgroup.Tables(0).Rows(i).Item(1).ToString())
            Next
        Catch
            ErrorLogger("frmDataPN_PopulatelstGroups", Err)
        End Try
    End Sub

    ''' <summary>
    ''' The combo box is filled in the same order as lstGroups, so its SelectedIndex is a dataset
    ''' row position and not a group id.
    ''' </summary>
    Private Sub PopulatecboGroup()
        Try
            Dim i As Int32
            Me.cboGroup.Items.Clear()
            For i = 0 To dsSMSPNgroup.Tables(0).Rows.Count - 1
                Me.cboGroup.Items.Add(dsSMSPNgroup.Tables(0).Rows(i).Item(1).ToString())
            Next
        Catch
            ErrorLogger("frmDataPN_PopulatecboGroup", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Does not clear the list view, so callers must clear it first to avoid duplicates. Each item
    ''' has a blank main text and a running number (row 0 shows 1). The subitems then hold TelNo,
    ''' Name, Email (column 5), group (column 2), Authorized, SMS2Meny and Credits. The index-based
    ''' reads in the selection handler depend on this subitem order.
    ''' </summary>
    Private Sub PopulatelvwSMSPN()
        Try
            Dim i As Int32
            For i = 0 To (myDataSet.Tables(0).Rows.Count) - 1
                With Me.lvwSMSPN.Items.Add("")
                    .SubItems.Add(i + 1)
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(0).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(1).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(5).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(2).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(3).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(4).ToString())
                    .SubItems.Add(myDataSet.Tables(0).Rows(i).Item(6).ToString())
                End With
            Next
        Catch
            ErrorLogger("frmDataPN_PopulatelvwSMSPN", Err)
        End Try
    End Sub

    Private Sub lvwSMSPN_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSMSPN.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared. SelectedItems(0) then
        ' throws, Resume Next skips that line and the handler carries on.
        On Error Resume Next
        Dim j As Integer
        j = lvwSMSPN.SelectedItems(0).Index
        Me.txtPhoneNo.Text = lvwSMSPN.Items(j).SubItems(2).Text
        Me.txtName.Text = lvwSMSPN.Items(j).SubItems(3).Text
        Me.txtEmail.Text = lvwSMSPN.Items(j).SubItems(4).Text
        Me.cboGroup.Text = lvwSMSPN.Items(j).SubItems(5).Text
        ' The boolean column shows as "True" or "False", which CBool converts. An empty cell makes
        ' CBool throw, that line is skipped and the checkbox keeps its previous state.
        Me.chkAuthorized.Checked = CBool(lvwSMSPN.Items(j).SubItems(6).Text)
        Me.chkSend2Meny.Checked = CBool(lvwSMSPN.Items(j).SubItems(7).Text)
        Me.txtCredits.Text = lvwSMSPN.Items(j).SubItems(8).Text
    End Sub

#End Region

#Region "Data Controls"

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Resets every input and filter control, restores the unfiltered select, reloads both datasets
    ''' and repopulates all three lists. BeginUpdate and EndUpdate hold off list view redraws until
    ''' the end.
    ''' </summary>
    Private Sub RefreshData()
        lvwSMSPN.BeginUpdate()
        lvwSMSPN.Items.Clear()
        Me.txtPhoneNo.Text = ""
        Me.txtName.Text = ""
        Me.txtEmail.Text = ""
        Me.cboGroup.Text = ""
        Me.chkAuthorized.Checked = False
        Me.chkSend2Meny.Checked = False
        txtGroup.Text = ""
        Me.txtFilterPhone.Text = ""
        Me.txtFilterName.Text = ""
        Me.txtCredits.Text = ""
        ' Index 0 means no credits filter, because FilterData only adds a credits condition when
        ' the index is above 0.
        Me.cboFilterCreditsSign.SelectedIndex = 0
        Me.nudFilterCreditsCount.Value = 0
        adapterSMSPN.SelectCommand = cmdTable
        ' Fill adds rows to the existing table, so clearing first keeps the table equal to the
        ' fresh query and aligned row by row with the list view.
        myDataSet.Clear()
        'Open the database connection
        Try
            sqlConn.Open()
            adapterSMSPN.Fill(myDataSet)
        Catch
            ErrorLogger("frmDataPN_RefreshData", Err)
        End Try
        dsSMSPNgroup.Clear()
        Try
            adapterSMSPNgroup.Fill(dsSMSPNgroup)
        Catch
            ErrorLogger("frmDataPN_RefreshData", Err)
        End Try
        PopulatelvwSMSPN()
        PopulatecboGroup()
        PopulatelstGroups()
        lvwSMSPN.EndUpdate()
        sqlConn.Close()
    End Sub

    ''' <summary>
    ''' Builds a WHERE clause from up to three conditions. For example, phone "55", an empty name,
    ''' credits sign index 2 and a count of 10 give "... WHERE (tblSMSTelNo.TelNo LIKE ?) AND
    ''' (tblSMSTelNo.Credits &gt; 10 )" with the single parameter "%55%".
    ''' </summary>
    Private Sub FilterData()
        Dim strCmdStr As String = "SELECT tblSMSTelNo.TelNo, tblSMSTelNo.Name, tblSMSTelNoGroup.[Group], tblSMSTelNo.Authorized, tblSMSTelNo.SMS2Meny, tblSMSTelNo.Email, tblSMSTelNo.Credits " & _
                                 "FROM (tblSMSTelNo LEFT OUTER JOIN tblSMSTelNoGroup ON tblSMSTelNo.[Group] = tblSMSTelNoGroup.[index])"
        ' cmdFilter is reused on every call, so leftover parameters from the previous filter must
        ' be removed.
        cmdFilter.Parameters.Clear()
        If Me.txtFilterPhone.Text <> "" Then
            strCmdStr = strCmdStr & " WHERE (tblSMSTelNo.TelNo LIKE ?)"
            ' OleDb binds "?" placeholders by position, so parameters must be added in the same
            ' order the placeholders appear in the text. The % wildcards on both sides make this a
            ' contains match.
            cmdFilter.Parameters.AddWithValue("?", "%" & Me.txtFilterPhone.Text & "%")
        End If
        If Me.txtFilterName.Text <> "" Then
            If Me.txtFilterPhone.Text <> "" Then
                strCmdStr = strCmdStr & " AND (tblSMSTelNo.Name LIKE ?)"
            Else
                strCmdStr = strCmdStr & " WHERE (tblSMSTelNo.Name LIKE ?)"
            End If
            cmdFilter.Parameters.AddWithValue("?", "%" & Me.txtFilterName.Text & "%")
        End If
        ' Sign indexes 1, 2 and 3 mean less than, greater than and equal to. The up-down value
        ' goes straight into the command text rather than into a parameter.
        If cboFilterCreditsSign.SelectedIndex > 0 Then
            ' The credits condition starts the clause with WHERE only when both text filters are
            ' empty; otherwise it is joined with AND.
            If txtFilterPhone.Text.Length = 0 AndAlso txtFilterName.Text.Length = 0 Then
                Select Case cboFilterCreditsSign.SelectedIndex
                    Case 1
                        strCmdStr &= " WHERE (tblSMSTelNo.Credits < " & nudFilterCreditsCount.Value & " )"
                    Case 2
                        strCmdStr &= " WHERE (tblSMSTelNo.Credits > " & nudFilterCreditsCount.Value & " )"
                    Case 3
                        strCmdStr &= " WHERE (tblSMSTelNo.Credits = " & nudFilterCreditsCount.Value & " )"
                End Select
            Else
                Select Case cboFilterCreditsSign.SelectedIndex
                    Case 1
                        strCmdStr &= " AND (tblSMSTelNo.Credits < " & nudFilterCreditsCount.Value & " )"
                    Case 2
                        strCmdStr &= " AND (tblSMSTelNo.Credits > " & nudFilterCreditsCount.Value & " )"
                    Case 3
                        strCmdStr &= " AND (tblSMSTelNo.Credits = " & nudFilterCreditsCount.Value & " )"
                End Select
            End If
        End If
        cmdFilter.CommandText = strCmdStr

        ' The adapter keeps cmdFilter as its select until RefreshData restores cmdTable. Only the
        ' contact list is reloaded here; the group lists are left as they are.
        adapterSMSPN.SelectCommand = cmdFilter
        lvwSMSPN.BeginUpdate()
        lvwSMSPN.Items.Clear()

        Try
            sqlConn.Open()
        Catch
            ErrorLogger("frmDataPN_FilterData", Err)
        End Try

        myDataSet.Clear()

        Try
            adapterSMSPN.Fill(myDataSet)
        Catch
            ErrorLogger("frmDataPN_FilterData", Err)
        End Try

        PopulatelvwSMSPN()
        lvwSMSPN.EndUpdate()
        sqlConn.Close()
    End Sub

    ''' <summary>
    ''' Reloads only the group dataset and the two group controls. Unlike the other reloads, this
    ''' Fill is outside a Try, so an error from it reaches the caller.
    ''' </summary>
    Private Sub RefreshDataGroups()
        txtGroup.Text = ""
        cboGroup.Text = ""
        Try
            sqlConn.Open()
        Catch
            ErrorLogger("frmDataPN_RefreshDataGroups", Err)
        End Try
        dsSMSPNgroup.Clear()
        adapterSMSPNgroup.Fill(dsSMSPNgroup)
        PopulatecboGroup()
        PopulatelstGroups()
        sqlConn.Close()
    End Sub

    ''' <summary>
    ''' Finds a group id by a linear search on the name column. With rows (3, "Staff") and (7,
    ''' "Parents"), "Parents" returns 7. If no name matches, the loop ends without a Return and the
    ''' function yields the Integer default of 0.
    ''' </summary>
    Private Function fGroupID(ByVal GroupName As String) As Integer
        Dim i As Int32
        For i = 0 To (dsSMSPNgroup.Tables(0).Rows.Count) - 1
            If dsSMSPNgroup.Tables(0).Rows(i).Item(1) = GroupName Then
                Return CInt(dsSMSPNgroup.Tables(0).Rows(i).Item(0))
            End If
        Next
    End Function

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddData()
    End Sub

    ''' <summary>
    ''' Does nothing when the phone box is empty. Style 36 is 32 (question icon) plus 4 (Yes/No
    ''' buttons).
    ''' </summary>
    Private Sub AddData()
        If txtPhoneNo.Text = "" Then
            Exit Sub
        End If
        Dim response As MsgBoxResult
        Dim strCmdStr As String
        response = MsgBox(LocRM.GetString("strAreYouSureToAdd") & vbCrLf & vbCrLf & _
                            LocRM.GetString("strPhoneNo") & txtPhoneNo.Text & vbCrLf & _
                            LocRM.GetString("strName") & txtName.Text & vbCrLf & _
                            LocRM.GetString("strEmail") & txtEmail.Text & vbCrLf & _
                            LocRM.GetString("strGroup") & cboGroup.Text & vbCrLf & _
                            LocRM.GetString("strAuthorized") & CStr(chkAuthorized.Checked) & vbCrLf & _
                            LocRM.GetString("strSend2Many") & CStr(chkSend2Meny.Checked) & "?", 36, LocRM.GetString("strPnAdd"))
        Select Case response
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    Dim tmpAddRow As DataRow
                    ' The new row is added only so that Update finds an Added row and runs
                    ' InsertCommand. The values actually written come from the command parameters
                    ' and not from this row.
                    tmpAddRow = myDataSet.Tables(0).NewRow()
                    tmpAddRow.Item("TelNo") = txtPhoneNo.Text
                    tmpAddRow.Item("Name") = txtName.Text
                    tmpAddRow.Item("Email") = txtEmail.Text
                    ' The row gets the combo position here, but the database receives
                    ' fGroupID(cboGroup.Text) through the fourth parameter.
                    tmpAddRow.Item("Group") = cboGroup.SelectedIndex
                    tmpAddRow.Item("Authorized") = chkAuthorized.Checked
                    tmpAddRow.Item("SMS2Meny") = chkSend2Meny.Checked
                    myDataSet.Tables(0).Rows.Add(tmpAddRow)
                    strCmdStr = "INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny) " & _
                                "VALUES (?,?,?,?,?,?)"
                    Dim SQLIn As OleDb.OleDbCommand
                    SQLIn = New OleDb.OleDbCommand(strCmdStr, sqlConn)
                    SQLIn.CommandType = CommandType.Text
                    SQLIn.Parameters.AddWithValue("?", txtPhoneNo.Text)
                    SQLIn.Parameters.AddWithValue("?", txtName.Text)
                    SQLIn.Parameters.AddWithValue("?", txtEmail.Text)
                    SQLIn.Parameters.AddWithValue("?", fGroupID(cboGroup.Text))
                    SQLIn.Parameters.AddWithValue("?", chkAuthorized.Checked)
                    SQLIn.Parameters.AddWithValue("?", chkSend2Meny.Checked)
                    adapterSMSPN.InsertCommand = SQLIn
                    ' Update runs InsertCommand once for each Added row. The parameters have no
                    ' source column, so each run uses the text-box values captured above.
                    adapterSMSPN.Update(myDataSet)
                Catch
                    ErrorLogger("frmDataPN_AddData", Err)
                Finally
                    sqlConn.Close()
                End Try
                ' The reload shows the stored row together with its database-side Credits value,
                ' which this form never sets.
                RefreshData()
        End Select
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub

    ''' <summary>
    ''' Unlike add and change, there is no check for an empty phone box. Style 20 is 16 (critical
    ''' icon) plus 4 (Yes/No buttons).
    ''' </summary>
    Private Sub DeleteData()
        Dim response As MsgBoxResult
        Dim strCmdStr As String
        response = MsgBox(LocRM.GetString("strAreYouSureToDel") & vbCrLf & vbCrLf & _
                             LocRM.GetString("strPhoneNo") & txtPhoneNo.Text & vbCrLf & _
                             LocRM.GetString("strName") & txtName.Text & vbCrLf & _
                             LocRM.GetString("strEmail") & txtEmail.Text & vbCrLf & _
                             LocRM.GetString("strGroup") & cboGroup.Text & vbCrLf & _
                             LocRM.GetString("strAuthorized") & CStr(chkAuthorized.Checked) & vbCrLf & _
                             LocRM.GetString("strSend2Many") & CStr(chkSend2Meny.Checked) & "?", 20, LocRM.GetString("strPnDel"))
        Select Case response
            Case MsgBoxResult.Yes
                ' Resume Next lets every step run even after an error. Err is then checked once,
                ' after Update, to report the first failure.
                On Error Resume Next
                sqlConn.Open()
                Dim j As Integer
                ' The list view index is used directly as the dataset row index, which relies on
                ' PopulatelvwSMSPN having filled the list in row order.
                j = lvwSMSPN.SelectedItems(0).Index
                ' Marking the row Deleted is what makes Update run DeleteCommand. That command
                ' deletes by the phone number in the text box, so it removes every row with that
                ' TelNo.
                myDataSet.Tables(0).Rows(j).Delete()
                strCmdStr = "DELETE FROM tblSMSTelNo  WHERE TelNo = ?"
                Dim SQLDel As OleDb.OleDbCommand
                SQLDel = New OleDb.OleDbCommand(strCmdStr, sqlConn)
                SQLDel.CommandType = CommandType.Text
                SQLDel.Parameters.AddWithValue("?", txtPhoneNo.Text)
                adapterSMSPN.DeleteCommand = SQLDel
                adapterSMSPN.Update(myDataSet)
                If Err.Number <> 0 Then
                    MsgBox(Err.Description, MsgBoxStyle.Exclamation, LocRM.GetString("strPnDel"))
                    ErrorLogger("frmDataPN_DeleteData", Err)
                End If
                sqlConn.Close()
                RefreshData()
            Case MsgBoxResult.No
        End Select
    End Sub

    Private Sub btnChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChange.Click
        ChangeData()
    End Sub

    ''' <summary>
    ''' The phone number serves as the key and is never changed here. If the phone text is edited
    ''' before confirming, the update targets the record with the new number.
    ''' </summary>
    Private Sub ChangeData()
        If txtPhoneNo.Text = "" Then
            Exit Sub
        End If
        Dim response As MsgBoxResult
        Dim strCmdStr As String
        response = MsgBox(LocRM.GetString("strAreYouSureToChange") & vbCrLf & vbCrLf & _
                            LocRM.GetString("strPhoneNo") & txtPhoneNo.Text & vbCrLf & _
                            LocRM.GetString("strName") & txtName.Text & vbCrLf & _
                            LocRM.GetString("strEmail") & txtEmail.Text & vbCrLf & _
                            LocRM.GetString("strGroup") & cboGroup.Text & vbCrLf & _
                            LocRM.GetString("strAuthorized") & CStr(chkAuthorized.Checked) & vbCrLf & _
                            LocRM.GetString("strSend2Many") & CStr(chkSend2Meny.Checked) & "?", 36, LocRM.GetString("strPnChange"))
        Select Case response
            Case MsgBoxResult.Yes
                On Error Resume Next
                sqlConn.Open()
                Dim j As Integer
                j = lvwSMSPN.SelectedItems(0).Index
                ' Editing the row marks it Modified so that Update runs UpdateCommand. Column 2
                ' holds the group name from the join but receives the group id here.
                myDataSet.Tables(0).Rows(j).Item(1) = txtName.Text
                myDataSet.Tables(0).Rows(j).Item(5) = txtEmail.Text
                myDataSet.Tables(0).Rows(j).Item(2) = fGroupID(cboGroup.Text)
                myDataSet.Tables(0).Rows(j).Item(3) = chkAuthorized.Checked
                myDataSet.Tables(0).Rows(j).Item(4) = chkSend2Meny.Checked
                strCmdStr = "UPDATE tblSMSTelNo SET Name = ?, Email = ?" & _
                            ", [Group] = ?, Authorized = ?" & _
                            ", SMS2Meny = ? WHERE TelNo = ?"
                Dim SQLUpd As OleDb.OleDbCommand
                SQLUpd = New OleDb.OleDbCommand(strCmdStr, sqlConn)
                SQLUpd.CommandType = CommandType.Text
                SQLUpd.Parameters.AddWithValue("?", txtName.Text)
                SQLUpd.Parameters.AddWithValue("?", txtEmail.Text)
                SQLUpd.Parameters.AddWithValue("?", fGroupID(cboGroup.Text))
                SQLUpd.Parameters.AddWithValue("?", chkAuthorized.Checked)
                SQLUpd.Parameters.AddWithValue("?", chkSend2Meny.Checked)
                ' The last parameter fills the WHERE placeholder, and it must stay last because
                ' OleDb matches parameters by position.
                SQLUpd.Parameters.AddWithValue("?", txtPhoneNo.Text)
                adapterSMSPN.UpdateCommand = SQLUpd
                adapterSMSPN.Update(myDataSet)
                If Err.Number <> 0 Then
                    MsgBox(Err.Description, MsgBoxStyle.Exclamation, LocRM.GetString("strPnChange"))
                    ErrorLogger("frmDataPN_ChangeData", Err)
                End If
                sqlConn.Close()
                RefreshData()
        End Select
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmDataPN_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing always releases the data objects, whether the form was closed by button, by F8
        ' or from the window frame.
        ExitCleanout()
    End Sub

    Private Sub ExitCleanout()
        ' Resume Next lets the rest of the cleanup run even if closing the connection fails.
        On Error Resume Next
        sqlConn.Close()
        myDataSet = Nothing
        adapterSMSPN = Nothing
        dsSMSPNgroup = Nothing
        adapterSMSPNgroup = Nothing
    End Sub

    Private Sub lstGroups_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGroups.SelectedIndexChanged
        If lstGroups.SelectedItems.Count > 0 Then
            ' Copies the chosen group name into txtGroup, the same box that AddGroup is reached
            ' from by pressing Enter.
            Me.txtGroup.Text = CStr(lstGroups.SelectedItems(0))
        End If
    End Sub

    Private Sub btnAddGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddGroup.Click
        AddGroup()
    End Sub

#End Region

End Class
