' Lets a user view, filter and edit the stored pairs of received SMS texts and the replies sent
' back for one phone number, and keeps the message length counters and reply formatting up to
' date. Form load picks the data or send-and-receive mode, builds the Jet connection and the
' parameterised select commands, fills the phone number list and reads saved settings from the
' registry. RefreshData and FilterData fill the shared myDataSet through adapterSMSRS, and
' PopulateLvwSMSRS copies it into the list view. The add, change and delete routines write with
' positional parameters and then call RefreshData so the list matches the table again.
Imports System.Data.OleDb

Partial Public Class frmDataRS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    'This datasets to fill the SMSRS listview
    'This datasets to fill the cboPhoneNo combobox
    'Commands
    'Text correction due to system and SMS Center
    'Data Import file settings. (Path,Password,etc...)

    Private Sub ReadRegReportsTitles()
        ' Two title values are read in separate Try blocks, so a failure on the first still lets
        ' the second be read. If the key is missing, OpenSubKey returns Nothing and GetValue
        ' throws, which the Catch turns into the default title.
        Dim objRegMain As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim objRegReceiveSend As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        Try
            objRegMain = objRegMain.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            Dim o As Object = objRegMain.GetValue("Main title")
            objRegMain.Close()
            ' Under late binding a value of Nothing compares equal to "", so a missing value also
            ' falls through to the default.
            If o <> "" Then
                strTitleMain = CStr(o)
            Else
                strTitleMain = "SchoolSMS Reports"
            End If
        Catch
            strTitleMain = "SchoolSMS Reports"
        End Try

        Try
            objRegReceiveSend = objRegReceiveSend.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            Dim o As Object = objRegReceiveSend.GetValue("Receive Send title")
            objRegReceiveSend.Close()
            If o <> "" Then
                strTitleReceiveSend = CStr(o)
            Else
                strTitleReceiveSend = "(receive-send)"
            End If
        Catch
            strTitleReceiveSend = "(receive-send)"
        End Try
    End Sub

    ''' <summary>
    ''' Loads the external import settings into strExtDataPath, strExtDataPass and strExtDataConn;
    ''' each falls back to an empty string when its key or value is missing or cannot be read.
    ''' </summary>
    Private Sub ReadRegExtData()
        'registry variable
        Dim objRegPath As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim objRegPassword As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim objRegConn As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        Try
            objRegPath = objRegPath.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim o As Object = objRegPath.GetValue("Path")
            objRegPath.Close()
            If o <> "" Then
                strExtDataPath = CStr(o)
            Else
                strExtDataPath = ""
            End If
        Catch
            strExtDataPath = ""
        End Try
        Try
            objRegPassword = objRegPassword.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim o As Object = objRegPassword.GetValue("Password")
            objRegPassword.Close()
            If o <> "" Then
                ' The password is kept encrypted in the registry and decrypted here with
                ' PrivateKey.Decrypt; a decrypt failure lands in the Catch and leaves an empty
                ' password.
                strExtDataPass = PrivateKey.Decrypt(CStr(o))
            Else
                strExtDataPass = ""
            End If
        Catch
            strExtDataPass = ""
        End Try
        Try
            objRegConn = objRegConn.OpenSubKey("Software\PriroRio\SchoolSMS\Database\Import")
            Dim o As Object = objRegConn.GetValue("ExtRSConnectionString")
            objRegConn.Close()
            If o <> "" Then
                strExtDataConn = CStr(o)
            Else
                strExtDataConn = ""
            End If
        Catch
            strExtDataConn = ""
        End Try

    End Sub

    ''' <summary>
    ''' CInt(Nothing) gives 0 when the value is absent, and a stored value outside numCorrection's
    ''' Minimum–Maximum range throws, so both cases end with 0.
    ''' </summary>
    Private Sub ReadRegSendTextCorrection()
        Dim objRegRead As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Try
            'Open saved registry
            objRegRead = objRegRead.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim o As Object = objRegRead.GetValue("SendTextCorrection")
            objRegRead.Close()
            numCorrection.Value = CInt(o)
        Catch
            numCorrection.Value = 0
        End Try
    End Sub
    Private Sub WritteRegSendTextCorrection()
        ' CreateSubKey opens the key if it exists or creates it, so the write works on first use;
        ' unlike the readers, failures here are not caught.
        Dim objRegWrite As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        objRegWrite.SetValue("SendTextCorrection", numCorrection.Value)
        objRegWrite.Close()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the receive box moves focus to the reply box.
    ''' </summary>
    Private Sub txtRecieve_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRecieve.KeyUp
        If e.KeyValue = Keys.Enter Then txtSend.Focus()
    End Sub

    ''' <summary>
    ''' F2–F4 edit the table only in data mode (Type 0), matching the buttons hidden in
    ''' send-and-receive mode; F5–F8 work in both modes.
    ''' </summary>
    Private Sub frmDataRS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyValue
            Case Keys.F2
                If DatabaseConnection.Type = 0 Then AddData()
            Case Keys.F3
                If DatabaseConnection.Type = 0 Then DeleteData()
            Case Keys.F4
                If DatabaseConnection.Type = 0 Then ChangeData()
            Case Keys.F5
                RefreshData()
            Case Keys.F6
                FormatSendText()
            Case Keys.F7
                ReportData()
            Case Keys.F8
                Me.Close()
        End Select
    End Sub

    Private Sub txtFilterReceive_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilterReceive.KeyUp
        If e.KeyValue = Keys.Enter Then FilterData()
    End Sub

    Private Sub txtFilterSend_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilterSend.KeyUp
        If e.KeyValue = Keys.Enter Then FilterData()
    End Sub

    ''' <summary>
    ''' Only Type 0 and 1 are handled; any other value leaves the designer's control visibility as
    ''' it is.
    ''' </summary>
    Private Sub frmDataRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case DatabaseConnection.Type
            Case 0 'Data mode
                btnAdd.Visible = True
                btnDelete.Visible = True
                btnChange.Visible = True
                btnFormat.Visible = True
                GroupBoxSendTextOptions.Visible = True
                btnReport.Visible = True
                txtFilterSend.Enabled = True
            Case 1 '"Send&Receive" mode
                btnAdd.Visible = False
                btnDelete.Visible = False
                btnChange.Visible = False
                btnFormat.Visible = False
                GroupBoxSendTextOptions.Visible = False
                btnReport.Visible = False
                txtFilterSend.Enabled = False
        End Select

        ReadRegSendTextCorrection() 'Filling numCorrection with the saved value

        'Needs connection string + password as parameter
        'Data connection
        If DatabaseConnection.Password = "" Then
            ' Jet rejects a Database Password entry for an unprotected file, so the password part
            ' is added only when one is set.
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + DatabaseConnection.Path + ";Mode=ReadWrite"
        Else
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + DatabaseConnection.Path + ";Jet OLEDB:Database Password=" + DatabaseConnection.Password + ";Mode=ReadWrite"
        End If
        'Create new connection
        sqlConn2 = New OleDb.OleDbConnection(strConn2)
        'Open the connections
        Try
            ' Any open failure is logged and loading goes on; the later Fill calls open their
            ' connection themselves when they find it closed.
            sqlConn.Open()
            sqlConn2.Open()
        Catch
            ErrorLogger("frmDataRS_Load", Err)
        End Try

        'Create new DataAdapter
        adapterSMSRS = New OleDbDataAdapter
        'Open the reading SMS command
        cmdTable.CommandText = DatabaseConnection.ConnectionString() 'Return the ConnectionTitle string depending on Type
        ' The select and filter commands run on sqlConn2; the TelNo parameter is bound to
        ' DatabaseConnection.PhoneString as its source column, and its value is set from
        ' cboPhoneNo before each query.
        cmdTable.Connection = sqlConn2
        cmdTable.CommandType = CommandType.Text
        cmdTable.Parameters.Add("@TelNo", OleDbType.BSTR, 50, DatabaseConnection.PhoneString)
        'Define the filter command
        cmdFilter.Connection = sqlConn2
        cmdFilter.CommandType = CommandType.Text
        cmdFilter.Parameters.Add("@TelNo", OleDbType.BSTR, 50, DatabaseConnection.PhoneString)
        'Load cboPhoneNo with the available phone numbers
        PopulateCboPhoneNo()
        ReadRegReportsTitles()
        ReadRegExtData()

        ' Re-syncing with external data is offered only in data mode and only when an external
        ' connection string was found in the registry.
        If DatabaseConnection.Type = 0 And strExtDataConn.Length > 0 Then
            btnReSync.Enabled = True
        End If

        ' Both connections are closed again once loading is done; later queries open and close
        ' them per call.
        sqlConn.Close()
        sqlConn2.Close()
    End Sub

    ''' <summary>
    ''' Fills cboPhoneNo and cboName from the same rows in the same order, so an index in one list
    ''' points to the matching entry in the other. The dataset and lists are not cleared first, so
    ''' the method relies on being called once, from Load.
    ''' </summary>
    Private Sub PopulateCboPhoneNo()
        Dim cmd As OleDbCommand = New OleDbCommand("SELECT TelNo,Name FROM tblSMSTelNo", sqlConn)
        cmd.CommandType = CommandType.Text

        aPhoneNo.SelectCommand = cmd
        Try
            ' Fill the DataSet.
            aPhoneNo.Fill(dsPhoneNo)
            'Fill the combobox
            Dim count As Int32
            For count = 0 To dsPhoneNo.Tables(0).Rows.Count - 1
                cboPhoneNo.Items.Add(dsPhoneNo.Tables(0).Rows(count).Item(0).ToString)
                cboName.Items.Add(dsPhoneNo.Tables(0).Rows(count).Item(1).ToString)
            Next
        Catch
            ErrorLogger("frmDataRS_PopulateCboPhoneNo", Err)
        End Try

    End Sub

    ''' <summary>
    ''' Each row becomes one list item: an empty first column, then the 1-based row number, then
    ''' result columns 1 and 2 as SubItems 2 and 3, which the selection handler reads back as the
    ''' received and reply texts. For example, the third row shows "3".
    ''' </summary>
    Private Sub PopulateLvwSMSRS()   'Load the data into the listview lvwsmsrs
        Dim count As Int32
        Dim lstViewLine As ListViewItem
        Dim lstViewSubItems As ListViewItem.ListViewSubItem

        Try
            For count = 0 To myDataSet.Tables(0).Rows.Count - 1
                lstViewLine = lvwSMSRS.Items.Add("")
                lstViewSubItems = lstViewLine.SubItems.Add(count + 1)
                lstViewSubItems = lstViewLine.SubItems.Add(myDataSet.Tables(0).Rows(count).Item(1).ToString)
                lstViewSubItems = lstViewLine.SubItems.Add(myDataSet.Tables(0).Rows(count).Item(2).ToString)
            Next
        Catch
            ErrorLogger("frmDataRS_PopulateLvwSMSRS", Err)
        End Try

    End Sub

    Private Sub lvwSMSRS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSMSRS.SelectedIndexChanged

        ' Any error in the handler is skipped, so a bad index leaves the text boxes as they were.
        On Error Resume Next
        ' Auto-format is switched off first so that loading the stored reply into txtSend does not
        ' trigger FormatSendText through txtSend_TextChanged and pad the saved text.
        chkAutoFormat.Checked = False
        If lvwSMSRS.SelectedItems.Count = 0 Then Exit Sub
        Dim index As Int32 = lvwSMSRS.SelectedItems(0).Index

        txtRecieve.Text = lvwSMSRS.Items(index).SubItems(2).Text
        txtSend.Text = lvwSMSRS.Items(index).SubItems(3).Text

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Runs the unfiltered query for the number in cboPhoneNo and clears both filter boxes, so the
    ''' filter text shown always matches the list.
    ''' </summary>
    Private Sub RefreshData()
        'Assign DataAdapter command
        adapterSMSRS.SelectCommand = cmdTable
        'Parameters to select the table with the queries
        cmdTable.Parameters("@TelNo").Value = cboPhoneNo.Text
        'Prepare Listview & textboxes for the data
        lvwSMSRS.BeginUpdate()
        lvwSMSRS.Items.Clear()
        txtRecieve.Text = ""
        txtSend.Text = ""
        txtFilterReceive.Text = ""
        txtFilterSend.Text = ""

        'Execute query
        myDataSet.Clear()
        Try
            sqlConn.Open()
            adapterSMSRS.Fill(myDataSet)
        Catch ex As Exception
            ErrorLogger("frmDataRS_RefreshData", Err)
        Finally
            sqlConn.Close()
        End Try

        PopulateLvwSMSRS()
        lvwSMSRS.EndUpdate()
    End Sub

    ''' <summary>
    ''' Builds the filter query on top of the base query text, so that text must end in a condition
    ''' that an " AND ..." clause can extend.
    ''' </summary>
    Private Sub FilterData()
        Dim cmdstrFilter As String = DatabaseConnection.ConnectionString()
        If txtFilterReceive.Text <> "" Then
            ' Single quotes are doubled to keep the literal valid: O'Neil becomes LIKE
            ' '%O''Neil%'.
            cmdstrFilter &= " AND " & DatabaseConnection.ReceiveString & " LIKE '%" & txtFilterReceive.Text.Replace("'", "''") & "%'"
        End If
        ' The reply filter uses the SMSSend column and is applied only in data mode, where
        ' txtFilterSend is enabled.
        If DatabaseConnection.Type = 0 Then
            If txtFilterSend.Text <> "" Then
                cmdstrFilter &= " AND " & "SMSSend" & " LIKE '%" & txtFilterSend.Text.Replace("'", "''") & "%'"
            End If
        End If
        cmdFilter.CommandText = cmdstrFilter
        ' The adapter now points to cmdFilter; RefreshData sets it back to cmdTable.
        adapterSMSRS.SelectCommand = cmdFilter
        cmdFilter.Parameters("@TelNo").Value = cboPhoneNo.Text

        'Execute query
        lvwSMSRS.BeginUpdate()
        lvwSMSRS.Items.Clear()
        myDataSet.Clear()
        Try
            sqlConn.Open()
            adapterSMSRS.Fill(myDataSet)
        Catch ex As Exception
            ErrorLogger("frmDataRS_FilterData", Err)
        Finally
            sqlConn.Close()
        End Try
        PopulateLvwSMSRS()
        lvwSMSRS.EndUpdate()
    End Sub

    Private Sub AddData()   'Open the command
        ' Adding needs both the received text and the reply, and the user must confirm with Yes.
        If txtRecieve.Text = "" Or txtSend.Text = "" Then Exit Sub

        Dim button As MsgBoxResult
        Dim cmdAdd As OleDbCommand
        button = MsgBox(LocRM.GetString("strAreYouSureToAdd") & _
            Chr(13) & LocRM.GetString("strReceive") & txtRecieve.Text & _
            Chr(13) & LocRM.GetString("strSend") & txtSend.Text & "?", _
            MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strSmsAdd"))
        Select Case button
            Case MsgBoxResult.Yes
                cmdAdd = New OleDbCommand
                Try
                    sqlConn.Open()
                    cmdAdd.Connection = sqlConn
                    ' OleDb binds ? placeholders by position, not by name, so the parameters must
                    ' be added in column order: TelNo, SMSRecieve, SMSSend.
                    cmdAdd.CommandText = "INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend) VALUES (?,?,?)"
                    cmdAdd.Parameters.AddWithValue("@TelNo", cboPhoneNo.Text)
                    cmdAdd.Parameters.AddWithValue("@SMSRecieve", txtRecieve.Text)
                    cmdAdd.Parameters.AddWithValue("@SMSSend", txtSend.Text)
                    cmdAdd.CommandType = CommandType.Text
                    cmdAdd.ExecuteNonQuery()
                Catch
                    ErrorLogger("frmDataRS_AddData", Err)
                Finally
                    sqlConn.Close()
                End Try
                ' The list is reloaded after the insert whether it worked or not, so it shows what
                ' is really in the table.
                RefreshData()
        End Select
    End Sub

    Private Sub DeleteData()
        If txtRecieve.Text = "" Or txtSend.Text = "" Then Exit Sub

        Dim button As MsgBoxResult
        Dim cmdAdd As OleDbCommand

        button = MsgBox(LocRM.GetString("strAreYouSureToDel") & _
            Chr(13) & LocRM.GetString("strReceive") & txtRecieve.Text & _
            Chr(13) & LocRM.GetString("strSend") & txtSend.Text & "?", _
            MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, LocRM.GetString("strSmsDel"))
        Select Case button
            Case MsgBoxResult.Yes
                'Delete the record
                cmdAdd = New OleDbCommand
                cmdAdd.Connection = sqlConn
                Try
                    sqlConn.Open()
                    ' Rows are matched on phone number and received text only, so every row with
                    ' that pair is removed, whatever its reply.
                    cmdAdd.CommandText = "DELETE FROM tblSMSRS " & _
                        " WHERE TelNo = ? AND " & _
                        "SMSRecieve = ?"
                    cmdAdd.Parameters.AddWithValue("@TelNo", cboPhoneNo.Text)
                    cmdAdd.Parameters.AddWithValue("@SMSRecieve", txtRecieve.Text)
                    cmdAdd.CommandType = CommandType.Text
                    cmdAdd.ExecuteNonQuery()
                Catch
                    ErrorLogger("frmDataRS_DeleteData", Err)
                Finally
                    sqlConn.Close()
                End Try
                RefreshData()
        End Select
    End Sub

    Private Sub ChangeData()
        If txtRecieve.Text = "" Or txtSend.Text = "" Then Exit Sub

        Dim button As MsgBoxResult
        Dim cmdAdd As OleDbCommand

        button = MsgBox(LocRM.GetString("strAreYouSureToChange") & _
            Chr(13) & LocRM.GetString("strReceive") & txtRecieve.Text & _
            Chr(13) & LocRM.GetString("strSend") & txtSend.Text & "?", _
            MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strSmsChange"))
        Select Case button
            Case MsgBoxResult.Yes
                cmdAdd = New OleDbCommand
                cmdAdd.Connection = sqlConn
                Try
                    sqlConn.Open()
                    'Change the SMSSend part of the record
                    cmdAdd.CommandText = "UPDATE tblSMSRS " & _
                                            " SET SMSSend = ?" & _
                                            " WHERE TelNo = ? AND " & _
                                            "SMSRecieve = ?"
                    cmdAdd.Parameters.AddWithValue("@SMSSend", txtSend.Text)
                    cmdAdd.Parameters.AddWithValue("@TelNo", cboPhoneNo.Text)
                    cmdAdd.Parameters.AddWithValue("@SMSRecieve", txtRecieve.Text)
                    cmdAdd.CommandType = CommandType.Text
                    cmdAdd.ExecuteNonQuery()
                Catch
                    ErrorLogger("frmDataRS_ChangeData", Err)
                Finally
                    sqlConn.Close()
                End Try
                RefreshData()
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The "|" character is refused in the received text. InStr is 1-based, so for "ab|c" it
    ''' returns 3 and Select(2, 1) highlights the bar; setting Cancel keeps focus in the box until
    ''' it is removed.
    ''' </summary>
    Private Sub txtRecieve_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtRecieve.Validating
        Dim place As Int32
        Try
            place = InStr(txtRecieve.Text, "|")
            If place > 0 Then
                MsgBox(LocRM.GetString("strErrInUseChar") + Chr(13) + Chr(10) + LocRM.GetString("strReplaceChar"), MsgBoxStyle.Exclamation, LocRM.GetString("strError"))
                txtRecieve.Focus()
                txtRecieve.Select(place - 1, 1)
                e.Cancel = True
            End If
        Catch
            ErrorLogger("frmDataRS_txtRecieve_Validating", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Same "|" check as for the received text, applied to the reply.
    ''' </summary>
    Private Sub txtSend_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSend.Validating
        Dim place As Int32
        Try
            place = InStr(txtSend.Text, "|")
            If place > 0 Then
                MsgBox(LocRM.GetString("strErrInUseChar") + Chr(13) + Chr(10) + LocRM.GetString("strReplaceChar"), MsgBoxStyle.Exclamation, LocRM.GetString("strError"))
                txtSend.Focus()
                txtSend.Select(place - 1, 1)
                e.Cancel = True
            End If
        Catch
            ErrorLogger("frmDataRS_txtSend_Validating", Err)
        End Try
    End Sub

    Private Sub txtRecieve_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecieve.TextChanged
        Try
            ' A received message counts as one SMS of up to 70 + intCorrection characters; the
            ' remaining count goes negative once that is passed.
            lblReceiveCharsLeft.Text = 70 + intCorrection - txtRecieve.TextLength
            lblReceiveCharsCount.Text = txtRecieve.TextLength
            If txtRecieve.TextLength > 0 Then
                lblReceiveSMSNo.Text = 1
            Else
                lblReceiveSMSNo.Text = 0
            End If
        Catch
            ErrorLogger("frmDataRS_txtRecieve_TextChanged", Err)
        End Try
    End Sub

    Private Sub txtSend_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSend.TextChanged
        Try
            ' A reply may use up to three SMS of 70 + intCorrection characters each. With
            ' intCorrection = 0, 75 characters show 2 messages and 135 left.
            lblSendCharsLeft.Text = 210 + intCorrection - txtSend.TextLength
            lblSendCharsCount.Text = txtSend.TextLength

            ' A length over 210 + intCorrection matches no case, so the message count keeps its
            ' last value.
            Select Case txtSend.TextLength
                Case 0
                    lblSendSMSNo.Text = 0
                Case 1 To 70 + intCorrection
                    lblSendSMSNo.Text = 1
                Case 71 + intCorrection To 140 + intCorrection
                    lblSendSMSNo.Text = 2
                Case 141 + intCorrection To 210 + intCorrection
                    lblSendSMSNo.Text = 3
            End Select
        Catch
            ErrorLogger("frmDataRS_txtSend_TextChanged", Err)
        End Try

        ' Auto-format runs after the counters are updated; FormatSendText sets txtSend.Text
        ' itself, which raises this event again.
        If chkAutoFormat.Checked = True Then
            FormatSendText()
        End If
    End Sub

    Private Sub btnFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormat.Click
        FormatSendText()
    End Sub

    ''' <summary>
    ''' Pads the reply with spaces so that no word is split across the 70 + intCorrection and 140 +
    ''' intCorrection SMS boundaries, then cuts it to three messages. On Error Resume Next lets the
    ''' later steps still run if one step fails.
    ''' </summary>
    Private Sub FormatSendText()
        On Error Resume Next
        Dim BeginSelection As Int32 = txtSend.SelectionStart
        Dim FullText As String = txtSend.Text
        'Insert the correction if we need to (difference between what we need and what we actually receive from the service center)

        If FullText.Length > 70 + intCorrection Then
            ' Padding is done only when the character starting the second message is not a space
            ' and an earlier space exists to pad after.
            If FullText.Substring(70 + intCorrection, 1) <> " " And InStrRev(FullText, " ", 70 + intCorrection) > 0 Then 'If there is no space then find the first space before 70 chars
                'Find where is the space for the 70th char of the first 70 word
                Dim FirstPartLength As Int16 = InStrRev(FullText, " ", 70 + intCorrection)
                Dim strBlank As String = Space(70 + intCorrection - FirstPartLength)
                FullText = txtSend.Text.Insert(FirstPartLength, strBlank)
                txtSend.Text = FullText
                ' The caret is moved forward by the padding so typing goes on at the same place in
                ' the text.
                txtSend.SelectionStart = BeginSelection + strBlank.Length
                BeginSelection = txtSend.SelectionStart
            End If
        End If

        ' Same padding for the boundary between the second and third messages; it works on the
        ' text already padded above.
        If FullText.Length > 140 + intCorrection Then 'If anything after 140 and it is not a space then find where is the space befor the 140th char
            If FullText.Substring(140 + intCorrection, 1) <> " " And InStrRev(FullText, " ", 140 + intCorrection) > 0 Then
                Dim SecondPartLength As Int16 = InStrRev(FullText, " ", 140 + intCorrection)
                Dim strBlank As String = Space(140 + intCorrection - SecondPartLength)
                FullText = txtSend.Text.Insert(SecondPartLength, strBlank)
                txtSend.Text = FullText
                txtSend.SelectionStart = BeginSelection + strBlank.Length
            End If
        End If

        ' Anything beyond three messages is cut off, including text pushed past the limit by the
        ' padding.
        If txtSend.TextLength > 210 + intCorrection Then
            txtSend.Text = txtSend.Text.Remove(210 + intCorrection, txtSend.TextLength - (210 + intCorrection))
        End If
    End Sub

    ''' <summary>
    ''' Closes both connections and drops the shared data objects when the form closes; On Error
    ''' Resume Next lets each step run even if an earlier one fails, for example on a connection
    ''' that was never opened.
    ''' </summary>
    Private Sub ExitCleanout()
        On Error Resume Next
        sqlConn.Close()
        sqlConn2.Close()
        myDataSet = Nothing
        adapterSMSRS = Nothing
        dsPhoneNo = Nothing
        aPhoneNo = Nothing
        cmdTable = Nothing
        cmdFilter = Nothing
        DatabaseConnection = Nothing
    End Sub

    Private Sub frmDataRS_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ExitCleanout()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ReportData()
    End Sub
End Class
