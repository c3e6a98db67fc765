Partial Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmAbout).Assembly)
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill About Form Info
        Dim AppInfo As New AssemblyInfo

        lblTitle.Text = AppInfo.Title
        lblVersion.Text = "version " & AppInfo.Version
        lblCopyright.Text = AppInfo.Copyright

        If Not PrivateKey.boolRegistered Then   'if schoolsms is not registered
            btnRegister.Visible = True
            lblDaysLeft.Visible = True
            lblRegister.Text = LocRM.GetString("strRegTextFailure")

            ' The uses count follows strRegTextInfo3 with no space, so that string must carry its
            ' own trailing separator.
            lblDaysLeft.Text = LocRM.GetString("strRegTextInfo1") & " " & intDaysLeft() & " " & LocRM.GetString("strRegTextInfo2") & " " & LocRM.GetString("strRegTextInfo3") & intClicksLeft()
        Else
            btnRegister.Visible = False
            lblDaysLeft.Visible = False
            lblRegister.Text = LocRM.GetString("strRegTextSuccess")
        End If

        ' The link is re-enabled on every load because a successful send disables it.
        LinklblSendErrorMail.Enabled = True  ' send error log enabled.

    End Sub
    Private Function intDaysLeft() As Integer
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        Dim datEnd As Date
        Dim datFinish As Date

        Try
            key = key.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            datEnd = CDate(PrivateKey.Decrypt(CStr(key.GetValue("SCr"))))
        Catch
            ' Any failure falls back to today, so the full 15 days are shown. This covers a
            ' missing key or value, a failed decrypt or a failed date conversion.
            datEnd = Date.Today
        End Try

        datFinish = datEnd.AddDays(15)

        ' Days left are counted to 15 days after the stored date. A date stored today gives 15,
        ' and one stored 20 days ago gives -5, because the result is not clamped at zero.
        intDaysLeft = CInt(DateDiff(DateInterval.Day, Date.Today, datFinish))

    End Function
    Private Function intClicksLeft() As Integer
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
        key = key.OpenSubKey("Software\Microsoft\.NETFramework\PP")
        intClicksLeft = CInt(PrivateKey.Decrypt(CStr(key.GetValue("SCr2"))))
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub LinklblPriroRio_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblPriroRio.LinkClicked
        'Launches the homepage shown in the link in a browser window
        System.Diagnostics.Process.Start("http://" & Me.LinklblPriroRio.Text)

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' F1 goes to the focused control on this form, which raises its help handling.
        System.Windows.Forms.SendKeys.Send("{F1}")
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim About As New frmRegister
        About.ShowDialog()

        ' Closing here means reopening the form reloads the registration status.
        Me.Close()
    End Sub

    Private Sub LinklblCheckUpdates_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblCheckUpdates.LinkClicked
        'Launches the update page in a browser window
        System.Diagnostics.Process.Start("http://www.prirorio.com/Schoolsms")

    End Sub

    Dim strAppPath As String = Application.StartupPath

    Private Sub LinklblSendErrorMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblSendErrorMail.LinkClicked
        'to send the error log file.

        'Basic location
        Dim Path As String = strAppPath & "\ErrorLog.txt"
        'setting up mapi session
        Dim objMapiSession As New MSMAPI.MAPISession
        Dim objMapiMesseges As New MSMAPI.MAPIMessages

        objMapiSession.SignOn()

        objMapiMesseges.SessionID = objMapiSession.SessionID
        ' Compose must run after the session ID is set and before any message fields are filled.
        objMapiMesseges.Compose()
        objMapiMesseges.RecipAddress = "dev@prirorio.com"
        objMapiMesseges.MsgSubject = "SchoolSMS Error"
        objMapiMesseges.MsgNoteText = "This is the message containing error file from SchoolSMS."
        objMapiMesseges.AttachmentPathName = Path

        Try
            ' False sends without showing the mail client's dialog.
            objMapiMesseges.Send(False)
            MsgBox(LocRM.GetString("strSendErrorMailMsgSuccess"), MsgBoxStyle.Information, LocRM.GetString("strSendErrorMailMsg"))
            Me.LinklblSendErrorMail.Enabled = False
        Catch
            MsgBox(LocRM.GetString("strSendErrorMailMsgFail"), MsgBoxStyle.Critical, LocRM.GetString("strSendErrorMailMsg"))
            Me.LinklblSendErrorMail.Enabled = True
        End Try

        ' Sign-off runs after either outcome because the Try catches every error from Send.
        objMapiSession.SignOff()
    End Sub

    Private Sub LinklblSendMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinklblSendMail.LinkClicked
        System.Diagnostics.Process.Start("mailto:" & LinklblSendMail.Text)
    End Sub
End Class
