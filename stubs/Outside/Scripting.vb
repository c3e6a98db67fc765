' Stand-in for Scripting.FileSystemObject (the Windows Script Runtime), which can't be had here.
' A drive's SerialNumber is read from this machine: the first 32 bits of /etc/machine-id
' (or /var/lib/dbus/machine-id), so the same machine always gives the same value.
Namespace Scripting

    Public Class Drive
        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim idFile As String = "/etc/machine-id"
                If Not File.Exists(idFile) Then idFile = "/var/lib/dbus/machine-id"
                Return Convert.ToInt32(File.ReadAllText(idFile).Trim().Substring(0, 8), 16)
            End Get
        End Property
    End Class

    Public Class FileSystemObject
        Public ReadOnly Property Drives(ByVal DriveSpec As String) As Drive
            Get
                Return New Drive
            End Get
        End Property
    End Class

End Namespace
