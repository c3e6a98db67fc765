Partial Class frmDataOptions
    Inherits System.Windows.Forms.Form

    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataOptions).Assembly)
    Private DatabaseConnection As New DatabaseConnection()
    Private dsLogo As New System.Data.DataSet()
    Private adapterLogo As New System.Data.OleDb.OleDbDataAdapter()
    Private strAppPath As String = System.Windows.Forms.Application.StartupPath
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=DATABASE_PASSWORD_PLACEHOLDER;Mode=ReadWrite"
    Private sqlConn As New System.Data.OleDb.OleDbConnection(strConn)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAuthorizationFailure As System.Windows.Forms.TextBox
    Friend WithEvents txtDataNotFound As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents chkConnectConn1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkConnectConn2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMoveToTray As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassProtection As System.Windows.Forms.CheckBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDefaultDatabase As System.Windows.Forms.Button
    Friend WithEvents btnStartWizard As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents chkReadPhoneSms As System.Windows.Forms.CheckBox
    Friend WithEvents LinklblCompactRepair As System.Windows.Forms.LinkLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nudConn1PhoneWaitTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents linklblInetDefault As System.Windows.Forms.LinkLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nudMailTimerCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNoCreditsLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents nudInternetTimerCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents nudConn1PhoneParkingTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents nudConn2PhoneTimerCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents nudConn1PhoneTimerCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents linklblConn2PhoneDefault As System.Windows.Forms.LinkLabel
    Friend WithEvents nudConn2PhoneWaitTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkConn2PhoneAutoDelete As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtUserNotRegistered As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents txtCurrency As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents linklblConn1PhoneDefault As System.Windows.Forms.LinkLabel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents nudCreditCost As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkConn1PhoneAutoDelete As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnStartImportWizard As System.Windows.Forms.Button
    Friend WithEvents txtTitleMain As System.Windows.Forms.TextBox
    Friend WithEvents txtTitleRS As System.Windows.Forms.TextBox
    Friend WithEvents txtTitlePN As System.Windows.Forms.TextBox
    Friend WithEvents txtTitleCharts As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtTitleLog As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnSetLogo As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblLogoName As System.Windows.Forms.Label
    Friend WithEvents txtIntPhoneCode As System.Windows.Forms.TextBox

#End Region

End Class
