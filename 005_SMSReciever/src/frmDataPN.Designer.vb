Partial Class frmDataPN
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtCredits As System.Windows.Forms.TextBox
    Friend WithEvents btnReSync As System.Windows.Forms.Button
    Friend WithEvents nudFilterCreditsCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFilterPhone As System.Windows.Forms.TextBox
    Friend WithEvents rbUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents cboFilterCreditsSign As System.Windows.Forms.ComboBox
    Friend WithEvents pbResync As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCredits As System.Windows.Forms.Button
    Friend WithEvents rbAddRemove As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmDataPN).Assembly)
    Private myDataSet As New System.Data.DataSet
    Private adapterSMSPN As New System.Data.OleDb.OleDbDataAdapter
    Private dsSMSPNgroup As New System.Data.DataSet
    Private adapterSMSPNgroup As New System.Data.OleDb.OleDbDataAdapter
    Private cmdTable As System.Data.OleDb.OleDbCommand
    Private cmdFilter As New System.Data.OleDb.OleDbCommand
    Private strAppPath As String = System.Windows.Forms.Application.StartupPath
    Private strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & "\Database.mdb;;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Mode=ReadWrite"
    Private sqlConn As New System.Data.OleDb.OleDbConnection(strConn)
    Private strTitleMain As String
    Private strTitlePhoneNumbers As String
    Private strExtDataPath As String
    Private strExtDataPass As String
    Private strExtDataConn As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvwSMSPN As System.Windows.Forms.ListView
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents chkAuthorized As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chkSend2Meny As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstGroups As System.Windows.Forms.ListBox
    Friend WithEvents txtGroup As System.Windows.Forms.TextBox
    Friend WithEvents btnAddGroup As System.Windows.Forms.Button
    Friend WithEvents btnDeleteGroup As System.Windows.Forms.Button
    Friend WithEvents btnChangeGroup As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMultiSelect As System.Windows.Forms.Button
    Friend WithEvents rbAuthorized As System.Windows.Forms.RadioButton
    Friend WithEvents rbSend2Many As System.Windows.Forms.RadioButton
    Friend WithEvents cboMultiSelect As System.Windows.Forms.ComboBox
    Friend WithEvents txtFilterName As System.Windows.Forms.TextBox
End Class
