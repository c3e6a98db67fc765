' Edits the rows of tblAdminControl, where each row pairs an SMS start text with an action stored
' as an index into cboAction's items. The form also keeps an admin phone number and an enabled
' flag, both encrypted, under one LocalMachine registry subkey. Load fills dsAdminCtrl through
' aAdminCtrl, builds the ListView and reads the registry. Add, delete and change each edit a
' DataRow, attach the matching command to the shared adapter and call Update, then RefreshData
' refills everything from the cmdTable built in Load. ListView items are added in table row order,
' so a selected item's index is used directly as a row index.
Option Strict Off
Option Explicit On
Public Class frmAdminCtrl
	Inherits System.Windows.Forms.Form
	
	' ----------------------------------------------------------------------------------------
	'  Resourcemanager
	' ----------------------------------------------------------------------------------------
	Dim LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmAdminCtrl).Assembly)
	
	
	' ----------------------------------------------------------------------------------------
	'   Definisanje promenljivih za Working directory i connection string ka Access bazi
	' ----------------------------------------------------------------------------------------
	
	Private dsAdminCtrl As New DataSet
	''' <summary>
	''' Shared by load, refresh, add, delete and change; each of those assigns the Select, Insert,
	''' Delete or Update command it needs just before use.
	''' </summary>
	Private aAdminCtrl As New OleDb.OleDbDataAdapter
	''' <summary>
	''' Created once in Load and reused by RefreshData, so RefreshData depends on Load having run
	''' first.
	''' </summary>
	Private cmdTable As OleDb.OleDbCommand
	Private strAppPath As String = Application.StartupPath
	''' <summary>
	''' The database file is looked for next to the executable, because the path comes from
	''' Application.StartupPath when the field is initialised.
	''' </summary>
	Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & _
	"\Database.mdb;" & ";Jet OLEDB:Database Password=<db-password>;" & "Mode=ReadWrite"
	''' <summary>
	''' A single connection for the whole form; each operation opens it and closes it again rather
	''' than holding it open.
	''' </summary>
	Private sqlConn As New OleDb.OleDbConnection(strConn)
	
	' ----------------------------------------------------------------------------------------
	'   Procedura za ucitavanje vrednosti registry-a
	' ----------------------------------------------------------------------------------------
	
	Private Sub ReadRegAdminPhoneNo()
		
		' Starts at the LocalMachine root and is replaced by the subkey, so CloseKey in Finally
		' gets the subkey, or Nothing when the subkey is missing.
		Dim objRegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		
		' If the subkey does not exist, OpenSubKey returns Nothing and GetValue then throws, so a
		' missing key falls through to the Catch default.
		Try
			
			'Attempt to open the subkey that we are interested in
			objRegKey = objRegKey.OpenSubKey("Software\PriroRio\SchoolSMS\" & "AdminCtrl")
			
			'Proveravamo da li postoje potrebni key-evi, ako ne - Default.
			txtAdminPhoneNo.Text = PrivateKey.Decrypt(CStr(objRegKey.GetValue("PhoneNo")))
			
		Catch
			' Any failure to open, read or decrypt leaves the phone number field empty.
			txtAdminPhoneNo.Text = ""
		Finally
			CloseKey(objRegKey)
		End Try
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Procedura koja umesto korisnika Vrednosti registry-a upisuje u base
	' ----------------------------------------------------------------------------------------
	
	Private Sub WritteRegAdminPhoneNo()
		
		Dim objRegKey As Microsoft.Win32.RegistryKey
		
		' CreateSubKey opens the subkey if it exists and creates it otherwise, so the first save
		' also sets up the key that the read methods expect.
		objRegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\" & "AdminCtrl")
		
		' The value is encrypted before storing, matching the Decrypt call in ReadRegAdminPhoneNo.
		objRegKey.SetValue("PhoneNo", PrivateKey.Encrypt(txtAdminPhoneNo.Text))
		objRegKey.Close()
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Procedura za ucitavanje vrednosti registry-a checkEnable
	' ----------------------------------------------------------------------------------------
	
	Private Sub ReadRegEnableAdmin()
		
		' Same pattern as ReadRegAdminPhoneNo: the variable ends up holding the subkey or Nothing
		' for CloseKey.
		Dim objRegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		
		' With Option Strict Off the decrypted string converts implicitly to Boolean, so "True" or
		' "False" sets the check box and any other text throws into the Catch.
		Try
			
			'Attempt to open the subkey that we are interested in
			objRegKey = objRegKey.OpenSubKey("Software\PriroRio\SchoolSMS\" & "AdminCtrl")
			
			'Proveravamo da li postoje potrebni key-evi, ako ne - Default.
			chkEnabled.Checked = PrivateKey.Decrypt(CStr(objRegKey.GetValue("Enabled")))
		Catch
			' Missing key, missing value or a string that is not a Boolean all leave the feature
			' disabled.
			chkEnabled.Checked = False
		Finally
			CloseKey(objRegKey)
		End Try
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Procedura koja umesto korisnika Vrednosti registry-a upisuje u base
	' ----------------------------------------------------------------------------------------
	
	Private Sub WritteRegEnableAdmin()
		
		Dim objRegKey As Microsoft.Win32.RegistryKey
		
		objRegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\" & "AdminCtrl")
		
		' CStr of a Boolean gives "True" or "False", which is the form ReadRegEnableAdmin converts
		' back.
		objRegKey.SetValue("Enabled", PrivateKey.Encrypt(CStr(chkEnabled.Checked)))
		objRegKey.Close()
		
	End Sub
	
	
	' ----------------------------------------------------------------------------------------
	'   Tasteri prinjenjeni na forme
	' ----------------------------------------------------------------------------------------
	
	Private Sub txtSmsStartText_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSmsStartText.KeyUp
		' Enter moves focus around a loop: start text to action combo, to Add button, and back to
		' start text.
		If e.KeyValue = System.Windows.Forms.Keys.Enter Then
			cboAction.Focus()
		End If
	End Sub
	
	Private Sub cboAction_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAction.KeyUp
		If e.KeyValue = System.Windows.Forms.Keys.Enter Then
			btnAdd.Focus()
		End If
	End Sub
	
	Private Sub btnAdd_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAdd.KeyUp
		If e.KeyValue = System.Windows.Forms.Keys.Enter Then
			txtSmsStartText.Focus()
		End If
	End Sub
	
	Private Sub frmAdminCtrl_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
		
		' Function keys work as shortcuts for the buttons and call the same methods, with the same
		' confirmation prompts.
		Select Case e.KeyValue
			Case System.Windows.Forms.Keys.F2 'F2: Add
				AddData()
			Case System.Windows.Forms.Keys.F3 'F3: Delete
				DeleteData()
			Case System.Windows.Forms.Keys.F4 'F4: Change
				ChangeData()
			Case System.Windows.Forms.Keys.F8 'F8: Close
				Me.Close()
		End Select
		
	End Sub
	
	Private Sub txtAdminPhoneNo_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdminPhoneNo.KeyUp
		If e.KeyValue = System.Windows.Forms.Keys.Enter Then
			' Enter in the phone number box jumps to Save; nothing is written until Save is
			' clicked.
			btnSave.Focus()
		End If
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Loading forme
	' ----------------------------------------------------------------------------------------
	
	Private Sub frmAdminCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			'Open database connection
			sqlConn.Open()
			
			' Kept in cmdTable so RefreshData can refill with the same query.
			cmdTable = New OleDb.OleDbCommand( _
			"SELECT SmsStartText,Action FROM tblAdminControl", sqlConn)
			
			cmdTable.CommandType = CommandType.Text
			aAdminCtrl.SelectCommand = cmdTable
			' Fill creates the single table at index 0 that every other method reads as Tables(0).
			aAdminCtrl.Fill(dsAdminCtrl)
			
			' Populating listview
			PopulateLvwAdminCtrl()
			'Povalcimo Registri Key-eve
			ReadRegAdminPhoneNo()
			' Both registry reads are inside the Try after Fill, so a database error skips them
			' and the phone and enabled fields stay at their designer values.
			ReadRegEnableAdmin()
			
			
		Catch
			' Errors are only logged; the form still opens, possibly with an empty list.
			ErrorLogger("frmAdminCtrl_Load", Err)
		Finally
			'Close database connection
			sqlConn.Close()
		End Try
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcije za populating listview
	' ----------------------------------------------------------------------------------------
	
	Private Sub PopulateLvwAdminCtrl()
		Try
			Dim i As Integer = 0
			Dim lstSubCreate As Object
			Dim lstCreate As Windows.Forms.ListViewItem
			' Items are added in DataTable row order, which is what lets the delete and change
			' methods use a ListView index as a row index.
			For i = 0 To dsAdminCtrl.Tables(0).Rows.Count - 1
				lstCreate = lvwAdminCtrl.Items.Add(dsAdminCtrl.Tables(0).Rows(i).Item(0).ToString)
				' The Action column is an integer index into cboAction's items; for example a
				' stored 2 shows the combo's third entry as the second column.
				lstSubCreate = lstCreate.SubItems.Add(cboAction.Items(CInt((dsAdminCtrl.Tables(0).Rows(i).Item(1).ToString))))
				lstSubCreate = Nothing
				lstCreate = Nothing
			Next i
		Catch
			' A conversion or index failure stops the loop, so rows after the failing one are not
			' listed.
			ErrorLogger("frmAdminCtrl_PopulateLvwAdminCtrl", Err)
		End Try
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Buton koji obasava save
	' ----------------------------------------------------------------------------------------
	
	Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
		' Both values are written on every save, each through its own CreateSubKey and Close.
		WritteRegAdminPhoneNo()
		WritteRegEnableAdmin()
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Procedura Closing()
	' ----------------------------------------------------------------------------------------
	
	Private Sub frmAdminCtrl_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		
		' Runs on every close, including an F8 close from the form's key handler.
		ExitCleanout()
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Clean up
	' ----------------------------------------------------------------------------------------
	
	Private Sub ExitCleanout()
		' Errors are ignored so closing never fails, even if the connection is already closed.
		On Error Resume Next
		
		sqlConn.Close()
		dsAdminCtrl = Nothing
		aAdminCtrl = Nothing
		cmdTable = Nothing
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcije koje prihvataju podatke iz baze
	' ----------------------------------------------------------------------------------------
	
	Private Sub lvwAdminCtrl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwAdminCtrl.SelectedIndexChanged
		' Also fires when the selection is cleared; SelectedItems(0) then throws and the rest is
		' skipped by Resume Next.
		On Error Resume Next
		Dim mySelectedIndex As Integer = lvwAdminCtrl.SelectedItems(0).Index
		txtSmsStartText.Text = lvwAdminCtrl.Items(mySelectedIndex).SubItems(0).Text
		' The combo is set by finding the displayed action text among its items, turning the text
		' back into the stored index.
		cboAction.SelectedIndex = cboAction.Items.IndexOf((lvwAdminCtrl.Items(mySelectedIndex).SubItems(1).Text))
		ShowExample()
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcije koje prihvataju podatke iz baze  i prikazuju sta se desava u slucaju aktivacije
	' ----------------------------------------------------------------------------------------
	
	Private Sub ShowExample()
		
		' The action text is mapped back to its combo index and each index 0 to 6 picks its own
		' pair of resource strings for the sample message; for instance index 2 joins the start
		' text with strExampleRStextDel and strExampleRSDelete.
		Select Case cboAction.Items.IndexOf(lvwAdminCtrl.SelectedItems(0).SubItems(1).Text)
			Case 0
				' The start text itself leads the example, so the label shows the actual message
				' prefix followed by the localized description.
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExampleRStext") & vbCrLf & vbCrLf & LocRM.GetString("strExampleRSNew")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 1
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExampleRStext") & vbCrLf & vbCrLf & LocRM.GetString("strExampleRSChange")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 2
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExampleRStextDel") & vbCrLf & vbCrLf & LocRM.GetString("strExampleRSDelete")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 3
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExamplePNtext") & vbCrLf & vbCrLf & LocRM.GetString("strExamplePNNew")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 4
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExamplePNtextChangeAuth") & vbCrLf & vbCrLf & LocRM.GetString("strExamplePNChangeAuth")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 5
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExamplePNtextChangeSend2Many") & vbCrLf & vbCrLf & LocRM.GetString("strExamplePNChangeSend2Many")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			Case 6
				lblExample.Text = lvwAdminCtrl.SelectedItems(0).SubItems(0).Text & LocRM.GetString("strExamplePNtextDel") & vbCrLf & vbCrLf & LocRM.GetString("strExamplePNDelete")
				lblExample2.Text = LocRM.GetString("strWarning") & vbCrLf & LocRM.GetString("strExample2Text1") & vbCrLf & LocRM.GetString("strExample2Text2")
			' IndexOf returns -1 when the text is not a combo item, and that case, like any index
			' above 6, clears both labels.
			Case Else
				lblExample.Text = ""
				lblExample2.Text = ""
		End Select
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcija koja Refreshuje podatke nakon svakog apdejta
	' ----------------------------------------------------------------------------------------
	
	Private Sub RefreshData()
		' The list is emptied first because PopulateLvwAdminCtrl only adds items.
		lvwAdminCtrl.Items.Clear()
		txtSmsStartText.Text = ""
		' Resets the edit fields to the first action after each add, delete or change.
		cboAction.SelectedIndex = 0
		
		Try
			
			sqlConn.Open()
			aAdminCtrl.SelectCommand = cmdTable
			' Clearing the rows before Fill keeps the table from holding the old rows plus the
			' reloaded ones.
			dsAdminCtrl.Clear()
			aAdminCtrl.Fill(dsAdminCtrl)
			PopulateLvwAdminCtrl()
			
			
		Catch
			ErrorLogger("frmAdminCtrl_RefreshData", Err)
		Finally
			sqlConn.Close()
		End Try
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcija koja dodaje podatke u bazu
	' ----------------------------------------------------------------------------------------
	
	Private Sub AddData()
		
		Dim ResponeAdd As MsgBoxResult
		
		' Both fields must be filled in; an empty start text or action silently does nothing.
		If txtSmsStartText.Text = "" Or cboAction.Text = "" Then Exit Sub
		
		ResponeAdd = MsgBox(LocRM.GetString("strAreYouSureToAdd") & vbCr & LocRM.GetString("strSmsStartText") & _
		 ":" & txtSmsStartText.Text & vbCr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", _
		 MsgBoxStyle.Question Or MsgBoxStyle.YesNo, LocRM.GetString("strAdminCtrl"))
		
		If ResponeAdd = MsgBoxResult.Yes Then
			
			Cursor.Current = Cursors.WaitCursor
			
			Try
				
				sqlConn.Open()
				
				' Adding a DataRow marks it as Added, which is what makes Update run InsertCommand
				' for it.
				Dim newRowAdminCtrl As DataRow = dsAdminCtrl.Tables(0).NewRow
				newRowAdminCtrl.Item(0) = txtSmsStartText.Text
				' Stores the action's position in the combo, not its text, matching how
				' PopulateLvwAdminCtrl reads it back.
				newRowAdminCtrl.Item(1) = cboAction.SelectedIndex
				dsAdminCtrl.Tables(0).Rows.Add(newRowAdminCtrl)
				
				' OleDb binds ? placeholders by position, so the one parameter fills the start
				' text while the action index is written into the SQL as a number.
				Dim InsComm As OleDb.OleDbCommand = New OleDb.OleDbCommand("INSERT INTO tblAdminControl (SmsStartText,[Action]) VALUES (?," & _
				 cboAction.SelectedIndex & ")", sqlConn)
				InsComm.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
				
				InsComm.CommandType = CommandType.Text
				aAdminCtrl.InsertCommand = InsComm
				
				' Update the dataset
				aAdminCtrl.Update(dsAdminCtrl)
				
			Catch
				ErrorLogger("frmAdminCtrl_AddData", Err)
				
			Finally
				sqlConn.Close()
			End Try
			
			' Called after Finally, so the list and DataSet are reloaded from the database whether
			' the insert worked or not.
			RefreshData()
			
			Cursor.Current = Cursors.Default
			
		Else
			'klik na no
		End If
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcija koja brise izabrane podatke iz baze
	' ----------------------------------------------------------------------------------------
	
	Private Sub DeleteData()
		
		Dim ResponeDelete As MsgBoxResult
		Dim myIndex As Integer
		
		' Only the text fields are checked, so a deletion needs the fields filled in, normally by
		' selecting a list item first.
		If txtSmsStartText.Text = "" Or cboAction.Text = "" Then Exit Sub
		
		ResponeDelete = MsgBox(LocRM.GetString("strAreYouSureToDel") & vbCr & LocRM.GetString("strSmsStartText") & _
		 ":" & txtSmsStartText.Text & vbCr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", _
		 MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, LocRM.GetString("strAdminCtrl"))
		
		Select Case ResponeDelete
			
			Case MsgBoxResult.Yes
				
				' From here on errors are skipped, so the connection close, refresh and cursor
				' reset still run after a failed step.
				On Error Resume Next
				
				Cursor.Current = Cursors.WaitCursor
				sqlConn.Open()
				
				myIndex = lvwAdminCtrl.SelectedItems(0).Index
				' Delete marks the row as Deleted rather than removing it, which is what makes
				' Update run DeleteCommand for it.
				dsAdminCtrl.Tables(0).Rows(myIndex).Delete()
				
				Dim DelComm As OleDb.OleDbCommand = New OleDb.OleDbCommand( _
				"DELETE FROM tblAdminControl  " & "WHERE SmsStartText = ?", sqlConn)
				' The value comes from the text box, so the WHERE clause uses whatever text is
				' currently shown there.
				DelComm.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
				
				DelComm.CommandType = CommandType.Text
				aAdminCtrl.DeleteCommand = DelComm
				
				aAdminCtrl.Update(dsAdminCtrl)
				
				sqlConn.Close()
				
				RefreshData()
				
				Cursor.Current = Cursors.Default
			Case MsgBoxResult.No
				
		End Select
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Funkcija koja apdejtuje podatke u bazi
	' ----------------------------------------------------------------------------------------
	
	Private Sub ChangeData()
		
		Dim ResponeChange As MsgBoxResult
		Dim myIndex As Integer
		
		' Unlike delete, change also needs a selected list item, because the old start text is
		' taken from it.
		If txtSmsStartText.Text = "" Or cboAction.Text = "" Or lvwAdminCtrl.SelectedItems.Count = 0 Then Exit Sub
		
		ResponeChange = MsgBox(LocRM.GetString("strAreYouSureToChange") & vbCr & LocRM.GetString("strSmsStartText") & _
		 ":" & txtSmsStartText.Text & vbCr & LocRM.GetString("strAction") & ":" & cboAction.Text & "?", _
		 MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, LocRM.GetString("strAdminCtrl"))
		
		Select Case ResponeChange
			
			Case MsgBoxResult.Yes
				
				' Any failure moves on to the next statement. The connection close, RefreshData
				' and the cursor reset still run, and the last error is shown and logged after the update.
				On Error Resume Next
				
				Cursor.Current = Cursors.WaitCursor
				sqlConn.Open()
				
				' The selected item's position doubles as the DataTable row index, relying on the
				' shared row order.
				myIndex = lvwAdminCtrl.SelectedItems(0).Index
				
				' Changing the row's values marks it Modified, so Update runs UpdateCommand for
				' it.
				dsAdminCtrl.Tables(0).Rows(myIndex).Item(0) = txtSmsStartText.Text
				dsAdminCtrl.Tables(0).Rows(myIndex).Item(1) = cboAction.SelectedIndex
				
				Dim UpdComm As OleDb.OleDbCommand = New OleDb.OleDbCommand( _
				"UPDATE tblAdminControl  SET SmsStartText = ?, [Action] = " & cboAction.SelectedIndex & _
				 " WHERE SmsStartText = ?", sqlConn)
				' Parameters are bound by position: first the new text for SET, then the old text
				' for WHERE, so this order must match the placeholders.
				UpdComm.Parameters.AddWithValue("@SmsStartText", txtSmsStartText.Text)
				' The ListView item still holds the old start text, because the list is not
				' rebuilt until RefreshData runs.
				UpdComm.Parameters.AddWithValue("@OldSmsStartText", lvwAdminCtrl.Items(myIndex).Text)
				
				UpdComm.CommandType = CommandType.Text
				aAdminCtrl.UpdateCommand = UpdComm
				
				' Update the dataset
				aAdminCtrl.Update(dsAdminCtrl)
				
				If Err.Number <> 0 Then
					MsgBox(Err.Description, MsgBoxStyle.Critical, LocRM.GetString("strAdminCtrl"))
					ErrorLogger("frmAdminCtrl_ChangeData", Err)
				End If
				' now close connection
				sqlConn.Close()
				
				' Reloads from the database, so the list shows what was actually stored even if
				' the update failed.
				RefreshData()
				
				Cursor.Current = Cursors.Default
			Case MsgBoxResult.No
				
		End Select
		
	End Sub
	
	' ----------------------------------------------------------------------------------------
	'   Dugmici i procedure daju data
	' ----------------------------------------------------------------------------------------
	
	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		
		' The button and the F2 key share one path, so both get the same checks and confirmation.
		AddData()
		
	End Sub
	
	Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
		
		' The button and the F3 key share one path, so both get the same checks and confirmation.
		DeleteData()
		
	End Sub
	
	Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
		
		' The button and the F4 key share one path, so both get the same checks and confirmation.
		ChangeData()
		
	End Sub
	
End Class
