''' <summary>
''' CloseKey closes a key that a registry reader or writer opened; Nothing (a failed OpenSubKey)
''' and the LocalMachine root it started from are left alone.
''' </summary>
Public Module modRegistry

    Public Sub CloseKey(ByVal Key As Microsoft.Win32.RegistryKey)
        If Not Key Is Nothing AndAlso Not Key Is Microsoft.Win32.Registry.LocalMachine Then Key.Close()
    End Sub

End Module
