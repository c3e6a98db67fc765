
''' <summary>
''' Starts the program by showing the Welcome form modally, then ends when it closes; the public
''' DataConn field gives the whole project one shared DatabaseConnection.
''' </summary>
Module modStart
    Public DataConn As New DatabaseConnection
    <STAThread()> _
    Public Sub Main()
        Dim welcomeForm As New Welcome
        welcomeForm.ShowDialog()


    End Sub

End Module
