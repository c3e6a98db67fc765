' Exports the form's in-memory data sets to pipe-delimited text files and reads such files back
' into both the in-memory tables and the database. Every exported file is named from the user's
' base name plus a category suffix such as _PN or _LOG, and ImportText uses that suffix to pick
' its parser. Each field is written followed by "|" with no line breaks, so the importer finds
' record boundaries only by counting fields. Both directions share the form's DataSets,
' ProgressBar1 and sqlConn, and each imported record is handed to an Update...TXT helper that adds
' a DataRow and inserts it through an OleDb adapter.
#Region " Imports Statements "
Imports System.Data.OleDb
Imports System.IO
#End Region

Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form

#Region " Export As Text "
    ''' <summary>
    ''' Checks three things in turn (a file name was typed, at least one category is ticked, no
    ''' output file already exists) and writes files only when all three pass. Each ticked category
    ''' then gets its own text file in strAppDataDir.
    ''' </summary>
    Private Sub ExportAsText()
        ' An empty base name would produce files named only by their suffix, such as "_PN.txt", so
        ' the user is sent back to the text box.
        If txtExportFileName.Text = "" Then
            MsgBox(LocRM.GetString("strTypeFileName"), MsgBoxStyle.Information + MsgBoxStyle.OKOnly)
            txtExportFileName.Focus()
        ElseIf chkILog.Checked = False And _
        chkIPhoneNumbers.Checked = False And _
        chkIReceiveSend.Checked = False And _
        chkIAdminCtrl.Checked = False And _
        chkIUserCtrl.Checked = False And _
        chkISmsTimer.Checked = False And _
        chkIPresetMsg.Checked = False And _
        chkICreditsTrans.Checked = False And _
        chkIMisc.Checked = False Then
            ' The export goes ahead when any one of the nine boxes is ticked.
            MsgBox(LocRM.GetString("strChooseOneData"), MsgBoxStyle.Information + MsgBoxStyle.OKOnly)
        ElseIf File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_PN.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_PNG.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_RS.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_LOG.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_ACTRL.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_UCTRL.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_SMST.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_PSET.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_CRDT.txt") Or _
        File.Exists(strAppDataDir & "\" & _
        txtExportFileName.Text & "_MISC.txt") Then
            ' All ten possible output names are tested, including those for categories that are
            ' not ticked. File.CreateText truncates an existing file, so a single clash stops the
            ' whole export before anything is overwritten.
            MsgBox(LocRM.GetString("strFileNameExists"), MsgBoxStyle.Information + MsgBoxStyle.OKOnly)
            txtExportFileName.Focus()
        Else
            ' One writer is reused, and each file is closed before the next one is created.
            Dim sw As StreamWriter
            Try
                'Telephone Numbers
                If chkIPhoneNumbers.Checked Then
                    ' Ticking the phone-number box writes two files: the numbers go to _PN and
                    ' their groups go to _PNG.
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_PN.txt")
                    ' The bar is reset for every file and gets one PerformStep per row, with the
                    ' row count as its Maximum.
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsTelNo.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iTelNo As Integer = 0 To _
                    dsTelNo.Tables.Item(0).Rows.Count - 1
                        ' Columns are written in the order 0, 1, 5, 2, 3, 4, 6, so column 5 is the
                        ' third field. That is where ImportText reads the e-mail, ahead of the
                        ' group, the two flags and the credits. Every field ends with "|", and a
                        ' seven-field record looks like "a|b|c|1|True|False|0|".
                        sw.Write(dsTelNo.Tables.Item(0).Rows(iTelNo).Item(0).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(1).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(5).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(2).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(3).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(4).ToString & "|" & _
                        dsTelNo.Tables.Item(0).Rows(iTelNo).Item(6).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    ' The bar is left visible here because the group file reuses it straight away.
                    sw.Close()

                    'Telephone Number Groups
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_PNG.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsTelNoGroup.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iTelNoGroup As Integer = 0 To _
                    dsTelNoGroup.Tables.Item(0).Rows.Count - 1
                        ' Each group record is two fields, the index and then the name, and this
                        ' is the order UpdatePhoneNumberGroupsTXT expects.
                        sw.Write(dsTelNoGroup.Tables.Item(0).Rows(iTelNoGroup).Item(0).ToString & "|" & _
                        dsTelNoGroup.Tables.Item(0).Rows(iTelNoGroup).Item(1).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'Receive/Send
                If chkIReceiveSend.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_RS.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsSMSRS.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iReceiveSend As Integer = 0 To _
                    dsSMSRS.Tables.Item(0).Rows.Count - 1
                        ' Three fields per record: date, message, number. The importer reads them
                        ' back in that order.
                        sw.Write(dsSMSRS.Tables.Item(0).Rows(iReceiveSend).Item(0).ToString & "|" & _
                        dsSMSRS.Tables.Item(0).Rows(iReceiveSend).Item(1).ToString & "|" & _
                        dsSMSRS.Tables.Item(0).Rows(iReceiveSend).Item(2).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'Logs
                If chkILog.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_LOG.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsSMSdata.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iLogs As Integer = 0 To _
                    dsSMSdata.Tables.Item(0).Rows.Count - 1
                        ' Four fields per log record: type, status, date/time, reference. The
                        ' importer converts the second one to an integer.
                        sw.Write(dsSMSdata.Tables.Item(0).Rows(iLogs).Item(0).ToString & "|" & _
                        dsSMSdata.Tables.Item(0).Rows(iLogs).Item(1).ToString & "|" & _
                        dsSMSdata.Tables.Item(0).Rows(iLogs).Item(2).ToString & "|" & _
                        dsSMSdata.Tables.Item(0).Rows(iLogs).Item(3).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'Admin Control
                If chkIAdminCtrl.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_ACTRL.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsAdminCtrl.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iAdminCtrl As Integer = 0 To _
                    dsAdminCtrl.Tables.Item(0).Rows.Count - 1
                        ' Two fields per record: the control text and then a value that the
                        ' importer converts with CShort.
                        sw.Write(dsAdminCtrl.Tables.Item(0).Rows(iAdminCtrl).Item(0).ToString & "|" & _
                        dsAdminCtrl.Tables.Item(0).Rows(iAdminCtrl).Item(1).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'User Control
                If chkIUserCtrl.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_UCTRL.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsUsersCtrl.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iUserCtrl As Integer = 0 To _
                    dsUsersCtrl.Tables.Item(0).Rows.Count - 1
                        sw.Write(dsUsersCtrl.Tables.Item(0).Rows(iUserCtrl).Item(0).ToString & "|" & _
                        dsUsersCtrl.Tables.Item(0).Rows(iUserCtrl).Item(1).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'SMS Timer
                If chkISmsTimer.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_SMST.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsSmsTimer.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iSMSTimer As Integer = 0 To _
                    dsSmsTimer.Tables.Item(0).Rows.Count - 1
                        ' The first field must convert back with CDate and the fourth with CShort,
                        ' or the importer drops the record.
                        sw.Write(dsSmsTimer.Tables.Item(0).Rows(iSMSTimer).Item(0).ToString & "|" & _
                        dsSmsTimer.Tables.Item(0).Rows(iSMSTimer).Item(1).ToString & "|" & _
                        dsSmsTimer.Tables.Item(0).Rows(iSMSTimer).Item(2).ToString & "|" & _
                        dsSmsTimer.Tables.Item(0).Rows(iSMSTimer).Item(3).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'Preset SMS Messages
                If chkIPresetMsg.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_PSET.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsPresetMsg.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iPresetSMSMsgs As Integer = 0 To _
                    dsPresetMsg.Tables.Item(0).Rows.Count - 1
                        ' A single field per record, so every "|" in the file ends one preset
                        ' message.
                        sw.Write(dsPresetMsg.Tables.Item(0).Rows(iPresetSMSMsgs).Item(0).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If

                'Credits Transaction
                If chkICreditsTrans.Checked Then
                    sw = File.CreateText(strAppDataDir & "\" & _
                    txtExportFileName.Text & "_CRDT.txt")
                    With ProgressBar1
                        .Value = 0
                        .Maximum = dsCreditsTrans.Tables.Item(0).Rows.Count
                        .Visible = True
                    End With
                    For iCreditsTrans As Integer = 0 To _
                    dsCreditsTrans.Tables.Item(0).Rows.Count - 1
                        ' Four fields: date, name, description, credits. All four are read back as
                        ' text.
                        sw.Write(dsCreditsTrans.Tables.Item(0).Rows(iCreditsTrans).Item(0).ToString & "|" & _
                        dsCreditsTrans.Tables.Item(0).Rows(iCreditsTrans).Item(1).ToString & "|" & _
                        dsCreditsTrans.Tables.Item(0).Rows(iCreditsTrans).Item(2).ToString & "|" & _
                        dsCreditsTrans.Tables.Item(0).Rows(iCreditsTrans).Item(3).ToString & "|")
                        ProgressBar1.PerformStep()
                    Next
                    sw.Close()
                    ProgressBar1.Visible = False
                End If
            Catch
                ' An exception in any block is logged, and the remaining categories are not
                ' written. Files already closed stay on disk, so a later export under the same
                ' name is refused by the existence check.
                modErrorCatcher.ErrorLogger("frmDataImportExport_ExportAsText", Err)
            End Try
        End If
    End Sub
#End Region

#Region " Import Text "
    ''' <summary>
    ''' Reads the whole file at strFilePath and parses it with the block that matches its name
    ''' suffix. Each complete record is passed to the matching Update...TXT helper.
    ''' </summary>
    Private Sub ImportText(ByVal strFilePath As String)
        Dim i, a As Integer
        ' A single reader serves every block. The suffixes are distinct, so only one block's
        ' ReadToEnd gets the text.
        Dim rd As StreamReader = File.OpenText(strFilePath)
        Dim strTextFile As String
        Dim strSeparator As String = "|"

        ' Any failing statement, such as a CInt, CBool or CDate on a field that does not convert,
        ' is skipped and the parse continues. A record with such a field is not stored, except in
        ' the phone numbers, where the field keeps its default (0 or False).
        On Error Resume Next
        ' InStr returns the 1-based position of the suffix, or 0 when it is absent. A "_PNG.txt"
        ' name does not match here because "G" follows "_PN" instead of ".txt".
        If InStr(strFilePath, "_PN.txt") > 0 Then
            'Telephone Numbers
            strTextFile = rd.ReadToEnd
            ' The bar is measured in characters. It later takes the position of each record's last
            ' separator, which never passes the text length.
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim strTelNo As String
            Dim strName As String
            Dim strEmail As String
            Dim intGroup As Integer
            Dim bAuthorized As Boolean
            Dim bSMS2Many As Boolean
            Dim lCredits As Long
            ' The variable a marks the first character of a field and i marks the "|" that closes
            ' it. Example: for "555|Ann|", a=1 and i=4 give Mid(1,3)="555", then a=5 and i=8 give
            ' "Ann". The loop stops when the closing separator of the last record sits at the
            ' final character, because i then equals the length.
            While i < strTextFile.Length
                ' These values are reset for every record, so a conversion skipped by Resume Next
                ' leaves a default instead of the previous record's value.
                intGroup = 0
                bAuthorized = False
                bSMS2Many = False
                lCredits = 0
                a = i + 1
                ' InStr is 1-based and returns 0 when no separator is left after position a.
                i = InStr(a, strTextFile, strSeparator)
                strTelNo = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strName = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strEmail = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                intGroup = CInt(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                bAuthorized = CBool(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                bSMS2Many = CBool(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                lCredits = CLng(Mid(strTextFile, a, i - a))
                ' Comparing an Integer with Nothing tests it against 0. A trailing record whose
                ' last field has no closing "|" is therefore dropped and parsing ends.
                If i = Nothing Then
                    Exit While
                Else
                    ' Only the last separator is checked before storing, so the record is stored
                    ' once its credits field is closed.
                    UpdatePhoneNumbersTXT(strTelNo, strName, strEmail, intGroup, bAuthorized, bSMS2Many, lCredits)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        ' Each block starts its parse with a = i + 1, so both values go back to 0 before the next
        ' suffix test.
        a = 0
        i = 0

        If InStr(strFilePath, "_PNG.txt") > 0 Then
            'Telephone Number Groups
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim index As Integer
            Dim sGroup As String
            While i < strTextFile.Length
                ' The error state is cleared for each record, so the Err.Number test below
                ' reflects only this record's CInt.
                Err.Clear()
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' A non-numeric index fails here, and the record is skipped by the Err.Number
                ' branch below.
                index = CInt(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                sGroup = Mid(strTextFile, a, i - a)
                If i = Nothing Then
                    Exit While
                ElseIf Err.Number <> 0 Then
                    Err.Clear()
                Else
                    UpdatePhoneNumberGroupsTXT(index, sGroup)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        a = 0
        i = 0

        ' Receive/send records are read only on an Access connection. On any other connection type
        ' the file is opened but nothing is imported.
        If InStr(strFilePath, "_RS.txt") > 0 Then
            'Receive/Send
            If DatabaseConnection.Type = ConnectionType.Access Then
                strTextFile = rd.ReadToEnd
                With ProgressBar1
                    .Value = 0
                    .Maximum = strTextFile.Length
                    .Visible = True
                End With
                Dim strDate As String
                Dim strMessage As String
                Dim strTelNo As String
                While i < strTextFile.Length
                    a = i + 1
                    i = InStr(a, strTextFile, strSeparator)
                    strDate = Mid(strTextFile, a, i - a)
                    a = i + 1
                    i = InStr(a, strTextFile, strSeparator)
                    strMessage = Mid(strTextFile, a, i - a)
                    a = i + 1
                    i = InStr(a, strTextFile, strSeparator)
                    strTelNo = Mid(strTextFile, a, i - a)
                    ' Three fields are plain text, so no conversion can fail. Only a missing final
                    ' separator stops the loop.
                    If i = Nothing Then
                        Exit While
                    Else
                        UpdateSMSRSTXT(strDate, strMessage, strTelNo)
                        ProgressBar1.Value = i
                    End If
                End While
                ProgressBar1.Visible = False
            End If
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_LOG.txt") > 0 Then
            'Logs
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim type As String
            Dim status As Integer
            Dim datetime As String
            Dim reference As String
            While i < strTextFile.Length
                Err.Clear()
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                type = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' The status must convert to an integer, or the whole log record is skipped below.
                status = CInt(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                datetime = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                reference = Mid(strTextFile, a, i - a)
                If i = Nothing Then
                    Exit While
                ElseIf Err.Number <> 0 Then
                    Err.Clear()
                Else
                    UpdateLogTXT(type, status, datetime, reference)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
            rd.Close()
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_ACTRL.txt") > 0 Then
            'Admin Control
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim sAdminCtrl As String
            Dim iAdminCtrl As Short
            While i < strTextFile.Length
                Err.Clear()
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                sAdminCtrl = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' CShort fails on text that is not a number and on values outside -32768 to 32767.
                ' For example, "40000" raises an overflow and the record is skipped.
                iAdminCtrl = CShort(Mid(strTextFile, a, i - a))
                If i = Nothing Then
                    Exit While
                ElseIf Err.Number <> 0 Then
                    Err.Clear()
                Else
                    UpdateAdminCtrlTXT(sAdminCtrl, iAdminCtrl)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_UCTRL.txt") > 0 Then
            'User Control
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim sUserCtrl As String
            Dim iUserCtrl As Short
            While i < strTextFile.Length
                Err.Clear()
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                sUserCtrl = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' Same conversion rule as the admin-control block: values must fit in a Short.
                iUserCtrl = CShort(Mid(strTextFile, a, i - a))
                If i = Nothing Then
                    Exit While
                ElseIf Err.Number <> 0 Then
                    Err.Clear()
                Else
                    UpdateUsersCtrlTXT(sUserCtrl, iUserCtrl)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_SMST.txt") > 0 Then
            'SMS Timer
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim dateSmsTimer As Date
            Dim strSmsTimerMsg As String
            Dim strSmsTimerNo As String
            Dim iSmsTimerFreq As Short
            While i < strTextFile.Length
                Err.Clear()
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' CDate parses the text with the current culture's date format. A date written
                ' under a different culture may fail here and drop the record.
                dateSmsTimer = CDate(Mid(strTextFile, a, i - a))
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strSmsTimerMsg = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strSmsTimerNo = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                ' The frequency is the fourth field and is also limited to the Short range.
                iSmsTimerFreq = CShort(Mid(strTextFile, a, i - a))
                If i = Nothing Then
                    Exit While
                ElseIf Err.Number <> 0 Then
                    Err.Clear()
                Else
                    UpdateSmsTimerTXT(dateSmsTimer, strSmsTimerMsg, strSmsTimerNo, iSmsTimerFreq)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
            rd.Close()
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_PSET.txt") > 0 Then
            'Preset SMS Messages
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim strPresetSMSMsgs As String
            ' Each "|" ends one message, so a message containing "|" would be split into two.
            While i < strTextFile.Length
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strPresetSMSMsgs = Mid(strTextFile, a, i - a)
                If i = Nothing Then
                    Exit While
                Else
                    UpdatePresetMsgTXT(strPresetSMSMsgs)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        a = 0
        i = 0

        If InStr(strFilePath, "_CRDT.txt") > 0 Then
            'Credits Transaction
            strTextFile = rd.ReadToEnd
            With ProgressBar1
                .Value = 0
                .Maximum = strTextFile.Length
                .Visible = True
            End With
            Dim strDate As String
            Dim strName As String
            Dim strDescription As String
            ' The credits stay as text and are passed on unconverted, so no record in this block
            ' is dropped by a conversion.
            Dim iCredits As String
            While i < strTextFile.Length
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strDate = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strName = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                strDescription = Mid(strTextFile, a, i - a)
                a = i + 1
                i = InStr(a, strTextFile, strSeparator)
                iCredits = Mid(strTextFile, a, i - a)
                If i = Nothing Then
                    Exit While
                Else
                    UpdateCreditsTransTXT(strDate, strName, strDescription, iCredits)
                    ProgressBar1.Value = i
                End If
            End While
            ProgressBar1.Visible = False
        End If
        ' Closes the reader for the suffixes whose blocks do not close it themselves.
        rd.Close()
    End Sub
#End Region

#Region " Update Database from Text "
    ''' <summary>
    ''' Stores one imported phone-number record in two places: dsTelNo's first table and
    ''' tblSMSTelNo. It opens and closes sqlConn itself, so the caller only passes field values.
    ''' </summary>
    Private Sub UpdatePhoneNumbersTXT( _
    ByVal strTelNo As String, _
    ByVal strName As String, _
    ByVal strEmail As String, _
    ByVal intGroup As Integer, _
    ByVal boolAuthorized As Boolean, _
    ByVal boolSMS2Many As Boolean, _
    ByVal lngCredits As Long)

        ' A failure is logged and the new row is taken back out of the in-memory table. The parse
        ' goes on with the next record.
        On Error GoTo ErrHandler
        ' Only the name goes through ReplaceIfCharExists. The number and e-mail are stored as
        ' parsed.
        ReplaceIfCharExists(strName)
        sqlConn.Open()
        ' The row is added to the in-memory table first, so that adapterTelNo.Update finds a row
        ' in Added state to send.
        Dim newRow As DataRow = dsTelNo.Tables.Item(0).NewRow
        newRow.Item("TelNo") = strTelNo
        newRow.Item("Name") = strName
        newRow.Item("Email") = strEmail
        newRow.Item("Group") = intGroup
        newRow.Item("Authorized") = boolAuthorized
        newRow.Item("SMS2Meny") = boolSMS2Many
        newRow.Item("Credits") = lngCredits
        dsTelNo.Tables.Item(0).Rows.Add(newRow)
        ' OleDb matches "?" placeholders by position and ignores the parameter names. The Add
        ' calls below must stay in the order of the column list. Group is bracketed because it is
        ' an SQL keyword.
        Dim cmdInsert As New OleDbCommand( _
        "INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits) VALUES (?,?,?,?,?,?,?)", _
        sqlConn)
        cmdInsert.CommandType = CommandType.Text
        cmdInsert.Parameters.Add("@TelNo", CObj(strTelNo))
        cmdInsert.Parameters.Add("@Name", CObj(strName))
        cmdInsert.Parameters.Add("@Email", CObj(strEmail))
        ' The group is sent as text, while the DataRow holds it as an Integer.
        cmdInsert.Parameters.Add("@Group", CObj(intGroup.ToString))
        cmdInsert.Parameters.Add("@Authorized", CObj(boolAuthorized))
        cmdInsert.Parameters.Add("@SMS2Meny", CObj(boolSMS2Many))
        cmdInsert.Parameters.Add("@Credits", CObj(lngCredits))
        ' The parameters hold fixed values and are not bound to source columns. The adapter
        ' therefore inserts these exact values for every Added row it finds.
        adapterTelNo.InsertCommand = cmdInsert
        ' Update runs the InsertCommand for each Added row and then accepts it. A row stored by an
        ' earlier call is no longer Added and is not sent again.
        adapterTelNo.Update(dsTelNo)
        sqlConn.Close()
        Exit Sub
ErrHandler:
        modErrorCatcher.ErrorLogger("frmDataImportExport_UpdatePhoneNumbersTXT", Err)
        ' newRow is Nothing when the failure came before NewRow, for example in Open. A row that
        ' is no longer Added was already written, so it stays in the table.
        If newRow IsNot Nothing AndAlso newRow.RowState = DataRowState.Added Then dsTelNo.Tables.Item(0).Rows.Remove(newRow)
        ' The failure may have come from Open itself, so Close is called only when the connection
        ' is not already closed.
        If sqlConn.State <> ConnectionState.Closed Then sqlConn.Close()
    End Sub

    ''' <summary>
    ''' Stores one group record in dsTelNoGroup's first table and in tblSMSTelNoGroup. It follows
    ''' the same open, add, insert, close sequence as UpdatePhoneNumbersTXT, and on failure it logs
    ''' the error and rolls the row back.
    ''' </summary>
    Private Sub UpdatePhoneNumberGroupsTXT(ByVal index As Integer, ByVal sGroup As String)
        On Error GoTo ErrHandler
        ' The group name is passed through ReplaceIfCharExists before it is stored.
        ReplaceIfCharExists(sGroup)
        sqlConn.Open()
        Dim newRow As DataRow = dsTelNoGroup.Tables.Item(0).NewRow
        newRow.Item("index") = index
        newRow.Item("Group") = sGroup
        dsTelNoGroup.Tables.Item(0).Rows.Add(newRow)
        ' Both column names are bracketed because index and Group are SQL keywords. The two
        ' parameters are bound by position, index first.
        Dim cmdInsert As New OleDbCommand( _
        "INSERT INTO tblSMSTelNoGroup ([index],[Group]) VALUES (?,?)", _
        sqlConn)
        cmdInsert.CommandType = CommandType.Text
        cmdInsert.Parameters.Add("@index", CObj(index))
        cmdInsert.Parameters.Add("@Group", CObj(sGroup))
        aTelNoGroup.InsertCommand = cmdInsert
        ' Sends the Added row through aTelNoGroup's InsertCommand and then accepts it, so later
        ' calls do not insert it again.
        aTelNoGroup.Update(dsTelNoGroup)
        sqlConn.Close()
        Exit Sub
ErrHandler:
        modErrorCatcher.ErrorLogger("frmDataImportExport_UpdatePhoneNumberGroupsTXT", Err)
        ' The row is removed only if it is still Added, meaning the insert did not complete. The
        ' connection is then closed if Open had succeeded.
        If newRow IsNot Nothing AndAlso newRow.RowState = DataRowState.Added Then dsTelNoGroup.Tables.Item(0).Rows.Remove(newRow)
        If sqlConn.State <> ConnectionState.Closed Then sqlConn.Close()
    End Sub

#End Region

End Class
