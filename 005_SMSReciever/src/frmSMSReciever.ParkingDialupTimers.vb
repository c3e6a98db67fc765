Option Compare Text

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Parking, dial-up and phone 2 timers "

    ''' <summary>
    ''' Sends the first parked message once a sending connection is up and free. A message parked
    ''' as data (a request received) is answered from the data first. A failed send is parked
    ''' again by SendSMS.
    ''' </summary>
    Private Sub tNotSentSms_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tNotSentSms.Tick
        Try
            If NotSentSmsArray.Count > 0 And SMS.Status = clsSMS.SMSStatus.FreeToSend And _
                ((Connection1.Connected And Connection1.ConnWorkAs = clsConnection1.SMSConnWorkAs.ReceiverSender) Or Connection2.Connected) Then
                Dim Parked As NotSentSMS = CType(NotSentSmsArray(0), NotSentSMS)
                NotSentSmsArray.RemoveAt(0)
                SMS.SmsOtherEndAddress = Parked.PhoneNumber
                SMS.SmsText = Parked.Text
                SMS.TextType = Parked.TextType
                If Parked.TextType = clsSMS.SMSTextType.DataText Then
                    SMS.SmsText = SMSSendData(Parked.PhoneNumber, Parked.Text)
                End If
                ' An answer from the data goes out as the send type says, as ReceiveSMS sends it.
                If Parked.TextType = clsSMS.SMSTextType.OriginalText Or SMS.SendType = clsSMS.SMSSendType.Allways Or _
                    (SMS.SendType = clsSMS.SMSSendType.WhenDataFound And boolInfoReceived = False) Then
                    SendSMS(1, 1)
                End If
                boolInfoReceived = False
            End If
        Catch
            ErrorLogger("frmSMSReceiver_tNotSentSms_Tick", Err)
        End Try
        sbpParked.Text = NotSentSmsArray.Count
    End Sub

    ''' <summary>
    ''' Keeps the dial-up link up: redials the connection's dial-up name when the link is down, and
    ''' when it stays down, disconnects the connections that need it.
    ''' </summary>
    Private Sub tInetConn_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tInetConn.Tick
        Dim boolMail1 As Boolean = Connection1.Connected And cboConnectionMode.SelectedIndex = 5
        Try
            InetConnection.Refresh()
            If InetConnection.IsConnected = False Then
                If boolMail1 Then
                    InetConnection.Dial(Me.Handle.ToInt32, txtMailServerName2.Text, iNetConn.DialsFlags.INTERNET_DIAL_UNATTENDED, False)
                Else
                    InetConnection.Dial(Me.Handle.ToInt32, txtMailServerName.Text, iNetConn.DialsFlags.INTERNET_DIAL_UNATTENDED, False)
                End If
                InetConnection.Refresh()
                If InetConnection.IsConnected = False Then
                    lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strConnToInt"))
                    tInetConn.Stop()
                    If boolMail1 Then PhoneDisconnect()
                    If Connection2.Connected And cboConn2WorkAs.SelectedIndex >= 2 Then Phone2Disconnect()
                End If
            End If
        Catch
            ErrorLogger("frmSMSReceiver_tInetConn_Tick", Err)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the phone of connection 2: a phone that has closed ends the connection, an open one
    ''' gets its info refreshed.
    ''' </summary>
    Private Sub tServer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tServer2.Tick
        Try
            If Mobile2.State = Oxygen.TMState.msClosed Then
                tServer2.Stop()
                lvwAppMessages.Items.Insert(0, Date.Now).SubItems.Add(LocRM.GetString("strClosedConn2"))
                Phone2Disconnect()
                pboConn2.Image = ImageList1.Images(1)
                LinklblReadInfo2.Enabled = False
                ClearAllFields2()
            Else
                ReadInfo2()
            End If
        Catch
            ErrorLogger("frmSMSReceiver_tServer2_Tick", Err)
        End Try
    End Sub

#End Region

End Class
