' Backs up, restores, clears and lists the data behind the import/export form. The load handler
' fills one DataSet per table through its adapter. Backup writes those same DataSets to XML files
' under the Backup folder. Restore reads the files back and hands each DataSet to an Update*XML
' routine, which pushes the rows into the database with a positional INSERT. All database work
' shares the form's sqlConn, which each routine opens and closes itself, while sqlConn2 is used
' only at load for the receive/send query when DatabaseConnection.Type is not 0.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Writes the rows Restore has just read into dsUsersCtrl back to tblUsersControl. Rows added
    ''' by ReadXml are in the Added state, so Update sends each one through the INSERT built here.
    ''' Rows filled at load were accepted and stay Unchanged, so they are not inserted again. The
    ''' connection is closed in Finally and any failure is only logged, so Restore carries on with
    ''' the next table.
    ''' </summary>
    Private Sub UpdateUsersCtrlXML()
        Dim ocmd As OleDbCommand
        Try
            sqlConn.Open()
            ' OLE DB ? placeholders are positional, so the parameters below must be added in the
            ' same order as this column list; their names are not used for matching, and
            ' reordering them would swap values between columns.
            ocmd = New OleDbCommand("INSERT INTO tblUsersControl (SmsStartText,[Action]) VALUES (?,?)", sqlConn)
            ocmd.CommandType = CommandType.Text
            Me.aUsersCtrl.InsertCommand = ocmd
            ' Each parameter reads its value from the DataTable column named as its SourceColumn,
            ' in the row's Current version; SmsStartText is declared with a size of 9 characters.
            Me.aUsersCtrl.InsertCommand.Parameters.Add(New OleDbParameter("SmsStartText", OleDbType.VarWChar, 9, ParameterDirection.Input, False, 10, 0, "SmsStartText", DataRowVersion.Current, Nothing))
            Me.aUsersCtrl.InsertCommand.Parameters.Add(New OleDbParameter("Action", OleDbType.Integer, 50, ParameterDirection.Input, False, 10, 0, "Action", DataRowVersion.Current, Nothing))
            ' Update runs the INSERT once per Added row and then accepts those rows, so calling it
            ' again without new rows inserts nothing.
            Me.aUsersCtrl.Update(Me.dsUsersCtrl)
        Catch
            ErrorLogger("frmDataImportExport_UpdateUsersCtrlXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as UpdateUsersCtrlXML for tblSMSTimer, with four positional parameters in the
    ''' order DateTime, PhoneNumber, SmsText, SendOriginalText.
    ''' </summary>
    Private Sub UpdateSmsTimerXML()
        Dim ocmd As OleDbCommand
        Try
            sqlConn.Open()
            ' DateTime is bracketed because DATETIME is a reserved word in Jet SQL; the SELECT in
            ' Load names it without brackets.
            ocmd = New OleDbCommand("INSERT INTO tblSMSTimer ([DateTime],PhoneNumber, SmsText, SendOriginalText) VALUES (?,?,?,?)", sqlConn)
            ocmd.CommandType = CommandType.Text
            Me.aSmsTimer.InsertCommand = ocmd
            Me.aSmsTimer.InsertCommand.Parameters.Add(New OleDbParameter("DateTime", OleDbType.Date, 50, ParameterDirection.Input, False, 10, 0, "DateTime", DataRowVersion.Current, Nothing))
            Me.aSmsTimer.InsertCommand.Parameters.Add(New OleDbParameter("PhoneNumber", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "PhoneNumber", DataRowVersion.Current, Nothing))
            Me.aSmsTimer.InsertCommand.Parameters.Add(New OleDbParameter("SmsText", OleDbType.VarWChar, 210, ParameterDirection.Input, False, 10, 0, "SmsText", DataRowVersion.Current, Nothing))
            Me.aSmsTimer.InsertCommand.Parameters.Add(New OleDbParameter("SendOriginalText", OleDbType.Integer, 50, ParameterDirection.Input, False, 10, 0, "SendOriginalText", DataRowVersion.Current, Nothing))
            Me.aSmsTimer.Update(Me.dsSmsTimer)
        Catch
            ErrorLogger("frmDataImportExport_UpdateSmsTimerXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reinserts restored preset messages into tblPresetSMS through a single positional parameter
    ''' bound to the Message column.
    ''' </summary>
    Private Sub UpdatePresetMsgXML()
        Dim ocmd As OleDbCommand
        Try
            sqlConn.Open()
            ocmd = New OleDbCommand("INSERT INTO tblPresetSMS (Message) VALUES (?)", sqlConn)
            ocmd.CommandType = CommandType.Text
            Me.aPresetMsg.InsertCommand = ocmd
            Me.aPresetMsg.InsertCommand.Parameters.Add(New OleDbParameter("Message", OleDbType.VarWChar, 255, ParameterDirection.Input, False, 10, 0, "Message", DataRowVersion.Current, Nothing))
            Me.aPresetMsg.Update(Me.dsPresetMsg)
        Catch
            ErrorLogger("frmDataImportExport_UpdatePresetMsg", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reinserts restored credit transactions; all four values, including DateTime, Credits and
    ''' Price, are bound as VarWChar, so they are passed to the database as strings.
    ''' </summary>
    Private Sub UpdateCreditsTransXML()
        Dim ocmd As OleDbCommand
        Try
            sqlConn.Open()
            ocmd = New OleDbCommand("INSERT INTO tblCreditsTrans (PhoneNumber,[DateTime],Credits,Price) VALUES (?,?,?,?)", sqlConn)
            ocmd.CommandType = CommandType.Text
            Me.aCreditsTrans.InsertCommand = ocmd
            Me.aCreditsTrans.InsertCommand.Parameters.Add(New OleDbParameter("PhoneNumber", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "PhoneNumber", DataRowVersion.Current, Nothing))
            Me.aCreditsTrans.InsertCommand.Parameters.Add(New OleDbParameter("DateTime", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "DateTime", DataRowVersion.Current, Nothing))
            Me.aCreditsTrans.InsertCommand.Parameters.Add(New OleDbParameter("Credits", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "Credits", DataRowVersion.Current, Nothing))
            Me.aCreditsTrans.InsertCommand.Parameters.Add(New OleDbParameter("Price", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "Price", DataRowVersion.Current, Nothing))
            Me.aCreditsTrans.Update(Me.dsCreditsTrans)
        Catch
            ErrorLogger("frmDataImportExport_UpdateCreditsTransXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reinserts restored logos; the picture column is bound as Binary with size 0, so its length
    ''' is taken from each row's byte value rather than a fixed size.
    ''' </summary>
    Private Sub UpdateLogosXML()
        Dim ocmd As OleDbCommand
        Try
            sqlConn.Open()
            ocmd = New OleDbCommand("INSERT INTO tblLogos (Type,sFilePath,oPicture) VALUES (?,?,?)", sqlConn)
            ocmd.CommandType = CommandType.Text
            Me.aLogos.InsertCommand = ocmd
            Me.aLogos.InsertCommand.Parameters.Add(New OleDbParameter("Type", OleDbType.VarWChar, 50, ParameterDirection.Input, False, 10, 0, "Type", DataRowVersion.Current, Nothing))
            Me.aLogos.InsertCommand.Parameters.Add(New OleDbParameter("sFilePath", OleDbType.VarWChar, 255, ParameterDirection.Input, False, 10, 0, "sFilePath", DataRowVersion.Current, Nothing))
            Me.aLogos.InsertCommand.Parameters.Add(New OleDbParameter("oPicture", OleDbType.Binary, 0, ParameterDirection.Input, False, 10, 0, "oPicture", DataRowVersion.Current, Nothing))
            Me.aLogos.Update(Me.dsLogos)
        Catch
            ErrorLogger("frmDataImportExport_UpdateLogosXML", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes each filled DataSet to its own XML file in the Backup folder, replacing earlier files
    ''' of the same name, then calls ObtainPhoto and copies Database.mdb next to them. The steps run
    ''' in a fixed order inside one Try, so a failure logs the error and skips every later file,
    ''' including the database copy. The progress bar is finished and hidden outside the Try, so it
    ''' reaches 100 and disappears even after an error.
    ''' </summary>
    Private Sub Backup()
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Visible = True
        Try
            ' Backup_PN.xml is written first, and its timestamp is what ReadLatestBackup shows as
            ' the last backup time, even when a later step fails.
            Me.dsTelNo.WriteXml(strAppDataDir & "\Backup\" & "Backup_PN.xml")
            Me.dsTelNoGroup.WriteXml(strAppDataDir & "\Backup\" & "Backup_PNG.xml")
            ' The bar advances by 11 per step and reaches 88 before the logos; the jump to 100
            ' happens after the Try.
            ProgressBar1.Value = 11
            Me.dsSMSRS.WriteXml(strAppDataDir & "\Backup\" & "Backup_RS.xml")
            ProgressBar1.Value = 22
            Me.dsSMSdata.WriteXml(strAppDataDir & "\Backup\" & "Backup_LOG.xml")
            ProgressBar1.Value = 33
            Me.dsAdminCtrl.WriteXml(strAppDataDir & "\Backup\" & "Backup_ACTRL.xml")
            ProgressBar1.Value = 44
            Me.dsUsersCtrl.WriteXml(strAppDataDir & "\Backup\" & "Backup_UCTRL.xml")
            ProgressBar1.Value = 55
            Me.dsSmsTimer.WriteXml(strAppDataDir & "\Backup\" & "Backup_SMST.xml")
            ProgressBar1.Value = 66
            Me.dsPresetMsg.WriteXml(strAppDataDir & "\Backup\" & "Backup_PSET.xml")
            ProgressBar1.Value = 77
            Me.dsCreditsTrans.WriteXml(strAppDataDir & "\Backup\" & "Backup_CRDT.xml")
            ProgressBar1.Value = 88
            Me.dsLogos.WriteXml(strAppDataDir & "\Backup\" & "Backup_LOGO.xml")
            ObtainPhoto()
            ' The True argument lets the copy overwrite a Database.mdb already in the Backup
            ' folder; Restore replays only the XML files and does not read this copy.
            File.Copy(strAppPath & "\Database.mdb", strAppDataDir & "\Backup\" & "Database.mdb", True)
        Catch
            ErrorLogger("frmDataImportExport_Backup", Err)
        End Try
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Reloads each backup XML file that exists into its DataSet and passes the DataSet to the
    ''' matching Update*XML routine. A partial backup therefore restores the tables it has and skips
    ''' the rest without a message. Nothing here deletes existing rows first; emptying tables is
    ''' done by EmptyData.
    ''' </summary>
    Private Sub Restore()
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Visible = True
        Try
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_PN.xml") Then
                Me.dsTelNo.ReadXml(strAppDataDir & "\Backup\" & "Backup_PN.xml")
                UpdatePhoneNumbersXML()
            End If
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_PNG.xml") Then
                Me.dsTelNoGroup.ReadXml(strAppDataDir & "\Backup\" & "Backup_PNG.xml")
                UpdatePhoneNumberGroupsXML()
            End If
            ProgressBar1.Value = 11
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_RS.xml") Then
                ' Receive/send data is restored only for Type 0, the case where Load read tblSMSRS
                ' through sqlConn; for other types dsSMSRS came from the query on sqlConn2 and
                ' this file is left unread.
                If Me.DatabaseConnection.Type = 0 Then
                    Me.dsSMSRS.ReadXml(strAppDataDir & "\Backup\" & "Backup_RS.xml")
                    UpdateSMSRSXML()
                End If
            End If
            ProgressBar1.Value = 22
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_LOG.xml") Then
                Me.dsSMSdata.ReadXml(strAppDataDir & "\Backup\" & "Backup_LOG.xml")
                UpdateLogXML()
            End If
            ProgressBar1.Value = 33
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_ACTRL.xml") Then
                Me.dsAdminCtrl.ReadXml(strAppDataDir & "\Backup\" & "Backup_ACTRL.xml")
                UpdateAdminCtrlXML()
            End If
            ProgressBar1.Value = 44
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_UCTRL.xml") Then
                Me.dsUsersCtrl.ReadXml(strAppDataDir & "\Backup\" & "Backup_UCTRL.xml")
                UpdateUsersCtrlXML()
            End If
            ProgressBar1.Value = 55
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_SMST.xml") Then
                Me.dsSmsTimer.ReadXml(strAppDataDir & "\Backup\" & "Backup_SMST.xml")
                UpdateSmsTimerXML()
            End If
            ProgressBar1.Value = 66
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_PSET.xml") Then
                Me.dsPresetMsg.ReadXml(strAppDataDir & "\Backup\" & "Backup_PSET.xml")
                UpdatePresetMsgXML()
            End If
            ProgressBar1.Value = 77
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_CRDT.xml") Then
                Me.dsCreditsTrans.ReadXml(strAppDataDir & "\Backup\" & "Backup_CRDT.xml")
                UpdateCreditsTransXML()
            End If
            ProgressBar1.Value = 88
            If File.Exists(strAppDataDir & "\Backup\" & "Backup_LOGO.xml") Then
                Me.dsLogos.ReadXml(strAppDataDir & "\Backup\" & "Backup_LOGO.xml")
                UpdateLogosXML()
            End If
        Catch
            ' An exception reaching here, such as ReadXml failing on a malformed file, skips every
            ' later table. The users control, timer, preset, credits and logo helpers log their
            ' own failures and let the restore continue.
            ErrorLogger("frmDataImportExport_Restore", Err)
        End Try
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Deletes all rows from each table whose flag is True and clears the matching DataSet, so the
    ''' in-memory copy agrees with the database. boolPhoneNumbers empties both the numbers and the
    ''' groups tables, and boolReceiveSend takes effect only when DatabaseConnection.Type is 0. The
    ''' deletes run in order on one open connection inside one Try, so a failed delete logs the
    ''' error and leaves every later table untouched.
    ''' </summary>
    Private Sub EmptyData(ByVal boolPhoneNumbers As Boolean, ByVal boolReceiveSend As Boolean, ByVal boolSMSlog As Boolean, ByVal boolAdminCtrl As Boolean, ByVal boolUserCtrl As Boolean, ByVal boolSMSTimer As Boolean, ByVal boolPresetMsg As Boolean, ByVal boolCreditsTrans As Boolean, ByVal boolMisc As Boolean)
        Dim OCMD As OleDbCommand
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Visible = True
        Try
            sqlConn.Open()
            'Clearing Phone#s & Group
            If boolPhoneNumbers = True Then
                ' DELETE * FROM is the Jet/Access form of DELETE; the asterisk is accepted by Jet.
                OCMD = New OleDbCommand("DELETE * FROM tblSMSTelNo", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                ' The DataSet is cleared only after the delete has run, so a failing
                ' ExecuteNonQuery leaves the in-memory rows in place.
                Me.dsTelNo.Clear()


                OCMD = New OleDbCommand("DELETE * FROM tblSMSTelNoGroup", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsTelNoGroup.Clear()

                ' The bar moves only for groups that are selected, so it can jump, for example
                ' from 0 straight to 44 when only admin control is cleared.
                ProgressBar1.Value = 11
            End If
            'Clearing SMSRS
            If boolReceiveSend And Me.DatabaseConnection.Type = 0 Then
                OCMD = New OleDbCommand("DELETE * FROM tblSMSRS", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsSMSRS.Clear()
                ProgressBar1.Value = 22
            End If
            'Clearing SMSdata
            If boolSMSlog = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblSMSdata", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsSMSdata.Clear()
                ProgressBar1.Value = 33
            End If
            'Clearing Admin Control
            If boolAdminCtrl = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblAdminControl", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsAdminCtrl.Clear()
                ProgressBar1.Value = 44
            End If
            'Clearing Users Control
            If boolUserCtrl = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblUsersControl", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsUsersCtrl.Clear()
                ProgressBar1.Value = 55
            End If
            'Clearing SMS Timer
            If boolSMSTimer = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblSMSTimer", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsSmsTimer.Clear()
                ProgressBar1.Value = 66
            End If
            'Clearing Preset Messages
            If boolPresetMsg = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblPresetSMS", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsPresetMsg.Clear()
                ProgressBar1.Value = 77
            End If
            'Clearing Credits Transactions
            If boolCreditsTrans = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblCreditsTrans", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsCreditsTrans.Clear()
                ProgressBar1.Value = 88
            End If
            'Clearing Logos
            If boolMisc = True Then
                OCMD = New OleDbCommand("DELETE * FROM tblLogos", sqlConn)
                OCMD.CommandType = CommandType.Text
                OCMD.ExecuteNonQuery()
                Me.dsLogos.Clear()
            End If
        Catch
            ErrorLogger("frmDataImportExport_EmptyData", Err)
        Finally
            sqlConn.Close()
        End Try
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Function keys start the form's actions: F2 import, F3 delete, F4 export, F5 backup, F6
    ''' restore, F8 close; F7 and every other key do nothing.
    ''' </summary>
    Private Sub frmDataImportExport_KeyUp(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case eventArgs.KeyValue
            Case Keys.F2
                ImportData()
            Case Keys.F3
                DeleteData()
            Case Keys.F4
                ExportData()
            Case Keys.F5
                BackupData()
            Case Keys.F6
                RestoreData()
            Case Keys.F8
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Enter imports the files selected in the list and Delete calls DeleteImportData, both acting
    ''' on the current selection.
    ''' </summary>
    Private Sub ListBoxImport_KeyUp(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles ListBoxImport.KeyUp
        Select Case eventArgs.KeyValue
            Case Keys.Enter
                ImportData()
            Case Keys.Delete
                DeleteImportData()
        End Select
    End Sub
    ''' <summary>
    ''' Enter in the export file name box starts an export, the same as clicking btnExport.
    ''' </summary>
    Private Sub txtExportFileName_KeyUp(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtExportFileName.KeyUp
        If eventArgs.KeyValue = Keys.Enter Then
            ExportData()
        End If
    End Sub
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportData()
    End Sub
    ''' <summary>
    ''' Each format option is checked separately, and each export is followed by ReadFiles so the
    ''' new file appears in the import list straight away; with neither option checked nothing is
    ''' exported. The wait cursor is shown during the work and reset afterwards.
    ''' </summary>
    Private Sub ExportData()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If rbExportText.Checked Then
            ExportAsText()
            ReadFiles()
        End If
        If rbExportXml.Checked Then
            ExportAsXml()
            ReadFiles()
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds the Jet connection string for sqlConn2, fills every DataSet through the SELECT given
    ''' to its adapter, makes sure the backup folder exists, then fills the import list and the
    ''' last-backup label. The adapters used later by Update*XML get their SELECT commands here, and
    ''' their INSERT commands are added later during Restore.
    ''' </summary>
    Private Sub frmDataImportExport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ocmdTelNo As OleDbCommand
        Dim ocmdTelNoGroup As OleDbCommand
        Dim ocmdSmsRs As OleDbCommand
        Dim ocmdAdminCtrl As OleDbCommand
        Dim ocmdUsersCtrl As OleDbCommand
        Dim ocmdSmsTimer As OleDbCommand
        Dim ocmdPresetMsg As OleDbCommand
        Dim ocmdSmsData As OleDbCommand
        Dim ocmdCreditsTrans As OleDbCommand
        Dim ocmdLogos As OleDbCommand
        ' The password key is added only when a password is set, so an empty password gives a
        ' connection string without Jet OLEDB:Database Password.
        If Me.DatabaseConnection.Password = "" Then
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Me.DatabaseConnection.Path & ";Mode=ReadWrite"
        Else
            strConn2 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Me.DatabaseConnection.Path & ";Jet OLEDB:Database Password=" & Me.DatabaseConnection.Password & ";Mode=ReadWrite"
        End If
        sqlConn2 = New System.Data.OleDb.OleDbConnection(strConn2)
        Try
            ' Opening both connections up front keeps them open across all the Fill calls, because
            ' Fill leaves an already open connection open; both are closed at the end. If opening
            ' fails the error is only logged, and each Fill then opens and closes the connection
            ' itself.
            sqlConn.Open()
            sqlConn2.Open()
        Catch ex As Exception
            ErrorLogger("frmDataImportExport_Load", Err)
        End Try
        '-------------------------------------
        ocmdTelNo = New OleDbCommand("SELECT * FROM tblSMSTelNo", sqlConn)
        ocmdTelNo.CommandType = CommandType.Text
        adapterTelNo.SelectCommand = ocmdTelNo
        ' Each DataSet is cleared before Fill so loading again does not add a second copy of the
        ' rows.
        dsTelNo.Clear()
        adapterTelNo.Fill(Me.dsTelNo)

        ocmdTelNoGroup = New OleDbCommand("SELECT * FROM tblSMSTelNoGroup", sqlConn)
        ocmdTelNoGroup.CommandType = CommandType.Text
        aTelNoGroup.SelectCommand = ocmdTelNoGroup
        dsTelNoGroup.Clear()
        aTelNoGroup.Fill(Me.dsTelNoGroup)
        '-------------------------------------
        ocmdSmsRs = New OleDbCommand
        ' Type 0 reads the receive/send flags from tblSMSRS and renames the columns to Phone,
        ' Receive and Send; any other type runs DatabaseConnection.ConnectionString as SQL text on
        ' sqlConn2.
        If Me.DatabaseConnection.Type = 0 Then
            ocmdSmsRs.Connection = sqlConn
            ocmdSmsRs.CommandText = "SELECT TelNo AS Phone,SMSRecieve AS Receive,SMSSend AS Send FROM tblSMSRS"
        Else
            Dim intt As Short 'location of word
            intt = InStr(Me.DatabaseConnection.ConnectionString, "WHERE", CompareMethod.Text)
            ocmdSmsRs.Connection = sqlConn2
            ' Keeps the text up to two characters before "WHERE", which also drops the space in
            ' front of it. Example: for "SELECT a FROM t WHERE x", WHERE starts at 17 and Mid(...,
            ' 1, 15) returns "SELECT a FROM t". When the string contains no WHERE, intt is 0 and
            ' the whole string is used.
            If intt > 0 Then
                ocmdSmsRs.CommandText = Mid(Me.DatabaseConnection.ConnectionString, 1, intt - 2)
            Else
                ocmdSmsRs.CommandText = Me.DatabaseConnection.ConnectionString
            End If
        End If
        ocmdSmsRs.CommandType = CommandType.Text
        adapterSMSRS.SelectCommand = ocmdSmsRs
        dsSMSRS.Clear()
        adapterSMSRS.Fill(Me.dsSMSRS)
        '-------------------------------------
        ocmdSmsData = New OleDbCommand("SELECT MessageDateTime, MessageType, MessageFromTo, MessageText FROM tblSMSdata ORDER BY index", sqlConn)
        ocmdSmsData.CommandType = CommandType.Text
        adapterSMSdata.SelectCommand = ocmdSmsData
        dsSMSdata.Clear()
        adapterSMSdata.Fill(Me.dsSMSdata)
        '-------------------------------------
        ocmdAdminCtrl = New OleDbCommand("SELECT SmsStartText,Action FROM tblAdminControl", sqlConn)
        ocmdAdminCtrl.CommandType = CommandType.Text
        aAdminCtrl.SelectCommand = ocmdAdminCtrl
        dsAdminCtrl.Clear()
        Me.aAdminCtrl.Fill(Me.dsAdminCtrl)
        '-------------------------------------
        ocmdUsersCtrl = New OleDbCommand("SELECT SmsStartText,Action FROM tblUsersControl", sqlConn)
        ocmdUsersCtrl.CommandType = CommandType.Text
        aUsersCtrl.SelectCommand = ocmdUsersCtrl
        dsUsersCtrl.Clear()
        Me.aUsersCtrl.Fill(Me.dsUsersCtrl)
        '-------------------------------------
        ocmdSmsTimer = New OleDbCommand("SELECT DateTime,PhoneNumber,SmsText,SendOriginalText FROM tblSMSTimer ORDER BY DateTime", sqlConn)
        ocmdSmsTimer.CommandType = CommandType.Text
        aSmsTimer.SelectCommand = ocmdSmsTimer
        dsSmsTimer.Clear()
        Me.aSmsTimer.Fill(Me.dsSmsTimer)
        '-------------------------------------
        ocmdPresetMsg = New OleDbCommand("SELECT Message FROM tblPresetSMS ORDER BY ID", sqlConn)
        ocmdPresetMsg.CommandType = CommandType.Text
        aPresetMsg.SelectCommand = ocmdPresetMsg
        dsPresetMsg.Clear()
        Me.aPresetMsg.Fill(Me.dsPresetMsg)
        '-------------------------------------
        ocmdCreditsTrans = New OleDbCommand("SELECT PhoneNumber,[DateTime],Credits,Price FROM tblCreditsTrans ORDER BY index", sqlConn)
        ocmdCreditsTrans.CommandType = CommandType.Text
        aCreditsTrans.SelectCommand = ocmdCreditsTrans
        dsCreditsTrans.Clear()
        Me.aCreditsTrans.Fill(Me.dsCreditsTrans)
        '-------------------------------------
        ocmdLogos = New OleDbCommand("SELECT Type,sFilePath,oPicture FROM tblLogos ORDER BY ID", sqlConn)
        ocmdLogos.CommandType = CommandType.Text
        aLogos.SelectCommand = ocmdLogos
        dsLogos.Clear()
        Me.aLogos.Fill(Me.dsLogos)
        '-------------------------------------
        If Directory.Exists(strAppDataDir) = False Then
            Directory.CreateDirectory(strAppPath & "\Data")
        End If
        ' The Backup folder must exist before Backup calls WriteXml and File.Copy into it, since
        ' neither of them creates missing directories.
        If Directory.Exists(strAppDataDir & "\Backup") = False Then
            Directory.CreateDirectory(strAppDataDir & "\Backup")
        End If
        ReadFiles()
        ReadLatestBackup()
        ' Type 1 disables the receive/send delete option, in line with EmptyData and Restore,
        ' which only touch tblSMSRS when Type is 0.
        If Me.DatabaseConnection.Type = 1 Then
            chkDReceiveSend.Enabled = False
        End If
        sqlConn.Close()
        sqlConn2.Close()
    End Sub
    ''' <summary>
    ''' On Error Resume Next lets every release step run even if one of them raises. After the
    ''' fields are set to Nothing, any routine that uses a DataSet or adapter would fail, so this
    ''' must run only once the form is finished with its data.
    ''' </summary>
    Private Sub ExitCleanout()
        On Error Resume Next
        sqlConn.Close()
        Me.dsSMSRS = Nothing
        Me.dsTelNo = Nothing
        Me.dsTelNoGroup = Nothing
        Me.aTelNoGroup = Nothing
        Me.dsSMSdata = Nothing
        Me.adapterSMSRS = Nothing
        Me.adapterTelNo = Nothing
        Me.adapterSMSdata = Nothing
        Me.dsAdminCtrl = Nothing
        Me.aAdminCtrl = Nothing
        Me.dsUsersCtrl = Nothing
        Me.aUsersCtrl = Nothing
        Me.dsSmsTimer = Nothing
        Me.aSmsTimer = Nothing
        Me.dsPresetMsg = Nothing
        Me.aPresetMsg = Nothing
        Me.dsCreditsTrans = Nothing
        Me.aCreditsTrans = Nothing
        Me.dsLogos = Nothing
        Me.aLogos = Nothing
    End Sub
    ''' <summary>
    ''' Rebuilds the import list from the files directly in strAppDataDir; GetFiles does not look
    ''' into subfolders, so the Backup folder's XML files are not listed. The test is a substring
    ''' match on the full path, so a name such as notes.txt.bak is listed as well. On an error the
    ''' list stays empty or partly filled.
    ''' </summary>
    Private Sub ReadFiles()
        Dim strfiles() As String
        Dim intCount As Integer
        ListBoxImport.Items.Clear()
        Try
            strfiles = Directory.GetFiles(strAppDataDir)
            For intCount = 0 To strfiles.Length - 1
                If InStr(strfiles(intCount), ".txt") > 0 Or InStr(strfiles(intCount), ".xml") > 0 Then
                    ListBoxImport.Items.Add(Path.GetFileName(strfiles(intCount)))
                End If
            Next intCount
        Catch
            ErrorLogger("frmDataImportExport_ReadFiles", Err)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the last write time of Backup_PN.xml as the time of the whole backup, appended to the
    ''' localized strLastBackup text; with no such file the never-backed-up text is shown instead.
    ''' </summary>
    Private Sub ReadLatestBackup()
        If File.Exists(strAppDataDir & "\Backup\" & "Backup_PN.xml") Then
            lblLatestBackup.Text = LocRM.GetString("strLastBackup") & File.GetLastWriteTime(strAppDataDir & "\Backup\" & "Backup_PN.xml")
        Else
            lblLatestBackup.Text = LocRM.GetString("strLastBackupNever")
        End If
    End Sub
    Private Sub btnImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnImport.Click
        ImportData()
    End Sub
    ''' <summary>
    ''' Handles each selected file by always taking the first selected item and then deselecting it,
    ''' so the next pass finds the next selected item at index 0; the loop count is fixed from the
    ''' selection size before the loop starts. Example: with indices 2 and 5 selected, the first
    ''' pass imports index 2 and deselects it, and the second pass finds index 5 at position 0. With
    ''' nothing selected, a message is shown and the method returns before any import.
    ''' </summary>
    Private Sub ImportData()
        Dim Count As Integer
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If ListBoxImport.SelectedItems.Count = 0 Then
            MsgBox(LocRM.GetString("strSelFileImp"), MsgBoxStyle.Information, Nothing)
            Exit Sub
        End If
        For Count = 0 To ListBoxImport.SelectedItems.Count - 1
            ' The .txt and .xml checks are independent substring tests, so a name containing both
            ' runs both importers on the same file.
            If InStr(ListBoxImport.SelectedItems(0), ".txt") > 0 Then
                ImportText(strAppDataDir & "\" & ListBoxImport.SelectedItems(0))
            End If
            If InStr(ListBoxImport.SelectedItems(0), ".xml") > 0 Then
                ImportXml(strAppDataDir & "\" & ListBoxImport.SelectedItems(0))
            End If
            ' Deselecting the item just handled is what moves the loop forward, and Refresh
            ' repaints the list so each file appears deselected as it finishes.
            ListBoxImport.SetSelected(ListBoxImport.SelectedIndices(0), False)
            ListBoxImport.Refresh()
        Next Count
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
End Class
