Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Receiving SMS and mail "

    ''' <summary>
    ''' Reads the unread messages of connection 1's phone while the sender is free, handles each
    ''' one in order and then deletes it, as ReadSmsPhoneMemory does with the stored ones.
    ''' </summary>
    Private Sub tServer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tServer.Tick
        Dim strLocations As String
        Dim strLocation As String

        If Connection1.Connected = False Or SMS.Status <> clsSMS.SMSStatus.FreeToSend Then Exit Sub

        tServer.Stop()
        Try
            strLocations = Mobile1.MessageLocations
            If strLocations <> "" Then
                For Each strLocation In strLocations.Split(",")
                    'Only read unread messages
                    If Mobile1.ReadSMSMessage(CInt(strLocation)) AndAlso Mobile1.MSGType = 0 Then
                        ReceiveSMS(Mobile1.MSGPhoneNumber, Mobile1.MSGText)
                        Mobile1.DeleteSMSMessage(CInt(strLocation))
                    End If
                Next
            End If
        Catch
            ErrorLogger("frmSMSReceiver_tServer_Tick", Err)
        End Try
        If Connection1.Connected Then tServer.Start()
    End Sub

    ''' <summary>
    ''' Fetches connection 1's POP3 mailbox (set up by PhoneConnect) and handles each mail's text
    ''' as a message from the phone number registered for the sender's address; an address that
    ''' no number has stands for itself. Each mail is deleted on the server once handled.
    ''' </summary>
    Private Sub tMailCheck_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tMailCheck.Tick
        Dim intMail As Integer
        Dim strTelNo As String

        If Connection1.Connected = False Or SMS.Status <> clsSMS.SMSStatus.FreeToSend Then Exit Sub

        tMailCheck.Stop()
        Try
            eMailReceive.Connect()
            For intMail = 1 To eMailReceive.MessageCount()
                eMailReceive.Retrieve(intMail)
                strTelNo = SMSSendPhone(eMailReceive.From)
                If strTelNo = "" Then strTelNo = eMailReceive.From
                ReceiveSMS(strTelNo, Trim(eMailReceive.Body))
                eMailReceive.Delete(intMail)
            Next
            eMailReceive.Disconnect()
        Catch
            ErrorLogger("frmSMSReceiver_tMailCheck_Tick", Err)
        End Try
        If Connection1.Connected Then tMailCheck.Start()
    End Sub

    ''' <summary>
    ''' Handles one received message: logs, counts and shows it, then carries out an admin command
    ''' (from the admin phone) or a user command, or else, working as server, answers it from the
    ''' data. The answer is sent as the send type says: always, never, or only when data was found.
    ''' </summary>
    Private Sub ReceiveSMS(ByVal strTelNo As String, ByVal strText As String)
        Dim SMS2Write As NotSentSMS
        Dim lvwSubItem As ListViewItem.ListViewSubItem

        Try
            SMS.Status = clsSMS.SMSStatus.ReceivingSMS
            SmsStatusChanged(1, 1)

            With lvwServerMonitor.Items.Insert(0, "")
                .ImageIndex = 2
                lvwSubItem = .SubItems.Add(Date.Now)
                lvwSubItem = .SubItems.Add(LocRM.GetString("strFrom") & strTelNo)
                lvwSubItem = .SubItems.Add(strText)
            End With
            UpdateSMSdata(1, strTelNo, strText)
            sStatusSMS.Received = sStatusSMS.Received + 1
            sbpReceived.Text = CStr(sStatusSMS.Received)

            If boolAdminEnabled AndAlso strTelNo = strAdminPhone AndAlso SMSControlCommand(True, strTelNo, strText) Then
                UpdateSMSdata(5, strTelNo, strText)
                sStatusSMS.Admin = sStatusSMS.Admin + 1
                sbpAdmin.Text = CStr(sStatusSMS.Admin)
            ElseIf boolUserEnabled AndAlso SMSControlCommand(False, strTelNo, strText) Then
                UpdateSMSdata(6, strTelNo, strText)
                sStatusSMS.User = sStatusSMS.User + 1
                sbpUser.Text = CStr(sStatusSMS.User)
            ElseIf SMS.WorkAsServer Then
                If SMS.Parking = True Then
                    SMS2Write.PhoneNumber = strTelNo
                    SMS2Write.Text = strText
                    SMS2Write.TextType = clsSMS.SMSTextType.DataText
                    NotSentSmsArray.Add(SMS2Write)
                    'Show statusbar text
                    sbpParked.Text = CType(NotSentSmsArray.Count, String)
                Else
                    SMS.SmsOtherEndAddress = strTelNo
                    'Only one set of sms data
                    SMS.SmsText = SMSSendData(strTelNo, strText)
                    SMS.TextType = clsSMS.SMSTextType.DataText

                    ' SMSSendData sets boolInfoReceived when it answers with the info text.
                    If boolInfoReceived Then
                        With lvwInfoMonitor.Items.Insert(0, CStr(Date.Now))
                            lvwSubItem = .SubItems.Add(strTelNo)
                            lvwSubItem = .SubItems.Add(strText)
                        End With
                        UpdateSMSdata(3, strTelNo, strText)
                        sStatusSMS.Info = sStatusSMS.Info + 1
                        sbpInfo.Text = CStr(sStatusSMS.Info)
                    End If

                    'Send Sms_Text data / SmsOtherEndAddress is destination
                    If SMS.SendType = clsSMS.SMSSendType.Allways Or _
                        (SMS.SendType = clsSMS.SMSSendType.WhenDataFound And boolInfoReceived = False) Then
                        SendSMS(1, 1)
                    End If
                End If
            End If
        Catch
            ErrorLogger("frmSMSReceiver_ReceiveSMS", Err)
        End Try

        boolInfoReceived = False
        SMS.Status = clsSMS.SMSStatus.FreeToSend
        SmsStatusChanged(1, 1)
    End Sub

    ''' <summary>
    ''' Carries out the admin (tblAdminControl) or user (tblUsersControl) rule whose start text the
    ''' message starts with: the start text, a space, then the fields separated by ";", as the
    ''' Admin and User windows' examples show. Answers (admin actions 0 to 2) and all user actions
    ''' are for the sender's own number. Returns False when no rule fits or a field is missing.
    ''' </summary>
    Private Function SMSControlCommand(ByVal boolAdmin As Boolean, ByVal strTelNo As String, ByVal strText As String) As Boolean
        Dim adapterCtrl As OleDb.OleDbDataAdapter = adapterUserCtrl
        Dim dsCtrl As DataSet = dsUserCtrl
        Dim cmdCtrl As OleDb.OleDbCommand
        Dim rowCtrl As DataRow
        Dim strFields As String
        Dim arrFields() As String
        Dim arrValues() As Object
        Dim intAction As Integer

        If boolAdmin Then
            adapterCtrl = adapterAdminCtrl
            dsCtrl = dsAdminCtrl
            adapterCtrl.SelectCommand = New OleDb.OleDbCommand("SELECT SmsStartText,[Action] FROM tblAdminControl", sqlConn)
        Else
            adapterCtrl.SelectCommand = New OleDb.OleDbCommand("SELECT SmsStartText,[Action] FROM tblUsersControl", sqlConn)
        End If

        Try
            dsCtrl.Clear()
            adapterCtrl.Fill(dsCtrl)

            For Each rowCtrl In dsCtrl.Tables(0).Rows
                If (strText & " ").StartsWith(rowCtrl.Item(0).ToString & " ", StringComparison.OrdinalIgnoreCase) Then
                    strFields = Mid(strText, rowCtrl.Item(0).ToString.Length + 2)
                    intAction = CInt(rowCtrl.Item(1))
                    If Not boolAdmin Then
                        ' Register, change name, send-to-many and delete work as the admin's add
                        ' number, change name (7), send-to-many and delete number on the sender's
                        ' number.
                        strFields = strTelNo & ";" & strFields
                        intAction = CInt(Choose(intAction + 1, 3, 7, 5, 6))
                    End If
                    arrFields = strFields.Split(";")

                    Select Case intAction
                        Case 0 'Add receive/send data
                            cmdCtrl = New OleDb.OleDbCommand("INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend) VALUES (?,?,?)", sqlConn)
                            arrValues = New Object() {strTelNo, arrFields(0), arrFields(1)}
                        Case 1 'Change receive/send data
                            cmdCtrl = New OleDb.OleDbCommand("UPDATE tblSMSRS SET SMSSend = ? WHERE TelNo = ? AND SMSRecieve = ?", sqlConn)
                            arrValues = New Object() {arrFields(1), strTelNo, arrFields(0)}
                        Case 2 'Delete receive/send data
                            cmdCtrl = New OleDb.OleDbCommand("DELETE FROM tblSMSRS WHERE TelNo = ? AND SMSRecieve = ?", sqlConn)
                            arrValues = New Object() {strTelNo, arrFields(0)}
                        Case 3 'Add phone number
                            cmdCtrl = New OleDb.OleDbCommand("INSERT INTO tblSMSTelNo (TelNo,Name) VALUES (?,?)", sqlConn)
                            arrValues = New Object() {arrFields(0), arrFields(1)}
                        Case 4 'Change authorization
                            cmdCtrl = New OleDb.OleDbCommand("UPDATE tblSMSTelNo SET Authorized = ? WHERE TelNo = ?", sqlConn)
                            arrValues = New Object() {Trim(arrFields(1)) = "1", arrFields(0)}
                        Case 5 'Change send to many
                            cmdCtrl = New OleDb.OleDbCommand("UPDATE tblSMSTelNo SET SMS2Meny = ? WHERE TelNo = ?", sqlConn)
                            arrValues = New Object() {Trim(arrFields(1)) = "1", arrFields(0)}
                        Case 6 'Delete phone number
                            cmdCtrl = New OleDb.OleDbCommand("DELETE FROM tblSMSTelNo WHERE TelNo = ?", sqlConn)
                            arrValues = New Object() {arrFields(0)}
                        Case 7 'Change my name
                            cmdCtrl = New OleDb.OleDbCommand("UPDATE tblSMSTelNo SET Name = ? WHERE TelNo = ?", sqlConn)
                            arrValues = New Object() {arrFields(1), arrFields(0)}
                        Case Else
                            Return False
                    End Select

                    For Each objValue As Object In arrValues
                        If TypeOf objValue Is String Then objValue = Trim(objValue)
                        cmdCtrl.Parameters.AddWithValue("?", objValue)
                    Next
                    sqlConn.Open()
                    cmdCtrl.ExecuteNonQuery()
                    Return True
                End If
            Next
        Catch
            ErrorLogger("frmSMSReceiver_SMSControlCommand", Err)
        Finally
            sqlConn.Close()
        End Try
        Return False
    End Function

#End Region

End Class
