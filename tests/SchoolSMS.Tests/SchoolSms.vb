Imports Microsoft.Win32
Imports SMSReciever

''' <summary>
''' What the tests of School SMS share: the registry state a start needs, the program's own
''' strings, and driving the program as its own process (xdotool on the test's X display).
''' </summary>
Public Module SchoolSms
    Public Const PP As String = "Software\Microsoft\.NETFramework\PP"

    ''' <summary>A start inside a fresh trial and without password protection.</summary>
    Public Sub NewTrial()
        SetPP("SCr", Nothing, "SCr2", Nothing, "Su", Nothing, "Sp", Nothing)
    End Sub

    ''' <summary>
    ''' Sets PP values (Nothing deletes one), given as name, value, name, value... Closing the key
    ''' saves them at once; Mono's registry would otherwise save them seconds later.
    ''' </summary>
    Public Sub SetPP(ParamArray namesAndValues As String())
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey(PP)
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            If namesAndValues(i + 1) Is Nothing Then
                key.DeleteValue(namesAndValues(i), False)
            Else
                key.SetValue(namesAndValues(i), namesAndValues(i + 1))
            End If
        Next
        key.Close()
    End Sub

    ''' <summary>A PP value, decrypted.</summary>
    Public Function PPValue(ByVal name As String) As String
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(PP)
        PPValue = PrivateKey.Decrypt(CStr(key.GetValue(name)))
        key.Close()
    End Function

    Public Function Text(ByVal key As String) As String
        Return New Resources.ResourceManager("SMSReciever.WinFormStrings", GetType(frmSMSReciever).Assembly).GetString(key)
    End Function

    ''' <summary>The main window as Main creates it, loaded.</summary>
    Public Function StartMain() As frmSMSReciever
        Dim frm As New frmSMSReciever
        frm.Show()
        Return frm
    End Function

    ''' <summary>School SMS as its own process, for the paths that end the program.</summary>
    Public Function StartProgram() As Process
        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "School SMS.exe") & """")
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(psi)
    End Function

    ''' <summary>Waits for the window of that title, focuses it and sends it the keys ("=text" types text).</summary>
    Public Sub Answer(ByVal title As String, ParamArray keys As String())
        Dim win As String = Xdo("search", "--sync", "--name", title).Split(ChrW(10))(0)
        Xdo("windowfocus", "--sync", win)
        For Each k As String In keys
            If k.StartsWith("=") Then Xdo("type", k.Substring(1)) Else Xdo("key", k)
        Next
    End Sub

    Private Function Xdo(ParamArray args As String()) As String
        Dim psi As New ProcessStartInfo("xdotool", String.Join(" ", args.Select(Function(a) """" & a & """")))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            If Not p.WaitForExit(30000) Then p.Kill() : Throw New TimeoutException("xdotool " & String.Join(" ", args))
            Return p.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function
End Module
