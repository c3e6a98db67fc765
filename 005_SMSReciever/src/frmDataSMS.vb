' Shows stored SMS messages from the Access database next to the executable and turns the same
' filter choices into a list view, a printable report or a chart report. DisplayData reads the
' message type, date period, phone and text filters on the form and builds an OLE DB query. Its
' rows fill the shared DataSet, which PopulateLvwSMSdata then renders with one color per message
' type. ReportData and ShowCharts rebuild the same filters as a Crystal Reports selection formula
' and open the result in a separate report form. Report titles are read from the registry when the
' form loads, and the connection and data objects are released when the form closes.
Option Explicit On 

Imports System.ComponentModel
Imports System.Data.OleDb 'Microsoft provider for OLE DB used to access MS Access .mdb database
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class frmDataSMS

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	'LocRM variable used for localization of the form strings 
	Dim LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataSMS).Assembly)

	' Declare the variables
	Dim dsSMSdata As New DataSet
	''' <summary>
	''' Reused by every search; DisplayData replaces its SelectCommand each time and fills
	''' dsSMSdata, whose first table holds the current results.
	''' </summary>
	Dim adapterSMSdata As New OleDbDataAdapter
	Private strAppPath As String = Application.StartupPath
	''' <summary>
	''' Points the Jet 4.0 provider at Database.mdb in the startup folder, so the form and both
	''' reports read the same file; the reports set that path again through their own logon info.
	''' </summary>
	Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Mode=ReadWrite"
	''' <summary>
	''' Shared connection, opened only inside DisplayData and closed in its Finally block.
	''' </summary>
	Private sqlConn As New OleDbConnection(strConn)
	''' <summary>
	''' Report headings filled by ReadRegReportsTitles on load; strTitleMain goes to both reports,
	''' strTitleSmsLog to the list report and strTitleSmsCharts to the chart report.
	''' </summary>
	Dim strTitleMain As String
	Dim strTitleSmsLog As String
	Dim strTitleSmsCharts As String

	'***************************
	'***   SUB ReadRegReportsTitles
	'***************************
	Private Sub ReadRegReportsTitles()
		'Sub executes when form is loaded, read the report titles from registry
		Dim regReports As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		Dim regSmsLog As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		Dim regSmsCharts As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		Dim tmpVal As Object

		' Each title is read in its own Try, so a missing value only falls back to the default for
		' that title. If the key is absent, OpenSubKey returns Nothing and the next call throws,
		' which lands in the Catch with the default.
		Try
			regReports = regReports.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
			tmpVal = regReports.GetValue("Main title")
			regReports.Close()

			' With Option Strict off, a missing value (Nothing) compares equal to an empty string,
			' so an absent entry also gets the default title.
			If tmpVal <> "" Then
				strTitleMain = CType(tmpVal, String)
			Else
				strTitleMain = "SchoolSMS Reports"
			End If
		Catch ex As Exception
			strTitleMain = "SchoolSMS Reports"
		End Try

		Try
			regSmsLog = regSmsLog.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
			tmpVal = regSmsLog.GetValue("SMS log title")
			regSmsLog.Close()

			If tmpVal <> "" Then
				strTitleSmsLog = CType(tmpVal, String)
			Else
				strTitleSmsLog = "(SMS log)"
			End If
		Catch ex As Exception
			strTitleSmsLog = "(SMS log)"
		End Try

		Try
			regSmsCharts = regSmsCharts.OpenSubKey("Software\PriroRio\SchoolSMS\Reports")
			tmpVal = regSmsCharts.GetValue("SMS log chart title")
			regSmsCharts.Close()

			If tmpVal <> "" Then
				strTitleSmsCharts = CType(tmpVal, String)
			Else
				strTitleSmsCharts = "(SMS log - charts)"
			End If
		Catch ex As Exception
			strTitleSmsCharts = "(SMS log - charts)"
		End Try
	End Sub

	'***************************
	'***   frmDataSMS_txtSMSphone_KeyUp
	'***************************
	Private Sub txtSMSphone_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSMSphone.KeyUp
		' Enter in either search box runs the same query as the Display button.
		If e.KeyValue = Keys.Enter Then
			DisplayData()
		End If
	End Sub

	'***************************
	'***   frmDataSMS_txtSMStext_KeyUp
	'***************************
	Private Sub txtSMStext_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSMStext.KeyUp
		If e.KeyValue = Keys.Enter Then
			DisplayData()
		End If
	End Sub

	'***************************
	'***   frmDataSMS_KeyUp
	'*** Shortcut keys:
	'***    F5 - Displays SMS data
	'***    F6 - Displays SMS charts
	'***    F7 - Report SMS data
	'***    F8 - Close form
	'***************************
	Private Sub frmDataSMS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
		' Key values 116 to 119 are the key codes of F5 to F8.
		Select Case e.KeyValue
			Case 116 ' F5
				DisplayData()

			Case 117 ' F6
				ShowCharts()

			Case 118 ' F7
				ReportData()

			Case 119 ' F8
				Me.Close()
		End Select
	End Sub

	'***************************
	'***   frmDataSMS_btnClose_Click
	'***************************
	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Close()
	End Sub

	'***************************
	'***   frmDataSMS_Load
	'***************************
	Private Sub frmDataSMS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Set values of cboSMStype and cboSMSdate and txtBoxes
		cboSMStype.SelectedIndex = 0
		' Index 0 on both combos means no type filter and no date filter; DisplayData and both
		' reports leave that condition out.
		cboSMSdate.SelectedIndex = 0
		txtSMSphone.Text = ""
		txtSMStext.Text = ""
		'Set SMS type - SMS type colors
		lblReceivedSMS.Text = CType(cboSMStype.Items.Item(1), String)
		' Items 1 to 6 of cboSMStype double as the MessageType codes used in queries and row
		' colors, so the legend labels copy their text. Reordering the combo items would break
		' that mapping.
		lblSentSMS.Text = CType(cboSMStype.Items.Item(2), String)
		lblInfoSMS.Text = CType(cboSMStype.Items.Item(3), String)
		lblFailedSMS.Text = CType(cboSMStype.Items.Item(4), String)
		lblAdminSMS.Text = CType(cboSMStype.Items.Item(5), String)
		lblUserSMS.Text = CType(cboSMStype.Items.Item(6), String)

		' Read report titles from Registry
		ReadRegReportsTitles()
	End Sub

	'***************************
	'***   frmDataSMS_PopulateLvwSMSdata
	'***************************
	Private Sub PopulateLvwSMSdata()
		' Populate listview with data
		' Declaring procedure specific variables
		Dim i As Integer
		Dim tmpObj As Object
		Dim clrRowColor As System.Drawing.Color

		lvwSMSdata.Items.Clear()

		' An empty result leaves the list cleared and never shows the progress bar.
		If dsSMSdata.Tables(0).Rows.Count <= 0 Then Exit Sub

		With ProgressBar1
			.Value = 0
			.Maximum = dsSMSdata.Tables(0).Rows.Count - 1
			.Visible = True
		End With

		Try
			For i = 0 To dsSMSdata.Tables(0).Rows.Count - 1
				' MessageType picks the color used for the From/To and Text cells; codes 1 to 6
				' match the cboSMStype items.
				Select Case CType(dsSMSdata.Tables(0).Rows(i).Item("MessageType"), Integer)
					Case 1 'Received
						clrRowColor = System.Drawing.Color.Green
					Case 2 'Sent
						clrRowColor = System.Drawing.Color.Blue
					Case 3 'Info
						clrRowColor = System.Drawing.Color.Orange
					Case 4 'Failed
						clrRowColor = System.Drawing.Color.Red
					Case 5 'Admin
						clrRowColor = System.Drawing.Color.Brown
					Case 6 'User
						clrRowColor = System.Drawing.Color.Gray
				End Select

				With lvwSMSdata.Items.Add("")
					' Without this, the subitems would take the item's own colors and the per-type
					' ForeColor set below would not show.
					.UseItemStyleForSubItems = False
					' Columns in order are a blank first cell, the 1-based row number, date/time,
					' From/To and text; ConfigureListView relies on From/To being column index 3.
					.SubItems.Add(CType(i + 1, String))
					.SubItems.Add(dsSMSdata.Tables(0).Rows(i).Item("MessageDateTime"))
					tmpObj = .SubItems.Add(dsSMSdata.Tables(0).Rows(i).Item("MessageFromTo"))
					' SubItems.Add returns the new subitem, which is held in tmpObj so its color
					' can be set.
					With tmpObj
						.ForeColor = clrRowColor
					End With
					tmpObj = .SubItems.Add(dsSMSdata.Tables(0).Rows(i).Item("MessageText"))
					With tmpObj
						.ForeColor = clrRowColor
					End With
				End With
				ProgressBar1.PerformStep()
			Next i
		Catch
			' A failing row stops the fill at that point; rows already added stay in the list and
			' the error is logged.
			ErrorLogger("frmDataSMS_PopulateLvwSMSdata", Err)
		End Try
		' Hidden after both a full fill and a logged failure.
		ProgressBar1.Visible = False
	End Sub

	'***************************
	'***   frmDataSMS_btnDisplay_Click
	'***************************
	Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
		DisplayData()
	End Sub

	'***************************
	'***   frmDataSMS_DisplayData
	'***************************
	Private Sub DisplayData()
		Dim sqlComm As OleDbCommand
		Dim strQuery As String

		' BeginUpdate holds repainting while the list is refilled. EndUpdate sits after the Try so
		' it also runs when an error was logged.
		lvwSMSdata.BeginUpdate()
		Try
			sqlConn.Open()

			' Open database query and get data
			strQuery = "SELECT" & _
			  " MessageDateTime," & _
			  " MessageType," & _
			  " MessageFromTo," & _
			  " MessageText" & _
			  " FROM tblSMSdata"

			' Building SQL query string
			If cboSMStype.SelectedIndex > 0 Then
				' The combo index is used directly as the MessageType code; for example, index 2
				' yields WHERE MessageType = 2.
				strQuery = strQuery & " WHERE MessageType = " & cboSMStype.SelectedIndex
			End If

			If cboSMSdate.SelectedIndex > 0 Then
				' Each later filter starts with WHERE only if no earlier filter was added, and
				' with AND otherwise. For example, type 0, a date choice of 1 and a phone produce
				' WHERE on the date condition and AND before MessageFromTo LIKE ?.
				If cboSMStype.SelectedIndex = 0 Then
					strQuery += " WHERE"
				Else
					strQuery += " AND"
				End If

				Select Case cboSMSdate.SelectedIndex
					Case 1 'Today
						' Matching on the start of the text relies on MessageDateTime being stored
						' as a string that begins with the date in dd.MM.yyyy form.
						strQuery = strQuery & " MessageDateTime LIKE '" & Format(Today, "dd.MM.yyyy") & "%'"
					Case 2 'This month
						' The month is matched with its leading zero and the dot before it,
						' so month 1 does not also match a stored "11.".
						strQuery = strQuery & " MessageDateTime LIKE '%." & Format(Today, "MM.yyyy") & "%'"
					Case 3 'This year
						' The dot before the year keeps the match on the year part of the stored
						' date.
						strQuery = strQuery & " MessageDateTime LIKE '%." & Year(Today) & "%'"
					Case 4 'Date range...
						' DATEVALUE drops the time of day, so every message on the To date falls
						' inside the inclusive BETWEEN.
						strQuery = strQuery & " (DATEVALUE(CDATE(MessageDateTime)) BETWEEN CDATE('" & dtpFrom.Value.Date & "') AND CDATE('" & dtpTo.Value.Date & "'))"
				End Select
			End If

			If txtSMSphone.Text <> "" Then
				If cboSMStype.SelectedIndex = 0 And cboSMSdate.SelectedIndex = 0 Then
					strQuery += " WHERE"
				Else
					strQuery += " AND"
				End If
				' The phone and text values are passed as positional ? parameters. OLE DB binds
				' them by order, so the phone parameter must be added before the text one, as
				' below.
				strQuery = strQuery & " MessageFromTo LIKE ?"
			End If

			If txtSMStext.Text <> "" Then
				If cboSMStype.SelectedIndex = 0 And cboSMSdate.SelectedIndex = 0 And txtSMSphone.Text = "" Then
					strQuery += " WHERE"
				Else
					strQuery += " AND"
				End If
				strQuery = strQuery & " MessageText LIKE ?"
			End If

			strQuery += " ORDER BY index"

			sqlComm = New OleDbCommand(strQuery, sqlConn)
			sqlComm.CommandType = CommandType.Text
			' The % on both sides turns each value into a contains-match; for example, typing 123
			' matches any number containing 123.
			If txtSMSphone.Text <> "" Then sqlComm.Parameters.AddWithValue("@phone", "%" & txtSMSphone.Text & "%")
			If txtSMStext.Text <> "" Then sqlComm.Parameters.AddWithValue("@text", "%" & txtSMStext.Text & "%")
			adapterSMSdata.SelectCommand = sqlComm
			' Clearing first stops rows from the previous search piling up in Tables(0) when Fill
			' adds the new ones.
			dsSMSdata.Clear()
			adapterSMSdata.Fill(dsSMSdata)
			PopulateLvwSMSdata()
		Catch
			ErrorLogger("frmDataSMS_DisplayData", Err)
		Finally
			' The connection is closed whether or not the query succeeded.
			sqlConn.Close()
		End Try
		lvwSMSdata.EndUpdate()
	End Sub

	'***************************
	'***   frmDataSMS_ConfigureListView
	'***************************
	Private Sub ConfigureListView()
		'Change listviev column: From/To
		Select Case cboSMStype.SelectedIndex
			' Sets the column 3 header from localized strings according to the type filter; types
			' 5 and 6 have no case and keep the current header.
			Case 0 'From or To
				lvwSMSdata.Columns(3).Text = LocRM.GetString("strFromTo")
			Case 1 'From
				lvwSMSdata.Columns(3).Text = LocRM.GetString("strFrom2")
			Case 2 'To
				lvwSMSdata.Columns(3).Text = LocRM.GetString("strTo2")
			Case 3 'Info
				lvwSMSdata.Columns(3).Text = LocRM.GetString("strFrom2")
			Case 4 'Failed
				lvwSMSdata.Columns(3).Text = LocRM.GetString("strTo2")
		End Select
	End Sub

	'***************************
	'***   frmDataSMS_btnReport_Click
	'***************************
	Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
		ReportData()
	End Sub

	'***************************
	'***   frmDataSMS_ReportData
	'***************************
	Private Sub ReportData()
		Dim strSelFormula As String
		Dim tblsTable As CrystalDecisions.CrystalReports.Engine.Table
		Dim logInfo As CrystalDecisions.Shared.TableLogOnInfo = New CrystalDecisions.Shared.TableLogOnInfo
		Dim conInfo As CrystalDecisions.Shared.ConnectionInfo = New CrystalDecisions.Shared.ConnectionInfo
		Dim tbls As CrystalDecisions.CrystalReports.Engine.Tables
		Dim repSmsData As New frmReport
		Dim reportDoc As New SMS_Report

		' The report is loaded, then each table gets logon info pointing at the same Database.mdb,
		' so it reads the file next to the executable.
		reportDoc.Load()
		conInfo.DatabaseName = strAppPath & "\Database.mdb"
		conInfo.Password = "YOUR_DB_PASSWORD"

		'Set table info
		tbls = reportDoc.Database.Tables
		For Each tblsTable In tbls
			logInfo = tblsTable.LogOnInfo
			logInfo.ConnectionInfo = conInfo
			tblsTable.ApplyLogOnInfo(logInfo)
		Next

		'SMS type
		If cboSMStype.SelectedIndex > 0 Then
			' Builds the same filters as DisplayData, but in Crystal formula syntax: fields go in
			' braces, * is the wildcard and values are written in literally instead of as
			' parameters.
			strSelFormula = "{tblSMSdata.MessageType} = " & cboSMStype.SelectedIndex
		End If

		If cboSMSdate.SelectedIndex > 0 Then
			' A formula needs no WHERE keyword, so only a leading AND is added when an earlier
			' condition exists.
			If cboSMStype.SelectedIndex <> 0 Then strSelFormula += " AND"
			Select Case cboSMSdate.SelectedIndex
				Case 1
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '" & Format(Today, "dd.MM.yyyy") & "*'"
				Case 2
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '*." & Format(Today, "MM.yyyy") & "*'"
				Case 3
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '*." & Year(Today) & "*'"
				Case 4
					' The date range compares the converted MessageDateTime against the two picker
					' dates, with both ends inclusive.
					strSelFormula += " (CDATE({tblSMSdata.MessageDateTime}) >= CDATE('" & dtpFrom.Value.Date & "'))" & _
					 " AND (CDATE({tblSMSdata.MessageDateTime}) <= CDATE('" & dtpTo.Value.Date & "'))"
			End Select
		End If

		If txtSMSphone.Text <> "" Then
			If cboSMStype.SelectedIndex <> 0 Or cboSMSdate.SelectedIndex <> 0 Then strSelFormula += " AND"
			' Single quotes in the typed text are doubled so they stay inside the quoted formula
			' string; for example, it's becomes it''s.
			strSelFormula = strSelFormula & " {tblSMSdata.MessageFromTo} LIKE '*" & Replace(txtSMSphone.Text, "'", "''") & "*'"
		End If

		If txtSMStext.Text <> "" Then
			If cboSMStype.SelectedIndex <> 0 Or cboSMSdate.SelectedIndex <> 0 Or txtSMSphone.Text <> "" Then strSelFormula += " AND"
			strSelFormula = strSelFormula & " {tblSMSdata.MessageText} LIKE '*" & Replace(txtSMStext.Text, "'", "''") & "*'"
		End If

		Try
			' Set datadefinition.recordselectionformula
			reportDoc.DataDefinition.RecordSelectionFormula = strSelFormula

			' Set parameter fields
			With reportDoc
				' Head1 and Head2 take the registry titles read on load; the other parameters
				' carry localized column captions from LocRM.
				.SetParameterValue("Head1", strTitleMain)
				.SetParameterValue("Head2", strTitleSmsLog)
				.SetParameterValue("Total", LocRM.GetString("strCRtotal"))
				.SetParameterValue("DateTime", LocRM.GetString("strCRdatetime"))
				.SetParameterValue("Type", LocRM.GetString("strCRtype"))
				.SetParameterValue("FromTo", LocRM.GetString("strCRfromto"))
				.SetParameterValue("Text", LocRM.GetString("strCRtext"))
			End With

			repSmsData.CrystalReportViewer1.ReportSource = reportDoc
			' The viewer form keeps its own caption and appends this form's caption.
			repSmsData.Text += " - " & Me.Text
			repSmsData.Show()
		Catch
			ErrorLogger("frmDataSMS_ReportData", Err)
		End Try
	End Sub

	'***************************
	'***   frmDataSMS_Closing
	'***************************
	Private Sub frmDataSMS_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		' Runs on every close, whether from the button, F8 or the window itself.
		ExitCleanout()
	End Sub

	'***************************
	'***   frmDataSMS_ExitCleanout
	'***************************
	Private Sub ExitCleanout()
		' Errors are ignored so that cleanup never stops the form from closing.
		On Error Resume Next
		sqlConn.Close()
		dsSMSdata = Nothing
		adapterSMSdata = Nothing
	End Sub

	'***************************
	'***   frmDataSMS_cboSMSdate.SelectedIndexChanged
	'***************************
	Private Sub cboSMSdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSMSdate.SelectedIndexChanged

		' Only the Date range entry (index 4) uses the pickers, so they are enabled just for it.
		If cboSMSdate.SelectedIndex = 4 Then
			dtpFrom.Enabled = True
			dtpTo.Enabled = True
		Else
			dtpFrom.Enabled = False
			dtpTo.Enabled = False
		End If

	End Sub

	'***************************
	'***   frmDataSMS_btnCharts_Click
	'***************************
	Private Sub btnCharts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharts.Click
		ShowCharts()
	End Sub

	'***************************
	'***   frmDataSMS_ShowCharts
	'***************************
	Private Sub ShowCharts()
		' Declared as Object because the chart class depends on the language, so the members used
		' below are late-bound.
		Dim reportDoc As Object
		Dim strSelFormula As String
		Dim tblsTable As CrystalDecisions.CrystalReports.Engine.Table
		Dim logInfo As CrystalDecisions.Shared.TableLogOnInfo = New CrystalDecisions.Shared.TableLogOnInfo
		Dim conInfo As CrystalDecisions.Shared.ConnectionInfo = New CrystalDecisions.Shared.ConnectionInfo
		Dim tbls As CrystalDecisions.CrystalReports.Engine.Tables
		Dim repSmsData As New frmReport

		' Creation and loading of reports
		Dim regLanguage As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
		Dim strXMLlang As String
		Try
			' The Language value picks the chart class. A missing key throws and falls back to
			' English, and an empty value also maps to English.
			regLanguage = regLanguage.OpenSubKey("Software\PriroRio\SchoolSMS")
			strXMLlang = CType(regLanguage.GetValue("Language"), String)
			regLanguage.Close()
		Catch
			strXMLlang = "en" 'Set to default language: English
		End Try

		' Only en, sr-SP-Latn and ar are mapped to chart classes; no Language value means English.
		Select Case strXMLlang
			Case "en", ""
				reportDoc = New SMS_Charts
				' Each chart document is closed right after it is created and then loaded below.
				reportDoc.Close()
			Case "sr-SP-Latn"
				reportDoc = New SMS_Charts_sr_SP_Latn
				reportDoc.Close()
			Case "ar"
				reportDoc = New SMS_Charts_ar
				reportDoc.Close()
		End Select

		' As in ReportData, every table's logon info is pointed at the local Database.mdb, and
		' then the same selection formula is built from the filters.
		reportDoc.Load()
		conInfo.DatabaseName = strAppPath & "\Database.mdb"
		conInfo.Password = "YOUR_DB_PASSWORD"

		'Set table info
		tbls = reportDoc.Database.Tables
		For Each tblsTable In tbls
			logInfo = tblsTable.LogOnInfo
			logInfo.ConnectionInfo = conInfo
			tblsTable.ApplyLogOnInfo(logInfo)
		Next

		'SMS type
		If cboSMStype.SelectedIndex > 0 Then
			strSelFormula = "{tblSMSdata.MessageType} = " & cboSMStype.SelectedIndex
		End If

		If cboSMSdate.SelectedIndex > 0 Then
			If cboSMStype.SelectedIndex <> 0 Then strSelFormula += " AND"
			Select Case cboSMSdate.SelectedIndex
				Case 1
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '" & Format(Today, "dd.MM.yyyy") & "*'"
				Case 2
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '*." & Format(Today, "MM.yyyy") & "*'"
				Case 3
					strSelFormula = strSelFormula & " {tblSMSdata.MessageDateTime} LIKE '*." & Year(Today) & "*'"
				Case 4
					strSelFormula += " (CDATE({tblSMSdata.MessageDateTime}) >= CDATE('" & dtpFrom.Value.Date & "'))" & _
					 " AND (CDATE({tblSMSdata.MessageDateTime}) <= CDATE('" & dtpTo.Value.Date & "'))"
			End Select
		End If

		If txtSMSphone.Text <> "" Then
			If cboSMStype.SelectedIndex <> 0 Or cboSMSdate.SelectedIndex <> 0 Then strSelFormula += " AND"
			strSelFormula = strSelFormula & " {tblSMSdata.MessageFromTo} LIKE '*" & Replace(txtSMSphone.Text, "'", "''") & "*'"
		End If

		If txtSMStext.Text <> "" Then
			If cboSMStype.SelectedIndex <> 0 Or cboSMSdate.SelectedIndex <> 0 Or txtSMSphone.Text <> "" Then strSelFormula += " AND"
			strSelFormula = strSelFormula & " {tblSMSdata.MessageText} LIKE '*" & Replace(txtSMStext.Text, "'", "''") & "*'"
		End If

		Try
			reportDoc.DataDefinition.RecordSelectionFormula = strSelFormula

			With reportDoc
				.SetParameterValue("Head1", strTitleMain)
				' The chart report takes only the two headings; its viewer caption is set to
				' Charts plus this form's caption.
				.SetParameterValue("Head2", strTitleSmsCharts)
			End With

			repSmsData.CrystalReportViewer1.ReportSource = reportDoc
			repSmsData.Text = "Charts"
			repSmsData.Text += " - " & Me.Text
			repSmsData.Show()
		Catch
			ErrorLogger("frmDataSMS_ShowCharts", Err)
		End Try
	End Sub

End Class
