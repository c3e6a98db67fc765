' Builds reply text for incoming SMS requests, sends one message to many registered numbers, and
' wires the main form's buttons and combo boxes to dialogs and settings. SMSSendData looks up the
' sender in tblSMSTelNo and a reply in tblSMSRS or a configured external table, applying the
' credit and authorization checkboxes. SMSSendEmail and SMSSendPhone map between phone number and
' email in the same table. All three share sqlConn, adapterTelNo and dsTelNo and open and close
' the connection themselves, so calls must not overlap. Option Compare Text makes every string =
' and InStr in this file case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On 

Imports MailReceiver
Imports System.Text
Imports System.Net.Mail
Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form


#Region "Function to send out results"

    ''' <summary>
    ''' Returns the reply text for a request, or a sMsgInfoText message for unregistered,
    ''' out-of-credit, not-found or unauthorized senders; if an exception hits before any assignment
    ''' the function returns Nothing. Uses sqlConn for tblSMSTelNo and, when the reply database is
    ''' not Access, sqlConn2 for the reply lookup.
    ''' </summary>
    Private Function SMSSendData(ByVal strTelNo As String, ByVal strSMSRecieveText As String) As String

        'strTelno is initiator of search request and sender
        'strSMSRecieveText is the request text SMS sends to this application

        Dim command As OleDbCommand
        ' Reads TelNo, Authorized and Credits; the checks below index these by position (1 =
        ' Authorized, 2 = Credits).
        Dim sqlCommand As OleDbCommand
        ' Decrements one credit per request when chkCreditsRequired is ticked.
        Dim sqlCreditCommand As OleDbCommand

        ' A failed Open is only logged; the Fill calls below then throw, and the first Fill is
        ' outside the Try.
        Try
            sqlConn.Open()                      'Open connection to database
            sqlConn2.Open()
        Catch exc As System.Exception
            ' Err() hands ErrorLogger the current VB error object, which holds the caught
            ' exception.
            ErrorLogger("frmSMSReceiver_SMSSendData", Err())
        End Try

        command = New OleDbCommand                  'Create command

        'Connect to database and see if telno is authorized and has enough credits if its enabled for active accounts
        sqlCommand = New OleDbCommand("SELECT TelNo,Authorized,Credits FROM tblSMSTelNo WHERE TelNo = ?", sqlConn)
        sqlCommand.CommandType = CommandType.Text
        ' If() turns a Nothing phone number into an empty string so the parameter always has a
        ' value.
        sqlCommand.Parameters.Add("@TelNo", OleDb.OleDbType.VarChar).Value = If(strTelNo, "")
        adapterTelNo.SelectCommand = sqlCommand

        'Fill dataset
        dsTelNo.Reset()
        ' dsTelNo was Reset above, which drops the previous schema, so table 0 holds only this
        ' query's three columns and not the columns left by SMSSendEmail or SMSSendPhone.
        adapterTelNo.Fill(dsTelNo)

        ' The Access branch queries tblSMSRS with a fixed statement; the other branch builds its
        ' SQL from the configured DatabaseConnection settings.
        If DatabaseConnection.Type = ReceiveDatabaseConnectionType.MSAccess Then

            'Add data "what to search for in database"
            command.CommandText = "SELECT TelNo,SMSRecieve,SMSSend FROM tblSMSRS WHERE (TelNo = @TelNo) AND (SMSRecieve = @SMSRecieve)"

            command.Connection = sqlConn                        'Set command connection
            ' OleDb binds parameters by position, not by name, so TelNo must be added before
            ' SMSRecieve in both branches to match the order of the placeholders.
            command.Parameters.Add("@TelNo", OleDb.OleDbType.VarChar, 50, "TelNo")      'Add parameters
            command.Parameters.Add("@SMSRecieve", OleDb.OleDbType.VarChar)
        Else
            ' ConnectionString is used as the SELECT text and must already end in a WHERE clause
            ' with a TelNo placeholder; the configured receive column is then compared with the
            ' second placeholder.
            command.CommandText = DatabaseConnection.ConnectionString & " AND (" & DatabaseConnection.ReceiveString & " = ?)"
            command.Connection = sqlConn2                       'Set command connection
            command.Parameters.Add("@TelNo", OleDb.OleDbType.VarChar, 50, "Phone")      'Add parameters
            ' With Option Compare Text, "string" or "STRING" also selects the VarChar parameter;
            ' any other type name makes it Double.
            If DatabaseConnection.ReceiveStringType = "String" Then
                command.Parameters.Add("@SMSRecieve", OleDb.OleDbType.VarChar)
            Else
                ' The request text assigned below is then converted to a number when the command
                ' runs, so a non-numeric request fails the Fill and is logged.
                command.Parameters.Add("@SMSRecieve", OleDb.OleDbType.Double)
            End If
        End If

        Try

            command.CommandType = CommandType.Text

            'Update adapter with Select Command 
            adapterSMSRS.SelectCommand = command

            'Update parameters
            command.Parameters("@TelNo").Value = strTelNo
            ' The same request text is bound whichever parameter type was chosen.
            command.Parameters("@SMSRecieve").Value = If(strSMSRecieveText, "")

            'Fill dataset
            dsSMSRS.Clear()
            ' Clear keeps the schema from earlier calls, unlike the Reset used for dsTelNo.
            adapterSMSRS.Fill(dsSMSRS)

            ' Credit checks run before the reply lookup result is examined, so a credit is taken
            ' whenever the sender is registered with credits above zero.
            If chkCreditsRequired.Checked = True Then
                If dsTelNo.Tables(0).Rows.Count = 0 Then
                    SMSSendData = sMsgInfoText.UserNotRegistered
                Else
                    ' CLng converts the Credits value; for example Credits 0 returns
                    ' CreditsFailure, Credits 5 becomes 4 after the UPDATE below.
                    If CLng(dsTelNo.Tables(0).Rows(0).Item(2)) = 0 Then   'If user doesn't have any credits left
                        SMSSendData = sMsgInfoText.CreditsFailure
                        'Close connection to the database
                        sqlConn.Close()
                        sqlConn2.Close()
                        ' Exit Function inside the Try still runs the Finally block, which closes
                        ' both connections again; closing an already closed OleDbConnection is
                        ' allowed.
                        Exit Function
                    Else

                        'Decrement credit for user phone number
                        sqlCreditCommand = New OleDbCommand("UPDATE tblSMSTelNo SET Credits = Credits - 1 WHERE TelNo = ?", sqlConn)
                        sqlCreditCommand.CommandType = CommandType.Text
                        sqlCreditCommand.Parameters.Add("@TelNo", OleDb.OleDbType.VarChar).Value = If(strTelNo, "")
                        Try
                            ' Runs on sqlConn, which is still open from the start of the function.
                            sqlCreditCommand.ExecuteNonQuery()
                        Catch exc As System.Exception
                            sqlCreditCommand.Cancel()
                            ' A failed credit update is only logged; the reply lookup continues.
                            ErrorLogger("frmSMSReceiver_SMSSendData_Credits", Err())
                        End Try
                    End If
                End If
            End If

            ' Only the first matching row is used; further rows with the same number and request
            ' text are ignored.
            If dsSMSRS.Tables(0).Rows.Count > 0 Then        'Information that is going to be sent back

                ' Item(2) is the third selected column, SMSSend in the Access query, or whatever
                ' third column the configured statement returns.
                SMSSendData = dsSMSRS.Tables(0).Rows(0).Item(2).ToString
            Else
                ' boolInfoReceived is form state set only on the not-found path here.
                boolInfoReceived = True
                SMSSendData = sMsgInfoText.DataNotFound 'Not found in db
                'Close connection to the database
                sqlConn.Close()
                sqlConn2.Close()
                Exit Function
            End If

            If chkAuthorizationRequired.Checked = True Then
                If dsTelNo.Tables(0).Rows.Count = 0 Then
                    SMSSendData = sMsgInfoText.UserNotRegistered
                Else
                    ' Under Option Strict Off the text of the Authorized column is converted for
                    ' comparison with False; an authorized sender leaves the reply text set above
                    ' unchanged.
                    If dsTelNo.Tables(0).Rows(0).Item(1).ToString = False Then      'If user is not authorized
                        SMSSendData = sMsgInfoText.AuthorizationFailure
                        'Close connection to the database
                        sqlConn.Close()
                        sqlConn2.Close()
                        Exit Function
                    End If
                End If
            End If

        Catch exc As System.Exception
            ' Any query or conversion error is logged and the function returns whatever result was
            ' assigned so far.
            ErrorLogger("frmSMSReceiver_SMSSendData", Err())
        Finally
            'Close connection
            sqlConn.Close()
            sqlConn2.Close()
        End Try
    End Function

    'Find the email address registered for a phone number
    Private Function SMSSendEmail(ByVal strTelNo As String) As String

        ' Shares adapterTelNo and dsTelNo with SMSSendData, so dsTelNo holds this query's result
        ' afterwards.
        Dim sqlCommand As OleDbCommand

        ' As in SMSSendData, a failed Open is only logged and the Fill below then throws to the
        ' caller.
        Try
            sqlConn.Open()                      'Open connection to database
        Catch exc As System.Exception
            ErrorLogger("frmSMSReceiver_SMSSendEmail", Err())
        End Try

        'Look up the email address for the phone number
        sqlCommand = New OleDbCommand("SELECT TelNo,Email FROM tblSMSTelNo WHERE TelNo = ?", sqlConn)
        sqlCommand.CommandType = CommandType.Text
        ' Nothing becomes an empty string, which matches only rows whose TelNo is empty.
        sqlCommand.Parameters.Add("@TelNo", OleDb.OleDbType.VarChar).Value = If(strTelNo, "")
        adapterTelNo.SelectCommand = sqlCommand

        'Fill dataset
        dsTelNo.Reset()
        ' Reset first so column 1 is Email here and not Authorized from an earlier SMSSendData
        ' call.
        adapterTelNo.Fill(dsTelNo)

        ' With no matching row the return value is never set, so the caller gets Nothing; with
        ' several rows the first wins.
        If dsTelNo.Tables(0).Rows.Count > 0 Then
            SMSSendEmail = dsTelNo.Tables(0).Rows(0).Item(1).ToString      'return email address
        End If

        'Close connection
        sqlConn.Close()
    End Function

    ''' <summary>
    ''' Reverse of SMSSendEmail: returns the TelNo of the first row whose Email matches, or Nothing
    ''' when none does.
    ''' </summary>
    Private Function SMSSendPhone(ByVal strEmail As String) As String

        ' The query and dataset handling follow SMSSendEmail, with the Email column in the WHERE
        ' clause.
        Dim sqlCommand As OleDbCommand

        Try
            ' Only sqlConn is used; sqlConn2 is untouched by this lookup.
            sqlConn.Open()                      'Open connection to database
        Catch exc As System.Exception
            ErrorLogger("frmSMSReceiver_SMSSendPhone", Err())
        End Try

        'Connect to database and see if telno is registerd in the system
        sqlCommand = New OleDbCommand("SELECT TelNo,Email FROM tblSMSTelNo WHERE Email = ?", sqlConn)
        sqlCommand.CommandType = CommandType.Text
        ' With Option Compare Text the string comparisons in this file ignore case, but the match
        ' on Email here is done by the database.
        sqlCommand.Parameters.Add("@Email", OleDb.OleDbType.VarChar).Value = If(strEmail, "")
        adapterTelNo.SelectCommand = sqlCommand

        'Fill dataset
        dsTelNo.Reset()
        ' Reset removes the previous schema so Item(0) below is TelNo.
        adapterTelNo.Fill(dsTelNo)

        If dsTelNo.Tables(0).Rows.Count > 0 Then
            ' Column 0 is TelNo, the first column selected above.
            SMSSendPhone = dsTelNo.Tables(0).Rows(0).Item(0).ToString      'return phone number
        End If

        'Close connection
        sqlConn.Close()
    End Function

#End Region

#Region "Send Sms 2 many"

    'Function for sending a SMS message to all regestred phone numbers in database
    Private Sub SendSMS2Meny()

        ' Number of rows marked SMS2Meny; sets the progress bar range and the loop bounds.
        Dim MaxNumber As Integer
        Dim frmSend2Many As frmSend2Many
        Dim SendMsgBox As MsgBoxResult
        Dim dataPhoneNumbers As OleDbCommand
        Dim lvSMS2Meny As ListViewItem
        Dim lvimsubSMS2Meny As ListViewItem.ListViewSubItem
        Dim dlgSMS2Meny As DialogResult
        ' Set only when the query returns no rows, so sending is skipped; stays False if the query
        ' throws, and MaxNumber then stays 0 so every loop below runs zero times.
        Dim boolNoNumbers As Boolean

        'If textbox is empty don't send
        If txtTekst.Text = "" Then
            'Show that textbox is empty
            lvSMS2Meny = Me.lvwAppMessages.Items.Insert(0, DateTime.Now)
            ' Each status line goes at index 0 of lvwAppMessages, timestamp first and the
            ' localized text as a subitem, so the newest message is shown on top.
            lvimsubSMS2Meny = lvSMS2Meny.SubItems.Add(LocRM.GetString("strTextLeftBlank"))
            lvimsubSMS2Meny = Nothing
            lvSMS2Meny = Nothing
            Exit Sub
        End If

        'If connection via SMS is closed don't send
        If ((Connection1.Connected = False And Connection2.Connected = False) Or _
            (Connection1.Connected = True And (Connection1.ConnWorkAs = clsConnection1.SMSConnWorkAs.Receiver) And Connection2.Connected = False)) Then

            lvSMS2Meny = Me.lvwAppMessages.Items.Insert(0, DateTime.Now)
            lvimsubSMS2Meny = lvSMS2Meny.SubItems.Add(LocRM.GetString("strConnClosedOrNotConfig"))
            lvimsubSMS2Meny = Nothing
            lvSMS2Meny = Nothing

            Exit Sub
        End If

        'Warn user before acting
        SendMsgBox = MsgBox(LocRM.GetString("strThisOptionWillSend") & Chr(13) & Chr(10) & LocRM.GetString("strAreYouSure"), 36, LocRM.GetString("strSend2ManyInfo"))
        If SendMsgBox = MsgBoxResult.No Then Exit Sub

        ' Clears the shared SMS fields before the dialog is shown.
        SMS.SmsOtherEndAddress = ""
        SMS.SmsText = ""

        frmSend2Many = New frmSend2Many

        frmSend2Many.ShowDialog()

        ' Only OK goes on; any other result falls through to the cleanup at the end.
        dlgSMS2Meny = frmSend2Many.DialogResult

        If dlgSMS2Meny = DialogResult.OK Then

            'Create database connection
            dataPhoneNumbers = New OleDbCommand("SELECT TelNo,Email FROM tblSMSTelNo WHERE SMS2Meny = True", sqlConn)

            Try
                sqlConn.Open()                      'Open connection to database

                'Fill dataset with select data
                dataPhoneNumbers.CommandType = CommandType.Text
                'Update adapter with Select Command 
                adapterSMS2Meny.SelectCommand = dataPhoneNumbers
                'Fill dataset with select data
                dsSMS2Meny.Clear()
                ' dsSMS2Meny is cleared first so rows from an earlier bulk send are not sent
                ' again.
                adapterSMS2Meny.Fill(dsSMS2Meny)


                MaxNumber = dsSMS2Meny.Tables(0).Rows.Count

                If MaxNumber = 0 Then
                    lvSMS2Meny = Me.lvwAppMessages.Items.Insert(0, DateTime.Now)
                    lvimsubSMS2Meny = lvSMS2Meny.SubItems.Add(LocRM.GetString("strNoSelNo"))
                    lvimsubSMS2Meny = Nothing
                    lvSMS2Meny = Nothing

                    ' The Finally block closes the connection again, which is allowed.
                    sqlConn.Close()
                    boolNoNumbers = True
                End If

            Catch exc As System.Exception
                ErrorLogger("frmSMSReceiver_SendSMS2Meny", Err())
            Finally
                'Close connection
                sqlConn.Close()
            End Try

            If Not boolNoNumbers Then

                ' Each loop steps the bar once per row, so Maximum = MaxNumber fills it exactly
                ' for one send mode.
                ProgressBar1.Value = 0
                ProgressBar1.Maximum = MaxNumber
                ProgressBar1.Visible = True

                ' Phone-based sending: one SendSMS call per number, passing the 1-based position
                ' and the total.
                If (Connection1.Connected = True And Connection1.ConnWorkAs = clsConnection1.SMSConnWorkAs.ReceiverSender) Or _
                    (Connection2.Connected = True And Connection2.ConnWorkAs = clsConnection2.SMSConnWorkAs.SenderSMSphone) Then

                    For varCounter As Integer = 0 To (MaxNumber - 1)
                        'We always send one SMS
                        SMS.SmsOtherEndAddress = dsSMS2Meny.Tables(0).Rows(varCounter).Item(0)
                        SMS.SmsText = Me.txtTekst.Text
                        Me.txtOtherEndAddress.Text = SMS.SmsOtherEndAddress
                        ' For example with 3 numbers the calls are SendSMS(1, 3), SendSMS(2, 3)
                        ' and SendSMS(3, 3).
                        SendSMS(varCounter + 1, MaxNumber)
                        ProgressBar1.PerformStep()
                    Next
                End If

                'Join numbers to one string and send one SMS
                If (Connection2.Connected = True And Connection2.ConnWorkAs = clsConnection2.SMSConnWorkAs.SenderSMSCClickatell) Then

                    SMS.SmsOtherEndAddress = ""
                    For varCounter As Integer = 0 To (MaxNumber - 1)
                        ' A comma is placed only between numbers; for example 111, 222, 333
                        ' becomes "111,222,333".
                        If SMS.SmsOtherEndAddress.Length > 0 Then
                            SMS.SmsOtherEndAddress = SMS.SmsOtherEndAddress & "," & dsSMS2Meny.Tables(0).Rows(varCounter).Item(0)
                        Else
                            SMS.SmsOtherEndAddress = dsSMS2Meny.Tables(0).Rows(varCounter).Item(0)
                        End If

                        ProgressBar1.PerformStep()
                    Next

                    'Send message
                    'We always send one SMS
                    SMS.SmsText = Me.txtTekst.Text
                    Me.txtOtherEndAddress.Text = SMS.SmsOtherEndAddress
                    ' Passes the number count and 1 because a single message is sent.
                    SendSMS(MaxNumber, 1)

                End If

                'Join emails to one string and send one Email
                If (Connection2.Connected = True And Connection2.ConnWorkAs = clsConnection2.SMSConnWorkAs.SenderEmail) Then
                    SMS.SmsOtherEndAddress = ""
                    For varCounter As Integer = 0 To (MaxNumber - 1)
                        If SMS.SmsOtherEndAddress.Length > 0 Then
                            ' For example a@x and b@y become "a@x; b@y".
                            SMS.SmsOtherEndAddress = SMS.SmsOtherEndAddress & "; " & dsSMS2Meny.Tables(0).Rows(varCounter).Item(1)
                        Else
                            SMS.SmsOtherEndAddress = dsSMS2Meny.Tables(0).Rows(varCounter).Item(1)
                        End If

                        ProgressBar1.PerformStep()
                    Next
                    'Send message
                    'We always send one Email
                    SMS.SmsText = Me.txtTekst.Text
                    ' Only the text box shows eMailSend.Bcc appended; SMS.SmsOtherEndAddress keeps
                    ' the joined list alone.
                    Me.txtOtherEndAddress.Text = SMS.SmsOtherEndAddress & ";" & eMailSend.Bcc
                    SendSMS(MaxNumber, 1)
                End If

            End If

        End If

        ' Runs on every path after the confirmation, including a cancelled dialog, so the typed
        ' message text is cleared either way.
        SMS.SmsOtherEndAddress = ""
        SMS.SmsText = ""
        Me.txtOtherEndAddress.Text = ""
        Me.txtTekst.Text = ""

        ProgressBar1.Visible = False
    End Sub

#End Region

#Region "Convert to International"

    '*************************************************************************
    'Purpose: Add the international code for numbers in the database
    'Inputs:  PhoneNumber (one number or several separated by ,)
    'Outputs: Phone number(s) in international format
    '*************************************************************************
    Private Function ConvertToInt(ByVal PhoneNumber As String) As String

        ' Any conversion error is caught below and the input returned unchanged.
        Try
            ' With no international code configured, numbers pass through untouched.
            If SMS.InternationalPhoneCode.Length = 0 Then
                ConvertToInt = PhoneNumber
                Exit Function
            End If

            'Check if there is more than one number
            If InStr(PhoneNumber, ",") = 0 Then
                'No ,
                'Check if number already start with international code
                If Mid(PhoneNumber, 1, 1) = "+" Then
                    ConvertToInt = PhoneNumber
                ElseIf InStr(PhoneNumber, SMS.InternationalPhoneCode) > 0 Then
                    ConvertToInt = PhoneNumber
                    'In case of accidentaly already add +
                ElseIf InStr("+" & PhoneNumber, SMS.InternationalPhoneCode) > 0 Then
                    ConvertToInt = "+" & PhoneNumber
                Else    'Add international code
                    ' FormatNumber with 0 decimals and no grouping turns the text into a plain
                    ' integer string, dropping leading zeros: code "+47" and "012345678" give
                    ' "+4712345678". Non-numeric text throws and is handled by the Catch.
                    ConvertToInt = SMS.InternationalPhoneCode & FormatNumber(PhoneNumber, 0, TriState.False, TriState.False, TriState.False)
                End If
            Else
                'Contains ,  (more than one number)
                Dim arrPhoneNumbers() As String = PhoneNumber.Split(",")
                Dim PhoneArrayCount As Integer = arrPhoneNumbers.Length
                Dim varCounter As Integer

                ' Each element gets the same four-way rule as the single-number case above.
                For varCounter = 0 To (PhoneArrayCount - 1)
                    'Check if number is already in international format
                    If Mid(arrPhoneNumbers(varCounter), 1, 1) = "+" Then
                        arrPhoneNumbers(varCounter) = arrPhoneNumbers(varCounter)
                    ElseIf InStr(arrPhoneNumbers(varCounter), SMS.InternationalPhoneCode) > 0 Then
                        arrPhoneNumbers(varCounter) = arrPhoneNumbers(varCounter)
                        'In case of accidentaly already add +
                    ElseIf InStr("+" & arrPhoneNumbers(varCounter), SMS.InternationalPhoneCode) > 0 Then
                        arrPhoneNumbers(varCounter) = "+" & arrPhoneNumbers(varCounter)
                    Else    'Add international code
                        arrPhoneNumbers(varCounter) = SMS.InternationalPhoneCode & FormatNumber(arrPhoneNumbers(varCounter), 0, TriState.False, TriState.False, TriState.False)
                    End If
                Next

                'Put all numbers together including ,
                varCounter = 0
                For varCounter = 0 To (PhoneArrayCount - 1)
                    If varCounter = 0 Then
                        ConvertToInt = arrPhoneNumbers(varCounter)
                    Else
                        ConvertToInt += "," & arrPhoneNumbers(varCounter)
                    End If
                Next
            End If
        Catch exc As System.Exception
            ' On error the original input is returned, so a caller always gets a string back.
            ErrorLogger("frmSMSReceiver_ConvertToInt", Err())
            ConvertToInt = PhoneNumber
        End Try
    End Function

#End Region

#Region "Click buttons / Menu options"

    ''' <summary>
    ''' Each button calls a Show method so the same dialog can also be opened from menu code.
    ''' </summary>
    Private Sub btnDataRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataRS.Click
        ShowReceiverSenderWindow()
    End Sub

    Private Sub ShowReceiverSenderWindow()
        ' ShowDialog blocks until the window is closed; nothing is reloaded afterwards.
        Dim frmDataRS As New frmDataRS
        frmDataRS.ShowDialog()
    End Sub

    Private Sub btnPhoneNumbers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoneNumbers.Click
        ShowPhoneNumbersWindow()
    End Sub

    ''' <summary>
    ''' Opens the phone number maintenance window modally.
    ''' </summary>
    Private Sub ShowPhoneNumbersWindow()
        Dim frmDataPN As New frmDataPN
        frmDataPN.ShowDialog()
    End Sub

    Private Sub btnSMSlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSlog.Click
        ShowSMSlogWindow()
    End Sub
    ''' <summary>
    ''' Opens the SMS log window modally.
    ''' </summary>
    Private Sub ShowSMSlogWindow()
        Dim frmDataSMS As New frmDataSMS
        frmDataSMS.ShowDialog()
    End Sub

    Private Sub btnImportExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportExport.Click
        ShowImportExportWindow()
    End Sub

    ''' <summary>
    ''' Opens the import and export window modally.
    ''' </summary>
    Private Sub ShowImportExportWindow()
        Dim frmDataImportExport As New frmDataImportExport
        frmDataImportExport.ShowDialog()
    End Sub

    Private Sub btnDataOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataOptions.Click

        ShowOptionsWindow()

    End Sub
    ''' <summary>
    ''' After OK, the registry-backed settings are read again so the new options take effect without
    ''' a restart.
    ''' </summary>
    Private Sub ShowOptionsWindow()
        Dim frmDataOptions As New frmDataOptions
        frmDataOptions.ShowDialog()

        Dim dlgData As DialogResult

        dlgData = frmDataOptions.DialogResult

        If dlgData = DialogResult.OK Then
            'If OK is pressed read values from registery and update
            ReadRegStandardInfoSMS()
            ReadRegPassProtection()
            ' Has SMS reload its own settings, which it keeps separately from this form.
            SMS.ReReadValues()
        End If

    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ShowAboutWindow()
    End Sub

    Private Sub ShowAboutWindow()
        Dim frmAbout As New frmAbout
        frmAbout.ShowDialog()
    End Sub

    Private Sub btnAdminControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdminControl.Click
        ShowAdminControlWindow()
    End Sub

    ''' <summary>
    ''' After OK, reloads the admin enabled flag and admin phone from the registry.
    ''' </summary>
    Private Sub ShowAdminControlWindow()
        Dim frmAdminCtrl As New frmAdminCtrl
        frmAdminCtrl.ShowDialog()

        Dim dlgData As DialogResult

        dlgData = frmAdminCtrl.DialogResult

        If dlgData = DialogResult.OK Then
            'If OK is pressed read values from registery and update
            ReadRegAdminEnabled()
            ReadRegAdminPhone()
        End If

    End Sub

    Private Sub btnUserControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserControl.Click
        ShowUserControlWindow()
    End Sub

    ''' <summary>
    ''' After OK, reloads the user-control enabled flag from the registry.
    ''' </summary>
    Private Sub ShowUserControlWindow()
        Dim frmUserCtrl As New frmUserCtrl
        frmUserCtrl.ShowDialog()

        Dim dlgData As DialogResult

        dlgData = frmUserCtrl.DialogResult

        If dlgData = DialogResult.OK Then
            'If OK is pressed read values from registery and update
            ReadRegUserEnabled()
        End If
    End Sub

    Private Sub btnTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimer.Click
        ShowSmsTimerWindow()
    End Sub

    ''' <summary>
    ''' The timer state is applied even on Cancel, using whatever boolTimerEnabled currently holds.
    ''' </summary>
    Private Sub ShowSmsTimerWindow()
        Dim frmTimer As New frmTimer
        frmTimer.ShowDialog()

        Dim dlgOK As DialogResult

        dlgOK = frmTimer.DialogResult

        If dlgOK = DialogResult.OK Then
            ReadRegSmsTimerEnabled()
        End If

        If boolTimerEnabled Then
            ' SmsTimerCheck is called when enabled; otherwise tSmsTimer is stopped.
            SmsTimerCheck()
        Else
            tSmsTimer.Stop()
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        PhoneConnect()
    End Sub

    Private Sub btnDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisconnect.Click
        PhoneDisconnect()
    End Sub

    Private Sub btnReadInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReadInfo()
    End Sub

    Private Sub LinklblReadInfo_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblReadInfo.LinkClicked
        ReadInfo()
    End Sub

    ''' <summary>
    ''' Disables the link while the phone is queried so it cannot be clicked again mid-read.
    ''' </summary>
    Private Sub ReadInfo()
        LinklblReadInfo.Enabled = False

        lblPhoneName.Text = "NOKIA"
        lblModel.Text = Mobile1.PhoneName
        lblSignal.Text = Mobile1.SignalLevel & "%"
        lblBattery.Text = Mobile1.BatteryLevel & "%"
        Try
            ' Levels map to images by integer division: signal 73 gives index 3, battery 100 gives
            ' 100 \ 20 + 6 = 11, so battery images follow the signal images in ImageListSignal. An
            ' index outside the list throws and is logged.
            pboSignalLevel.Image = ImageListSignal.Images(Mobile1.SignalLevel \ 20)
            pboBatteryLevel.Image = ImageListSignal.Images(Mobile1.BatteryLevel \ 20 + 6)
            pboPhonePic.BackgroundImage = ImageListPhonePic.Images(MobilePhonePicture(lblModel.Text))
        Catch exc As System.Exception
            ErrorLogger("frmSMSReceiver_ReadInfo", Err())
        End Try
        ' Outside the Try, so a failure here leaves the link disabled.
        txtSCAddress.Text = Mobile1.GetDefaultSMSCenterNumber()

        LinklblReadInfo.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies Connection1 settings into the controls; combo indexes must match the enum values of
    ''' ConnectionMode and ConnWorkAs.
    ''' </summary>
    Private Sub ReadConnection1Values()
        txtPort.Text = Connection1.ComPort
        cboConnectionMode.SelectedIndex = Connection1.ConnectionMode
        cboConn1WorkAs.SelectedIndex = Connection1.ConnWorkAs
    End Sub

    ''' <summary>
    ''' Reverse of ReadConnection1Values: stores the control values back into Connection1.
    ''' </summary>
    Private Sub WritteConnection1Values()
        Connection1.ComPort = txtPort.Text
        Connection1.ConnectionMode = cboConnectionMode.SelectedIndex
        Connection1.ConnWorkAs = cboConn1WorkAs.SelectedIndex
    End Sub
#End Region

#Region "Read sms from phone memory"

    ''' <summary>
    ''' Reads unread messages from the phone's incoming locations, passes each to ReceiveSMS, then
    ''' deletes it from the phone.
    ''' </summary>
    Private Sub ReadSmsPhoneMemory()
        Dim varCounter As Short
        Dim arrSMSlocations() As String
        Dim Send As ListViewItem
        Dim SubSend As ListViewItem.ListViewSubItem

        ' Only Connection1 is read; nothing happens while it is disconnected.
        If Connection1.Connected = False Then Exit Sub

        LinklblReReadPhoneSms.Enabled = False

        'Show information in listbox that facility has been started
        Send = Me.lvwAppMessages.Items.Insert(0, DateTime.Now)
        SubSend = Send.SubItems.Add(LocRM.GetString("strReadMsgPhoneMem"))
        SubSend = Nothing
        Send = Nothing

        Try
            'Create array with all locations for phonememory incoming messages
            arrSMSlocations = Mobile1.MessageLocations.Split(",")
            ' A location that is not numeric throws in CType, ends the loop and is logged; later
            ' locations wait for the next read.
            For varCounter = 0 To CType(arrSMSlocations.Length - 1, Short)
                If Mobile1.ReadSMSMessage(CType(arrSMSlocations(varCounter), Integer)) Then
                    If Mobile1.MSGType = 0 Then
                        'Only read unread messages
                        ' Handled as tServer handles a new message: logged, counted, a command carried
                        ' out, or answered (or parked) as the settings say.
                        ReceiveSMS(Mobile1.MSGPhoneNumber, Mobile1.MSGText)
                        ' Deleted only after ReceiveSMS has handled it, so a read message is not
                        ' processed twice.
                        Mobile1.DeleteSMSMessage(CType(arrSMSlocations(varCounter), Integer))
                    End If
                End If
            Next

        Catch exc As System.Exception
            ErrorLogger("frmSMSReceiver_ReadSmsPhoneMemory", Err())
        Finally
            ' Re-enables the link whether or not the read succeeded.
            LinklblReReadPhoneSms.Enabled = True
        End Try
    End Sub

#End Region

#Region "Connection2 Comport"

    Private Sub btnConnect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect2.Click
        Phone2Connect()
    End Sub

    Private Sub btnDisconnect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisconnect2.Click
        Phone2Disconnect()
    End Sub

    Private Sub LinklblReadInfo2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblReadInfo2.LinkClicked
        ReadInfo2()
    End Sub

    ''' <summary>
    ''' Same as ReadInfo but for Mobile2 and the second set of labels and pictures; the SMS center
    ''' number goes to the same txtSCAddress box.
    ''' </summary>
    Private Sub ReadInfo2()
        LinklblReadInfo2.Enabled = False

        lblPhoneName2.Text = "NOKIA"
        lblModel2.Text = Mobile2.PhoneName
        lblSignal22.Text = Mobile2.SignalLevel & "%"
        lblBattery22.Text = Mobile2.BatteryLevel & "%"
        Try
            ' Same mapping as ReadInfo: level \ 20 for signal, level \ 20 + 6 for battery.
            pboSignalLevel2.Image = ImageListSignal.Images(Mobile2.SignalLevel \ 20)
            pboBatteryLevel2.Image = ImageListSignal.Images(Mobile2.BatteryLevel \ 20 + 6)
            pboPhonePic2.BackgroundImage = ImageListPhonePic.Images(MobilePhonePicture(lblModel2.Text))
        Catch exc As System.Exception
            ErrorLogger("frmSMSReceiver_ReadInfo2", Err())
        End Try
        txtSCAddress.Text = Mobile2.GetDefaultSMSCenterNumber()

        LinklblReadInfo2.Enabled = True
    End Sub

    Private Sub cboConnectionMode2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConnectionMode2.SelectedIndexChanged
        ' Keeps the work-as combo in step with the mode: modes 0 to 4 send through a phone, mode 5
        ' through Clickatell and mode 6 by email. The combo item order must match the
        ' SMSConnWorkAs values.
        Select Case cboConnectionMode2.SelectedIndex
            Case 0 To 4
                cboConn2WorkAs.SelectedIndex = clsConnection2.SMSConnWorkAs.SenderSMSphone
            Case 5
                cboConn2WorkAs.SelectedIndex = clsConnection2.SMSConnWorkAs.SenderSMSCClickatell
            Case 6
                cboConn2WorkAs.SelectedIndex = clsConnection2.SMSConnWorkAs.SenderEmail
        End Select
    End Sub


    ''' <summary>
    ''' The Comaapi32 mode shows the mail panel and forces Receiver, since that mode can only
    ''' receive; every other mode shows the phone panel.
    ''' </summary>
    Private Sub cboConnectionMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnectionMode.SelectedIndexChanged
        Select Case cboConnectionMode.SelectedIndex
            'If the connection uses MailReceiver
            Case clsConnection1.SMSConnectionMode.Comaapi32
                panPhone1.Visible = False
                panMail1.Visible = True
                'Set the dropdown to receive
                cboConn1WorkAs.SelectedIndex = clsConnection1.SMSConnWorkAs.Receiver
            Case Else
                panPhone1.Visible = True
                panMail1.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Choosing ReceiverSender while Comaapi32 is selected switches the mode to MscomLib, which
    ''' also fires the mode handler above to swap the panels back.
    ''' </summary>
    Private Sub cboConn1WorkAs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConn1WorkAs.SelectedIndexChanged
        Select Case cboConn1WorkAs.SelectedIndex
            'If the connection is also set to send
            Case clsConnection1.SMSConnWorkAs.ReceiverSender
                'And MailReceiver, which can only receive, is selected
                If cboConnectionMode.SelectedIndex = clsConnection1.SMSConnectionMode.Comaapi32 Then
                    cboConnectionMode.SelectedIndex = clsConnection1.SMSConnectionMode.MscomLib
                End If
        End Select
    End Sub

#End Region

End Class
