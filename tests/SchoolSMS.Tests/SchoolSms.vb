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

    ''' <summary>A private field of the object (the windows keep their state in them).</summary>
    Public Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>A click on the link, as LinkLabel raises it.</summary>
    Public Sub ClickLink(ByVal link As Windows.Forms.LinkLabel)
        GetType(Windows.Forms.LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New Windows.Forms.LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>School SMS as its own process, for the paths that end the program.</summary>
    Public Function StartProgram() As Process
        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "School SMS.exe") & """")
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(psi)
    End Function

    ''' <summary>Waits for the window of that title, focuses it and sends it the keys ("=text" types text).</summary>
    Public Sub Answer(ByVal title As String, ParamArray keys As String())
        Xdo("windowfocus", "--sync", Window(title))
        For Each k As String In keys
            If k.StartsWith("=") Then Xdo("type", k.Substring(1)) Else Xdo("key", k)
        Next
    End Sub

    ''' <summary>Waits for the shown top-level window of that title and gives its id.</summary>
    Public Function Window(ByVal title As String) As String
        Return Xdo("search", "--sync", "--onlyvisible", "--maxdepth", "1", "--name", title)
    End Function

    ''' <summary>Runs xdotool with these arguments and gives the first line it prints.</summary>
    Public Function Xdo(ParamArray args As String()) As String
        Dim psi As New ProcessStartInfo("xdotool", String.Join(" ", args.Select(Function(a) """" & a & """")))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            If Not p.WaitForExit(30000) Then p.Kill() : Throw New TimeoutException("xdotool " & String.Join(" ", args))
            Return p.StandardOutput.ReadToEnd().Trim().Split(ChrW(10))(0)
        End Using
    End Function
End Module
