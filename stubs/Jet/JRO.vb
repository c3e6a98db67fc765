' Stands in for JRO (Microsoft Jet and Replication Objects 2.x): JetEngine.CompactDatabase writes a compacted
' copy of the source database to the destination file (SQLite's VACUUM INTO); both are Jet connection strings.
Namespace Global.JRO

    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim destination As String = New System.Data.OleDb.OleDbConnection(Destconnection).DataSource
            If Global.System.IO.File.Exists(destination) Then Throw New Global.System.IO.IOException("Database '" & destination & "' already exists.")
            Using source As New System.Data.OleDb.OleDbConnection(SourceConnection), cmd As New System.Data.OleDb.OleDbCommand("VACUUM INTO ?", source)
                source.Open()
                cmd.Parameters.AddWithValue("@Destination", destination)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace
