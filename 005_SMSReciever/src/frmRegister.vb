' Registers the program with a typed key. On load, the form shows the C: drive serial number in
' hex as the unlock code. On Register, the typed key is checked against Encrypt applied to that
' same hex string. A match sets boolRegistered, writes an encrypted value into a LocalMachine
' subkey and then removes a second value from that subkey. Either outcome shows a localized
' message and closes the form.
Option Strict Off
Option Explicit On
Public Class frmRegister
	Inherits System.Windows.Forms.Form
	Private LocRM As New System.Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmRegister).Assembly)
	Private fso As New Scripting.FileSystemObject

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The hex serial shown here is the same string that btnRegister_Click passes to
            ' Encrypt.
            txtUnlockCode.Text = Hex(fso.Drives("C:\").SerialNumber)
        Catch
            ' A fixed code is shown when the drive serial can't be read.
            txtUnlockCode.Text = "11111111"
        End Try
    End Sub

    Private Sub btnRegister_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRegister.Click
        Try

            Dim s As String
            Dim i As String

            s = Encrypt(Hex(fso.Drives("C:\").SerialNumber))
            i = txtInputKey.Text

            If s = i Then
                boolRegistered = True

                ' Start with RegistryKey Set
                WritteRegKey()
                ' Runs after WritteRegKey has created the subkey, so OpenSubKey finds it.
                DeleteRegKey()

                MsgBox(LocRM.GetString("strRegSuccess"), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, LocRM.GetString("strRegistration"))

                Me.Close()
            Else
                boolRegistered = False
                MsgBox(LocRM.GetString("strRegFailure"), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, LocRM.GetString("strRegistration"))
                Me.Close()
            End If
        Catch
            MsgBox("There was an error:" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical, "SchoolSMS ERROR Detector")
        End Try

    End Sub

    Private Sub WritteRegKey()
        Dim reg As Microsoft.Win32.RegistryKey
        reg = Microsoft.Win32.Registry.LocalMachine
        reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Microsoft\.NETFramework\PP")
        reg.SetValue("SCr", Encrypt(CDate("12.03.2001")))
    End Sub

    Private Sub DeleteRegKey()
        Dim reg As Microsoft.Win32.RegistryKey
        reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\PP", True)
        ' Passing False means no error is raised if the value is absent.
        reg.DeleteValue("SCr2", False)
    End Sub


    Private Sub btnClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
