Imports Microsoft.Win32
Imports util

Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form

#Region " Reagister related code "

    Private Sub ReadAllRegValues()
        ReadRegAutoStart()
        ReadRegConnectConn1()
        ReadRegConnectConn2()
        ReadRegPassProtection()
        ReadRegMoveToTray()
        ReadRegLanguage()
        ReadReadSmsPhoneMemory()
        ReadInternationalPhoneCode()
        ReadRegStandardInfoSMS()
        ReadConn1PhoneAutoDelete()
        ReadConn1PhoneWaitTime()
        ReadConn1PhoneTimerCheck()
        ReadConn1PhoneParkingTimer()
        ReadConn1MailTimerCheck()
        ReadConn2PhoneAutoDelete()
        ReadConn2PhoneWaitTime()
        ReadConn2PhoneTimerCheck()
        ReadInternetTimerCheck()
        ReadCurrencySymbol()
        ReadCreditCost()
        ReadRegReportsTitles()
    End Sub
    Private Sub WritteAllRegValues()
        If chkAutoStart.Checked = True Then
            WritteRegAutoStart()
        Else
            DeleteRegAutoStart()
        End If

        WritteRegConnectConn1()
        WritteRegConnectConn2()
        WritteRegMoveToTray()
        WritteReadSmsPhoneMemory()
        WritteInternationalPhoneCode()
        If chkPassProtection.Checked = True Then
            If txtUserName.Text = "" Or txtPassword.Text = "" Then
                MsgBox(LocRM.GetString("strInputAllInfo") & Chr(13) & Chr(10) & LocRM.GetString("strAppUnprotected"), MsgBoxStyle.Information, LocRM.GetString("strPassFailure"))
                DeleteRegPassProtection()
            Else
                WritteRegPassProtection()
            End If
        Else
            DeleteRegPassProtection()
        End If
        WritteRegLanguage()
        WritteRegStandardInfoSMS()

        WritteConn1PhoneAutoDelete()
        WritteConn1PhoneWaitTime()
        WritteConn1PhoneTimerCheck()
        WritteConn1PhoneParkingTimer()
        WritteConn1MailTimerCheck()

        WritteConn2PhoneAutoDelete()
        WritteConn2PhoneWaitTime()
        WritteConn2PhoneTimerCheck()

        WritteInternetTimerCheck()

        WritteCurrencySymbol()
        WritteCreditCost()
        WritteRegReportsTitles()
    End Sub

    Private Sub ReadRegLanguage()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Dim strLanguage As String

        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS")
            strLanguage = regKey.GetValue("Language")
            regKey.Close()
        Catch Ex As Exception
            strLanguage = "en"
        End Try

        If strLanguage = "" Then strLanguage = "en"

        Select Case strLanguage
            Case "en"
                cboLanguage.SelectedIndex = 0
            Case "ar"
                cboLanguage.SelectedIndex = 1
            Case "sr-SP-Latn"
                cboLanguage.SelectedIndex = 2
        End Select
    End Sub
    Private Sub WritteRegLanguage()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS")

        Select Case cboLanguage.SelectedIndex
            Case 0 ' en
                regKey.SetValue("Language", "en")
            Case 1 ' ar
                regKey.SetValue("Language", "ar")
            Case 2 ' sr-SP
                regKey.SetValue("Language", "sr-SP-Latn")
        End Select
        regKey.Close()
    End Sub

    Private Sub WritteRegStandardInfoSMS()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")

        regKey.SetValue("Data Not found", txtDataNotFound.Text)
        regKey.SetValue("Authorization failure", txtAuthorizationFailure.Text)
        regKey.SetValue("No credits left!", txtNoCreditsLeft.Text)
        regKey.SetValue("User not registered!", txtUserNotRegistered.Text)
        regKey.Close()
    End Sub
    Private Sub ReadRegStandardInfoSMS()
        Dim regKey1 As RegistryKey = Registry.LocalMachine
        Dim regKey2 As RegistryKey = Registry.LocalMachine
        Dim regKey3 As RegistryKey = Registry.LocalMachine
        Dim regKey4 As RegistryKey = Registry.LocalMachine


        Try
            regKey1 = regKey1.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            Dim strDNF As Object = regKey1.GetValue("Data Not found")
            regKey1.Close()
            If strDNF <> "" Then
                txtDataNotFound.Text = strDNF
            Else
                txtDataNotFound.Text = "Data Not found!"
            End If
        Catch Ex As Exception
            txtDataNotFound.Text = "Data Not found!"
        End Try

        Try
            regKey2 = regKey2.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            Dim straf As Object = regKey2.GetValue("Authorization failure")
            regKey2.Close()
            If straf <> "" Then
                txtAuthorizationFailure.Text = straf
            Else
                txtAuthorizationFailure.Text = "Authorization failure!"
            End If
        Catch Ex As Exception
            txtAuthorizationFailure.Text = "Authorization failure!"
        End Try

        Try
            regKey3 = regKey3.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            Dim strncl As Object = regKey3.GetValue("No credits left!")
            regKey3.Close()
            If strncl <> "" Then
                txtNoCreditsLeft.Text = strncl
            Else
                txtNoCreditsLeft.Text = "No credits left!"
            End If
        Catch Ex As Exception
            txtNoCreditsLeft.Text = "No credits left!"
        End Try

        Try
            regKey4 = regKey4.OpenSubKey("Software\PriroRio\SchoolSMS\Options\InfoSMS")
            Dim strunr As Object = regKey4.GetValue("User not registered!")
            regKey4.Close()
            If strunr <> "" Then
                txtUserNotRegistered.Text = strunr
            Else
                txtUserNotRegistered.Text = "User not registered!"
            End If
        Catch Ex As Exception
            txtUserNotRegistered.Text = "User not registered!"
        End Try
    End Sub

    Private Sub WritteRegAutoStart()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        regKey.SetValue("SchoolSMS", strAppPath & "\School SMS.exe")
        regKey.Close()
    End Sub
    Private Sub DeleteRegAutoStart()
        Try
            Dim regKey As RegistryKey = _
                Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            regKey.DeleteValue("SchoolSMS")
            regKey.Close()
        Catch Ex As Exception
        End Try
    End Sub
    Private Sub ReadRegAutoStart()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            Dim objRes As Object
            objRes = regKey.GetValue("SchoolSMS")
            regKey.Close()
            If objRes <> "" Then
                chkAutoStart.Checked = True
            Else
                chkAutoStart.Checked = False
            End If
        Catch Ex As Exception
            chkAutoStart.Checked = False
        End Try
    End Sub

    Private Sub WritteRegConnectConn1()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("Auto connect Conn1", chkConnectConn1.Checked)
        regKey.Close()
    End Sub
    Private Sub ReadRegConnectConn1()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")

            Dim objRes As Object
            objRes = regKey.GetValue("Auto connect Conn1")
            regKey.Close()
            chkConnectConn1.Checked = objRes

        Catch Ex As Exception
            chkConnectConn1.Checked = False
        End Try
    End Sub

    Private Sub WritteRegConnectConn2()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("Auto connect Conn2", chkConnectConn2.Checked)
        regKey.Close()
    End Sub
    Private Sub ReadRegConnectConn2()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")

            Dim objRes As Object
            objRes = regKey.GetValue("Auto connect Conn2")
            regKey.Close()
            chkConnectConn2.Checked = objRes

        Catch Ex As Exception
            chkConnectConn2.Checked = False
        End Try
    End Sub

    Private Sub WritteRegMoveToTray()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("Auto move to tray", chkMoveToTray.Checked)
        regKey.Close()
    End Sub
    Private Sub ReadRegMoveToTray()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")

            Dim objRes As Object
            objRes = regKey.GetValue("Auto move to tray")
            regKey.Close()
            chkMoveToTray.Checked = objRes

        Catch Ex As Exception
            chkMoveToTray.Checked = False
        End Try
    End Sub

    Private Sub WritteRegPassProtection()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\.NETFramework\PP")
        regKey.SetValue("Su", txtUserName.Text)
        regKey.SetValue("Sp", PrivateKey.Encrypt(txtPassword.Text))
    End Sub
    Private Sub DeleteRegPassProtection()
        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\PP", True)
            regKey.DeleteValue("Su")
        Catch Ex As Exception
        End Try

        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\PP", True)
            regKey.DeleteValue("Sp")
        Catch Ex As Exception
        End Try
    End Sub
    Private Sub ReadRegPassProtection()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Dim regKey2 As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            Dim objSu As Object = regKey.GetValue("Su")
            If objSu <> "" Then
                txtUserName.Text = objSu
            Else
                txtUserName.Text = ""
                txtPassword.Text = ""
                chkPassProtection.Checked = False
            End If
        Catch ex As Exception
            txtUserName.Text = ""
            txtPassword.Text = ""
            chkPassProtection.Checked = False
        End Try

        Try
            regKey2 = regKey2.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            Dim objSp As Object = regKey2.GetValue("Sp")
            If objSp <> "" Then
                txtPassword.Text = PrivateKey.Decrypt(objSp)
                chkPassProtection.Checked = True
            Else
                txtUserName.Text = ""
                txtPassword.Text = ""
                chkPassProtection.Checked = False
            End If
        Catch ex As Exception
            txtUserName.Text = ""
            txtPassword.Text = ""
            chkPassProtection.Checked = False
        End Try
    End Sub

    Private Sub ReadReadSmsPhoneMemory()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim objReadSmsPhoneMemory As Object = regKey.GetValue("ReadSmsPhoneMemory")
            regKey.Close()
            If Not objReadSmsPhoneMemory Is Nothing Then
                chkReadPhoneSms.Checked = objReadSmsPhoneMemory
            Else
                chkReadPhoneSms.Checked = False
            End If
        Catch ex As Exception
            chkReadPhoneSms.Checked = False
        End Try
    End Sub
    Private Sub WritteReadSmsPhoneMemory()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("ReadSmsPhoneMemory", chkReadPhoneSms.Checked)
        regKey.Close()
    End Sub

    Private Sub ReadInternationalPhoneCode()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            Dim objIntPhoneCode As Object = regKey.GetValue("InternationalPhoneCode")
            regKey.Close()
            If Not objIntPhoneCode Is Nothing Then
                txtIntPhoneCode.Text = objIntPhoneCode
            Else
                txtIntPhoneCode.Text = ""
            End If
        Catch ex As Exception
            txtIntPhoneCode.Text = ""
        End Try
    End Sub
    Private Sub WritteInternationalPhoneCode()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("InternationalPhoneCode", txtIntPhoneCode.Text)
        regKey.Close()
    End Sub

    Private Sub ReadConn1PhoneAutoDelete()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")

            Dim objDelete As Object
            objDelete = regKey.GetValue("PhoneAutoDelete")
            regKey.Close()
            If Not objDelete Is Nothing Then
                chkConn1PhoneAutoDelete.Checked = objDelete
            Else
                chkConn1PhoneAutoDelete.Checked = True
            End If

        Catch Ex As Exception
            chkConn1PhoneAutoDelete.Checked = True
        End Try
    End Sub
    Private Sub WritteConn1PhoneAutoDelete()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        regKey.SetValue("PhoneAutoDelete", chkConn1PhoneAutoDelete.Checked)
        regKey.Close()
    End Sub

    Private Sub ReadConn1PhoneWaitTime()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Phone connection wait time")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudConn1PhoneWaitTime.Value = objTimer
            Else
                nudConn1PhoneWaitTime.Value = 10
            End If
        Catch Ex As Exception
            nudConn1PhoneWaitTime.Value = 10
        End Try
    End Sub
    Private Sub WritteConn1PhoneWaitTime()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        regKey.SetValue("Phone connection wait time", nudConn1PhoneWaitTime.Value)
        regKey.Close()
    End Sub

    Private Sub ReadConn1PhoneTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Phone connection timer check")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudConn1PhoneTimerCheck.Value = objTimer / 1000
            Else
                nudConn1PhoneTimerCheck.Value = 5
            End If
        Catch Ex As Exception
            nudConn1PhoneTimerCheck.Value = 5
        End Try
    End Sub
    Private Sub WritteConn1PhoneTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        regKey.SetValue("Phone connection timer check", nudConn1PhoneTimerCheck.Value * 1000)
        regKey.Close()
    End Sub

    Private Sub ReadConn1PhoneParkingTimer()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")

            Dim objTimer As Object
            objTimer = regKey.GetValue("SMS Parking timer")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudConn1PhoneParkingTimer.Value = objTimer / 1000
            Else
                nudConn1PhoneParkingTimer.Value = 5
            End If
        Catch Ex As Exception
            nudConn1PhoneParkingTimer.Value = 5
        End Try
    End Sub
    Private Sub WritteConn1PhoneParkingTimer()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        regKey.SetValue("SMS Parking timer", nudConn1PhoneParkingTimer.Value * 1000)
        regKey.Close()
    End Sub

    Private Sub ReadConn2PhoneAutoDelete()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")

            Dim objDelete As Object
            objDelete = regKey.GetValue("PhoneAutoDelete")
            regKey.Close()
            If Not objDelete Is Nothing Then
                chkConn2PhoneAutoDelete.Checked = objDelete
            Else
                chkConn2PhoneAutoDelete.Checked = True
            End If

        Catch Ex As Exception
            chkConn2PhoneAutoDelete.Checked = True
        End Try
    End Sub
    Private Sub WritteConn2PhoneAutoDelete()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
        regKey.SetValue("PhoneAutoDelete", chkConn2PhoneAutoDelete.Checked)
        regKey.Close()
    End Sub

    Private Sub ReadConn2PhoneWaitTime()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Phone connection wait time")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudConn2PhoneWaitTime.Value = objTimer
            Else
                nudConn2PhoneWaitTime.Value = 10
            End If
        Catch Ex As Exception
            nudConn2PhoneWaitTime.Value = 10
        End Try
    End Sub
    Private Sub WritteConn2PhoneWaitTime()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
        regKey.SetValue("Phone connection wait time", nudConn2PhoneWaitTime.Value)
        regKey.Close()
    End Sub

    Private Sub ReadConn2PhoneTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection2")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Phone connection timer check")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudConn2PhoneTimerCheck.Value = objTimer / 1000
            Else
                nudConn2PhoneTimerCheck.Value = 5
            End If
        Catch Ex As Exception
            nudConn2PhoneTimerCheck.Value = 5
        End Try
    End Sub
    Private Sub WritteConn2PhoneTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection2")
        regKey.SetValue("Phone connection timer check", nudConn2PhoneTimerCheck.Value * 1000)
        regKey.Close()
    End Sub

    Private Sub ReadInternetTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Internet connection timer check")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudInternetTimerCheck.Value = objTimer / 1000
            Else
                nudInternetTimerCheck.Value = 10
            End If
        Catch Ex As Exception
            nudInternetTimerCheck.Value = 10
        End Try
    End Sub
    Private Sub WritteInternetTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        regKey.SetValue("Internet connection timer check", nudInternetTimerCheck.Value * 1000)
        regKey.Close()
    End Sub

    Private Sub ReadConn1MailTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Connection1")

            Dim objTimer As Object
            objTimer = regKey.GetValue("Mail timer check")
            regKey.Close()
            If Not objTimer Is Nothing Then
                nudMailTimerCheck.Value = objTimer / 1000
            Else
                nudMailTimerCheck.Value = 60
            End If
        Catch Ex As Exception
            nudMailTimerCheck.Value = 60
        End Try
    End Sub
    Private Sub WritteConn1MailTimerCheck()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Connection1")
        regKey.SetValue("Mail timer check", nudMailTimerCheck.Value * 1000)
        regKey.Close()
    End Sub

    Private Sub ReadCurrencySymbol()
        Dim regKey As RegistryKey = Registry.LocalMachine
        Try
            regKey = regKey.OpenSubKey("Software\PriroRio\SchoolSMS\Options")

            Dim objCurrency As Object
            objCurrency = regKey.GetValue("Currency symbol")
            regKey.Close()
            If Not objCurrency Is Nothing Then
                txtCurrency.Text = objCurrency
            Else
                txtCurrency.Text = "EUR"
            End If
        Catch Ex As Exception
            txtCurrency.Text = "EUR"
        End Try
    End Sub

#End Region

End Class
