' Event handlers and helpers of the main SMS form move settings between the Connection1,
' Connection2 and SMS objects and the form's controls, send or park a typed SMS, maintain the
' message lists and status-bar counters, and guard window restoring with a password. On Load the
' form reads saved settings into those objects, copies them to the controls, optionally asks for a
' password, builds the database connection, auto-connects the phones and starts timers. On
' Closing, ExitCleanout stops and releases all of this. Each logged event inserts a row at index 0
' of lvwAppMessages, so the newest entry is on top, and Option Compare Text makes every String "="
' here case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Threading
Imports MailReceiver

Partial Public Class frmSMSReciever
	Inherits System.Windows.Forms.Form

#Region "Connection2 change"
    ''' <summary>
    ''' Shows one of three settings panels for the chosen second-connection role and keeps
    ''' cboConnectionMode2 consistent with it. Indexes 2 and 3 force the mode to 5 and 6, and index
    ''' 1 pushes any mode of 5 or more back to 0. For example, choosing role 1 while the mode is 6
    ''' resets the mode to 0. Any index not listed (such as -1) changes nothing.
    ''' </summary>
    Private Sub cboConn2WorkAs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConn2WorkAs.SelectedIndexChanged
        Select Case cboConn2WorkAs.SelectedIndex
            Case 0
                panPhone2.Visible = True
                panSMSC.Visible = False
                panMail2.Visible = False
            Case 1
                panPhone2.Visible = True
                panSMSC.Visible = False
                panMail2.Visible = False
                ' Modes 5 and up are only valid for roles 2 and 3, so role 1 must not keep them.
                If cboConnectionMode2.SelectedIndex >= 5 Then
                    'OsiguraJ da se ne moze stisnuti SMSC ili Mail protocol
                    cboConnectionMode2.SelectedIndex = 0
                End If
            Case 2
                panPhone2.Visible = False
                panSMSC.Visible = True
                panMail2.Visible = False
                'ovo je ustvari prisila
                cboConnectionMode2.SelectedIndex = 5
            Case 3
                panPhone2.Visible = False
                panSMSC.Visible = False
                panMail2.Visible = True
                'ovo je ustvari prisila
                cboConnectionMode2.SelectedIndex = 6
        End Select
    End Sub
#End Region

#Region "Connection Value Handling"

    ''' <summary>
    ''' Copies Connection1's mail (POP3) settings into their text boxes. WritteConnection1MailValues
    ''' is its counterpart.
    ''' </summary>
    Private Sub ReadConnection1MailValues()
        txtMailServerName2.Text = Connection1.MailConnName
        txtPop3ServerName.Text = Connection1.MailPop3Server
        txtPop3ServerPort.Text = Connection1.MailPop3Port
        txtPop3ServerUserName.Text = Connection1.MailPop3UserName
        txtPop3ServerPassword.Text = Connection1.MailPop3Password
    End Sub

    ''' <summary>
    ''' Fills the second-connection controls from Connection2. ConnWorkAs is assigned after
    ''' ConnectionMode so that the SelectedIndexChanged handler of cboConn2WorkAs runs last and can
    ''' override the mode. For example, a stored role 2 forces the mode to 5, whatever was read just
    ''' before. That handler only fires when the index actually changes.
    ''' </summary>
    Private Sub ReadConnection2Values()
        txtPort2.Text = Connection2.ComPort
        cboConnectionMode2.SelectedIndex = Connection2.ConnectionMode
        cboConn2WorkAs.SelectedIndex = Connection2.ConnWorkAs
        'SmsCenter
        txtApiId.Text = Connection2.SmscApiID
        txtAccount.Text = Connection2.SmscAccount
        txtPassword.Text = Connection2.SmscPassword
        txtFrom.Text = Connection2.SmscFrom
        'Mail
        txtMailServerName.Text = Connection2.MailConnName
        txtMailSmtpServer.Text = Connection2.MailSmtpServer
        txtMailSubject.Text = Connection2.MailSubject
        txtMailFrom.Text = Connection2.MailFrom
    End Sub

    ''' <summary>
    ''' Stores the port, mode and role of the second connection from the controls. The SMSC and mail
    ''' fields are written by the two separate methods below.
    ''' </summary>
    Private Sub WritteConnection2Values()
        Connection2.ComPort = txtPort2.Text
        Connection2.ConnectionMode = cboConnectionMode2.SelectedIndex
        Connection2.ConnWorkAs = cboConn2WorkAs.SelectedIndex
    End Sub

    ''' <summary>
    ''' Writes the SMS-centre text boxes back into Connection2, the reverse of the SmsCenter part of
    ''' ReadConnection2Values.
    ''' </summary>
    Private Sub WritteConnection2SmscValues()
        Connection2.SmscApiID = txtApiId.Text
        Connection2.SmscAccount = txtAccount.Text
        Connection2.SmscPassword = txtPassword.Text
        Connection2.SmscFrom = txtFrom.Text
    End Sub

    ''' <summary>
    ''' Writes the second connection's mail (SMTP) fields back into Connection2, the reverse of the
    ''' Mail part of ReadConnection2Values.
    ''' </summary>
    Private Sub WritteConnection2MailValues()
        Connection2.MailConnName = txtMailServerName.Text
        Connection2.MailSmtpServer = txtMailSmtpServer.Text
        Connection2.MailSubject = txtMailSubject.Text
        Connection2.MailFrom = txtMailFrom.Text
    End Sub

    ''' <summary>
    ''' Writes the POP3 text boxes back into Connection1, mirroring ReadConnection1MailValues field
    ''' for field.
    ''' </summary>
    Private Sub WritteConnection1MailValues()
        Connection1.MailConnName = txtMailServerName2.Text

        Connection1.MailPop3Server = txtPop3ServerName.Text
        Connection1.MailPop3Port = txtPop3ServerPort.Text
        Connection1.MailPop3UserName = txtPop3ServerUserName.Text
        Connection1.MailPop3Password = txtPop3ServerPassword.Text
    End Sub

#End Region

#Region "SMS value change handling"
    ''' <summary>
    ''' SelectedIndexChanged also fires when ReadSmsValues sets the index, so loading writes the
    ''' same value straight back into SMS.
    ''' </summary>
    Private Sub cboAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAction.SelectedIndexChanged
        SMS.Action = cboAction.SelectedIndex
    End Sub

    Private Sub cboSendType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSendType.SelectedIndexChanged
        SMS.SendType = cboSendType.SelectedIndex
    End Sub

    Private Sub chkAuthorizationRequired_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAuthorizationRequired.CheckedChanged
        SMS.AuthorizationRequired = chkAuthorizationRequired.Checked
    End Sub

    Private Sub chkCreditsRequired_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCreditsRequired.CheckedChanged
        SMS.CreditsRequired = chkCreditsRequired.Checked
    End Sub

    ''' <summary>
    ''' Handles Click, not CheckedChanged. Setting Checked from ReadSmsValues during Load therefore
    ''' neither changes SMS nor logs a message. Only a user click does both.
    ''' </summary>
    Private Sub chkWorkAsServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWorkAsServer.Click
        '' code added 12012006 Information about Server mode chage
        SMS.WorkAsServer = chkWorkAsServer.Checked

        ' Logs the new server state as a localized message under the current time.
        Select Case SMS.WorkAsServer
            Case Is = False
                Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
                Dim subItem As ListViewItem.ListViewSubItem = itmLvw.SubItems.Add(LocRM.GetString("strRunAsServerOff"))
                subItem = Nothing
                itmLvw = Nothing
            Case Is = True
                Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
                Dim subItem As ListViewItem.ListViewSubItem = itmLvw.SubItems.Add(LocRM.GetString("strRunAsServerOn"))
                subItem = Nothing
                itmLvw = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Turns SMS parking on or off. This starts or stops the tNotSentSms timer and logs the change.
    ''' Because loading sets Checked without raising Click, frmSMSReciever_Load starts the timer
    ''' itself when SMS.Parking is already on.
    ''' </summary>
    Private Sub chkSmsParking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSmsParking.Click
        SMS.Parking = chkSmsParking.Checked

        Select Case SMS.Parking
            Case Is = False
                tNotSentSms.Stop()
                Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
                Dim subItem As ListViewItem.ListViewSubItem = itmLvw.SubItems.Add(LocRM.GetString("strSmsParkingOff"))
                subItem = Nothing
                itmLvw = Nothing
            Case Is = True
                tNotSentSms.Start()
                Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
                Dim subItem As ListViewItem.ListViewSubItem = itmLvw.SubItems.Add(LocRM.GetString("strSmsParkingOn"))
                subItem = Nothing
                itmLvw = Nothing
        End Select
    End Sub

	''' <summary>
	''' Reacts only to Click on the spinner. Convert.ToInt16 requires the value to fit in Int16;
	''' otherwise it throws.
	''' </summary>
	Private Sub numValidity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numValidity.Click
        SMS.Validity = Convert.ToInt16(numValidity.Value)
    End Sub

#End Region

#Region "Sending SMS button click"
    ''' <summary>
    ''' Validates the number and text, then either parks the SMS or sends it. The form fields and
    ''' SMS fields are cleared afterwards either way.
    ''' </summary>
    Private Sub btnSendSMS_Click(ByVal sender As System.Object, _
                 ByVal e As System.EventArgs) Handles btnSendSMS.Click

        Dim subItem As ListViewItem.ListViewSubItem

        'Verify the fields u have filled out
        If txtTekst.Text = "" Or txtOtherEndAddress.Text = "" Then
            Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
            subItem = itmLvw.SubItems.Add(LocRM.GetString("strSomeNeededBlank"))
            subItem = Nothing
            itmLvw = Nothing
        Else
            'Update the Class with the values of last sms obtained
            SMS.SmsOtherEndAddress = txtOtherEndAddress.Text
            SMS.SmsText = txtTekst.Text

            Try
                ' Parking applies only while parking is on and the sender is not in the FreeToSend
                ' state. Otherwise the message goes straight to SendSMS.
                If SMS.Parking AndAlso SMS.Status <> clsSMS.SMSStatus.FreeToSend Then
                    'Add To SMS Parking Array
                    Dim parkedsms As NotSentSMS

                    Dim curTime As Date = Date.Now()
                    ' The parked time is stored as an OLE Automation date, a Double counting days
                    ' from 30 December 1899.
                    parkedsms.Time = curTime.ToOADate()
                    parkedsms.Text = SMS.SmsText
                    parkedsms.PhoneNumber = SMS.SmsOtherEndAddress
                    NotSentSmsArray.Add(parkedsms)

                    'Reset Class nad tekst
                    SMS.SmsOtherEndAddress = ""
                    SMS.SmsText = ""

                    txtOtherEndAddress.Text = ""
                    txtTekst.Text = ""

                    ' Returning here skips SendSMS, so a parked message is never also sent
                    ' immediately.
                    Exit Sub 'Go to End
                End If
            Catch
                'Error Controller:
                Call ErrorLogger("frmSMSReceiver_btnSendSMS_Click", Err)
            End Try

            'ova fora je povezana su event-om SmsStatusChange().
            SendSMS(1, 1)

            'Reset Class nad tekst
            SMS.SmsOtherEndAddress = ""
            SMS.SmsText = ""

            txtOtherEndAddress.Text = ""
            txtTekst.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Forwards the click to SendSMS2Meny and does nothing else.
    ''' </summary>
    Private Sub btnSendSMS2Meny_Click(ByVal sender As System.Object, _
                 ByVal e As System.EventArgs) Handles btnSendSMS2Meny.Click

        SendSMS2Meny()

    End Sub
#End Region

#Region "ReadValues"
    ''' <summary>
    ''' Copies every SMS setting into its control. Setting each index or check state may raise that
    ''' control's change handler. numValidity.Value requires SMS.Validity to lie within the
    ''' spinner's Minimum and Maximum, or the assignment throws.
    ''' </summary>
    Private Sub ReadSmsValues()
        cboAction.SelectedIndex = SMS.Action
        cboSendType.SelectedIndex = SMS.SendType
        numValidity.Value = SMS.Validity
        chkAuthorizationRequired.Checked = SMS.AuthorizationRequired
        chkCreditsRequired.Checked = SMS.CreditsRequired
        chkWorkAsServer.Checked = SMS.WorkAsServer
        chkUnicode.Checked = SMS.TypeUnicode
        chkSmsParking.Checked = SMS.Parking
    End Sub

    Private Sub LinklblReReadPhoneSms_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblReReadPhoneSms.LinkClicked
        ReadSmsPhoneMemory()
    End Sub

    ''' <summary>
    ''' Opens the preset dialog modally. Its text replaces txtTekst only when the dialog returns OK.
    ''' </summary>
    Private Sub LinklblPresetMsg_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblPresetMsg.LinkClicked
        Dim PresetSMS As New frmPresetSMS()
        PresetSMS.ShowDialog()
        Dim presetResult As System.Windows.Forms.DialogResult = PresetSMS.DialogResult
        If presetResult = DialogResult.OK Then txtTekst.Text = PresetSMS.txtMsg.Text
    End Sub
#End Region

#Region ""
    Private Sub mnuAppRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppRemoveAll.Click
        lvwAppMessages.Items.Clear()
    End Sub

    ''' <summary>
    ''' Removes all selected rows. The count is read once when the loop starts, and each removal
    ''' shifts the rest of the selection down, so index 0 is always the next one. For example, with
    ''' 3 selected rows the loop runs 3 times, each time removing the current first row.
    ''' </summary>
    Private Sub mnuAppRemoveSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppRemoveSel.Click
        Dim intLoop As Integer

        If lvwAppMessages.SelectedItems.Count > 0 Then
            For intLoop = 0 To lvwAppMessages.SelectedItems.Count - 1
                lvwAppMessages.SelectedItems(0).Remove()
            Next
        End If
    End Sub

    Private Sub mnuInfoRemoveSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfoRemoveSel.Click
        Dim intLoop As Integer

        If lvwInfoMonitor.SelectedItems.Count > 0 Then
            For intLoop = 0 To lvwInfoMonitor.SelectedItems.Count - 1
                lvwInfoMonitor.SelectedItems(0).Remove()
            Next
        End If
    End Sub

    Private Sub mnuInfoRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInfoRemoveAll.Click
        lvwInfoMonitor.Items.Clear()
    End Sub

    Private Sub mnuServerRemoveSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuServerRemoveSel.Click
        Dim intLoop As Integer

        If lvwServerMonitor.SelectedItems.Count > 0 Then
            For intLoop = 0 To lvwServerMonitor.SelectedItems.Count - 1
                lvwServerMonitor.SelectedItems(0).Remove()
            Next
        End If
    End Sub

    Private Sub mnuServerRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuServerRemoveAll.Click
        lvwServerMonitor.Items.Clear()
    End Sub


    ''' <summary>
    ''' Each reset zeroes one counter in sStatusSMS and refreshes its status-bar panel. Option
    ''' Strict Off lets the number be assigned to Text directly.
    ''' </summary>
    Private Sub mnuResetCounterReceived_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterReceived.Click
        sStatusSMS.Received = 0
        sbpReceived.Text = sStatusSMS.Received
    End Sub

    Private Sub mnuResetCounterSent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterSent.Click
        sStatusSMS.Sent = 0
        sbpSent.Text = sStatusSMS.Sent
    End Sub

    Private Sub mnuResetCounterInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterInfo.Click
        sStatusSMS.Info = 0
        sbpInfo.Text = sStatusSMS.Info
    End Sub

    Private Sub mnuResetCounterFailed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterFailed.Click
        sStatusSMS.Failed = 0
        sbpFailed.Text = sStatusSMS.Failed
    End Sub

    Private Sub mnuResetCounterAdmin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterAdmin.Click
        sStatusSMS.Admin = 0
        sbpAdmin.Text = sStatusSMS.Admin
    End Sub

    Private Sub mnuResetCounterUser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterUser.Click
        sStatusSMS.User = 0
        sbpUser.Text = sStatusSMS.User
    End Sub

    ''' <summary>
    ''' Performs all six single-counter resets in one step.
    ''' </summary>
    Private Sub mnuResetCounterAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResetCounterAll.Click
        sStatusSMS.Received = 0
        sbpReceived.Text = sStatusSMS.Received

        sStatusSMS.Sent = 0
        sbpSent.Text = sStatusSMS.Sent

        sStatusSMS.Info = 0
        sbpInfo.Text = sStatusSMS.Info

        sStatusSMS.Failed = 0
        sbpFailed.Text = sStatusSMS.Failed

        sStatusSMS.Admin = 0
        sbpAdmin.Text = sStatusSMS.Admin

        sStatusSMS.User = 0
        sbpUser.Text = sStatusSMS.User
    End Sub

    ''' <summary>
    ''' Drops every parked SMS and shows the new count, which is 0.
    ''' </summary>
    Private Sub mnuParkedSMSDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuParkedSMSDel.Click
        NotSentSmsArray.Clear()
        sbpParked.Text = NotSentSmsArray.Count
    End Sub

    Private Sub mnuNExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNExit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Restores and activates the window only after TrayPasswordAccepted, then hides the tray icon.
    ''' </summary>
    Private Sub mnuNShowMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNShowMain.Click
        If Not TrayPasswordAccepted() Then Exit Sub

        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        Me.Activate()
        NotifyIcon1.Visible = False
    End Sub

    ''' <summary>
    ''' The tray menu's Open items open the window of the main window's button of the same name.
    ''' </summary>
    Private Sub TrayOpenMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click, MenuItem8.Click, MenuItem10.Click, MenuItem11.Click, MenuItem12.Click, MenuItem13.Click
        If Not TrayPasswordAccepted() Then Exit Sub

        ' sender is compared by reference, so exactly one of these lines matches the clicked item.
        If sender Is MenuItem7 Then ShowReceiverSenderWindow()
        If sender Is MenuItem8 Then ShowPhoneNumbersWindow()
        If sender Is MenuItem10 Then ShowSMSlogWindow()
        If sender Is MenuItem11 Then ShowSmsTimerWindow()
        If sender Is MenuItem12 Then ShowAdminControlWindow()
        If sender Is MenuItem13 Then ShowUserControlWindow()
    End Sub

    ''' <summary>
    ''' Returns True at once when no password protection is set. Otherwise the dialog must end with
    ''' OK and both the user name and password must match the stored ones. A mismatch is logged and
    ''' returns False. Any other dialog result returns False without logging.
    ''' </summary>
    Private Function TrayPasswordAccepted() As Boolean
        If boolPasswordProtected Then
            Dim frmPass As New frmPassword()

            frmPass.ShowDialog()

            Select Case frmPass.DialogResult
                Case DialogResult.OK
                    If Not (strPassUserName = frmPass.txtUserName.Text And strPassPassword = frmPass.txtPassword.Text) Then
                        Dim itmLvw As ListViewItem = lvwAppMessages.Items.Insert(0, Date.Now())
                        Dim subItem As ListViewItem.ListViewSubItem = itmLvw.SubItems.Add(LocRM.GetString("strInvalidUNorPass"))
                        subItem = Nothing
                        itmLvw = Nothing

                        Return False
                    End If
                Case Else
                    Return False
            End Select
        End If

        Return True
    End Function

    Private Sub frmSMSReciever_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' KeyValue is the numeric key code. Keys not listed here are ignored.
        Select Case e.KeyValue
            Case 113
                'Osnovno: F2
                ShowReceiverSenderWindow()
            Case 114
                'Imenik: F3
                ShowPhoneNumbersWindow()
            Case 115
                'Log: F4
                ShowSMSlogWindow()
            Case 116
                'Import/Export: F5
                ShowImportExportWindow()
            Case 117
                'Options: F6
                ShowOptionsWindow()
            Case 118
                'About: F7
                ShowAboutWindow()
            Case 119
                'Exit: F8
                Close()
        End Select
    End Sub
#End Region

#Region "Double click phone picture --> show phone descriptiopn window"
    ''' <summary>
    ''' Shows the first phone's details (model, IMEI, hardware and software versions, and SIM and
    ''' phone memory use) in one message box. Option Strict Off turns each value into text.
    ''' </summary>
    Private Sub pboPhonePic_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboPhonePic.DoubleClick
        MsgBox("Model: Nokia " & Mobile1.PhoneName & " (" & Mobile1.PhoneType & ")" _
               & vbNewLine _
               & "IMEI: " & Mobile1.IMEI _
               & vbNewLine _
               & "HW: " & Mobile1.HW _
               & vbNewLine _
               & "SW: " & Mobile1.SW & " (" & Mobile1.SWDate & ")" _
               & vbNewLine _
               & "SIM capacity: " & Mobile1.SIMCapacity & ".  Phone capacity: " & Mobile1.PhoneCapacity _
               & vbNewLine _
               & "SIM busy: " & Mobile1.SIMBusy & ".  Phone busy: " & Mobile1.PhoneBusy)
    End Sub

    ''' <summary>
    ''' Same details as the first phone's picture, taken from Mobile2.
    ''' </summary>
    Private Sub pboPhonePic2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboPhonePic2.DoubleClick
        MsgBox("Model: Nokia " & Mobile2.PhoneName & " (" & Mobile2.PhoneType & ")" _
               & vbNewLine _
               & "IMEI: " & Mobile2.IMEI _
               & vbNewLine _
               & "HW: " & Mobile2.HW _
               & vbNewLine _
               & "SW: " & Mobile2.SW & " (" & Mobile2.SWDate & ")" _
               & vbNewLine _
               & "SIM capacity: " & Mobile2.SIMCapacity & ".  Phone capacity: " & Mobile2.PhoneCapacity _
               & vbNewLine _
               & "SIM busy: " & Mobile2.SIMBusy & ".  Phone busy: " & Mobile2.PhoneBusy)
    End Sub
#End Region


    ''' <summary>
    ''' Startup sequence under a splash screen, whose bar advances 0, 25, 50, 75, 100. The
    ''' one-second sleeps run on the UI thread, so loading takes at least four seconds. Settings are
    ''' read before they are copied to controls, and controls are cleared before any auto-connect.
    ''' </summary>
    Private Sub frmSMSReciever_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim objSplash As SplashScreen
		Dim itmLvw As ListViewItem
		Dim subItem As ListViewItem.ListViewSubItem

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.AppStarting

		'Default setting: Regisuered = NO (private key valuw = 0, or less)
		PrivateKey.boolRegistered = False

        ' The main form stays hidden until the splash work finishes.
        Visible = False

		objSplash = New SplashScreen()
		objSplash.Show()
		objSplash.pbLoad.Value = 0
		System.Threading.Thread.Sleep(1000)

		ReadAllReg()

        objSplash.pbLoad.Value = 25
        System.Threading.Thread.Sleep(1000)

        ReadConnection1Values()
        ReadConnection1MailValues()
        ReadConnection2Values()
        ReadSmsValues()

        ' The password is asked here only when not starting in the tray. In the tray case,
        ' TrayPasswordAccepted asks when the window is restored.
        If Not boolMoveToTray And boolPasswordProtected Then
            Dim frmPass As New frmPassword()

            frmPass.ShowDialog()

            Select Case frmPass.DialogResult
                Case DialogResult.OK
                    If Not (strPassUserName = frmPass.txtUserName.Text And strPassPassword = frmPass.txtPassword.Text) Then
                        MsgBox(LocRM.GetString("strInvalidUNorPass"), MsgBoxStyle.Critical, LocRM.GetString("strPassProtection"))
                        ' End stops the program abruptly without a normal form close, so
                        ' ExitCleanout must be called explicitly first.
                        ExitCleanout()
                        End
                    End If
                Case Else
                    ExitCleanout()
                    End
            End Select
        End If

        objSplash.pbLoad.Value = 50
		System.Threading.Thread.Sleep(1000)

		'String Konekcije sa bazom
		If Me.DatabaseConnection.Password = "" Then
			'Nema passworda
			Me.strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Me.DatabaseConnection.Path & ";Mode=ReadWrite"
		Else
			'Ima passworda
			Me.strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & Me.DatabaseConnection.Path & ";Jet OLEDB:Database Password=" & Me.DatabaseConnection.Password & ";Mode=ReadWrite"
		End If

		'Definisi konekciju baza
		sqlConn2 = New OleDb.OleDbConnection(strConn2)

		objSplash.pbLoad.Value = 75
		System.Threading.Thread.Sleep(1000)

		' Both phones' labels and images are reset before auto-connecting, so they start blank at
		' 0%.
		ClearAllFields()
        ClearAllFields2()

        If Connection1.AutoConnect = True Then
            PhoneConnect()
        End If
        If Connection2.AutoConnect = True Then
            Phone2Connect()
        End If

        objSplash.pbLoad.Value = 100

        Me.Visible = True

        objSplash.Close()

        ' Minimizing raises SizeChanged, which shows the tray icon and removes the window from the
        ' taskbar.
        If boolMoveToTray Then
            Me.WindowState = FormWindowState.Minimized
        End If

        itmLvw = lvwAppMessages.Items.Insert(0, Date.Now())
        subItem = itmLvw.SubItems.Add(LocRM.GetString("strAppLoad"))
        subItem = Nothing
        itmLvw = Nothing

        TimeClickLock()

		' The sender starts in the FreeToSend state, which is the state btnSendSMS_Click checks
		' before sending instead of parking.
		SMS.Status = clsSMS.SMSStatus.FreeToSend

		SmsStatusChanged(1, 1)

        ' The status bar shows the loaded counters and the number of parked messages.
        sbpReceived.Text = sStatusSMS.Received
        sbpSent.Text = sStatusSMS.Sent
        sbpInfo.Text = sStatusSMS.Info
        sbpFailed.Text = sStatusSMS.Failed
        sbpParked.Text = NotSentSmsArray.Count
        sbpAdmin.Text = sStatusSMS.Admin
        sbpUser.Text = sStatusSMS.User

		'SMS Parkling ON
		If SMS.Parking Then
			tNotSentSms.Start()
		End If

		If boolTimerEnabled Then
			SmsTimerCheck()
		End If

		Me.Activate()

		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub

    ''' <summary>
    ''' Every close path, including mnuNExit and F8, releases resources through ExitCleanout.
    ''' </summary>
    Private Sub frmSMSReciever_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ExitCleanout()
    End Sub

    ''' <summary>
    ''' A Normal window appears in the taskbar without a tray icon, and a Minimized one is reachable
    ''' only through the tray icon. Maximized changes neither.
    ''' </summary>
    Private Sub frmSMSReciever_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        'change size of main window
        Try
            If Me.WindowState = FormWindowState.Normal Then
                NotifyIcon1.Visible = False
                Me.ShowInTaskbar = True       'Crtaj uz taskbar
            ElseIf Me.WindowState = FormWindowState.Minimized Then
                NotifyIcon1.Visible = True
                Me.ShowInTaskbar = False       'Sakrij iz taskbara
            End If
        Catch
            'Error Controller:
            Call ErrorLogger("frmSMSReceiver_frmSMSReciever_SizeChanged", Err)
        End Try
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets each later step run even if an earlier one fails, for example when
    ''' an object was never created. Everything is stopped first, then ports and database
    ''' connections are closed, then references are dropped, so nothing is released while still
    ''' running. Afterwards most shared members are Nothing.
    ''' </summary>
    Private Sub ExitCleanout()
        On Error Resume Next

        'Stop server obiju konekcija
        tServer.Stop()
        tServer2.Stop()

        tNotSentSms.Stop()

        'Check Admin, User and SMS Timed
        tSmsTimer.Stop()
        tInetConn.Stop()

        'Close the com ports
        Mobile1.Close()
        Mobile2.Close()

        'Zatvori ADO konekcije
        sqlConn.Close()
        sqlConn2.Close()
        sqlConnT.Close()

        'Destroy the dataset class
        dsSMSRS = Nothing
        dsTelNo = Nothing
        dsSMS2Meny = Nothing
        dsAdminCtrl = Nothing
        dsUserCtrl = Nothing
        dsSmsTimer = Nothing


        'Destroy the adapter class
        adapterSMSRS = Nothing
        adapterTelNo = Nothing
        adapterSMS2Meny = Nothing
        adapterAdminCtrl = Nothing
        adapterUserCtrl = Nothing
        adapterSmsTimer = Nothing

        'Destroy the phone class
        Mobile1 = Nothing
        Mobile2 = Nothing

        '+ SMS Center
        oSMSC = Nothing

        '+ Connection class
        'Destroy connection parameters
        Connection1 = Nothing
        Connection2 = Nothing

        'Destroy the SMS class
        SMS = Nothing

        '+ Database connection
        'Destroy database connection info
        DatabaseConnection = Nothing

        'Clear up notSentSms Array
        NotSentSmsArray = Nothing

        'Clear up statistical variables
        sStatusSMS = New StatusSMS()
        '+ Internet connection
        InetConnection = Nothing

        '+ E-mail conections
        eMailSend = Nothing
        eMailReceive = Nothing
    End Sub

	''' <summary>
	''' Resets the first phone's labels and picture boxes to their starting text and images from the
	''' image lists.
	''' </summary>
	Private Sub ClearAllFields()
		lblPhoneName.Text = ""
		lblModel.Text = ""
		lblSignal.Text = "0%"
		lblBattery.Text = "0%"
		pboSignalLevel.Image = ImageListSignal.Images.Item(0)
		pboBatteryLevel.Image = ImageListSignal.Images.Item(6)
		pboPhonePic.BackgroundImage = ImageListPhonePic.Images.Item(0)
	End Sub

    ''' <summary>
    ''' Does the same for the second phone's controls.
    ''' </summary>
    Private Sub ClearAllFields2()
        lblPhoneName2.Text = ""
        lblModel2.Text = ""
        lblSignal22.Text = "0%"
        lblBattery22.Text = "0%"
        pboSignalLevel2.Image = ImageListSignal.Images.Item(0)
        pboBatteryLevel2.Image = ImageListSignal.Images.Item(6)
        pboPhonePic2.BackgroundImage = ImageListPhonePic.Images.Item(0)
    End Sub

    ''' <summary>
    ''' Empties all three monitor lists. The status-bar counters are not changed.
    ''' </summary>
    Private Sub LinklblClearLists_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblClearLists.LinkClicked
        lvwServerMonitor.Items.Clear()
        lvwInfoMonitor.Items.Clear()
        lvwAppMessages.Items.Clear()
    End Sub

    ''' <summary>
    ''' Only the left button restores the window, as mnuNShowMain_Click does (with its password
    ''' check).
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        ' sender and e are simply passed along, and mnuNShowMain_Click uses neither.
        If e.Button = MouseButtons.Left Then mnuNShowMain_Click(sender, e)
    End Sub

End Class
