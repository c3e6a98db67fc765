' Stands in for the Jet 4.0 OLE DB provider as System.Data.OleDb serves it (Mono's System.Data.OleDb throws
' "not implemented"): the OleDb types and members the programs call, handing on to SQLite through
' Mono.Data.Sqlite. A Jet database here is a SQLite file (Database.mdb is made from Database.sql).
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        BigInt = 20
        Binary = 128
        [Boolean] = 11
        BSTR = 8
        [Date] = 7
        [Double] = 5
        [Integer] = 3
        VarChar = 200
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public NotInheritable Class OleDbException
        Inherits Common.DbException
        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public NotInheritable Class OleDbConnection
        Inherits Common.DbConnection
        Private _connectionString As String
        Friend Sqlite As Global.Mono.Data.Sqlite.SqliteConnection
        ' Declared column types by table, read once per connection: they tell how a bound value is kept.
        Private ReadOnly _columns As New Collections.Generic.Dictionary(Of String, Collections.Generic.Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' The file named by "Data Source=" (with \ or /); Provider, Mode and the password are accepted as they are.
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part As String In If(_connectionString, "").Split(";"c)
                    Dim pair() As String = part.Split(New Char() {"="c}, 2)
                    If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then Return pair(1).Trim().Replace("\"c, "/"c)
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = DataSource
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", Nothing)
            JetSql.RegisterFunctions()
            Dim conn As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            conn.Open()
            Sqlite = conn
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Return New OleDbTransaction(Me, Live().BeginTransaction())
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ' Only the Tables rowset: TABLE_NAME and TABLE_TYPE ("TABLE" or "VIEW"), restricted by restrictions(3).
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions() As Object) As DataTable
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Schema not supported.", "schema")
            Dim table As New DataTable("Tables")
            For Each column As String In New String() {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                table.Columns.Add(column)
            Next
            Dim wanted As Object = If(restrictions IsNot Nothing AndAlso restrictions.Length > 3, restrictions(3), Nothing)
            Using cmd As Global.Mono.Data.Sqlite.SqliteCommand = Live().CreateCommand()
                cmd.CommandText = "SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' ORDER BY name"
                Using reader As Global.Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        If wanted Is Nothing OrElse reader.GetString(1).Equals(CStr(wanted), StringComparison.OrdinalIgnoreCase) Then table.Rows.Add(Nothing, Nothing, reader.GetString(0), reader.GetString(1))
                    End While
                End Using
            End Using
            Return table
        End Function

        Friend Function Live() As Global.Mono.Data.Sqlite.SqliteConnection
            If Sqlite Is Nothing Then Throw New InvalidOperationException("The connection's current state is closed.")
            Return Sqlite
        End Function

        ' The declared type (upper case) of table.column, or "" where the table or column is unknown.
        Friend Function ColumnType(ByVal table As String, ByVal column As String) As String
            If Not _columns.ContainsKey(table) Then
                Dim types As New Collections.Generic.Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using cmd As Global.Mono.Data.Sqlite.SqliteCommand = Live().CreateCommand()
                    cmd.CommandText = "PRAGMA table_info(""" & table & """)"
                    Using reader As Global.Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            types(reader.GetString(1)) = reader.GetString(2).ToUpperInvariant()
                        End While
                    End Using
                End Using
                _columns(table) = types
            End If
            Return If(_columns(table).ContainsKey(column), _columns(table)(column), "")
        End Function
    End Class

    ' Every command on the connection runs inside the SQLite transaction until Commit or Rollback.
    Public NotInheritable Class OleDbTransaction
        Inherits Common.DbTransaction
        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _sqlite As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal sqlite As Global.Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            _sqlite = sqlite
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _sqlite.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides Sub Commit()
            _sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _sqlite.Rollback()
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits Common.DbCommand
        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return JetSql.Run(Function() cmd.ExecuteNonQuery())
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
            Return New OleDbDataReader(cmd, JetSql.Run(Function() cmd.ExecuteReader(behavior)))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' The command as SQLite runs it: the SQL rewritten, each ? given the parameter in its place, converted
        ' for the column it is bound to.
        Private Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            Dim sql As String = JetSql.Rewrite(CommandText)
            Dim types() As String = JetSql.ParameterTypes(sql, _connection)
            If types.Length > _parameters.Count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
            Dim cmd As Global.Mono.Data.Sqlite.SqliteCommand = _connection.Live().CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To types.Length - 1
                cmd.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter With {.Value = JetSql.Coerce(_parameters.Item(i).Value, types(i))})
            Next
            Return cmd
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Common.DbParameterCollection
        Private ReadOnly _items As New Collections.Generic.List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, Optional ByVal size As Integer = 0, Optional ByVal sourceColumn As String = "") As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType, .Size = size, .SourceColumn = sourceColumn})
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
        End Property

        Default Public Shadows ReadOnly Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _items(IndexOf(parameterName))
            End Get
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ' Fill and Update are the base class's; this types the four commands.
    Public NotInheritable Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' SQLite's reader as it is: Date/Time columns read back as Date, Yes/No as Boolean, OLE objects as Byte().
    Public NotInheritable Class OleDbDataReader
        Inherits Common.DbDataReader
        Private ReadOnly _command As Global.Mono.Data.Sqlite.SqliteCommand
        Private ReadOnly _reader As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand, ByVal reader As Global.Mono.Data.Sqlite.SqliteDataReader)
            _command = command
            _reader = reader
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _reader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
        End Sub

        Public Overrides Function Read() As Boolean
            Return JetSql.Run(Function() _reader.Read())
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _reader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return _reader.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return _reader.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return _reader.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return _reader.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return _reader.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return _reader.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return _reader.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return _reader.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return _reader.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return _reader.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return _reader.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return _reader.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function
    End Class

End Namespace
