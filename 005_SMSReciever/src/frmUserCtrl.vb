' Maintains a table of SMS start texts, each tied to an action stored as a combo box index, plus
' one enabled flag kept in the registry. On load the table is read into a dataset and copied into
' the list view, and the flag is copied into the check box. Selecting a list item copies it into
' the text box and combo box and shows example text for its action. Add, delete and change each
' ask for confirmation, edit the dataset, push the edit to the database through the shared adapter
' with a command built on the spot, then reload everything through RefreshData. List item
' positions double as dataset row indexes, so the list is always rebuilt in dataset order.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Data.OleDb

Public Class frmUserCtrl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source of every localized string shown in message boxes and example labels.
    ''' </summary>
    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmUserCtrl).Assembly)

    ''' <summary>
    ''' Fill puts the query result in Tables(0), which every other method reads and edits.
    ''' </summary>
    Dim dsUsersCtrl As New DataSet
    Dim aUsersCtrl As New OleDbDataAdapter
    Dim cmdTable As OleDbCommand
    Dim strAppPath As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' The Jet database file is expected beside the executable.
    ''' </summary>
    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=<database-password>;Mode=ReadWrite"
    ''' <summary>
    ''' One connection is shared by all database steps; each step opens it and closes it again in a
    ''' Finally block.
    ''' </summary>
    Dim sqlConn As New OleDbConnection(strConn)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' --------------------------------------------------------------------------------------------------------------
    ' ================================================================================= Reading reg UsersCtrl Enabled
    ' --------------------------------------------------------------------------------------------------------------
    Private Sub ReadRegEnableUsers()
        ' On any failure the check box is left unchecked, including a missing subkey: OpenSubKey
        ' then returns Nothing and GetValue throws.
        Dim rkHkeyLocalMachine As RegistryKey = Registry.LocalMachine
        Dim rkSubKey As RegistryKey
        Try
            rkSubKey = rkHkeyLocalMachine.OpenSubKey("Software\PriroRio\SchoolSMS\UsersCtrl")
            ' The stored value goes through PrivateKey.Decrypt before CBool, reversing what
            ' WritteRegEnableUsers stores, so the text must come back as "True" or "False".
            chkEnabled.Checked = CBool(PrivateKey.Decrypt(CStr(rkSubKey.GetValue("Enabled"))))
        Catch
            chkEnabled.Checked = False
        Finally
            CloseKey(rkSubKey)
        End Try

    End Sub

    ' --------------------------------------------------------------------------------------------------------------
    ' =============================================================================== Writting reg UsersCtrl Enabled
    ' --------------------------------------------------------------------------------------------------------------
    Private Sub WritteRegEnableUsers()
        ' There is no error handler here, so a registry failure reaches btnSave_Click.
        Dim rkHkeyLocalMachine As RegistryKey = Registry.LocalMachine
        Dim rkSubKey As RegistryKey
        Dim strCrypted As String

        ' CreateSubKey opens the key if it exists and creates it otherwise, so the first save also
        ' works.
        rkSubKey = rkHkeyLocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\UsersCtrl")
        ' CStr of a Boolean gives "True" or "False", the form ReadRegEnableUsers expects back
        ' after decryption.
        strCrypted = PrivateKey.Encrypt(CStr(chkEnabled.Checked))
        rkSubKey.SetValue("Enabled", strCrypted)
        rkSubKey.Close()

    End Sub

    Private Sub txtSmsStartText_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSmsStartText.KeyUp
        ' Enter (key value 13) moves focus from the text box to the combo box, then to the Add
        ' button, then back to the text box, so entries can be made from the keyboard alone.
        If e.KeyValue = 13 Then
            cboAction.Focus()
        End If
    End Sub

    Private Sub cboAction_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAction.KeyUp
        If e.KeyValue = 13 Then
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnAdd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAdd.KeyUp
        If e.KeyValue = 13 Then
            txtSmsStartText.Focus()
        End If
    End Sub

    Private Sub frmUserCtrl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Function keys repeat the buttons: F2 adds, F3 deletes, F4 changes and F8 closes the
        ' form.
        Select Case e.KeyValue
            Case Keys.F2
                AddData()
            Case Keys.F3
                DeleteData()
            Case Keys.F4
                ChangeData()
            Case Keys.F8
                Me.Close()
            Case Else
                ' Do nothing
        End Select
    End Sub

    Private Sub frmUserCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlConn.Open()
            cmdTable = New OleDbCommand("SELECT SmsStartText,Action FROM tblUsersControl", sqlConn)
            cmdTable.CommandType = CommandType.Text
            aUsersCtrl.SelectCommand = cmdTable
            ' If opening or filling fails the error is only logged; PopulateLvwUsersCtrl then
            ' fails on the missing table and logs again, and the registry flag is still read.
            aUsersCtrl.Fill(dsUsersCtrl)
        Catch
            ErrorLogger("frmUserCtrl_Load", Err())
        Finally
            sqlConn.Close()
        End Try
        PopulateLvwUsersCtrl()
        ReadRegEnableUsers()
    End Sub

    ''' <summary>
    ''' Builds one list item per dataset row, in row order, which DeleteData and ChangeData rely on
    ''' when they use a list index as a row index.
    ''' </summary>
    Private Sub PopulateLvwUsersCtrl()
        Try
            Dim intCtr As Integer
            Dim objTmp As Object

            For intCtr = 0 To dsUsersCtrl.Tables(0).Rows.Count - 1
                With lvwUserCtrl.Items.Add(dsUsersCtrl.Tables(0).Rows(intCtr).Item(0).ToString)
                    With .SubItems
                        ' Column 1 holds the action index; under Option Strict Off the string is
                        ' converted back to an index into the combo items, so a stored 2 shows the
                        ' third combo entry's text as the sub-item.
                        objTmp = .Add(cboAction.Items(CStr(dsUsersCtrl.Tables(0).Rows(intCtr).Item(1).ToString)))
                    End With
                End With
            Next
        Catch
            ErrorLogger("frmUserCtrl_PopulateLvwUsersCtrl", Err())
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        WritteRegEnableUsers()
    End Sub

    Private Sub frmUserCtrl_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ExitCleanout()
    End Sub

    Private Sub ExitCleanout()
        ' Errors are ignored so the form still closes if the connection cannot be closed.
        On Error Resume Next
        sqlConn.Close()
        dsUsersCtrl = Nothing
        aUsersCtrl = Nothing
        cmdTable = Nothing
    End Sub

    Private Sub lvwUserCtrl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwUserCtrl.SelectedIndexChanged
        Dim intItemSelected As Integer
        ' The event also fires when the selection is cleared, and SelectedItems.Item(0) then
        ' throws; this handler also absorbs errors raised inside ShowExample.
        On Error Resume Next
        intItemSelected = lvwUserCtrl.SelectedItems.Item(0).Index
        txtSmsStartText.Text = lvwUserCtrl.Items(intItemSelected).SubItems(0).Text
        ' Reverses PopulateLvwUsersCtrl by looking the shown action text up to get its combo index
        ' again.
        cboAction.SelectedIndex = cboAction.Items.IndexOf(lvwUserCtrl.Items(intItemSelected).SubItems(1).Text)
        ShowExample()
    End Sub

    Private Sub ShowExample()
        ' Picks the example by the action's combo index: indexes 0 to 3 get their own first line,
        ' and all four share the same warning text; any other index blanks both labels.
        Select Case cboAction.Items.IndexOf(lvwUserCtrl.SelectedItems.Item(0).SubItems(1).Text)
            Case 0
                lblExample.Text = lvwUserCtrl.SelectedItems.Item(0).SubItems(0).Text & LocRM.GetString("strExamplePNuser") & ControlChars.NewLine & ControlChars.NewLine & LocRM.GetString("strExamplePNNew")
                lblExample2.Text = LocRM.GetString("strWarning") & ControlChars.NewLine & LocRM.GetString("strExample2Text1") & ControlChars.NewLine & LocRM.GetString("strExample2Text2")
            Case 1
                lblExample.Text = lvwUserCtrl.SelectedItems.Item(0).SubItems(0).Text & LocRM.GetString("strExamplePNuser") & ControlChars.NewLine & ControlChars.NewLine & LocRM.GetString("strExamplePNChangeName")
                lblExample2.Text = LocRM.GetString("strWarning") & ControlChars.NewLine & LocRM.GetString("strExample2Text1") & ControlChars.NewLine & LocRM.GetString("strExample2Text2")
            Case 2
                lblExample.Text = lvwUserCtrl.SelectedItems.Item(0).SubItems(0).Text & LocRM.GetString("strExamplePNUserChangeSend2Many") & ControlChars.NewLine & ControlChars.NewLine & LocRM.GetString("strExamplePNuser2")
                lblExample2.Text = LocRM.GetString("strWarning") & ControlChars.NewLine & LocRM.GetString("strExample2Text1") & ControlChars.NewLine & LocRM.GetString("strExample2Text2")
            Case 3
                ' Action 3 shows the start text followed by an underscore instead of a localized
                ' suffix.
                lblExample.Text = lvwUserCtrl.SelectedItems.Item(0).SubItems(0).Text & "_" & ControlChars.NewLine & ControlChars.NewLine & LocRM.GetString("strExamplePNDelete2")
                lblExample2.Text = LocRM.GetString("strWarning") & ControlChars.NewLine & LocRM.GetString("strExample2Text1") & ControlChars.NewLine & LocRM.GetString("strExample2Text2")
            Case Else
                lblExample.Text = ""
                lblExample2.Text = ""
        End Select
    End Sub

    Private Sub RefreshData()
        lvwUserCtrl.Items.Clear()
        txtSmsStartText.Text = ""
        ' Needs at least one combo item, otherwise setting index 0 throws.
        cboAction.SelectedIndex = 0
        dsUsersCtrl.Clear()
        ' Reuses the select command built in frmUserCtrl_Load; if that was never created, Fill
        ' fails and the error is logged.
        aUsersCtrl.SelectCommand = cmdTable
        Try
            sqlConn.Open()
            aUsersCtrl.Fill(dsUsersCtrl)
        Catch
            ErrorLogger("frmUserCtrl_RefreshData", Err())
        Finally
            sqlConn.Close()
        End Try
        PopulateLvwUsersCtrl()
    End Sub

    Private Sub AddData()
        ' An empty start text or action ends the method without asking anything.
        If txtSmsStartText.Text = "" Or cboAction.Text = "" Then Exit Sub
        Select Case MsgBox(LocRM.GetString("strAreYouSureToAdd") & ControlChars.Cr & LocRM.GetString("strSmsStartText") & ":" & txtSmsStartText.Text & ControlChars.Cr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strUserCtrl"))
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    Dim aRow As DataRow
                    aRow = dsUsersCtrl.Tables(0).NewRow
                    aRow.Item(0) = txtSmsStartText.Text
                    ' Stores the combo index rather than its text, matching how
                    ' PopulateLvwUsersCtrl reads column 1.
                    aRow.Item(1) = cboAction.SelectedIndex
                    dsUsersCtrl.Tables(0).Rows.Add(aRow)

                    ' OleDb binds ? placeholders by position, so the parameter names are labels
                    ' only and the Add order must match the column order.
                    Dim cmdInsert As New OleDbCommand("INSERT INTO tblUsersControl (SmsStartText,[Action]) VALUES (?,?)", sqlConn)
                    cmdInsert.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
                    cmdInsert.Parameters.AddWithValue("@Action", cboAction.SelectedIndex)
                    cmdInsert.CommandType = CommandType.Text
                    aUsersCtrl.InsertCommand = cmdInsert

                    ' Update runs InsertCommand for each row in the Added state; the parameters
                    ' hold fixed values, which fits because RefreshData leaves every row unchanged
                    ' before the next single addition.
                    aUsersCtrl.Update(dsUsersCtrl)
                Catch
                    ErrorLogger("frmUserCtrl_AddData", Err())
                Finally
                    sqlConn.Close()
                End Try
                ' Runs whether or not the insert succeeded, so the list always shows what the
                ' database holds.
                RefreshData()
            Case Else
                'Do nothing
        End Select
    End Sub

    Private Sub DeleteData()
        If txtSmsStartText.Text = "" Or cboAction.Text = "" Then Exit Sub
        Select Case MsgBox(LocRM.GetString("strAreYouSureToDel") & ControlChars.Cr & LocRM.GetString("strSmsStartText") & ":" & txtSmsStartText.Text & ControlChars.Cr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, LocRM.GetString("strUserCtrl"))
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    Dim intItemSelected As Integer
                    ' With nothing selected this throws; the error is logged and RefreshData still
                    ' runs.
                    intItemSelected = lvwUserCtrl.SelectedItems.Item(0).Index
                    ' ----------- del data from dataset
                    dsUsersCtrl.Tables(0).Rows(intItemSelected).Delete()
                    ' ----------- del data from db
                    Dim cmdDelete As New OleDbCommand("DELETE FROM tblUsersControl " & " WHERE SmsStartText = ?", sqlConn)
                    ' The database row is matched by the text box contents, while the dataset row
                    ' comes from the list selection; they agree while the text box still holds the
                    ' text loaded by selecting that item, and every row with that text is removed.
                    cmdDelete.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
                    cmdDelete.CommandType = CommandType.Text
                    aUsersCtrl.DeleteCommand = cmdDelete

                    ' Update runs DeleteCommand for the row marked Deleted above.
                    aUsersCtrl.Update(dsUsersCtrl)
                Catch ex As Exception
                    ErrorLogger("frmUserCtrl_DeleteData", Err())
                Finally
                    sqlConn.Close()
                End Try
                RefreshData()
            Case Else
                'Do nothing
        End Select
    End Sub

    Private Sub ChangeData()
        If txtSmsStartText.Text = "" Or cboAction.Text = "" Then Exit Sub
        Select Case MsgBox(LocRM.GetString("strAreYouSureToChange") & ControlChars.Cr & LocRM.GetString("strSmsStartText") & ":" & txtSmsStartText.Text & ControlChars.Cr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strUserCtrl"))
            Case MsgBoxResult.Yes
                Try
                    sqlConn.Open()
                    Dim intItemSelected As Integer
                    intItemSelected = lvwUserCtrl.SelectedItems.Item(0).Index
                    ' ----------- change data in dataset
                    dsUsersCtrl.Tables(0).Rows(intItemSelected).Item(0) = txtSmsStartText.Text
                    ' The dataset row is overwritten first, so its old text is taken from the list
                    ' item below, which still shows the value loaded before the edit.
                    dsUsersCtrl.Tables(0).Rows(intItemSelected).Item(1) = cboAction.SelectedIndex
                    ' ----------- change data in db
                    Dim cmdUpdate As New OleDbCommand("UPDATE tblUsersControl " & " SET SmsStartText = ?, [Action] = ? WHERE SmsStartText = ?", sqlConn)
                    ' Parameters follow their placeholders: the new text, the action, then the selected row's old text.
                    cmdUpdate.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
                    cmdUpdate.Parameters.AddWithValue("@Action", cboAction.SelectedIndex)
                    cmdUpdate.Parameters.AddWithValue("@OldSmsStartText", lvwUserCtrl.Items(intItemSelected).Text)
                    cmdUpdate.CommandType = CommandType.Text
                    aUsersCtrl.UpdateCommand = cmdUpdate
                    ' Update runs UpdateCommand for the single row now in the Modified state.
                    aUsersCtrl.Update(dsUsersCtrl)
                Catch ex As Exception
                    ErrorLogger("frmUserCtrl_ChangeData", Err())
                Finally
                    sqlConn.Close()
                End Try
                ' Reloading discards the edited dataset and rebuilds the list, keeping list
                ' positions aligned with dataset rows.
                RefreshData()
            Case Else
                'Do nothing
        End Select
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        AddData()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        ChangeData()
    End Sub
End Class
