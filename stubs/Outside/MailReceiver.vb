' Stand-in for MailReceiver.Pop3, an outside POP3 mail component that can't be had here: a small
' real POP3 client over TCP (RFC 1939: USER/PASS, STAT, RETR, DELE, QUIT). Messages are numbered
' from 1; Retrieve fills From (the sender's address alone), Subject and Body; deletions take effect
' at Disconnect (QUIT).

Namespace MailReceiver

    Public Class Pop3
        Public Property Host As String
        Public Property Port As Integer = 110
        Public Property Username As String
        Public Property Password As String
        Public ReadOnly Property From As String
        Public ReadOnly Property Subject As String
        Public ReadOnly Property Body As String

        Private m_Client As System.Net.Sockets.TcpClient
        Private m_Reader As StreamReader
        Private m_Writer As StreamWriter

        ' Sends a command (none for the greeting) and returns the "+OK" line; "-ERR" throws.
        Private Function Command(ByVal Line As String) As String
            If Line IsNot Nothing Then m_Writer.Write(Line & vbCrLf)
            Dim answer As String = m_Reader.ReadLine()
            If answer Is Nothing OrElse Not answer.StartsWith("+OK") Then
                Throw New IOException("POP3 " & Host & ": " & If(answer, "connection closed"))
            End If
            Return answer
        End Function

        ' Connects and logs in.
        Public Sub Connect()
            m_Client = New System.Net.Sockets.TcpClient(Host, Port)
            Dim stream As System.Net.Sockets.NetworkStream = m_Client.GetStream()
            m_Reader = New StreamReader(stream, System.Text.Encoding.GetEncoding("ISO-8859-1"))
            m_Writer = New StreamWriter(stream, System.Text.Encoding.ASCII) With {.AutoFlush = True}
            Command(Nothing)
            Command("USER " & Username)
            Command("PASS " & Password)
        End Sub

        Public Function MessageCount() As Integer
            Return CInt(Command("STAT").Split(" "c)(1))
        End Function

        Public Sub Retrieve(ByVal Index As Integer)
            Command("RETR " & Index)
            Dim text As New System.Text.StringBuilder
            Dim inHeaders As Boolean = True
            _From = ""
            _Subject = ""
            Do
                Dim line As String = m_Reader.ReadLine()
                If line Is Nothing OrElse line = "." Then Exit Do
                If line.StartsWith(".") Then line = line.Substring(1)
                If inHeaders Then
                    If line = "" Then
                        inHeaders = False
                    ElseIf line.StartsWith("From:", StringComparison.OrdinalIgnoreCase) Then
                        _From = line.Substring(5).Trim()
                        ' "Name <address>" gives the address inside < >.
                        If _From.Contains("<") Then _From = _From.Substring(_From.LastIndexOf("<") + 1).Split(">"c)(0).Trim()
                    ElseIf line.StartsWith("Subject:", StringComparison.OrdinalIgnoreCase) Then
                        _Subject = line.Substring(8).Trim()
                    End If
                Else
                    If text.Length > 0 Then text.Append(vbCrLf)
                    text.Append(line)
                End If
            Loop
            _Body = text.ToString()
        End Sub

        Public Sub Delete(ByVal Index As Integer)
            Command("DELE " & Index)
        End Sub

        ' Quits (the server then removes the deleted messages) and closes the connection.
        Public Sub Disconnect()
            If m_Client Is Nothing Then Exit Sub
            Try
                Command("QUIT")
            Finally
                m_Client.Close()
                m_Client = Nothing
            End Try
        End Sub
    End Class

End Namespace
