''' <summary>
''' Keeps the program's error log: ErrorLogger appends one dated line per caught error to
''' ErrorLog.txt in the program's folder, the file that frmAbout mails.
''' </summary>
Public Module modErrorCatcher

    Public Sub ErrorLogger(ByVal strLocation As String, ByVal objErr As ErrObject)
        Dim swLog As System.IO.StreamWriter
        Try
            swLog = New System.IO.StreamWriter(Application.StartupPath & "\ErrorLog.txt", True)
            swLog.WriteLine(Format(Now, "dd.MM.yyyy HH:mm:ss") & vbTab & strLocation & vbTab & objErr.Number & vbTab & objErr.Description)
            swLog.Close()
        Catch
            ' The caller is already handling an error, so a log that can't be written is left out.
        End Try
    End Sub

End Module
