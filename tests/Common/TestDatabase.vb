' Shared by the test projects: a fresh Database.mdb (a SQLite file, as the Jet stand-in keeps it) where the
' programs look for it, Application.StartupPath, made from Database.sql (copied into the test output), and
' plain queries on it.
Public Class TestDatabase
    Public Shared ReadOnly Property Path As String
        Get
            Return IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Database.mdb")
        End Get
    End Property

    ' Deletes Database.mdb and makes it anew from Database.sql; returns its path.
    Public Shared Function Fresh() As String
        IO.File.Delete(Path)
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database.sql")))
        Return Path
    End Function

    ' Runs sql on Database.mdb with the values bound to its ? in order; returns the rows.
    Public Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As System.Data.DataTable
        Return Run(True, sql, values)
    End Function

    Public Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Run(False, sql, values)
    End Sub

    Private Shared Function Run(ByVal rows As Boolean, ByVal sql As String, ByVal values() As Object) As System.Data.DataTable
        Dim table As New System.Data.DataTable
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path), cmd As Mono.Data.Sqlite.SqliteCommand = conn.CreateCommand()
            conn.Open()
            cmd.CommandText = sql
            For Each v As Object In values
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
            Next
            If rows Then table.Load(cmd.ExecuteReader()) Else cmd.ExecuteNonQuery()
        End Using
        Return table
    End Function
End Class
