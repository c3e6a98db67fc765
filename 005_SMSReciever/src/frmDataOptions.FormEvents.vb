' Backs the data options dialog, keeping currency symbol, credit cost and report titles under
' HKEY_LOCAL_MACHINE and the reports logo in the tblLogos table. On load the form fills its
' controls from the registry and the database, and saving writes the registry values back.
' Keyboard shortcuts, buttons and link labels lead to the same helpers, which launch external
' database tools, restore default settings or swap the logo. The logo methods share sqlConn,
' adapterLogo and dsLogo, opening the connection per call and closing it in Finally so the next
' call finds it closed.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO
Imports System
Imports System.Data

Partial Public Class frmDataOptions
    Inherits System.Windows.Forms.Form

#Region "Global Vars"

#End Region


#Region " Windows Form Designer generated code "

#End Region


#Region "     Data     "

    ''' <summary>
    ''' CreateSubKey opens the Options key for writing, creating it if it is absent, so the first
    ''' save on a fresh machine still works.
    ''' </summary>
    Private Sub WritteCurrencySymbol()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        key.SetValue("Currency symbol", txtCurrency.Text)
        key.Close()
    End Sub

    ''' <summary>
    ''' OpenSubKey returns Nothing when the key is missing, so GetValue then throws and the Catch
    ''' sets 0. The Catch also covers a stored value outside the control's Minimum and Maximum.
    ''' </summary>
    Private Sub ReadCreditCost()
        Dim key As RegistryKey = Registry.LocalMachine
        Dim intValue As Object
        Try
            key = key.OpenSubKey("Software\PriroRio\SchoolSMS\Options")
            intValue = key.GetValue("Credit cost")
            key.Close()
            If intValue IsNot Nothing Then
                nudCreditCost.Value = intValue
            Else
                nudCreditCost.Value = 0
            End If
        Catch
            nudCreditCost.Value = 0
        End Try
    End Sub

    ''' <summary>
    ''' SetValue is given a Decimal, which the registry stores as its string form. ReadCreditCost
    ''' reads that text back and VB converts it to the control's Decimal.
    ''' </summary>
    Private Sub WritteCreditCost()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Options")
        key.SetValue("Credit cost", nudCreditCost.Value)
        key.Close()
    End Sub

    Private Sub WritteRegReportsTitles()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PriroRio\SchoolSMS\Reports")
        key.SetValue("Main title", txtTitleMain.Text)
        key.SetValue("Receive Send title", txtTitleRS.Text)
        key.SetValue("Phone book title", txtTitlePN.Text)
        key.SetValue("SMS log title", txtTitleLog.Text)
        key.SetValue("SMS log chart title", txtTitleCharts.Text)
        key.Close()
    End Sub

    ''' <summary>
    ''' Each title is read in its own Try, so a missing key or value only resets that one box to its
    ''' default and the others still load.
    ''' </summary>
    Private Sub ReadRegReportsTitles()
        Dim key01 As RegistryKey = Registry.LocalMachine
        Dim key02 As RegistryKey = Registry.LocalMachine
        Dim key03 As RegistryKey = Registry.LocalMachine
        Dim key04 As RegistryKey = Registry.LocalMachine
        Dim key05 As RegistryKey = Registry.LocalMachine
        Dim value As Object

        Try
            key01 = key01.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            value = key01.GetValue("Main title")
            key01.Close()
            ' GetValue returns Nothing for a missing value, and VB compares Nothing as an empty
            ' string, so both the absent and the blank cases get the default title.
            If value <> "" Then
                txtTitleMain.Text = value
            Else
                txtTitleMain.Text = "SchoolSMS Reports"
            End If
        Catch
            txtTitleMain.Text = "SchoolSMS Reports"
        End Try

        Try
            key02 = key02.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            value = key02.GetValue("Receive Send title")
            key02.Close()
            If value <> "" Then
                txtTitleRS.Text = value
            Else
                txtTitleRS.Text = "(receive-send)"
            End If
        Catch
            txtTitleRS.Text = "(receive-send)"
        End Try

        Try
            key03 = key03.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            value = key03.GetValue("Phone book title")
            key03.Close()
            If value <> "" Then
                txtTitlePN.Text = value
            Else
                txtTitlePN.Text = "(phone book)"
            End If
        Catch
            txtTitlePN.Text = "(phone book)"
        End Try

        Try
            key04 = key04.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            value = key04.GetValue("SMS log title")
            key04.Close()
            If value <> "" Then
                txtTitleLog.Text = value
            Else
                txtTitleLog.Text = "(SMS log)"
            End If
        Catch
            txtTitleLog.Text = "(SMS log)"
        End Try

        Try
            key05 = key05.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
            value = key05.GetValue("SMS log chart title")
            key05.Close()
            If value <> "" Then
                txtTitleCharts.Text = value
            Else
                txtTitleCharts.Text = "(SMS log - charts)"
            End If
        Catch
            txtTitleCharts.Text = "(SMS log - charts)"
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus along the login fields: user name, then password, then the protection
    ''' checkbox.
    ''' </summary>
    Private Sub txtUserName_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUserName.KeyUp
        If e.KeyValue = Keys.Enter Then
            txtPassword.Focus()
        End If
    End Sub

    Private Sub txtPassword_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyUp
        If e.KeyValue = Keys.Enter Then
            chkPassProtection.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from the data-not-found text to the authorization-failure text and then on to
    ''' Save, as a chain of entries.
    ''' </summary>
    Private Sub txtDataNotFound_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDataNotFound.KeyUp
        If e.KeyValue = Keys.Enter Then
            txtAuthorizationFailure.Focus()
        End If
    End Sub

    Private Sub txtAuthorizationFailure_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAuthorizationFailure.KeyUp
        If e.KeyValue = Keys.Enter Then
            btnSave.Focus()
        End If
    End Sub

    ''' <summary>
    ''' F2 restores the default database, F3 launches the connection wizard, F7 saves and F8 closes,
    ''' each through the same helpers the buttons use. Other keys are ignored.
    ''' </summary>
    Private Sub frmDataOptions_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyValue
            Case Keys.F2
                SetDefaultDatabase()
            Case Keys.F3
                StartWizard()
            Case Keys.F7
                SaveData()
            Case Keys.F8
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Registry values load first, then the logo row is queried from the database.
    ''' </summary>
    Private Sub frmDataOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadAllRegValues()
        ReadLogo()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveData()
    End Sub

    ''' <summary>
    ''' Only the registry values are written. The logo is stored at once by SaveLogo when it is
    ''' chosen.
    ''' </summary>
    Private Sub SaveData()
        WritteAllRegValues()
    End Sub

    Private Sub btnStartWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStartWizard.Click
        StartWizard()
    End Sub

    ''' <summary>
    ''' Shows only the file name part of the stored logo path. For example, a stored C:\img\logo.png
    ''' shows as logo.png, and with no ReportsLogo row the label is blank.
    ''' </summary>
    Private Sub ReadLogo()
        Dim command As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand("SELECT sFilePath FROM tblLogos WHERE Type='ReportsLogo'", sqlConn)
        command.CommandType = CommandType.Text
        adapterLogo.SelectCommand = command
        Try
            ' Clearing first keeps rows from earlier calls, such as the refresh after SaveLogo,
            ' from piling up in dsLogo, so Rows(0) is the fresh row.
            dsLogo.Clear()
            sqlConn.Open()
            adapterLogo.Fill(dsLogo)


            If dsLogo.Tables(0).Rows.Count > 0 Then
                lblLogoName.Text = Path.GetFileName(dsLogo.Tables(0).Rows(0).Item(0).ToString)
            Else
                lblLogoName.Text = ""
            End If
        Catch
            ErrorLogger("frmDataOptions_ReadLogo", Err())
        Finally
            sqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The file is read before the Try, so a missing or locked file throws to the caller, where
    ''' btnSetLogo_Click logs it. The UPDATE touches only an existing ReportsLogo row; with none,
    ''' nothing is stored.
    ''' </summary>
    Private Sub SaveLogo(ByVal filepath As String)
        Dim photoContent As Byte() = GetPhoto(filepath)


        Dim ora_comm_in As New OleDbCommand("UPDATE tblLogos SET sFilePath = @FilePath, oPicture = @Picture WHERE (Type='ReportsLogo')", sqlConn)
        ora_comm_in.CommandType = CommandType.Text
        ' OleDb binds parameters by position, so these two Adds must stay in the same order as the
        ' placeholders in the SQL.
        ora_comm_in.Parameters.Add("@FilePath", OleDbType.VarWChar, 255).Value = filepath
        ora_comm_in.Parameters.Add("@Picture", OleDbType.Binary, photoContent.Length).Value = photoContent

        Try
            sqlConn.Open()
            ora_comm_in.ExecuteNonQuery()
        Catch ex As Exception
            ErrorLogger("frmSMSReceiver_UpdateSMSdata", Err())
        Finally
            sqlConn.Close()
        End Try
        ' Re-reads the row so the label shows what is now stored in the table.
        ReadLogo()
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory. The length is cast to Int32, which is safe for the logo
    ''' size btnSetLogo_Click allows.
    ''' </summary>
    Public Shared Function GetPhoto(ByVal filePath As String) As Byte()
        Dim stream As FileStream = New FileStream(filePath, FileMode.Open, FileAccess.Read)
        Dim reader As BinaryReader = New BinaryReader(stream)

        Dim photo As Byte() = reader.ReadBytes(CInt(stream.Length))

        reader.Close()
        stream.Close()

        Return photo
    End Function

    Private Sub StartWizard()
        Dim intResult As MsgBoxResult
        ' The dialog is YesNo, so only Yes launches. No, or closing the box, returns without
        ' action.
        intResult = MsgBox(LocRM.GetString("strStartDataConnWiz"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strDatabaseInfo"))
        If intResult = MsgBoxResult.Yes Then
            Try
                ' Shell starts the wizard and returns at once without waiting. A missing
                ' executable throws, which shows the error box and is logged.
                Call Shell(strAppPath & "\Database Connection Wizard.exe", AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox(LocRM.GetString("strDataConnWizError"), MsgBoxStyle.Critical, LocRM.GetString("strDatabaseInfo"))
                ErrorLogger("frmDataOptions_StartWizard", Err())
            End Try
        ElseIf intResult = MsgBoxResult.No Then
            Exit Sub
        End If
    End Sub

    Private Sub btnDefaultDatabase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDefaultDatabase.Click
        SetDefaultDatabase()
    End Sub

    ''' <summary>
    ''' The wait cursor is set before the confirmation and put back only after SetDefaultValues has
    ''' run on Yes.
    ''' </summary>
    Private Sub SetDefaultDatabase()
        Dim intResult As MsgBoxResult
        Cursor.Current = Cursors.WaitCursor
        intResult = MsgBox(LocRM.GetString("strSetInternalDatabase"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strDatabaseInfo"))
        If intResult = MsgBoxResult.Yes Then
            DatabaseConnection.SetDefaultValues()
        ElseIf intResult = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' ImageIndex 0 shows the checked picture and 1 the unchecked one, so the icon follows the
    ''' checkbox state.
    ''' </summary>
    Private Sub chkPassProtection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPassProtection.CheckedChanged
        Select Case chkPassProtection.Checked
            Case True
                chkPassProtection.ImageIndex = 0
            Case False
                chkPassProtection.ImageIndex = 1
        End Select
    End Sub

    Private Sub LinklblCompactRepair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinklblCompactRepair.Click
        StartCompactRepair()
    End Sub

    ''' <summary>
    ''' Works like StartWizard but launches the compact and repair tool from the application folder.
    ''' </summary>
    Private Sub StartCompactRepair()
        Dim intResult As MsgBoxResult
        intResult = MsgBox(LocRM.GetString("strStartCompactRepair"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strDatabaseInfo"))
        If intResult = MsgBoxResult.Yes Then
            Try
                Call Shell(strAppPath & "\Database Compact And Repair.exe", AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox(LocRM.GetString("strCompactRepairError"), MsgBoxStyle.Critical, LocRM.GetString("strDatabaseInfo"))
                ErrorLogger("frmDataOptions_StartCompactRepair", Err())
            End Try
        ElseIf intResult = MsgBoxResult.No Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Restores the first phone connection's defaults. Each number must lie within its control's
    ''' Minimum and Maximum, or assigning Value throws.
    ''' </summary>
    Private Sub linklblConn1PhoneDefault_LinkClicked(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles linklblConn1PhoneDefault.LinkClicked
        chkConn1PhoneAutoDelete.Checked = True
        nudConn1PhoneWaitTime.Value = 10
        nudConn1PhoneTimerCheck.Value = 5
        nudConn1PhoneParkingTimer.Value = 5
    End Sub

    ''' <summary>
    ''' The second connection has no parking timer, so only three settings are reset here, unlike
    ''' the first connection's four.
    ''' </summary>
    Private Sub linklblConn2PhoneDefault_LinkClicked(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles linklblConn2PhoneDefault.LinkClicked
        chkConn2PhoneAutoDelete.Checked = True
        nudConn2PhoneWaitTime.Value = 10
        nudConn2PhoneTimerCheck.Value = 5
    End Sub

    ''' <summary>
    ''' Restores the internet check interval and the mail check interval together.
    ''' </summary>
    Private Sub linklblInetDefault_LinkClicked(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles linklblInetDefault.LinkClicked
        nudInternetTimerCheck.Value = 10
        nudMailTimerCheck.Value = 60
    End Sub

    Private Sub frmDataOptions_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ExitCleanout()
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets closing go on even if the connection or dataset cleanup fails.
    ''' </summary>
    Private Sub ExitCleanout()
        On Error Resume Next

        sqlConn.Close()
        dsLogo = Nothing
        adapterLogo = Nothing
    End Sub

    ''' <summary>
    ''' The dialog allows one existing image file. Anything over 100000 bytes is ignored without a
    ''' message, which keeps the stored picture small.
    ''' </summary>
    Private Sub btnSetLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetLogo.Click
        Dim dialog As OpenFileDialog = New OpenFileDialog
        Dim oFileInfo As FileInfo
        With dialog
            .AddExtension = True
            .CheckFileExists = True
            .Filter = "Image Files (*.BMP;*.JPG;*.GIF;*.PNG;*.TIFF)|*.BMP;*.JPG;*.GIF;*.PNG;*.TIF"
            .InitialDirectory = strAppPath
            .Multiselect = False
            .Title = LocRM.GetString("strSelectReportLogo")
        End With
        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            oFileInfo = New FileInfo(dialog.FileName)

            ' FileInfo.Length is in bytes, so a 150000-byte file is skipped and an 80000-byte file
            ' is saved.
            If oFileInfo.Length > 100000 Then
                Exit Sub
            Else
                Try
                    SaveLogo(dialog.FileName)
                Catch ex As Exception
                    ErrorLogger("frmDataOptions_SetLogo", Err())
                End Try
            End If
        End If
    End Sub

    Private Sub btnStartImportWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStartImportWizard.Click
        StartImportWizard()
    End Sub

    ''' <summary>
    ''' Reuses the connection wizard's prompt and error strings but launches the import wizard
    ''' executable.
    ''' </summary>
    Private Sub StartImportWizard()
        Dim intResult As MsgBoxResult
        intResult = MsgBox(LocRM.GetString("strStartDataConnWiz"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, LocRM.GetString("strDatabaseInfo"))
        If intResult = MsgBoxResult.Yes Then
            Try
                Call Shell(strAppPath & "\Database Import Wizard.exe", AppWinStyle.MinimizedFocus)
            Catch ex As Exception
                MsgBox(LocRM.GetString("strDataConnWizError"), MsgBoxStyle.Critical, LocRM.GetString("strDatabaseInfo"))
                ErrorLogger("frmDataOptions_StartImportWizard", Err())
            End Try
        ElseIf intResult = MsgBoxResult.No Then
            Exit Sub
        End If
    End Sub

#End Region


End Class
