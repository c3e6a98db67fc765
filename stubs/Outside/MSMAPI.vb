' Stand-in for MSMAPI (MAPISession / MAPIMessages, the Simple MAPI mail controls), a mail client
' that can't be had here. Send writes each message into <program folder>\MAPI\outbox\<time>\:
' message.txt ("To:", "Subject:", a blank line, the text) and a copy of the attachment.
Namespace MSMAPI

    Public Class MAPISession
        Public ReadOnly Property SessionID As Integer

        Public Sub SignOn()
            _SessionID = Environment.TickCount And &H7FFFFFFF Or 1
        End Sub

        Public Sub SignOff()
            _SessionID = 0
        End Sub
    End Class

    Public Class MAPIMessages
        Public Property SessionID As Integer
        Public Property RecipAddress As String
        Public Property MsgSubject As String
        Public Property MsgNoteText As String
        Public Property AttachmentPathName As String

        Public Sub Compose()
            RecipAddress = ""
            MsgSubject = ""
            MsgNoteText = ""
            AttachmentPathName = ""
        End Sub

        Public Sub Send(ByVal DialogFlag As Boolean)
            If SessionID = 0 Then Throw New InvalidOperationException("Not signed on")
            If RecipAddress = "" Then Throw New InvalidOperationException("No recipients")
            If AttachmentPathName <> "" AndAlso Not File.Exists(AttachmentPathName) Then Throw New FileNotFoundException("Attachment not found", AttachmentPathName)
            Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MAPI", "outbox", DateTime.Now.ToString("yyyyMMddHHmmssfff"))
            Directory.CreateDirectory(folder)
            File.WriteAllText(Path.Combine(folder, "message.txt"), "To: " & RecipAddress & vbCrLf & "Subject: " & MsgSubject & vbCrLf & vbCrLf & MsgNoteText)
            If AttachmentPathName <> "" Then File.Copy(AttachmentPathName, Path.Combine(folder, Path.GetFileName(AttachmentPathName)))
        End Sub
    End Class

End Namespace
