' Opens, closes and sends through the form's second connection, which works as a phone on a COM
' port, a Clickatell internet gateway or an SMTP mail sender, depending on the index chosen in
' cboConn2WorkAs. Phone2Connect checks the inputs for the chosen mode, opens the channel, records
' its settings and locks the connection controls; Phone2Disconnect undoes this and always unlocks
' the controls. SendSMS reads the shared SMS object, tries the first connection and then the
' second, and records the result in the monitor list, the status counters and the parked list.
' Connection1.Connected and Connection2.Connected decide which channels SendSMS uses. Option
' Compare Text makes the string comparisons and InStr calls in this file ignore case.
Option Compare Text

Imports MailReceiver
Imports iNetConn
Imports Oxygen

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

    'Mobile 1

    'Mobile 2

    'Clickatell SMS Gateway

    'Arraylist to contain not sent SMS

    Private Sub Phone2Connect()
        With ProgressBar1
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With

        ' Each case sets this flag, and the block after End Select uses it alone to lock or unlock
        ' the controls. Exit Select skips the rest of a case and goes straight to that block.
        Dim bOpened As Boolean = False

        Try
            Select Case cboConn2WorkAs.SelectedIndex
                ' Index 0 means no mode is chosen. Nothing is opened, so the connection is
                ' reported as failed to open.
                Case 0 ' if no select was made                                
                    lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strSelJob2"))
                    bOpened = False
                    Exit Select
                Case 1 ' if SMSphone was selected
                    ' The port box must hold a number before it is given to Mobile2.ComNumber. A
                    ' blank or text entry stops here without touching the phone.
                    If IsNumeric(txtPort2.Text) = False Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strEnterValCom"))
                        bOpened = False
                        Exit Select
                    End If
                    ProgressBar1.Value = 25
                    With Mobile2
                        .AutoDeleteMessages = Connection2.Phone_AutoDeleteMsg
                        .AutoDeleteReports = True
                        .ConnectionWaitTime = Connection2.Phone_ConnWaitTime
                    End With
                    ' Any earlier session on Mobile2 is closed before the port and mode are
                    ' reassigned and Open is called.
                    Mobile2.Close()
                    Mobile2.ComNumber = txtPort2.Text
                    Mobile2.ConnectionMode = cboConnectionMode2.SelectedIndex
                    ' Both buttons stay disabled while the phone opens. The block after End Select
                    ' re-enables them to match the outcome.
                    btnConnect2.Enabled = False
                    btnDisconnect2.Enabled = False

                    ProgressBar1.Value = 50
                    If Mobile2.Open = True Then
                        ' The phone's default service centre number is stored in SMS.SCAddress and
                        ' written back to Mobile2, so later sends use the number the device
                        ' reports.
                        Dim sSMSC As String = Mobile2.GetDefaultSMSCenterNumber
                        SMS.SCAddress = sSMSC
                        Mobile2.SMSCenterNumber = SMS.SCAddress
                        ReadInfo2()
                        LinklblReadInfo2.Enabled = True
                        ' Phone_TimerCheck is multiplied into milliseconds for the timer, so a
                        ' value of 5 gives an Interval of 5000.
                        tServer2.Interval = Connection2.Phone_TimerCheck * 1000
                        tServer2.Start()
                        ProgressBar1.Value = 75
                        bOpened = True
                    Else 'if connection 2 was not opened in the right way
                        LinklblReadInfo2.Enabled = False
                        ' On a failed Open, the phone's last connection error goes to MobileError,
                        ' and the info link stays disabled.
                        MobileError(Mobile2.LastConnectionError)
                        bOpened = False
                        Exit Select
                    End If

                Case 2 'if SMSgateway internet
                    ' All four gateway fields must be filled in. Under Option Compare Text, a
                    ' field counts as missing only when it is empty.
                    If txtApiId.Text = "" Or txtAccount.Text = "" _
                    Or txtPassword.Text = "" Or txtFrom.Text = "" Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strEnterMissInfo"))
                        bOpened = False
                        Exit Select
                    End If

                    InetConnection.SetGlobalOnline()
                    InetConnection.Dial(Me.Handle.ToInt32, txtMailServerName.Text, CType(-32768, iNetConn.DialsFlags), False)
                    InetConnection.Refresh()

                    ' The Refresh call just before this updates IsConnected, and that value
                    ' decides whether the dial-up worked. Without a link, no gateway login is
                    ' tried.
                    If InetConnection.IsConnected = False Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strConnToInt"))
                        bOpened = False
                        Exit Select
                    Else
                        ' Unlike the phone timer value, SMS.InternetTimerCheck is used as the
                        ' Interval as it is, with no scaling.
                        tInetConn.Interval = SMS.InternetTimerCheck
                        tInetConn.Start()
                    End If

                    ' If Authenticate throws, the error code and description are logged, and the
                    ' SessionID test below still decides the outcome.
                    Try
                        SessionID = oSMSC.Authenticate(txtApiId.Text, txtAccount.Text, txtPassword.Text, True)
                    Catch ex As Exception
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClickLogErr") & oSMSC.smsERROR & "-" & oSMSC.smsERROR_DESC)
                    End Try

                    ' The login counts as good only when the reply contains "OK" in any letter
                    ' case. InStr returns 0 when the text is missing, and the mode then fails to
                    ' open.
                    If InStr(SessionID, "OK") = 0 Then
                        bOpened = False
                        Exit Select
                    End If

                    strSmscBalance = oSMSC.QueryBalance()
                    ' This first reading is the baseline that SendSMS compares against after each
                    ' gateway send, so it has to be taken before any message goes out. A
                    ' non-numeric reply throws into the outer handler, which closes the connection
                    ' again.
                    intSmscOldBalance = strSmscBalance
                    lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClickatellCredLeft") & strSmscBalance)
                    Dim sPingResult As String = oSMSC.Ping()
                    ' The ping result is only logged. A failed ping does not stop the connection
                    ' from counting as opened.
                    If InStr(sPingResult, "OK") = 0 Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strPingErr"))
                    Else
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strPingOk"))
                    End If

                    ' Image 0 marks an open connection and image 1 a closed one, in both methods.
                    ' The settings panel is disabled so the values saved by
                    ' WritteConnection2SmscValues stay in use.
                    pboConn2.Image = ImageList1.Images(0)
                    panSMSC.Enabled = False
                    WritteConnection2SmscValues()
                    bOpened = True
                    ProgressBar1.Value = 75

                Case 3 'if mail server
                    ' The mail mode needs the server name, SMTP server, subject and sender. The
                    ' server name box is also passed to Dial in both internet modes.
                    If txtMailServerName.Text = "" Or txtMailSmtpServer.Text = "" _
               Or txtMailSubject.Text = "" Or txtMailFrom.Text = "" Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strEnterMissInfo"))
                        bOpened = False
                        Exit Select
                    End If

                    InetConnection.SetGlobalOnline()
                    InetConnection.Dial(Me.Handle.ToInt32, txtMailServerName.Text, CType(-32768, iNetConn.DialsFlags), False)
                    InetConnection.Refresh()

                    If InetConnection.IsConnected = False Then
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strConnToInt"))
                        bOpened = False
                        Exit Select
                    End If

                    tInetConn.Interval = SMS.InternetTimerCheck
                    tInetConn.Start()

                    pboConn2.Image = ImageList1.Images(0)
                    ' The mail panel is locked while connected, so the saved Connection2 mail
                    ' values cannot change. Phone2Disconnect unlocks it again.
                    panMail2.Enabled = False
                    WritteConnection2MailValues()
                    tInetConn.Start()
                    bOpened = True
                    ProgressBar1.Value = 75
            End Select

            ' This shared block handles the outcome of every mode. Disabling cboConn2WorkAs keeps
            ' the selected index fixed, and Phone2Disconnect relies on that index to know what to
            ' close.
            If bOpened = True Then
                pboConn2.Image = ImageList1.Images(0)
                WritteConnection2Values()
                Connection2.Connected = True
                'then set properties to open
                cboConn2WorkAs.Enabled = False
                cboConnectionMode2.Enabled = False
                btnConnect2.Enabled = False
                btnDisconnect2.Enabled = True
                txtPort2.Enabled = False
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strOpenedConn2"))
            Else
                pboConn2.Image = ImageList1.Images(1)
                cboConn2WorkAs.Enabled = True
                cboConnectionMode2.Enabled = True
                btnConnect2.Enabled = True
                btnDisconnect2.Enabled = False
                txtPort2.Enabled = True
                Connection2.Connected = False
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strConn2FailedToOpen"))
            End If
        Catch
            ' An exception skips the control update above, so what the failing case opened or
            ' started is closed again and the settings unlocked, as on a disconnect.
            ErrorLogger("frmSMSReceiver_Phone2Connect", Err())
            ' Phone2Disconnect also resets the buttons, the combos and Connection2.Connected. The
            ' progress bar is then hidden below either way.
            Phone2Disconnect()
        End Try
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub

    Private Sub Phone2Disconnect()

        With ProgressBar1
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With
        Try
            ' The phone is closed whenever Mobile2 is not already closed, whatever mode is
            ' selected now.
            If Mobile2.State <> Oxygen.TMState.msClosed Then
                tServer2.Stop()
                Mobile2.Close()
                ProgressBar1.Value = 50
                pboConn2.Image = ImageList1.Images(1)
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClosedConn2"))
                LinklblReadInfo2.Enabled = False
                ClearAllFields2()
            End If

            If cboConn2WorkAs.SelectedIndex = 2 Then
                ' And binds tighter than Or, so this reads as "not connected, or connected with
                ' mode index 4 or lower". The dial-up link is kept only when Connection1 is
                ' connected with a mode index above 4.
                If Connection1.Connected = False Or Connection1.Connected = True And cboConnectionMode.SelectedIndex <= 4 Then
                    tInetConn.Stop()
                    InetConnection.HangUp()
                    InetConnection.Refresh()
                End If
                ProgressBar1.Value = 50
                pboConn2.Image = ImageList1.Images(1)
                panSMSC.Enabled = True
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClosedConn2"))
                LinklblReadInfo2.Enabled = False
                ClearAllFields2()
            End If
            ' This is the mail counterpart of the gateway branch above. It uses the same hang-up
            ' rule and unlocks the mail panel instead of the gateway panel.
            If cboConn2WorkAs.SelectedIndex = 3 Then
                If Connection1.Connected = False Or Connection1.Connected = True And cboConnectionMode.SelectedIndex <= 4 Then
                    tInetConn.Stop()
                    InetConnection.HangUp()
                    InetConnection.Refresh()
                End If
                ProgressBar1.Value = 50
                pboConn2.Image = ImageList1.Images(1)
                panMail2.Enabled = True
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClosedConn2"))
                LinklblReadInfo2.Enabled = False
                ClearAllFields2()
            End If
        Catch
            ErrorLogger("frmSMSReceiver_Phone2Disconnect", Err())
        End Try
        ' These lines run after the Try block, so the controls are unlocked and the connection
        ' marked closed even when closing threw.
        btnConnect2.Enabled = True
        btnDisconnect2.Enabled = False
        cboConnectionMode2.Enabled = True
        cboConn2WorkAs.Enabled = True
        txtPort2.Enabled = True
        Connection2.Connected = False
        With ProgressBar1
            .Value = 100
            .Visible = False
        End With
    End Sub


    'SMS Counters
    Private Sub SendSMS(Optional ByVal iCurrent As Integer = 1, Optional ByVal iAll As Integer = 1)

        ' SendSMS marks the shared SMS as busy and reports progress as iCurrent of iAll. Every
        ' exit path below resets it to FreeToSend and reports 1 of 1.
        SMS.Status = clsSMS.SMSStatus.SendingSMS

        SmsStatusChanged(iCurrent, iAll)

        'Check so that there is a Phone Number and a Message to send
        If SMS.SmsOtherEndAddress = "" Or SMS.SmsText = "" Then
            SMS.Status = clsSMS.SMSStatus.FreeToSend
            SmsStatusChanged(1, 1)
            Exit Sub
        End If

        ' bSend starts False and is shared by both phone connections. BoolSent becomes True if any
        ' channel below succeeds.
        Dim BoolSent As Boolean = False    'this variable will get a true value 
        Dim bSend As Boolean    'this variable will be returning the send status value from COM API  1 -OK

        Try
            'Check if first connection is open, and
            'if the first connection is found to be open send the SMS  
            If Connection1.Connected = True Then
                Select Case Connection1.ConnWorkAs
                    ' A connection that only receives sends nothing, so BoolSent stays as it is.
                    Case clsConnection1.SMSConnWorkAs.Receiver
                        'user has selected work as read only(this means no sending possible)
                    Case clsConnection1.SMSConnWorkAs.ReceiverSender
                        Select Case SMS.Action
                            Case clsSMS.SMSAction.SendTextMessage
                                'If the user wants to send text messages
                                If SMS.SmsText.Length <= 70 Then
                                    bSend = Mobile1.SendSMSMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode, "")
                                Else
                                    bSend = Mobile1.SendConcatenatedSMSMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode)
                                End If

                            Case clsSMS.SMSAction.SendNewsFlashMessage
                                'If the user wants to send a newsflash type of message
                                bSend = Mobile1.SendNewsFlashMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode)
                        End Select

                        'in any other case of result execute the following code
                        If bSend = True Then
                            BoolSent = True 'sending SMS was a success
                        End If
                End Select 'End Select Connection1.ConnWorkAs
            End If 'End Connection1.Connected

            ' Connection2 is tried even when Connection1 has already sent. With both connections
            ' open, the same message goes out twice, and it counts as sent if either channel
            ' succeeds.
            If Connection2.Connected = True Then
                Select Case Connection2.ConnWorkAs
                    Case clsConnection2.SMSConnWorkAs.SenderSMSphone
                        'If the user selected to send SMS via SMSphone 
                        If InStr(SMS.SmsOtherEndAddress, "@") > 0 Then
                            SMS.SmsOtherEndAddress = SMSSendPhone(SMS.SmsOtherEndAddress)
                        End If
                        Select Case SMS.Action
                            Case clsSMS.SMSAction.SendTextMessage
                                'If the user wants to send text messages
                                If SMS.SmsText.Length <= 70 Then
                                    bSend = Mobile2.SendSMSMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode, "")
                                Else
                                    bSend = Mobile2.SendConcatenatedSMSMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode)
                                End If

                            Case clsSMS.SMSAction.SendNewsFlashMessage
                                'If the user wants to send a newsflash type of message
                                bSend = Mobile2.SendNewsFlashMessage(SMS.SmsOtherEndAddress, SMS.SmsText, SMS.Validity, False, SMS.TypeUnicode)
                        End Select

                        'in any other case of result execute the following code
                        If bSend = True Then
                            BoolSent = True 'sending SMS was a success
                        End If

                    Case clsConnection2.SMSConnWorkAs.SenderSMSCClickatell
                        'If the user selected to send SMS via the clickatell Gateway
                        If InStr(SMS.SmsOtherEndAddress, "@") > 0 Then
                            SMS.SmsOtherEndAddress = SMSSendPhone(SMS.SmsOtherEndAddress)
                        End If
                        oSMSC.smsUNICODE = SMS.TypeUnicode
                        oSMSC.smsFROM = Connection2.SmscFrom
                        Select Case SMS.Action
                            Case clsSMS.SMSAction.SendTextMessage
                                'If the user wants to send text messages
                                oSMSC.smsMSG_TYPE = 0
                                ' The concat setting follows the text length. For example, 100
                                ' characters give 2, and 210 give 3. From 211 characters on, no
                                ' case matches, and smsCONCAT keeps whatever value it held before.
                                Select Case SMS.SmsText.Length
                                    Case 1 To 70
                                        oSMSC.smsCONCAT = 0
                                    Case 71 To 140
                                        oSMSC.smsCONCAT = 2
                                    Case 141 To 210
                                        oSMSC.smsCONCAT = 3
                                End Select

                            Case clsSMS.SMSAction.SendNewsFlashMessage
                                'If the user wants to send a newsflash type of message
                                oSMSC.smsMSG_TYPE = 1
                        End Select

                        ' A failed SendMsg is only logged here. Whether the message was sent is
                        ' decided afterwards from the balance.
                        Try
                            oSMSC.SendMsg(True, oSMSC.EncodeToUnicode(SMS.SmsText), ConvertToInt(SMS.SmsOtherEndAddress))
                        Catch
                            lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClickatellSMSsendErr") & oSMSC.smsERROR & "-" & oSMSC.smsERROR_DESC)
                        End Try

                        strSmscBalance = oSMSC.QueryBalance()
                        ' This assignment converts the reply to a number. A non-numeric reply
                        ' throws into the outer Catch, which parks the message.
                        intSmscNewBalance = strSmscBalance
                        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClickatellCredLeft") & strSmscBalance)

                        ' A send counts as good when the new balance is above zero and differs
                        ' from the previous reading. For example, old 50 and new 49 means sent,
                        ' while new 50 means failed. The new reading then becomes the baseline for
                        ' the next send.
                        If intSmscNewBalance > 0 Then
                            If intSmscNewBalance <> intSmscOldBalance Then
                                BoolSent = True 'sending SMS was a success
                            End If
                        End If
                        intSmscOldBalance = intSmscNewBalance

                    Case clsConnection2.SMSConnWorkAs.SenderEmail
                        'If the user selected to send SMS via email
                        If InStr(SMS.SmsOtherEndAddress, "@") = 0 Then
                            SMS.SmsOtherEndAddress = SMSSendEmail(SMS.SmsOtherEndAddress)
                        End If
                        ' SmtpServer is a shared static setting on System.Web.Mail.SmtpMail, so it
                        ' is set again before every send from the stored Connection2 value.
                        System.Web.Mail.SmtpMail.SmtpServer = Connection2.MailSmtpServer
                        eMailSend.From = Connection2.MailFrom
                        eMailSend.Subject = Connection2.MailSubject
                        eMailSend.To = SMS.SmsOtherEndAddress
                        eMailSend.BodyFormat = System.Web.Mail.MailFormat.Text
                        eMailSend.Body = SMS.SmsText
                        Try
                            System.Web.Mail.SmtpMail.Send(eMailSend)
                            BoolSent = True 'sending SMS was a success
                        Catch
                            BoolSent = False 'sending SMS was a failure
                            ErrorLogger("frmSMSReceiver_SendSMS", Err())
                        End Try
                End Select 'End Select Connection2.ConnWorkAs
            End If 'End Connection2.Connected 

        Catch
            ' An exception anywhere above parks the message (when parking is on) and leaves. On this path
            ' the failed counter, the red monitor row and UpdateSMSdata are all skipped.
            Dim Notsent As New NotSentSMS
            Notsent.Time = Date.Now.ToOADate
            Notsent.Text = SMS.SmsText
            Notsent.PhoneNumber = SMS.SmsOtherEndAddress
            Notsent.TextType = clsSMS.SMSTextType.OriginalText

            ' The message is added to the parked list only when SMS.Parking is on. The status bar
            ' count is refreshed either way.
            If SMS.Parking Then NotSentSmsArray.Add(Notsent)
            sbpParked.Text = NotSentSmsArray.Count

            ErrorLogger("frmSMSReceiver_SendSMS", Err())
            boolInfoReceived = False
            SMS.Status = clsSMS.SMSStatus.FreeToSend
            SmsStatusChanged(1, 1)
            Exit Sub
        End Try

        If BoolSent = True Then
            Dim lvwSubItem As System.Windows.Forms.ListViewItem.ListViewSubItem
            With lvwServerMonitor.Items.Insert(0, "")
                ' The sub-item colours only take effect when UseItemStyleForSubItems is False.
                ' Blue marks a sent message here, and red marks a failed one below.
                .UseItemStyleForSubItems = False
                .ImageIndex = 3
                lvwSubItem = .SubItems.Add(Date.Now)
                lvwSubItem = .SubItems.Add(LocRM.GetString("strTo") & SMS.SmsOtherEndAddress)
                lvwSubItem.ForeColor = Color.Blue
                lvwSubItem = .SubItems.Add(SMS.SmsText)
                lvwSubItem.ForeColor = Color.Blue
            End With

            ' Code 2 is passed for a sent message, and code 4 in the failure branch below.
            UpdateSMSdata(2, SMS.SmsOtherEndAddress, SMS.SmsText)

            sStatusSMS.Sent = sStatusSMS.Sent + 1
            sbpSMSstatus.Text = LocRM.GetString("strSmsSent")
            sbpSent.Text = CStr(sStatusSMS.Sent)

        Else
            Dim lvwSubItem As System.Windows.Forms.ListViewItem.ListViewSubItem
            With lvwServerMonitor.Items.Insert(0, "")
                .UseItemStyleForSubItems = False
                .ImageIndex = 3
                lvwSubItem = .SubItems.Add(Date.Now)
                lvwSubItem = .SubItems.Add(LocRM.GetString("strTo") & SMS.SmsOtherEndAddress)
                lvwSubItem.ForeColor = Color.Red
                lvwSubItem = .SubItems.Add(SMS.SmsText)
                lvwSubItem.ForeColor = Color.Red
            End With

            UpdateSMSdata(4, SMS.SmsOtherEndAddress, SMS.SmsText)

            sStatusSMS.Failed = sStatusSMS.Failed + 1
            sbpSMSstatus.Text = LocRM.GetString("strSmsFailed")
            sbpFailed.Text = CStr(sStatusSMS.Failed)


            ' This parked entry leaves TextType unset, whereas the entry built in the Catch path
            ' sets OriginalText.
            Dim Notsent As New NotSentSMS
            Notsent.Time = Date.Now.ToOADate
            Notsent.Text = SMS.SmsText
            Notsent.PhoneNumber = SMS.SmsOtherEndAddress

            If SMS.Parking Then NotSentSmsArray.Add(Notsent)
            sbpParked.Text = NotSentSmsArray.Count


            lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strSendingMsgFailed"))
        End If

        ' The flags are reset so the next call starts clean. The status goes back to FreeToSend,
        ' and SmsStatusChanged(1, 1) reports the idle state.
        BoolSent = False    'returnning back to the first value
        boolInfoReceived = False
        SMS.Status = clsSMS.SMSStatus.FreeToSend
        SmsStatusChanged(1, 1)


    End Sub


End Class
