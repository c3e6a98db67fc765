Imports System.Data.OleDb

''' <summary>
''' Lets the user pick one of the preset messages of tblPresetSMS. The picked text lands in
''' txtMsg, where it can still be edited; the caller takes txtMsg.Text.
''' </summary>
Public Class frmPresetSMS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents lstPresetMsg As System.Windows.Forms.ListBox
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lstPresetMsg = New System.Windows.Forms.ListBox
        Me.txtMsg = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstPresetMsg
        '
        Me.lstPresetMsg.Location = New System.Drawing.Point(12, 12)
        Me.lstPresetMsg.Size = New System.Drawing.Size(360, 160)
        Me.lstPresetMsg.TabIndex = 0
        '
        'txtMsg
        '
        Me.txtMsg.Location = New System.Drawing.Point(12, 180)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Size = New System.Drawing.Size(360, 60)
        Me.txtMsg.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(206, 250)
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(292, 250)
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'frmPresetSMS
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(384, 287)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstPresetMsg, Me.txtMsg, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPresetSMS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preset messages"
        Me.ResumeLayout(False)
    End Sub

#End Region

    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database.mdb;;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Mode=ReadWrite"

    Private Sub frmPresetSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqlConn As New OleDbConnection(strConn)
        Dim adapterPresetMsg As New OleDbDataAdapter
        Dim dsPresetMsg As New DataSet
        Try
            sqlConn.Open()
            adapterPresetMsg.SelectCommand = New OleDbCommand("SELECT Message FROM tblPresetSMS ORDER BY ID", sqlConn)
            adapterPresetMsg.Fill(dsPresetMsg)
            For Each rowMsg As DataRow In dsPresetMsg.Tables(0).Rows
                lstPresetMsg.Items.Add(rowMsg.Item(0).ToString)
            Next
        Catch
            ErrorLogger("frmPresetSMS_Load", Err)
        Finally
            sqlConn.Close()
        End Try
    End Sub

    Private Sub lstPresetMsg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPresetMsg.SelectedIndexChanged
        txtMsg.Text = lstPresetMsg.Text
    End Sub

End Class
