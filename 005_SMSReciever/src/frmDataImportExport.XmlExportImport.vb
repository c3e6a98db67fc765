' Moves SMS application data between the form's DataSets, an OleDb database reached through the
' shared sqlConn, and XML files in strAppDataDir. The *TXT methods add one row built from their
' arguments to a DataSet table and insert the same values with a positional INSERT run through
' that table's adapter. ExportAsXml writes the checked DataSets to files that share one base name
' and carry a suffix per table. ImportXml reads a file back into the DataSet its suffix selects,
' using ReadXmlSafe, then calls the matching *XML method, whose adapter inserts the loaded rows.
' Each database method opens sqlConn itself and closes it in Finally, so it expects the connection
' closed on entry and must not be nested.
Imports System.Resources
Imports System.Threading
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.Xml
Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form
#Region " Local & Module Level Declarations "
#End Region
#Region " Database Declarations "
#End Region
    ''' <summary>
    ''' Stores one receive/send pair for a phone number: the row goes into dsSMSRS's first table and
    ''' the same three values are inserted into tblSMSRS. A Nothing receive or send text throws
    ''' inside ReplaceIfCharExists before the connection is opened, and the Catch logs it, so
    ''' nothing is stored.
    ''' </summary>
    Private Sub UpdateSMSRSTXT(ByVal strSMSTelNo As String, ByVal strSMSRecieve As String, ByVal strSMSSend As String)
        Try
            'Database Handler For SMSRS (Text)
            Call ReplaceIfCharExists(strSMSRecieve)
            Call ReplaceIfCharExists(strSMSSend)
            ' Open throws if sqlConn is already open, so this must not run while another method
            ' holds the connection; that failure is logged, and Finally then closes the
            ' connection.
            sqlConn.Open()
            'Add table row
            Dim SMSRSrow As DataRow
            ' NewRow only creates a row with the table's schema; Rows.Add attaches it in the Added
            ' state, which is what makes adapterSMSRS.Update below issue an insert.
            SMSRSrow = dsSMSRS.Tables(0).NewRow
            SMSRSrow("Phone") = strSMSTelNo
            SMSRSrow("Receive") = strSMSRecieve
            SMSRSrow("Send") = strSMSSend
            dsSMSRS.Tables(0).Rows.Add(SMSRSrow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend) " & _
                "VALUES (?,?,?)", sqlConn)
            ' OleDb binds ? placeholders by position, not by parameter name, so these Add calls
            ' must stay in the same order as the column list; If(..., "") sends an empty string in
            ' place of Nothing.
            SQLcmd.Parameters.AddWithValue("TelNo", If(strSMSTelNo, ""))
            SQLcmd.Parameters.AddWithValue("SMSRecieve", If(strSMSRecieve, ""))
            SQLcmd.Parameters.AddWithValue("SMSSend", If(strSMSSend, ""))
            SQLcmd.CommandType = CommandType.Text
            ' Update runs this command once per Added row in dsSMSRS; because the parameters hold
            ' fixed values instead of source columns, each run writes these arguments, and
            ' afterwards the rows are accepted as Unchanged.
            adapterSMSRS.InsertCommand = SQLcmd
            adapterSMSRS.Update(dsSMSRS)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateSMSRSTXT", Err)
        Finally
            sqlConn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Logs one message: the same four values go into dsSMSdata's first table and into tblSMSdata.
    ''' Only the message text is passed through ReplaceIfCharExists, and the date-time stays a
    ''' string in both places, with no parsing here.
    ''' </summary>
    Private Sub UpdateLogTXT(ByVal strMessageDateTime As String, ByVal iMessageType As Integer, ByVal strMessageFromTo As String, ByVal strMessageText As String)
        Try
            'Database Handler For SMSdata (Log)
            Call ReplaceIfCharExists(strMessageText)
            sqlConn.Open()
            'Add table row
            Dim LogRow As DataRow
            LogRow = dsSMSdata.Tables(0).NewRow
            LogRow("MessageDateTime") = strMessageDateTime
            LogRow("MessageType") = iMessageType
            LogRow("MessageFromTo") = strMessageFromTo
            LogRow("MessageText") = strMessageText
            dsSMSdata.Tables(0).Rows.Add(LogRow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSdata (MessageDateTime,MessageType, MessageFromTo, MessageText) " & _
                "VALUES (?, ?, ?, ?)", sqlConn)
            SQLcmd.Parameters.AddWithValue("MessageDateTime", If(strMessageDateTime, ""))
            ' MessageType is bound as an Integer value, while the other three placeholders get
            ' strings, with Nothing replaced by "".
            SQLcmd.Parameters.AddWithValue("MessageType", iMessageType)
            SQLcmd.Parameters.AddWithValue("MessageFromTo", If(strMessageFromTo, ""))
            SQLcmd.Parameters.AddWithValue("MessageText", If(strMessageText, ""))
            SQLcmd.CommandType = CommandType.Text
            adapterSMSdata.InsertCommand = SQLcmd
            adapterSMSdata.Update(dsSMSdata)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateLogTXT", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Stores one admin start-text rule with its Action code in dsAdminCtrl and tblAdminControl.
    ''' Because Action arrives as a Short, it is limited to -32768..32767 before it reaches the
    ''' database.
    ''' </summary>
    Private Sub UpdateAdminCtrlTXT(ByVal strAdminSmsStartText As String, ByVal iAdminAction As Short)
        Try
            'Database Handler For SMSAdminCtrl
            Call ReplaceIfCharExists(strAdminSmsStartText)
            sqlConn.Open()
            'add table row
            Dim AdminCtrlRow As DataRow
            AdminCtrlRow = dsAdminCtrl.Tables(0).NewRow
            AdminCtrlRow("SmsStartText") = strAdminSmsStartText
            AdminCtrlRow("Action") = iAdminAction
            dsAdminCtrl.Tables(0).Rows.Add(AdminCtrlRow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblAdminControl (SmsStartText,[Action]) " & _
               "VALUES (?,?)", sqlConn)
            SQLcmd.Parameters.AddWithValue("SmsStartText", If(strAdminSmsStartText, ""))
            ' The brackets around Action in the INSERT above quote the column name so it is not
            ' read as a keyword; its value is bound second, matching that column order.
            SQLcmd.Parameters.AddWithValue("Action", iAdminAction)
            SQLcmd.CommandType = CommandType.Text
            aAdminCtrl.InsertCommand = SQLcmd
            aAdminCtrl.Update(dsAdminCtrl)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateAdminCtrlTXT", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as UpdateAdminCtrlTXT, but for user start-text rules held in
    ''' dsUsersCtrl and tblUsersControl through aUsersCtrl.
    ''' </summary>
    Private Sub UpdateUsersCtrlTXT(ByVal strUsersSmsStartText As String, ByVal iUsersAction As Short)
        Try
            'Database Handler For SMSUsersCtrl
            Call ReplaceIfCharExists(strUsersSmsStartText)
            sqlConn.Open()
            'add table row
            Dim UsersCtrlRow As DataRow
            UsersCtrlRow = dsUsersCtrl.Tables(0).NewRow
            UsersCtrlRow("SmsStartText") = strUsersSmsStartText
            UsersCtrlRow("Action") = iUsersAction
            dsUsersCtrl.Tables(0).Rows.Add(UsersCtrlRow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblUsersControl (SmsStartText,[Action]) " & _
               "VALUES (?,?)", sqlConn)
            SQLcmd.Parameters.AddWithValue("SmsStartText", If(strUsersSmsStartText, ""))
            SQLcmd.Parameters.AddWithValue("Action", iUsersAction)
            SQLcmd.CommandType = CommandType.Text
            aUsersCtrl.InsertCommand = SQLcmd
            aUsersCtrl.Update(dsUsersCtrl)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateUsersCtrlTXT", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Schedules one timed SMS. dsSmsTimer keeps dtDateTime as a Date, while the INSERT receives it
    ''' as text. SendOriginalText is a Short flag stored unchanged in both places.
    ''' </summary>
    Private Sub UpdateSmsTimerTXT(ByVal dtDateTime As Date, ByVal strPhoneNumber As String, ByVal strSmsText As String, ByVal iSendOriginalText As Short)
        Try
            'Database Handler For Sms Timer 
            Call ReplaceIfCharExists(strSmsText)
            sqlConn.Open()
            'add table row
            Dim SmsTimerRow As DataRow
            SmsTimerRow = dsSmsTimer.Tables(0).NewRow
            SmsTimerRow("DateTime") = dtDateTime
            SmsTimerRow("PhoneNumber") = strPhoneNumber
            SmsTimerRow("SmsText") = strSmsText
            SmsTimerRow("SendOriginalText") = iSendOriginalText
            dsSmsTimer.Tables(0).Rows.Add(SmsTimerRow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSTimer ([DateTime],PhoneNumber, SmsText, SendOriginalText) " & _
               "VALUES (?, ?, ?, ?)", sqlConn)
            ' CStr formats the Date with the current culture's settings, so the text stored in
            ' [DateTime] follows the machine's regional format; a value whose time is midnight is
            ' written as the date alone.
            SQLcmd.Parameters.AddWithValue("DateTime", CStr(dtDateTime))
            SQLcmd.Parameters.AddWithValue("PhoneNumber", If(strPhoneNumber, ""))
            SQLcmd.Parameters.AddWithValue("SmsText", If(strSmsText, ""))
            SQLcmd.Parameters.AddWithValue("SendOriginalText", iSendOriginalText)
            SQLcmd.CommandType = CommandType.Text
            aSmsTimer.InsertCommand = SQLcmd
            aSmsTimer.Update(dsSmsTimer)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateSmsTimerTXT", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Stores one preset message in dsPresetMsg and tblPresetSMS, the single-column case of the
    ''' same add-row-then-insert flow.
    ''' </summary>
    Private Sub UpdatePresetMsgTXT(ByVal strPresetMsg As String)
        Try
            'Database Handler For Preset Messages
            Call ReplaceIfCharExists(strPresetMsg)
            sqlConn.Open()
            'Add table row
            Dim PresetMsgRow As DataRow
            PresetMsgRow = dsPresetMsg.Tables(0).NewRow
            PresetMsgRow("Message") = strPresetMsg
            dsPresetMsg.Tables(0).Rows.Add(PresetMsgRow)
            'Update Access DB by Insert SQL
            Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblPresetSMS (Message) " & _
               "VALUES (?)", sqlConn)
            ' The single placeholder takes the message, with Nothing sent as "".
            SQLcmd.Parameters.AddWithValue("Message", If(strPresetMsg, ""))
            SQLcmd.CommandType = CommandType.Text
            aPresetMsg.InsertCommand = SQLcmd
            aPresetMsg.Update(dsPresetMsg)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdatePresetMsgTXT", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other handlers, this one has no Catch, so any failure here reaches the caller
    ''' instead of the error log.
    ''' </summary>
    Private Sub UpdateCreditsTransTXT(ByVal strTelNo As String, ByVal strDateTime As String, ByVal strCredits As String, ByVal strPrice As String)
        ' Finally still closes the connection when an error propagates, so the next method's Open
        ' does not find it open.
        Try
        sqlConn.Open()
        'Add table row
        Dim CreditsTransRow As DataRow
        CreditsTransRow = dsCreditsTrans.Tables(0).NewRow
        CreditsTransRow("PhoneNumber") = strTelNo
        CreditsTransRow("DateTime") = strDateTime
        CreditsTransRow("Credits") = strCredits
        CreditsTransRow("Price") = strPrice
        dsCreditsTrans.Tables(0).Rows.Add(CreditsTransRow)
        'Update Access DB by Insert SQL
        Dim SQLcmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblCreditsTrans (PhoneNumber,[DateTime],Credits,Price) " & _
           "VALUES (?,?,?,?)", sqlConn)
        ' All four values, credits and price included, are bound as strings with no numeric
        ' conversion here, and none of them passes through ReplaceIfCharExists.
        SQLcmd.Parameters.AddWithValue("PhoneNumber", If(strTelNo, ""))
        SQLcmd.Parameters.AddWithValue("DateTime", If(strDateTime, ""))
        SQLcmd.Parameters.AddWithValue("Credits", If(strCredits, ""))
        SQLcmd.Parameters.AddWithValue("Price", If(strPrice, ""))
        SQLcmd.CommandType = CommandType.Text
        aCreditsTrans.InsertCommand = SQLcmd
        aCreditsTrans.Update(dsCreditsTrans)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns a copy of strString with each apostrophe replaced by a space, e.g. "it's" becomes
    ''' "it s"; String.Replace leaves the argument itself unchanged. A Nothing argument throws
    ''' NullReferenceException.
    ''' </summary>
    Private Function ReplaceIfCharExists(ByVal strString As String) As String
        Dim cNewChar, cOldChar As Char
        cOldChar = "'"
        cNewChar = " "
        ReplaceIfCharExists = strString.Replace(cOldChar, cNewChar)
    End Function
    ''' <summary>
    ''' Writes each checked category of data to its own XML file in strAppDataDir, all sharing the
    ''' base name typed in txtExportFileName. The checks run first, and any failed check returns
    ''' before a file is written.
    ''' </summary>
    Private Sub ExportAsXml()
        'Check File name input
        If txtExportFileName.Text = "" Then
            MsgBox(LocRM.GetString("strTypeFileName"), vbInformation)
            txtExportFileName.Focus()
            Exit Sub
        End If
        'Check if something is checked for export
        If Not chkILog.Checked And Not chkIPhoneNumbers.Checked And Not chkIReceiveSend.Checked _
        And Not chkIAdminCtrl.Checked And Not chkIUserCtrl.Checked And Not chkISmsTimer.Checked _
        And Not chkIPresetMsg.Checked And Not chkICreditsTrans.Checked And Not chkIMisc.Checked Then
            ' Nothing is exported unless at least one of the nine category boxes is checked.
            MsgBox(LocRM.GetString("strChooseOneData"), vbInformation)
            Exit Sub
        End If
        'Check if file name exists 
        If File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_PN.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_PNG.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_RS.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_LOG.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_ACTRL.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_UCTRL.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_SMST.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_PSET.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_CRDT.xml") Or _
           File.Exists(strAppDataDir & "\" & txtExportFileName.Text & "_MISC.xml") Then
            ' The name is refused if any of the ten suffixed files exists, whether or not its box
            ' is checked; e.g. with only phone numbers checked, an existing "backup_LOG.xml" still
            ' blocks the name "backup". This keeps WriteXml from overwriting an earlier export.
            MsgBox(LocRM.GetString("strFileNameExists"), vbInformation)
            txtExportFileName.Focus()
            Exit Sub
        End If
        'Init Progress
        With ProgressBar1
            ' The bar runs from 0 to 100 and advances by 11 after each category, whether or not
            ' that category was written, so its position shows progress through the fixed order
            ' rather than the amount of data.
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With
        'Write xml's
        Try
            If chkIPhoneNumbers.Checked Then
                dsTelNo.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_PN.xml")
                ' The phone-number box exports two files, one for the numbers (_PN) and one for
                ' their groups (_PNG), matching the two DataSets that ImportXml reads back
                ' separately.
                dsTelNoGroup.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_PNG.xml")
            End If
            ProgressBar1.Value = 11
            If chkIReceiveSend.Checked Then dsSMSRS.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_RS.xml")
            ProgressBar1.Value = 22
            If chkILog.Checked Then dsSMSdata.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_LOG.xml")
            ProgressBar1.Value = 33
            If chkIAdminCtrl.Checked Then dsAdminCtrl.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_ACTRL.xml")
            ProgressBar1.Value = 44
            If chkIUserCtrl.Checked Then dsUsersCtrl.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_UCTRL.xml")
            ProgressBar1.Value = 55
            If chkISmsTimer.Checked Then dsSmsTimer.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_SMST.xml")
            ProgressBar1.Value = 66
            If chkIPresetMsg.Checked Then dsPresetMsg.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_PSET.xml")
            ProgressBar1.Value = 77
            If chkICreditsTrans.Checked Then dsCreditsTrans.WriteXml(strAppDataDir & "\" & txtExportFileName.Text & "_CRDT.xml")
            ProgressBar1.Value = 88
            If chkIMisc.Checked Then
            End If
        Catch
            ' A failure stops the remaining writes, files written before it stay on disk, and the
            ' error is logged.
            Call ErrorLogger("frmDataImportExport_ExportAsXml", Err)
        End Try
        ' These lines sit outside the Try, so the bar is hidden after success and failure alike.
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Loads an XML file into ds with a reader that refuses documents containing a DTD and resolves
    ''' no external resources. The Using block disposes the reader and closes the file even when
    ''' ReadXml throws, and the exception then passes to the caller.
    ''' </summary>
    Private Sub ReadXmlSafe(ByVal ds As DataSet, ByVal strFilePath As String)
        Dim settings As New XmlReaderSettings()
        ' With Prohibit, a DOCTYPE in the file makes the reader throw XmlException instead of
        ' processing it.
        settings.DtdProcessing = DtdProcessing.Prohibit
        settings.XmlResolver = Nothing
        Using reader As XmlReader = XmlReader.Create(strFilePath, settings)
            ' ReadXml adds the file's rows to ds, and the *XML update methods then insert them as
            ' pending Added rows.
            ds.ReadXml(reader)
        End Using
    End Sub
    ''' <summary>
    ''' Imports one exported file, picking the target DataSet and database table from the suffix in
    ''' strFilePath, then pushes the loaded rows to the database through the matching *XML method. A
    ''' path with no known suffix reads nothing and only runs the progress bar.
    ''' </summary>
    Private Sub ImportXml(ByVal strFilePath As String)
        'Init Progress
        With ProgressBar1
            .Value = 0
            .Maximum = 100
            .Visible = True
        End With
        ' A failed read stops the import before its data is stored, and the error is logged.
        On Error GoTo ImportFailed
        ' InStr returns the 1-based match position or 0, so "> 0" means the suffix occurs anywhere
        ' in the path. "_PN.xml" is not a substring of "_PNG.xml", so a group file such as
        ' "backup_PNG.xml" runs only the next branch.
        If InStr(strFilePath, "_PN.xml") > 0 Then
            ReadXmlSafe(dsTelNo, strFilePath)
            Call UpdatePhoneNumbersXML()
        End If
        If InStr(strFilePath, "_PNG.xml") > 0 Then
            ReadXmlSafe(dsTelNoGroup, strFilePath)
            Call UpdatePhoneNumberGroupsXML()
        End If
        ProgressBar1.Value = 11
        If InStr(strFilePath, "_RS.xml") > 0 Then
            ' Receive/send files are imported only when the connection type is dbTextFiles; for
            ' any other type the file is skipped without a message.
            Select Case DatabaseConnection.Type
                Case Is = ConnectionType.dbTextFiles
                    ReadXmlSafe(dsSMSRS, strFilePath)
                    Call UpdateSMSRSXML()
            End Select
        End If
        ProgressBar1.Value = 22
        If InStr(strFilePath, "_LOG.xml") > 0 Then
            ReadXmlSafe(dsSMSdata, strFilePath)
            Call UpdateLogXML()
        End If
        ProgressBar1.Value = 33
        If InStr(strFilePath, "_ACTRL.xml") > 0 Then
            ReadXmlSafe(dsAdminCtrl, strFilePath)
            Call UpdateAdminCtrlXML()
        End If
        ProgressBar1.Value = 44
        If InStr(strFilePath, "_UCTRL.xml") > 0 Then
            ReadXmlSafe(dsUsersCtrl, strFilePath)
            Call UpdateUsersCtrlXML()
        End If
        ProgressBar1.Value = 55
        If InStr(strFilePath, "_SMST.xml") > 0 Then
            ReadXmlSafe(dsSmsTimer, strFilePath)
            Call UpdateSmsTimerXML()
        End If
        ProgressBar1.Value = 66
        If InStr(strFilePath, "_PSET.xml") > 0 Then
            ReadXmlSafe(dsPresetMsg, strFilePath)
            Call UpdatePresetMsgXML()
        End If
        ProgressBar1.Value = 77
        If InStr(strFilePath, "_CRDT.xml") > 0 Then
            ReadXmlSafe(dsCreditsTrans, strFilePath)
            Call UpdateCreditsTransXML()
        End If
        ProgressBar1.Value = 88
        If InStr(strFilePath, "_MISC.xml") > 0 Then
        End If
        'End Progress
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
        ' Exit Sub keeps the successful path from falling into the handler below.
        Exit Sub
' Reached when ReadXmlSafe or another statement here raises an error. The *XML update methods
' catch and log their own errors, so database failures do not arrive here. The bar is hidden but
' not reset, and the next import sets it back to 0.
ImportFailed:
        Call ErrorLogger("frmDataImportExport_ImportXml", Err)
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Inserts every pending Added row of dsTelNo into tblSMSTelNo, such as the rows just read from
    ''' a _PN.xml file. A new command is built on each call, so parameters from an earlier call
    ''' cannot pile up on the adapter's InsertCommand.
    ''' </summary>
    Private Sub UpdatePhoneNumbersXML()
        Try
            sqlConn.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSTelNo (TelNo,Name,Email,[Group],Authorized,SMS2Meny,Credits) VALUES (?,?,?,?,?,?,?)", sqlConn)
            cmd.CommandType = CommandType.Text
            adapterTelNo.InsertCommand = cmd
            ' Each parameter's SourceColumn (the eighth argument) names the DataTable column whose
            ' Current value fills that placeholder for each row. The parameter order must match
            ' the ? order in the SQL, since OleDb ignores the names. Group is bound as Integer,
            ' Authorized and SMS2Meny as Boolean, and Credits as BigInt.
            Dim param As System.Data.OleDb.OleDbParameter = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("TelNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "TelNo", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Email", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Group", System.Data.OleDb.OleDbType.Integer, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Group", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Authorized", System.Data.OleDb.OleDbType.Boolean, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Authorized", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("SMS2Meny", System.Data.OleDb.OleDbType.Boolean, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "SMS2Meny", System.Data.DataRowVersion.Current, Nothing))
            param = adapterTelNo.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Credits", System.Data.OleDb.OleDbType.BigInt, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Credits", System.Data.DataRowVersion.Current, Nothing))
            ' Update inserts each Added row with this command and then marks it Unchanged, so a
            ' second call with no new rows inserts nothing.
            adapterTelNo.Update(dsTelNo)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdatePhoneNumbersXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same pattern to phone-number groups: Added rows of dsTelNoGroup go into
    ''' tblSMSTelNoGroup, with the index column written from each row's own value.
    ''' </summary>
    Private Sub UpdatePhoneNumberGroupsXML()
        Try
            sqlConn.Open()
            ' index and Group are bracketed so they are read as column names, not SQL keywords.
            Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSTelNoGroup ([index], [Group]) VALUES (?,?)", sqlConn)
            cmd.CommandType = CommandType.Text
            aTelNoGroup.InsertCommand = cmd
            Dim param As System.Data.OleDb.OleDbParameter = aTelNoGroup.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("index", System.Data.OleDb.OleDbType.BigInt, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "index", System.Data.DataRowVersion.Current, Nothing))
            param = aTelNoGroup.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Group", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Group", System.Data.DataRowVersion.Current, Nothing))
            aTelNoGroup.Update(dsTelNoGroup)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdatePhoneNumberGroupsXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts pending Added rows of dsSMSRS into tblSMSRS; the DataTable columns Phone, Receive
    ''' and Send feed the database columns TelNo, SMSRecieve and SMSSend by position.
    ''' </summary>
    Private Sub UpdateSMSRSXML()
        Try
            sqlConn.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSRS (TelNo,SMSRecieve,SMSSend) VALUES (?,?,?)", sqlConn)
            cmd.CommandType = CommandType.Text
            adapterSMSRS.InsertCommand = cmd
            ' The SourceColumn values must be the DataTable names used by UpdateSMSRSTXT (Phone,
            ' Receive, Send), not the database column names.
            Dim param As System.Data.OleDb.OleDbParameter = adapterSMSRS.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Phone", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Phone", System.Data.DataRowVersion.Current, Nothing))
            param = adapterSMSRS.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Receive", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Receive", System.Data.DataRowVersion.Current, Nothing))
            param = adapterSMSRS.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Send", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Send", System.Data.DataRowVersion.Current, Nothing))
            adapterSMSRS.Update(dsSMSRS)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateSMSRSXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts pending Added rows of dsSMSdata into tblSMSdata, binding MessageType as Integer and
    ''' the date-time, sender/recipient and text as strings, in the same column order as
    ''' UpdateLogTXT.
    ''' </summary>
    Private Sub UpdateLogXML()
        Try
            sqlConn.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblSMSdata (MessageDateTime,MessageType, MessageFromTo, MessageText) VALUES (?,?,?,?)", sqlConn)
            cmd.CommandType = CommandType.Text
            adapterSMSdata.InsertCommand = cmd
            Dim param As System.Data.OleDb.OleDbParameter = adapterSMSdata.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MessageDateTime", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "MessageDateTime", System.Data.DataRowVersion.Current, Nothing))
            param = adapterSMSdata.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MessageType", System.Data.OleDb.OleDbType.Integer, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "MessageType", System.Data.DataRowVersion.Current, Nothing))
            param = adapterSMSdata.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MessageFromTo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "MessageFromTo", System.Data.DataRowVersion.Current, Nothing))
            param = adapterSMSdata.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MessageText", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "MessageText", System.Data.DataRowVersion.Current, Nothing))
            adapterSMSdata.Update(dsSMSdata)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateLogXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts pending Added rows of dsAdminCtrl into tblAdminControl, binding SmsStartText as a
    ''' string parameter declared with size 9 and Action as Integer.
    ''' </summary>
    Private Sub UpdateAdminCtrlXML()
        Try
            sqlConn.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO tblAdminControl (SmsStartText,[Action]) VALUES (?,?)", sqlConn)
            cmd.CommandType = CommandType.Text
            aAdminCtrl.InsertCommand = cmd
            Dim param As System.Data.OleDb.OleDbParameter = aAdminCtrl.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("SmsStartText", System.Data.OleDb.OleDbType.VarWChar, 9, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "SmsStartText", System.Data.DataRowVersion.Current, Nothing))
            param = aAdminCtrl.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Action", System.Data.OleDb.OleDbType.Integer, 50, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Action", System.Data.DataRowVersion.Current, Nothing))
            ' As in the other *XML methods, a failure here is logged by the Catch, and ImportXml
            ' then carries on with its progress bar as if the import had succeeded.
            aAdminCtrl.Update(dsAdminCtrl)
        Catch
            Call ErrorLogger("frmDataImportExport_UpdateAdminCtrlXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
End Class
