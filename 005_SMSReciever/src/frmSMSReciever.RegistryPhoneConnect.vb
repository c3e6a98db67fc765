' Loads the form's settings from the local-machine registry at start-up and opens or closes the
' first connection, either to a phone on a COM port or to a POP3 mailbox over a dial-up internet
' link. ReadAllReg calls one small reader per setting. Each reader falls back to a fixed default
' when the key or value is missing or cannot be converted, so a fresh install still gets a usable
' state. PhoneConnect and PhoneDisconnect share the Mobile1, InetConnection, Connection1 and timer
' objects and keep the buttons and inputs locked while connected and unlocked otherwise.
Option Compare Text

Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Threading

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "

#End Region

#Region "Some private subs..."

    ''' <summary>
    ''' Runs every registry reader. None of them depends on another's result, so a missing key only
    ''' resets its own field to a default. ReadRegLanguage also picks the help file.
    ''' </summary>
    Private Sub ReadAllReg()
        ReadRegLanguage()
        ReadRegStandardInfoSMS() '[P1023]
        ReadRegMoveToTray()
        ReadRegPassProtection()
        ReadRegAdminEnabled()
        ReadRegAdminPhone()
        ReadRegUserEnabled()
        ReadRegSmsTimerEnabled()
    End Sub

    Private Sub ReadRegSmsTimerEnabled()
        Dim myKey As Microsoft.Win32.RegistryKey
        myKey = Registry.LocalMachine
        Try
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\Timer")
            ' OpenSubKey returns Nothing for a missing key, so GetValue then throws and the Catch
            ' supplies False. The decrypted text must convert to Boolean: "True" gives True and
            ' "0" gives False, while a word like "yes" throws and also lands on False.
            boolTimerEnabled = CType(PrivateKey.Decrypt((myKey.GetValue("Enabled"))), Boolean)
        Catch
            boolTimerEnabled = False
        Finally
            CloseKey(myKey)
        End Try
    End Sub

    Private Sub ReadRegUserEnabled()
        Dim myKey As Microsoft.Win32.RegistryKey
        myKey = Registry.LocalMachine
        Try
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\UsersCtrl")
            ' Decrypted in the same way as the timer flag, so an unreadable or unconvertible value
            ' disables user control.
            boolUserEnabled = CType(PrivateKey.Decrypt((myKey.GetValue("Enabled"))), Boolean)
        Catch
            boolUserEnabled = False
        Finally
            CloseKey(myKey)
        End Try
    End Sub

    Private Sub ReadRegAdminPhone()
        Dim myKey As Microsoft.Win32.RegistryKey
        myKey = Registry.LocalMachine
        Try
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\AdminCtrl")
            ' The phone number is kept exactly as decrypted, with no check on its format. Any
            ' failure leaves an empty string.
            strAdminPhone = PrivateKey.Decrypt((myKey.GetValue("PhoneNo")))
        Catch
            strAdminPhone = ""
        Finally
            CloseKey(myKey)
        End Try
    End Sub

    Private Sub ReadRegAdminEnabled()
        Dim myKey As Microsoft.Win32.RegistryKey
        myKey = Registry.LocalMachine
        Try
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\AdminCtrl")
            ' Read from the same AdminCtrl key as the phone number, but opened on its own, so a
            ' failure here does not clear strAdminPhone.
            boolAdminEnabled = CType(PrivateKey.Decrypt((myKey.GetValue("Enabled"))), Boolean)
        Catch
            boolAdminEnabled = False
        Finally
            CloseKey(myKey)
        End Try
    End Sub

    Private Sub ReadRegLanguage()
        Dim myKey As Microsoft.Win32.RegistryKey
        Dim sLang As String
        myKey = Registry.LocalMachine
        Try
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS")
            ' Unlike the AdminCtrl, UsersCtrl and Timer flags, the language code is stored as
            ' plain text and is not passed through Decrypt.
            sLang = myKey.GetValue("Language")
        Catch
            sLang = "en"
        Finally
            CloseKey(myKey)
        End Try

        ' Option Compare Text makes this and the other string comparisons case-insensitive. An
        ' empty code is treated like a missing key.
        If sLang = "" Then sLang = "en"

        'nastaveni help file
        Try
            ' The language code picks the help file name. For example, "de" gives strAppPath &
            ' "/SchoolSMS_Help_de.chm".
            HelpProvider1.HelpNamespace = strAppPath & "/SchoolSMS_Help_" & sLang & ".chm"
        Catch
            HelpProvider1.HelpNamespace = strAppPath & "/SchoolSMS_Help_En.chm"
        End Try

        ' When no help file exists for the chosen language, the English file is used. That file's
        ' presence is not checked.
        If File.Exists(HelpProvider1.HelpNamespace) = False Then
            HelpProvider1.HelpNamespace = strAppPath & "/SchoolSMS_Help_En.chm"
        End If
    End Sub

    Private Sub ReadRegPassProtection()
        Dim myKey As Microsoft.Win32.RegistryKey
        Dim myKey1 As Microsoft.Win32.RegistryKey
        Dim tmpDataUserName
        Dim tmpDataPassword
        myKey = Registry.LocalMachine
        myKey1 = Registry.LocalMachine
        ' Protection starts off and is set to True at one place only, after both values are read
        ' and the password decrypts. Every other path leaves it False.
        boolPasswordProtected = False

        Try
            myKey = myKey.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            tmpDataUserName = myKey.GetValue("Su")
            ' The user name is stored in plain text and copied before the password is checked.
            ' strPassUserName can therefore hold a name even when protection ends up off.
            If tmpDataUserName <> "" Then
                strPassUserName = tmpDataUserName
            Else
                boolPasswordProtected = False
                Exit Sub
            End If
        Catch
            boolPasswordProtected = False
            Exit Sub
        End Try

        Try
            myKey1 = myKey1.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            tmpDataPassword = myKey1.GetValue("Sp")
            If tmpDataPassword <> "" Then
                ' Only the password is passed through Decrypt. If decryption throws, the Catch
                ' turns protection off.
                strPassPassword = PrivateKey.Decrypt(tmpDataPassword)
                boolPasswordProtected = True
            Else
                boolPasswordProtected = False
                Exit Sub
            End If
        Catch
            boolPasswordProtected = False
            Exit Sub
        End Try

    End Sub

    Private Sub ReadRegMoveToTray()
        Dim myKey As Microsoft.Win32.RegistryKey
        Dim tmpData
        myKey = Registry.LocalMachine
        boolMoveToTray = False
        Try '
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            tmpData = myKey.GetValue("Auto move to tray")
            ' Stored as plain text rather than encrypted. Anything that does not convert to
            ' Boolean means "don't move to tray".
            boolMoveToTray = CType(tmpData, Boolean)
        Catch
            boolMoveToTray = False
        Finally
            CloseKey(myKey)
        End Try
    End Sub

    '[P1023]
    Private Sub ReadRegStandardInfoSMS()
        Dim myKey As Microsoft.Win32.RegistryKey
        Dim myKey1 As Microsoft.Win32.RegistryKey
        Dim myKey2 As Microsoft.Win32.RegistryKey
        Dim myKey3 As Microsoft.Win32.RegistryKey
        Dim tmpDataSMSDataNotFound
        Dim tmpDataSMSAuthorizationFailure
        Dim tmpDataSMSCreditsFailure
        Dim tmpDataSMSUserNotRegistered
        myKey = Registry.LocalMachine
        myKey1 = Registry.LocalMachine
        myKey2 = Registry.LocalMachine
        myKey3 = Registry.LocalMachine

        Try '
            ' Each of the four info texts is read inside its own Try block. A bad value for one
            ' message falls back to its default without touching the others.
            myKey = myKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            tmpDataSMSDataNotFound = myKey.GetValue("Data Not found")
            If tmpDataSMSDataNotFound <> "" Then
                sMsgInfoText.DataNotFound = tmpDataSMSDataNotFound
            Else
                sMsgInfoText.DataNotFound = "Data Not found!"
            End If
        Catch
            sMsgInfoText.DataNotFound = "Data Not found!"
        Finally
            CloseKey(myKey)
        End Try

        Try '
            myKey1 = myKey1.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            tmpDataSMSAuthorizationFailure = myKey1.GetValue("Authorization failure")
            If tmpDataSMSAuthorizationFailure <> "" Then
                sMsgInfoText.AuthorizationFailure = tmpDataSMSAuthorizationFailure
            Else
                sMsgInfoText.AuthorizationFailure = "Authorization failure!"
            End If
        Catch
            sMsgInfoText.AuthorizationFailure = "Authorization failure!"
        Finally
            CloseKey(myKey1)
        End Try

        Try '
            myKey2 = myKey2.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            ' The registry value names for the credit and registration texts are the same as their
            ' default texts.
            tmpDataSMSCreditsFailure = myKey2.GetValue("No credits left!")
            If tmpDataSMSCreditsFailure <> "" Then
                sMsgInfoText.CreditsFailure = tmpDataSMSCreditsFailure
            Else
                sMsgInfoText.CreditsFailure = "No credits left!"
            End If
        Catch
            sMsgInfoText.CreditsFailure = "No credits left!"
        Finally
            CloseKey(myKey2)
        End Try

        Try '
            myKey3 = myKey3.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            tmpDataSMSUserNotRegistered = myKey3.GetValue("User not registered!")
            If tmpDataSMSUserNotRegistered <> "" Then
                sMsgInfoText.UserNotRegistered = tmpDataSMSUserNotRegistered
            Else
                sMsgInfoText.UserNotRegistered = "User not registered!"
            End If
        Catch
            sMsgInfoText.UserNotRegistered = "User not registered!"
        Finally
            CloseKey(myKey3)
        End Try

    End Sub


    Private Sub PhoneConnect()
        Dim boolPhoneConnected As Boolean

        ' The progress bar moves through 0, 25, 50 and 75 as connection steps complete, and is set
        ' to 100 and hidden at the end on every path.
        With ProgressBar1
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With

        boolPhoneConnected = False


        Try
            ' Indexes 0 to 4 are phone modes and are passed straight to Mobile1.ConnectionMode, so
            ' the order of the combo items must match Mobile1's modes. Index 5 is POP3 mail. Any
            ' other index, such as -1 when nothing is selected, matches no case and falls through
            ' to the "closed or not configured" branch.
            Select Case cboConnectionMode.SelectedIndex
                Case 0, 1, 2, 3, 4
                    ' A non-numeric port stops here with a message, before CInt could throw on the
                    ' conversion below.
                    If IsNumeric(txtPort.Text) = False Then
                        With lvwAppMessages
                            With .Items.Insert(0, CStr(System.DateTime.Now))
                                .SubItems.Add(LocRM.GetString("strEnterValCom"))
                            End With
                        End With

                        boolPhoneConnected = False
                        ProgressBar1.Visible = False
                        Exit Sub
                    End If

                    ProgressBar1.Value = 25
                    With Mobile1
                        .AutoDeleteMessages = Connection1.Phone_AutoDeleteMsg
                        .AutoDeleteReports = True
                        .ConnectionWaitTime = Connection1.Phone_ConnWaitTime
                    End With

                    ' Closes any earlier session so the new port and mode settings take effect
                    ' when the connection reopens.
                    Mobile1.Close()

                    With Mobile1
                        .ComNumber = CInt(txtPort.Text)
                        .ConnectionMode = cboConnectionMode.SelectedIndex
                        ' Both buttons are disabled while Open is running. The branch that follows
                        ' the Select enables the correct one again.
                        btnConnect.Enabled = False
                        btnDisconnect.Enabled = False

                        ProgressBar1.Value = 50
                        'Open connection

                        If .Open() Then
                            'SMSCenterNumber is Nothing, get default SMSCentre
                            SMS.SCAddress = .GetDefaultSMSCenterNumber
                            ' The default service centre is copied into SMS.SCAddress first, so
                            ' later sending code can reuse the same value.
                            .SMSCenterNumber = SMS.SCAddress

                            ' Read info about phone
                            ReadInfo()
                            'enable ReadInfo link 
                            LinklblReadInfo.Enabled = True

                            'Start timer
                            tServer.Interval = Connection1.Phone_TimerCheck
                            ' tServer drives phone polling at the Phone_TimerCheck interval and is
                            ' stopped again in PhoneDisconnect.
                            tServer.Start()

                            ProgressBar1.Value = 75


                            boolPhoneConnected = True

                            'show all sms from phone memory
                            If SMS.ReadSmsPhoneMemory Then
                                ' Reading and answering need the connection open with its settings taken.
                                WritteConnection1Values()
                                Connection1.Connected = True
                                ReadSmsPhoneMemory()
                            End If
                        Else
                            'disable ReadInfo link 
                            LinklblReadInfo.Enabled = False
                            ' Reports the phone's own connection error. The common failure branch
                            ' below then restores the controls.
                            MobileError(.LastConnectionError)
                            'Reset properites.
                            boolPhoneConnected = False
                        End If
                    End With
                Case 5
                    ' All four POP3 fields must be filled in. The server port is not checked for
                    ' being numeric here.
                    If txtPop3ServerName.Text = "" Or txtPop3ServerPort.Text = "" Or txtPop3ServerUserName.Text = "" Or txtPop3ServerPassword.Text = "" Then
                        With lvwAppMessages
                            With .Items.Insert(0, CStr(System.DateTime.Now))
                                .SubItems.Add(LocRM.GetString("strEnterMissInfo"))
                            End With
                        End With
                        boolPhoneConnected = False
                    Else
                        InetConnection.SetGlobalOnline()

                        ' Dials without prompting the user, using the text in txtMailServerName2.
                        ' The state is then refreshed, because IsConnected is checked straight
                        ' afterwards.
                        InetConnection.Dial(Me.Handle.ToInt32, txtMailServerName2.Text, iNetConn.DialsFlags.INTERNET_DIAL_UNATTENDED, False)
                        InetConnection.Refresh()
                        If InetConnection.IsConnected = False Then
                            With lvwAppMessages
                                With .Items.Insert(0, CStr(System.DateTime.Now))
                                    .SubItems.Add(LocRM.GetString("strConnToInt"))
                                End With
                            End With
                            boolPhoneConnected = False
                        Else
                            'pop3 mail
                            WritteConnection1MailValues()
                            With eMailReceive
                                .Host = Connection1.MailPop3Server
                                .Port = Connection1.MailPop3Port
                                .Username = Connection1.MailPop3UserName
                                .Password = Connection1.MailPop3Password
                            End With

                            ' Two timers start here: tInetConn at SMS.InternetTimerCheck, and
                            ' tMailCheck, which polls the mailbox at Connection1.MailTimerCheck.
                            ' PhoneDisconnect stops them.
                            tInetConn.Interval = SMS.InternetTimerCheck
                            tInetConn.Start()
                            tMailCheck.Interval = Connection1.MailTimerCheck
                            tMailCheck.Start()

                            boolPhoneConnected = True

                            pboConn.Image = ImageList1.Images.Item(0)
                            ' The mail settings panel stays locked while the mail connection is
                            ' active, and PhoneDisconnect unlocks it.
                            panMail1.Enabled = False
                            boolPhoneConnected = True
                            ProgressBar1.Value = 75
                        End If
                    End If
            End Select

            If boolPhoneConnected = True Then
                pboConn.Image = ImageList1.Images.Item(0)
                WritteConnection1Values()
                ' tNotSentSms only gets its interval here and is not started in this method.
                tNotSentSms.Interval = Connection1.Phone_ParkingTimer
                Connection1.Connected = True
                cboConn1WorkAs.Enabled = False
                cboConnectionMode.Enabled = False
                btnConnect.Enabled = False
                btnDisconnect.Enabled = True
                txtPort.Enabled = False
                With lvwAppMessages
                    With .Items.Insert(0, CStr(System.DateTime.Now))
                        .SubItems.Add(LocRM.GetString("strOpenedConn1"))
                    End With
                End With
            Else
                pboConn.Image = ImageList1.Images.Item(1)
                cboConn1WorkAs.Enabled = True
                cboConnectionMode.Enabled = True
                btnConnect.Enabled = True
                btnDisconnect.Enabled = False
                txtPort.Enabled = True
                Connection1.Connected = False
                With lvwAppMessages
                    With .Items.Insert(0, CStr(System.DateTime.Now))
                        .SubItems.Add(LocRM.GetString("strConnClosedOrNotConfig"))
                    End With
                End With
            End If
        Catch
            ' Logs the error and turns Connect back on. Disconnect stays available only if Mobile1
            ' still reports a non-zero state, so an open phone session can still be closed.
            ErrorLogger("frmSMSReceiver_PhoneConnect", Err)
            btnConnect.Enabled = True
            btnDisconnect.Enabled = (Mobile1.State <> 0)
        End Try

        With ProgressBar1
            .Value = 100
            .Visible = False
        End With

    End Sub

    Private Sub PhoneDisconnect()
        With ProgressBar1
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With

        Try
            ' A non-zero state means the phone session is open. Its polling timer is stopped
            ' before the port is closed.
            If Mobile1.State <> 0 Then
                tServer.Stop()

                Mobile1.Close()
                Connection1.Connected = False
                ProgressBar1.Value = 50

                pboConn.Image = ImageList1.Images.Item(1)

                With lvwAppMessages
                    With .Items.Insert(0, CStr(System.DateTime.Now))
                        .SubItems.Add(LocRM.GetString("strClosedConn1"))
                    End With
                End With
                'disable ReadInfo link 
                LinklblReadInfo.Enabled = False
                ClearAllFields()
            End If

            'pop3 mail
            If cboConnectionMode.SelectedIndex = 5 Then
                ' The shared internet link is hung up only when the second connection is not using
                ' it. That holds when Connection2 is disconnected or uses a phone mode (index 0 to
                ' 4). If Connection2 is also in mail mode, the link and tInetConn stay up for it.
                If Connection2.Connected = False Or (Connection2.Connected = True And cboConnectionMode2.SelectedIndex <= 4) Then
                    tInetConn.Stop()

                    InetConnection.HangUp()
                    InetConnection.Refresh()
                End If

                ' The mailbox timer belongs to the first connection alone, so it is stopped
                ' whether or not the link was hung up.
                tMailCheck.Stop()
                Connection1.Connected = False
                ProgressBar1.Value = 50

                pboConn.Image = ImageList1.Images.Item(1)
                panMail1.Enabled = True
                With lvwAppMessages
                    With .Items.Insert(0, CStr(System.DateTime.Now))
                        .SubItems.Add(LocRM.GetString("strClosedConn1"))
                    End With
                End With
                'disable ReadInfo link 
                LinklblReadInfo.Enabled = False
                ClearAllFields()
            End If
        Catch
            ErrorLogger("frmSMSReceiver_PhoneDisconnect", Err)
        End Try
        ' These controls are restored after the Try block, so they come back even if closing
        ' raised an error.
        btnConnect.Enabled = True
        btnDisconnect.Enabled = False
        cboConn1WorkAs.Enabled = True
        txtPort.Enabled = True
        cboConnectionMode.Enabled = True

        With ProgressBar1
            .Value = 100
            .Visible = False
        End With

    End Sub

#End Region
End Class
