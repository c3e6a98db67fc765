' Keeps a list of timed SMS entries (date and time, phone number, message text and a send-type
' index) in the Access table tblSMSTimer and shows them in a ListView, where the user can add or
' delete entries. It also stores an on/off flag for the timer in the registry. On Load the shared
' adapter fills the shared DataSet, the list is built from it and the flag is read. Picking a list
' row copies its values into the editing controls. Add and Delete ask for confirmation, push one
' change through the adapter's Update, then call RefreshData to reload everything. The single
' connection is opened and closed around each database step, and cmdTable must be set by Load
' before RefreshData can reuse it.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32

Public Class frmTimer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Supplies the localized captions and questions shown in the Add and Delete confirmation
    ''' boxes.
    ''' </summary>
    Private LocRM As System.Resources.ResourceManager = New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmTimer).Assembly)
    ''' <summary>
    ''' Table 0 holds the rows in the same order as the ListView items, because PopulateLvwSmsTimer
    ''' adds one item per row in order; DeleteData relies on this to turn a ListView index into a
    ''' DataRow.
    ''' </summary>
    Private dsSmsTimer As New DataSet
    Private aSmsTimer As New OleDb.OleDbDataAdapter
    Private cmdTable As OleDb.OleDbCommand
    Private strAppPath As String = Application.StartupPath
    ''' <summary>
    ''' The database file is looked for beside the executable, so moving the program without
    ''' Database.mdb makes every Fill and Update fail into ErrorLogger.
    ''' </summary>
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=<database-password>;Mode=ReadWrite"
    ''' <summary>
    ''' One connection for the whole form; each method opens it just before use and closes it in a
    ''' Finally block so it is never left open between actions.
    ''' </summary>
    Private sqlConn As New OleDb.OleDbConnection(strConn)
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Read Start Timer Enable Key if key doesn't exist key=false
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub ReadRegEnableTimer()
        ' If the Timer subkey does not exist, OpenSubKey returns Nothing and GetValue then throws,
        ' so the Catch turns a missing key into an unchecked box; a value that fails
        ' PrivateKey.Decrypt or CBool ends the same way.
        Dim HKM As RegistryKey
        HKM = Registry.LocalMachine
        Try
            HKM = HKM.OpenSubKey("Software\PriroRio\SchoolSMS\Timer")
            Me.chkEnabled.Checked = CBool(PrivateKey.Decrypt(CStr(HKM.GetValue("Enabled"))))
        Catch
            Me.chkEnabled.Checked = False
        Finally
            CloseKey(HKM)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Rwrite Start Timer Enable Key 
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub WritteRegEnableTimer()
        Dim HKM As RegistryKey
        ' CreateSubKey opens the key if it already exists and creates it otherwise, so the first
        ' Save also makes the path that ReadRegEnableTimer reads.
        HKM = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Timer")
        ' CStr of a Boolean gives "True" or "False", which CBool in ReadRegEnableTimer turns back
        ' into the checkbox state after decryption.
        HKM.SetValue("Enabled", PrivateKey.Encrypt(CStr(Me.chkEnabled.Checked)))
        HKM.Close()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Chnage focus if <Enter> apsed on firt KeyField (for the sake of data enty)
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub dtpDateTime_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDateTime.KeyUp
        ' KeyValue 13 is the Enter key; together with the handlers below it moves the cursor from
        ' date to phone number to message text, and from the send-type box to Add and back to the
        ' date.
        If e.KeyValue = 13 Then Me.txtPhoneNumber.Focus()
    End Sub
    Private Sub txtPhoneNumber_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhoneNumber.KeyUp
        If e.KeyValue = 13 Then Me.txtSmsText.Focus()
    End Sub
    Private Sub btnAdd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAdd.KeyUp
        If e.KeyValue = 13 Then Me.dtpDateTime.Focus()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Chnage focus if <Enter> apsed on last KeyField (for the sake of data enty)
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub cboSendTypeText_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSendTypeText.KeyUp
        If e.KeyValue = 13 Then Me.btnAdd.Focus()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Form Load
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub frmTimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlConn.Open()
            ' The column order matters: PopulateLvwSmsTimer and AddData address the columns by
            ' position 0 to 3, and ORDER BY DateTime puts the list in chronological order.
            cmdTable = New OleDb.OleDbCommand("SELECT DateTime,PhoneNumber,SmsText,SendOriginalText FROM tblSMSTimer ORDER BY DateTime", sqlConn)
            cmdTable.CommandType = CommandType.Text
            aSmsTimer.SelectCommand = cmdTable
            ' Fill runs while the connection is open; the Finally closes it whether or not the
            ' query succeeded.
            aSmsTimer.Fill(dsSmsTimer)
        Catch
            Call ErrorLogger("frmTimer_Load", Err)
        Finally
            sqlConn.Close()
        End Try
        ' Runs even after a failed load; if Fill created no table, Tables(0) throws inside
        ' PopulateLvwSmsTimer and the error is logged there.
        Call PopulateLvwSmsTimer()
        Call ReadRegEnableTimer()
        ' Starts every new entry on the first send type, so the designer must have given the combo
        ' at least one item.
        Me.cboSendTypeText.SelectedIndex = 0
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Populate ListView
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub PopulateLvwSmsTimer()
        Dim lvSmsTimerSubItem1 As ListViewItem.ListViewSubItem
        Dim lvSmsTimerSubItem2 As ListViewItem.ListViewSubItem
        Dim lvSmsTimerSubItem3 As Object
        Dim lvSmsTimer As ListViewItem
        Dim intControl As Integer
        Try
            ' Each row becomes one ListView item with three subitems, in the same column order as
            ' the SELECT.
            For intControl = 0 To dsSmsTimer.Tables(0).Rows.Count - 1
                lvSmsTimer = Me.lvwSMStimer.Items.Add(dsSmsTimer.Tables(0).Rows(intControl)(0).ToString)
                lvSmsTimerSubItem1 = lvSmsTimer.SubItems.Add(dsSmsTimer.Tables(0).Rows(intControl)(1).ToString)
                lvSmsTimerSubItem1 = Nothing
                lvSmsTimerSubItem2 = lvSmsTimer.SubItems.Add(dsSmsTimer.Tables(0).Rows(intControl)(2).ToString)
                lvSmsTimerSubItem2 = Nothing
                ' Column 3 holds the send-type index, and with Option Strict Off its string is
                ' used as an Integer index into the combo items, so a stored 1 shows the text of
                ' the second combo entry; an index the combo does not have throws, ends the loop
                ' and leaves later rows out of the list.
                lvSmsTimerSubItem3 = lvSmsTimer.SubItems.Add(Me.cboSendTypeText.Items(dsSmsTimer.Tables(0).Rows(intControl)(3).ToString))
                lvSmsTimerSubItem3 = Nothing
                lvSmsTimer = Nothing
            Next
        Catch
            Call ErrorLogger("frmTimer_PopulateLvwUsersCtrl", Err)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Save Button Clicked
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only the timer flag is saved here; list additions and deletions are written to the
        ' database right away by AddData and DeleteData.
        WritteRegEnableTimer()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Exit Cleanup
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub frmUserCtrl_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing also fires when btnClose calls Me.Close, so cleanup runs on every way out of the
        ' form.
        Call ExitCleanout()
    End Sub
    Private Sub ExitCleanout()
        ' Resume Next lets each release step run even if an earlier one throws.
        On Error Resume Next
        Me.sqlConn.Close()
        Me.dsSmsTimer = Nothing
        Me.aSmsTimer = Nothing
        Me.cmdTable = Nothing
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Selection is made
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub lvwSMStimer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSMStimer.SelectedIndexChanged
        ' When the selection is cleared this event also fires, SelectedItems(0) throws and Resume
        ' Next skips to the end, leaving the editing fields as they were.
        On Error Resume Next
        Dim intSelectedItem As Integer = Me.lvwSMStimer.SelectedItems(0).Index
        ' The date text is the DataRow value formatted with the current culture, and CDate parses
        ' it back with the same culture, so the DateTimePicker gets the stored date and time to
        ' the second.
        Me.dtpDateTime.Value = CDate(Me.lvwSMStimer.Items(intSelectedItem).SubItems(0).Text)
        Me.txtPhoneNumber.Text = Me.lvwSMStimer.Items(intSelectedItem).SubItems(1).Text
        Me.txtSmsText.Text = Me.lvwSMStimer.Items(intSelectedItem).SubItems(2).Text
        ' IndexOf returns -1 when the text is not a combo item, and setting SelectedIndex to -1
        ' leaves the combo with no selection.
        Me.cboSendTypeText.SelectedIndex = Me.cboSendTypeText.Items.IndexOf(Me.lvwSMStimer.Items(intSelectedItem).SubItems(3).Text)
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Refresh the list before/after data manipulation
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub RefreshData()
        ' The ListView and the DataSet are both cleared first, because Fill and
        ' PopulateLvwSmsTimer only add, and skipping this would show every row twice.
        Me.lvwSMStimer.Items.Clear()
        ' The editing fields are reset so that a later Delete cannot act on values from the row
        ' just added or removed; the send-type combo keeps its choice.
        Me.dtpDateTime.Value = Date.Today
        Me.txtPhoneNumber.Text = ""
        Me.txtSmsText.Text = ""
        dsSmsTimer.Clear()
        ' Reuses the SELECT built in Load, so RefreshData must not run before frmTimer_Load.
        Me.aSmsTimer.SelectCommand = cmdTable
        Try
            sqlConn.Open()
            aSmsTimer.Fill(dsSmsTimer)
        Catch
            Call ErrorLogger("frmTimer_RefreshData", Err)
        Finally
            sqlConn.Close()
        End Try
        Call PopulateLvwSmsTimer()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Add Data
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub AddData()
        ' An entry needs both a phone number and a message; if either is empty the method returns
        ' without a prompt.
        If Me.txtPhoneNumber.Text = "" Or Me.txtSmsText.Text = "" Then Exit Sub
        Dim blnAdd As MsgBoxResult
        Dim cmdInsertNewRecord As OleDb.OleDbCommand
        Dim newrow As DataRow
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The prompt lists every value about to be saved so the user can check it before answering
        ' Yes.
        blnAdd = MsgBox(LocRM.GetString("strAreYouSureToAdd") & vbCr & LocRM.GetString("strTsmsDateTime") & ":" & CStr(Me.dtpDateTime.Value) & vbCr & LocRM.GetString("strTsmsPN") & ":" & Me.txtPhoneNumber.Text & vbCr & LocRM.GetString("strTsmsText") & ":" & Me.txtSmsText.Text & vbCr & LocRM.GetString("strTsmssendType") & ":" & Me.cboSendTypeText.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strSMSTimer"))
        Select Case blnAdd
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    newrow = dsSmsTimer.Tables(0).NewRow()
                    newrow(0) = Me.dtpDateTime.Value
                    newrow(1) = Me.txtPhoneNumber.Text
                    newrow(2) = Me.txtSmsText.Text
                    newrow(3) = Me.cboSendTypeText.SelectedIndex
                    ' The new row is added to the DataSet in the Added state, which is what makes
                    ' Update below run the InsertCommand, once for this one row.
                    dsSmsTimer.Tables(0).Rows.Add(newrow)
                    ' OLE DB parameters are positional, so the three AddWithValue calls must stay
                    ' in the same order as the three question marks; their names are not used for
                    ' matching. The send-type index is written straight into the SQL text instead.
                    cmdInsertNewRecord = New OleDb.OleDbCommand("INSERT INTO tblSMSTimer ([DateTime],PhoneNumber,SmsText,SendOriginalText) VALUES (?,?,?," & CStr(Me.cboSendTypeText.SelectedIndex) & ")", sqlConn)
                    ' The date goes in as text from CStr, which the database converts back to a
                    ' date using the current format.
                    cmdInsertNewRecord.Parameters.AddWithValue("@DateTime", CStr(Me.dtpDateTime.Value))
                    cmdInsertNewRecord.Parameters.AddWithValue("@PhoneNumber", Me.txtPhoneNumber.Text)
                    cmdInsertNewRecord.Parameters.AddWithValue("@SmsText", Me.txtSmsText.Text)
                    cmdInsertNewRecord.CommandType = CommandType.Text
                    aSmsTimer.InsertCommand = cmdInsertNewRecord
                    ' The insert values come from the parameters set from the controls, not from
                    ' the columns of newrow.
                    aSmsTimer.Update(dsSmsTimer)
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                Catch
                    Call ErrorLogger("frmTimer_AddData", Err)
                Finally
                    sqlConn.Close()
                End Try
                ' Reloads from the database so the new entry appears in its ORDER BY DateTime
                ' position.
                Call RefreshData()
        End Select
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Delete Data
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub DeleteData()
        ' The fields are filled by selecting a list row, so this guard also returns early when
        ' nothing has been picked since the last refresh.
        If Me.txtPhoneNumber.Text = "" Or Me.txtSmsText.Text = "" Then Exit Sub
        Dim blnDelete As MsgBoxResult
        Dim cmdDeleteRecord As OleDb.OleDbCommand
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        blnDelete = MsgBox(LocRM.GetString("strAreYouSureToDel") & vbCr & LocRM.GetString("strTsmsDateTime") & ":" & CStr(Me.dtpDateTime.Value) & vbCr & LocRM.GetString("strTsmsPN") & ":" & Me.txtPhoneNumber.Text & vbCr & LocRM.GetString("strTsmsText") & ":" & Me.txtSmsText.Text & vbCr & LocRM.GetString("strTsmssendType") & ":" & Me.cboSendTypeText.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strSMSTimer"))
        Select Case blnDelete
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    ' If no item is selected, SelectedItems(0) throws; the error is logged and the
                    ' list is still refreshed.
                    Dim intActiveRecord As Integer = Me.lvwSMStimer.SelectedItems(0).Index
                    ' Delete marks the matching DataSet row as Deleted, which makes Update run the
                    ' DeleteCommand once for it.
                    dsSmsTimer.Tables(0).Rows(intActiveRecord).Delete()
                    ' The stored date is compared as a number because CDbl on a Jet date gives the
                    ' same value as ToOADate, days since the OLE base date with the time as a
                    ' fraction; for example 6 p.m. gives a fraction of 0.75. The match is exact,
                    ' so the picker must still hold the time read from the selected row.
                    cmdDeleteRecord = New OleDb.OleDbCommand("DELETE FROM tblSMSTimer  WHERE (CDbl([DateTime]) = ?) AND (PhoneNumber = ?) AND (SmsText = ?)", sqlConn)
                    cmdDeleteRecord.Parameters.AddWithValue("@DateTime", Me.dtpDateTime.Value.ToOADate)
                    cmdDeleteRecord.Parameters.AddWithValue("@PhoneNumber", Me.txtPhoneNumber.Text)
                    cmdDeleteRecord.Parameters.AddWithValue("@SmsText", Me.txtSmsText.Text)
                    cmdDeleteRecord.CommandType = CommandType.Text
                    aSmsTimer.DeleteCommand = cmdDeleteRecord
                    aSmsTimer.Update(dsSmsTimer)
                Catch ex As Exception
                    Call ErrorLogger("frmTimer_DeleteData", Err)
                Finally
                    sqlConn.Close()
                End Try
                Call RefreshData()
        End Select
        ' Reset here so the wait cursor ends whether the user answered Yes or No.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Add Button Clicked
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Call AddData()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Delete Button Clicked
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Call DeleteData()
    End Sub
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    'Form Close()
    '---------------------------------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing the form fires frmUserCtrl_Closing, which runs ExitCleanout.
        Me.Close()
    End Sub
End Class
