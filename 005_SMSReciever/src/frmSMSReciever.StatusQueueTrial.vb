Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " SMS status "

    ''' <summary>
    ''' Shows SMS.Status in lblStatus; while sending, as message iCurrent of iAll. Sending runs on
    ''' the UI thread, so the label is painted at once.
    ''' </summary>
    Private Sub SmsStatusChanged(ByVal iCurrent As Integer, ByVal iAll As Integer)
        Select Case SMS.Status
            Case clsSMS.SMSStatus.SendingSMS
                lblStatus.Text = LocRM.GetString("strSmsSending") & " " & iCurrent & "/" & iAll
            Case clsSMS.SMSStatus.ReceivingSMS
                lblStatus.Text = LocRM.GetString("strSmsReceiving")
            Case Else
                lblStatus.Text = LocRM.GetString("strSmsFreeToSend")
        End Select
        lblStatus.Refresh()
    End Sub

    ''' <summary>
    ''' Reports why a phone did not open (the phone's LastConnectionError).
    ''' </summary>
    Private Sub MobileError(ByVal intError As Integer)
        lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strPhoneConnError") & intError)
    End Sub

    ''' <summary>
    ''' Logs a message in tblSMSdata. Types: 1 received, 2 sent, 3 info, 4 failed, 5 admin, 6 user.
    ''' The date is stored as text dd.MM.yyyy HH:mm:ss, which the SMS log filters match.
    ''' </summary>
    Private Sub UpdateSMSdata(ByVal intType As Integer, ByVal strFromTo As String, ByVal strText As String)
        Dim cmdInsert As New OleDbCommand("INSERT INTO tblSMSdata (MessageDateTime,MessageType,MessageFromTo,MessageText) VALUES (?,?,?,?)", sqlConn)
        cmdInsert.Parameters.Add("@MessageDateTime", OleDbType.VarWChar, 50).Value = Now.ToString("dd.MM.yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        cmdInsert.Parameters.Add("@MessageType", OleDbType.Integer).Value = intType
        cmdInsert.Parameters.Add("@MessageFromTo", OleDbType.VarWChar, 50).Value = If(strFromTo, "")
        cmdInsert.Parameters.Add("@MessageText", OleDbType.VarWChar, 255).Value = If(strText, "")
        Try
            sqlConn.Open()
            cmdInsert.ExecuteNonQuery()
        Catch
            ErrorLogger("frmSMSReceiver_UpdateSMSdata", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub

#End Region

#Region " SMS Timer queue "

    ''' <summary>
    ''' Reads the queue of timed messages (tblSMSTimer, earliest first) into dsSmsTimer. tSmsTimer
    ''' runs only while the queue holds a message, because its Tick reads row 0.
    ''' </summary>
    Private Sub SmsTimerCheck()
        Try
            adapterSmsTimer.SelectCommand = New OleDbCommand("SELECT [DateTime],PhoneNumber,SmsText,SendOriginalText FROM tblSMSTimer ORDER BY [DateTime]", sqlConnT)
            dsSmsTimer.Clear()
            sqlConnT.Open()
            adapterSmsTimer.Fill(dsSmsTimer)
            If dsSmsTimer.Tables(0).Rows.Count > 0 Then
                tSmsTimer.Start()
            Else
                tSmsTimer.Stop()
            End If
        Catch
            tSmsTimer.Stop()
            ErrorLogger("frmSMSReceiver_SmsTimerCheck", Err)
        Finally
            sqlConnT.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Takes the message in row 0 of the queue, the one tSmsTimer has just handled, out of
    ''' tblSMSTimer.
    ''' </summary>
    Private Sub SmsTimerRemoveItem()
        Dim rowTimer As DataRow = dsSmsTimer.Tables(0).Rows(0)
        Dim cmdDelete As New OleDbCommand("DELETE FROM tblSMSTimer WHERE (CDbl([DateTime]) = ?) AND (PhoneNumber = ?) AND (SmsText = ?)", sqlConnT)
        cmdDelete.Parameters.Add("@DateTime", OleDbType.Double).Value = CType(rowTimer.Item(0), Date).ToOADate
        cmdDelete.Parameters.Add("@PhoneNumber", OleDbType.VarWChar, 50).Value = rowTimer.Item(1).ToString
        cmdDelete.Parameters.Add("@SmsText", OleDbType.VarWChar, 255).Value = rowTimer.Item(2).ToString
        Try
            sqlConnT.Open()
            cmdDelete.ExecuteNonQuery()
            dsSmsTimer.Tables(0).Rows.Remove(rowTimer)
        Catch
            ErrorLogger("frmSMSReceiver_SmsTimerRemoveItem", Err)
        Finally
            sqlConnT.Close()
        End Try
    End Sub

#End Region

#Region " Trial "

    Private Const intTrialDays As Integer = 15
    Private Const intTrialStarts As Integer = 30

    ''' <summary>
    ''' The trial check. PP\SCr holds the trial's first day and PP\SCr2 the starts left, both
    ''' encrypted; frmRegister marks a registered copy with SCr = 12.03.2001 and no SCr2. A first
    ''' start records the trial, every start uses one. Once the days or the starts are used up, or
    ''' the clock stands before the first day, or the values are unreadable, School SMS offers
    ''' registration and ends unless it is then registered.
    ''' </summary>
    Private Sub TimeClickLock()
        Dim regKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\.NETFramework\PP")
        Dim objStart As Object = regKey.GetValue("SCr")
        Dim objStarts As Object = regKey.GetValue("SCr2")
        Dim datStart As Date
        Dim intStartsLeft As Integer

        Try
            If objStart Is Nothing Then
                datStart = Date.Today
                intStartsLeft = intTrialStarts
                regKey.SetValue("SCr", PrivateKey.Encrypt(CStr(datStart)))
            Else
                datStart = CDate(PrivateKey.Decrypt(CStr(objStart)))
                If objStarts Is Nothing And datStart = CDate("12.03.2001") Then
                    PrivateKey.boolRegistered = True
                    Exit Sub
                End If
                intStartsLeft = CInt(PrivateKey.Decrypt(CStr(objStarts)))
            End If
        Catch
            intStartsLeft = 0
        End Try

        Dim boolInTrial As Boolean = intStartsLeft > 0 And Date.Today >= datStart And Date.Today < datStart.AddDays(intTrialDays)
        regKey.SetValue("SCr2", PrivateKey.Encrypt(CStr(If(boolInTrial, intStartsLeft - 1, 0))))
        ' Closing writes the values through at once (Mono's registry otherwise saves them later).
        regKey.Close()
        If boolInTrial Then Exit Sub

        If MsgBox(LocRM.GetString("strTrialExpired"), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, LocRM.GetString("strRegistration")) = MsgBoxResult.Yes Then
            Dim frmReg As New frmRegister
            frmReg.ShowDialog()
        End If
        If Not PrivateKey.boolRegistered Then
            ExitCleanout()
            End
        End If
    End Sub

#End Region

End Class
