' Handles the buttons of a data import/export form: deleting chosen import files from the
' application data folder, making and restoring an XML backup, clearing chosen database
' categories, and ticking or clearing two groups of nine category check boxes. Each destructive
' action first asks for confirmation in a Yes/No message box with localized text from LocRM. After
' that it hands the work to helper routines such as EmptyData, Backup, Restore and ReadFiles.
' ObtainPhoto copies the logo table's image column in chunks into a bitmap file in the Backup
' folder.
Imports System.Xml
Imports System.IO

Partial Public Class frmDataImportExport
    Inherits System.Windows.Forms.Form

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Delete the imported data
        DeleteImportData()
    End Sub
    ''' <summary>
    ''' Deletes each selected entry of ListBoxImport as a file of the same name under strAppDataDir,
    ''' then reloads the list with ReadFiles.
    ''' </summary>
    Private Sub DeleteImportData()
        'Make sure that something is selected
        If Me.ListBoxImport.SelectedItems.Count = 0 Then
            Call MsgBox(LocRM.GetString("strSelFileDel"), MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim MsgBoxResult As MsgBoxResult
        ' The prompt names only SelectedItem, the first selected entry, even when several are
        ' selected; the loop below still deletes all of them.
        MsgBoxResult = MsgBox(LocRM.GetString("strAreYouSureDel") + vbCrLf + vbCrLf + Me.ListBoxImport.SelectedItem.ToString + "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)

        Select Case MsgBoxResult
            Case MsgBoxResult.Yes
                ' The bar's maximum is the selection count, and PerformStep is called once per
                ' deleted file.
                With Me.ProgressBar1
                    .Value = 0
                    .Maximum = Me.ListBoxImport.SelectedItems.Count
                    .Visible = True
                End With

                ' Any exception ends the loop at the failing file and is logged, so files after it
                ' stay on disk; Finally hides the bar either way.
                Try
                    Dim i As Integer
                    For i = 0 To Me.ListBoxImport.SelectedItems.Count - 1
                        File.Delete(strAppDataDir + "\" & Me.ListBoxImport.SelectedItems(i))
                        Me.ProgressBar1.PerformStep()
                    Next i
                Catch
                    Call ErrorLogger("frmDataImportExport_DeleteImportData", Err)
                Finally
                    Me.ProgressBar1.Visible = False
                End Try

                ' This runs even after a partial delete, so the list is reloaded in every Yes
                ' case.
                ReadFiles()

            Case MsgBoxResult.No
                Exit Sub
        End Select
    End Sub
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        'Make an .xml backup of your data
        BackupData()
    End Sub
    Private Sub BackupData()
        ' The wait cursor covers both the backup and the reading of the latest backup.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'Backup the data
        Backup()
        ReadLatestBackup()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        'Restore from an .xml backup
        RestoreData()
    End Sub
    Private Sub RestoreData()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The backup file is checked first, so nothing is cleared when it is missing.
        If IO.File.Exists(strAppDataDir + "\Backup\Backup_PN.xml") = True Then
            ' All nine categories are cleared here, including the misc category.
            EmptyData(True, True, True, True, True, True, True, True, True) 'Clear all the database info

            Restore() 'Restore the database info
        Else
            MsgBox(LocRM.GetString("strNoBackup"), MsgBoxStyle.Information)
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Closing fires each time the form is closed, so ExitCleanout runs on every close.
    ''' </summary>
    Private Sub frmDataImportExport_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'Clean out temporary files used
        ExitCleanout()
    End Sub
    Private Sub btnDeleteData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteData.Click
        'Clear all the database info
        DeleteData()
    End Sub
    ''' <summary>
    ''' Clears only the categories whose "D" check box is ticked, passing the nine flags to
    ''' EmptyData in the same order RestoreData uses.
    ''' </summary>
    Private Sub DeleteData()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'Make sure that something is selected
        If Me.chkDPhoneNumbers.Checked = False And Me.chkDReceiveSend.Checked = False And Me.chkDLog.Checked = False And Me.chkDAdminCtrl.Checked = False And Me.chkDUserCtrl.Checked = False And Me.chkDSmsTimer.Checked = False And Me.chkDPresetMsg.Checked = False And Me.chkDCreditsTrans.Checked = False And Me.chkDMisc.Checked = False Then
            Call MsgBox(LocRM.GetString("strNoDataSel"), MsgBoxStyle.Information, LocRM.GetString("strDelData"))
            Exit Sub
        End If


        Dim MsgBoxResult As MsgBoxResult
        Dim strTitle As String = LocRM.GetString("strDelData")
        MsgBoxResult = MsgBox(LocRM.GetString("strAreYouSureDelData") + vbCrLf + LocRM.GetString("strYouShouldBackup"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, strTitle)

        Select Case MsgBoxResult
            Case MsgBoxResult.Yes
                EmptyData(Me.chkDPhoneNumbers.Checked, Me.chkDReceiveSend.Checked, Me.chkDLog.Checked, Me.chkDAdminCtrl.Checked, Me.chkDUserCtrl.Checked, _
                        Me.chkDSmsTimer.Checked, Me.chkDPresetMsg.Checked, Me.chkDCreditsTrans.Checked, Me.chkDMisc.Checked) 'Clear all the database info
                ' After a confirmed clear, every box is reset, so another click asks for new ticks
                ' before anything more is deleted.
                Me.chkDPhoneNumbers.Checked = False
                Me.chkDReceiveSend.Checked = False
                Me.chkDLog.Checked = False
                Me.chkDAdminCtrl.Checked = False
                Me.chkDUserCtrl.Checked = False
                Me.chkDSmsTimer.Checked = False
                Me.chkDPresetMsg.Checked = False
                Me.chkDCreditsTrans.Checked = False
                Me.chkDMisc.Checked = False
            Case MsgBoxResult.No
                Exit Sub
        End Select

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub btnDSelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDSelAll.Click
        Me.chkDPhoneNumbers.Checked = True
        Me.chkDReceiveSend.Checked = True
        Me.chkDLog.Checked = True
        Me.chkDAdminCtrl.Checked = True
        Me.chkDUserCtrl.Checked = True
        Me.chkDSmsTimer.Checked = True
        Me.chkDPresetMsg.Checked = True
        Me.chkDCreditsTrans.Checked = True
        Me.chkDMisc.Checked = True

        ' When DatabaseConnection.Type equals 1, select-all leaves the receive/send box unticked;
        ' it can still be ticked by hand.
        If DatabaseConnection.Type = 1 Then
            Me.chkDReceiveSend.Checked = False
        End If
    End Sub
    Private Sub btnDSelNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDSelNone.Click
        Me.chkDPhoneNumbers.Checked = False
        Me.chkDReceiveSend.Checked = False
        Me.chkDLog.Checked = False
        Me.chkDAdminCtrl.Checked = False
        Me.chkDUserCtrl.Checked = False
        Me.chkDSmsTimer.Checked = False
        Me.chkDPresetMsg.Checked = False
        Me.chkDCreditsTrans.Checked = False
        Me.chkDMisc.Checked = False
    End Sub
    ''' <summary>
    ''' Unlike btnDSelAll, this select-all has no case that leaves a box unticked.
    ''' </summary>
    Private Sub btnISelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnISelAll.Click
        Me.chkIPhoneNumbers.Checked = True
        Me.chkIReceiveSend.Checked = True
        Me.chkILog.Checked = True
        Me.chkIAdminCtrl.Checked = True
        Me.chkIUserCtrl.Checked = True
        Me.chkISmsTimer.Checked = True
        Me.chkIPresetMsg.Checked = True
        Me.chkICreditsTrans.Checked = True
        Me.chkIMisc.Checked = True
    End Sub
    Private Sub btnISelNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnISelNone.Click
        Me.chkIPhoneNumbers.Checked = False
        Me.chkIReceiveSend.Checked = False
        Me.chkILog.Checked = False
        Me.chkIAdminCtrl.Checked = False
        Me.chkIUserCtrl.Checked = False
        Me.chkISmsTimer.Checked = False
        Me.chkIPresetMsg.Checked = False
        Me.chkICreditsTrans.Checked = False
        Me.chkIMisc.Checked = False
    End Sub
    ''' <summary>
    ''' Streams the oPicture column of each row in tblLogos into Backup\ReportsLogo.bmp under
    ''' strAppDataDir, 100 bytes at a time.
    ''' </summary>
    Private Sub ObtainPhoto()
        Const ChunkSize As Integer = 100

        Dim outFile As IO.FileStream
        Dim outWriter As IO.BinaryWriter

        ' The buffer we use to extract the data
        Dim outByte(ChunkSize - 1) As Byte

        ' The bytes returned from GetBytes
        Dim retval As Long

        ' The starting position in the blob output
        Dim startIndex As Long = 0
        Dim Command As OleDb.OleDbCommand
        Dim Reader As OleDb.OleDbDataReader

        Try
            sqlConn.Open()

            'select Image field column and Type field column
            Command = New OleDb.OleDbCommand("SELECT Type,oPicture FROM tblLogos", sqlConn)
            ' SequentialAccess lets the blob be read piece by piece instead of whole. Columns must
            ' then be read in order, and here only column 1 (oPicture) is read, so column 0 (Type)
            ' is skipped.
            Reader = Command.ExecuteReader(CommandBehavior.SequentialAccess)

            ' Read the rows into the output file
            While Reader.Read

                ' Create a file to hold the output
                outFile = New IO.FileStream(strAppDataDir + "\Backup\ReportsLogo.bmp", IO.FileMode.Create, IO.FileAccess.Write)
                outWriter = New IO.BinaryWriter(outFile)
                ' Reset the starting byte
                startIndex = 0
                ' Read the first chunk 
                retval = Reader.GetBytes(1, startIndex, outByte, 0, ChunkSize)

                ' Continue reading and writing while there are bytes beyond the size of the buffer
                While retval = ChunkSize

                    ' Write the buffer to the output file 
                    outWriter.Write(outByte)
                    outWriter.Flush()

                    ' Reposition the start index to the end of the last buffer and fill the buffer   
                    startIndex += ChunkSize
                    retval = Reader.GetBytes(1, startIndex, outByte, 0, ChunkSize)
                End While

                ' Write the remaining buffer  
                outWriter.Write(outByte, 0, CInt(retval))
                outWriter.Flush()

                ' Close the output file
                outWriter.Close()
                outFile.Close()
            End While

            ' Close the Reader and the connection

            Reader.Close()

        Catch ex As Exception
            ' Any failure, including opening sqlConn, is logged, and Finally still closes the
            ' connection.
            Call ErrorLogger("frmDataImportExport_ObtainPhoto", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub
End Class
