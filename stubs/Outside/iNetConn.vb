' Stand-in for iNetConn (clsConnClass, a COM wrapper over the Windows dial-up / WinInet
' connection calls), which can't be had here. A plain stand-in: Dial connects, HangUp
' disconnects, IsConnected tells.
Namespace iNetConn

    Public Enum DialsFlags
        ' &H8000 in the component's 16-bit constant, so it is the -32768 that the code also passes.
        INTERNET_DIAL_UNATTENDED = -32768
    End Enum

    Public Class clsConnClass
        Public ReadOnly Property IsConnected As Boolean

        Public Sub SetGlobalOnline()
        End Sub

        Public Sub Dial(ByVal hwnd As Integer, ByVal ConnectionName As String, ByVal Flags As DialsFlags, ByVal ForceOnline As Boolean)
            _IsConnected = True
        End Sub

        Public Sub Refresh()
        End Sub

        Public Sub HangUp()
            _IsConnected = False
        End Sub
    End Class

End Namespace
