' Handles due scheduled messages and picks phone pictures for this form. On each tick,
' tSmsTimer_Tick reads the first row of dsSmsTimer, which holds the due time, number, text and
' text-type flag. Once that time has passed, it either parks the message in NotSentSmsArray when
' SMS.Parking is set, or loads it into SMS and sends it with SendSMS. Either way it then removes
' the row with SmsTimerRemoveItem and calls SmsTimerCheck. Option Compare Text makes the string
' Select Case in MobilePhonePicture case-insensitive.
Option Compare Text
Option Explicit On

Imports System.Threading
Imports System.Data.OleDb
Imports System.Web.Mail

Partial Public Class frmSMSReciever
    Inherits System.Windows.Forms.Form

#Region " Data Types "
    Private Structure StatusSMS
        Dim Received As Integer
        Dim Sent As Integer
        Dim Info As Integer
        Dim Failed As Integer
        Dim Admin As Integer
        Dim User As Integer
    End Structure

    Private Structure MsgInfoText
        Dim DataNotFound As String
        Dim AuthorizationFailure As String
        Dim CreditsFailure As String
        Dim UserNotRegistered As String
    End Structure
    ''' <summary>
    ''' A parked message, copied from a timer row so it can be sent later.
    ''' </summary>
    Private Structure NotSentSMS
        Dim Time As Double
        Dim Text As String
        Dim PhoneNumber As String
        Dim TextType As clsSMS.SMSTextType
    End Structure

#End Region

#Region " Variables "
#End Region

#Region " SMS Timer "

    Private Sub tSmsTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tSmsTimer.Tick
        ' Needs at least one row in table 0. Both dates become OLE Automation doubles, so the
        ' check is a plain numeric comparison. Only row 0 is examined on each tick.
        If CType(dsSmsTimer.Tables(0).Rows(0).Item(0), Date).ToOADate <= Now.ToOADate Then

            ' Stopping the timer keeps further ticks from handling the same row while it is
            ' processed. SmsTimerCheck is called afterwards in both branches.
            tSmsTimer.Stop()
            If SMS.Parking Then

                Dim NotSentSMS As NotSentSMS
                NotSentSMS.PhoneNumber = dsSmsTimer.Tables.Item(0).Rows(0).Item(1).ToString
                ' Column 3 is read here as a number cast to the text-type enum. The sending branch
                ' below reads the same column as a Boolean.
                NotSentSMS.TextType = CByte(dsSmsTimer.Tables(0).Rows(0).Item(3).ToString)
                NotSentSMS.Text = dsSmsTimer.Tables.Item(0).Rows(0).Item(2).ToString
                NotSentSmsArray.Add(NotSentSMS)
                ' The status bar panel shows how many messages are now parked.
                sbpParked.Text = NotSentSmsArray.Count
                SmsTimerRemoveItem()
                SmsTimerCheck()
                sqlConnT.Close()
                Exit Sub
            Else
                SMS.SmsOtherEndAddress = dsSmsTimer.Tables.Item(0).Rows(0).Item(1).ToString
                SMS.SmsText = dsSmsTimer.Tables.Item(0).Rows(0).Item(2).ToString
                Dim s As String
                ' A True flag means the stored text is passed through SMSSendData, and the
                ' returned string is sent as DataText. Otherwise the stored text is sent unchanged
                ' as OriginalText.
                If CType(dsSmsTimer.Tables.Item(0).Rows(0).Item(3), Boolean) = True Then
                    s = SMSSendData(SMS.SmsOtherEndAddress, SMS.SmsText)
                    SMS.SmsText = s
                    SMS.TextType = clsSMS.SMSTextType.DataText
                Else
                    SMS.SmsText = dsSmsTimer.Tables.Item(0).Rows(0).Item(2).ToString
                    SMS.TextType = clsSMS.SMSTextType.OriginalText
                End If
                ' The row is removed before sending, and SmsTimerCheck runs only after SendSMS
                ' returns.
                SmsTimerRemoveItem()
                SendSMS(1, 1)
                SmsTimerCheck()
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Returns a picture index from 1 to 37 for a known model string and 0 for anything else,
    ''' including an empty string. Because comparison is by text, "6310I" matches "6310i" and
    ''' returns 23.
    ''' </summary>
    Private Function MobilePhonePicture(ByVal PhoneModel As String) As Short

        Select Case PhoneModel
            Case "1100"
                MobilePhonePicture = 1
            Case "2100"
                MobilePhonePicture = 2
            Case "3100"
                MobilePhonePicture = 3
            Case "3200"
                MobilePhonePicture = 4
            Case "3210"
                MobilePhonePicture = 5
            Case "3300"
                MobilePhonePicture = 6
            Case "3310"
                MobilePhonePicture = 7
            Case "3330"
                MobilePhonePicture = 8
            Case "3410"
                MobilePhonePicture = 9
            Case "3510"
                MobilePhonePicture = 10
            Case "3510i"
                MobilePhonePicture = 11
            Case "5100"
                MobilePhonePicture = 12
            Case "5110"
                MobilePhonePicture = 13
            Case "5210"
                MobilePhonePicture = 14
            Case "5510"
                MobilePhonePicture = 15
            Case "6100"
                MobilePhonePicture = 16
            Case "6110"
                MobilePhonePicture = 17
            Case "6150"
                MobilePhonePicture = 18
            Case "6210"
                MobilePhonePicture = 19
            Case "6220"
                MobilePhonePicture = 20
            Case "6250"
                MobilePhonePicture = 21
            Case "6310"
                MobilePhonePicture = 22
            Case "6310i"
                MobilePhonePicture = 23
            Case "6510"
                MobilePhonePicture = 24
            Case "6610"
                MobilePhonePicture = 25
            Case "6650"
                MobilePhonePicture = 26
            Case "6800"
                MobilePhonePicture = 27
            Case "7110"
                MobilePhonePicture = 28
            Case "7210"
                MobilePhonePicture = 29
            Case "7250"
                MobilePhonePicture = 30
            Case "7250i"
                MobilePhonePicture = 31
            Case "8210"
                MobilePhonePicture = 32
            Case "8810"
                MobilePhonePicture = 33
            Case "8850"
                MobilePhonePicture = 34
            Case "8890"
                MobilePhonePicture = 35
            Case "8910"
                MobilePhonePicture = 36
            Case "8910i"
                MobilePhonePicture = 37
            Case Else
                MobilePhonePicture = 0
        End Select
    End Function

End Class
