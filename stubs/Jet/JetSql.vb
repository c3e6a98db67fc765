' Stands in for the Jet 4.0 SQL dialect and expression service: the Jet SQL the programs write, rewritten for
' SQLite, the values bound to it converted as Jet converts them for their columns, and the Jet functions the
' SQL calls (STR, CDbl, CDATE, DATEVALUE). Date/Time values are kept as 'yyyy-MM-dd HH:mm:ss[.fff]' text.
Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql
        Private Const Literal As String = "('(?:[^']|'')*')"
        Private Shared ReadOnly DateForms() As String = {"yyyy-MM-dd HH:mm:ss.FFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"}
        Private Shared _registered As Boolean

        ' Outside string literals: DELETE * FROM, [names], @name parameters, bare index and Group as names, True/False.
        Friend Shared Function Rewrite(ByVal sql As String) As String
            Dim parts() As String = Text.RegularExpressions.Regex.Split(sql, Literal)
            For i As Integer = 0 To parts.Length - 1 Step 2
                Dim part As String = Text.RegularExpressions.Regex.Replace(parts(i), "\bDELETE\s+\*\s+FROM\b", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
                part = Text.RegularExpressions.Regex.Replace(Text.RegularExpressions.Regex.Replace(part, "\[([^\]]*)\]", """$1"""), "@\w+", "?")
                ' Jet's + joins text: a + beside a string literal becomes SQLite's ||.
                If i > 0 Then part = Text.RegularExpressions.Regex.Replace(part, "^\s*\+", " ||")
                If i < parts.Length - 1 Then part = Text.RegularExpressions.Regex.Replace(part, "\+\s*$", "|| ")
                Dim names() As String = Text.RegularExpressions.Regex.Split(part, "(""[^""]*"")")
                For j As Integer = 0 To names.Length - 1 Step 2
                    names(j) = Text.RegularExpressions.Regex.Replace(names(j), "(?<!\w)(index|Group(?!\s+BY\b))(?!\w)", """$1""", Text.RegularExpressions.RegexOptions.IgnoreCase)
                    names(j) = Text.RegularExpressions.Regex.Replace(names(j), "(?<!\w)True(?!\w)", "1", Text.RegularExpressions.RegexOptions.IgnoreCase)
                    names(j) = Text.RegularExpressions.Regex.Replace(names(j), "(?<!\w)False(?!\w)", "0", Text.RegularExpressions.RegexOptions.IgnoreCase)
                Next
                parts(i) = String.Join("", names)
            Next
            Return String.Join("", parts)
        End Function

        ' For each ? of the rewritten SQL in turn, the declared type of the column it is bound to ("" if none):
        ' the column named before "= ?" (or LIKE, <, ...), or the column in the same place of INSERT's list;
        ' "DOUBLE" after "CDbl(...) =".
        Friend Shared Function ParameterTypes(ByVal sql As String, ByVal conn As OleDbConnection) As String()
            Dim plain As String = Text.RegularExpressions.Regex.Replace(sql, Literal, Function(m) New String("x"c, m.Length))
            Dim columns As New Collections.Generic.List(Of String)
            Dim insert As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(plain, "^\s*INSERT\s+INTO\s+""?\w+""?\s*\(([^)]*)\)\s*VALUES\s*\((.*)\)\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
            If insert.Success Then
                Dim names() As String = insert.Groups(1).Value.Split(","c)
                Dim depth As Integer = 0, place As Integer = 0
                For Each c As Char In insert.Groups(2).Value
                    If c = "("c Then depth += 1
                    If c = ")"c Then depth -= 1
                    If c = ","c AndAlso depth = 0 Then place += 1
                    If c = "?"c Then columns.Add(If(depth = 0 AndAlso place < names.Length, names(place).Trim().Trim(""""c), ""))
                Next
            Else
                For Each mark As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(plain, "\?")
                    Dim before As String = plain.Substring(0, mark.Index)
                    If Text.RegularExpressions.Regex.IsMatch(before, "\bCDBL\s*\([^()]*\)\s*(=|<>|<=|>=|<|>)\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase) Then
                        columns.Add("#DOUBLE")
                    Else
                        Dim column As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(before, "(\w+)""?\s*\)?\s*(=|<>|<=|>=|<|>|\bLIKE)\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase)
                        columns.Add(If(column.Success, column.Groups(1).Value, ""))
                    End If
                Next
            End If
            Dim tables As Text.RegularExpressions.MatchCollection = Text.RegularExpressions.Regex.Matches(plain, "\b(?:FROM|INTO|UPDATE|JOIN)[\s(]+""?(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim types(columns.Count - 1) As String
            For i As Integer = 0 To columns.Count - 1
                types(i) = If(columns(i) = "#DOUBLE", "DOUBLE", "")
                For Each table As Text.RegularExpressions.Match In tables
                    If types(i) = "" AndAlso columns(i) <> "" Then types(i) = conn.ColumnType(table.Groups(1).Value, columns(i))
                Next
            Next
            Return types
        End Function

        ' A bound value as Jet keeps it in a column of the given declared type: a Date, or a date string in
        ' the current culture, as a date; Yes/No as 1/0; text into a number column as that number.
        Friend Shared Function Coerce(ByVal value As Object, ByVal type As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Try
                If type.Contains("DATE") Then Return Iso(If(TypeOf value Is Date, CDate(value), ToDate(value)))
                If TypeOf value Is Date Then Return If(type = "", Iso(CDate(value)), CStr(value))
                If type = "YESNO" OrElse TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
                If TypeOf value Is String AndAlso Text.RegularExpressions.Regex.IsMatch(type, "INT|DOUBLE|REAL|FLOA|NUM") Then Return CDbl(value)
                If TypeOf value Is Decimal Then Return CDbl(value)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                Throw New OleDbException("Data type mismatch in criteria expression.", ex)
            End Try
            Return value
        End Function

        Friend Shared Function Run(Of T)(ByVal action As Func(Of T)) As T
            Try
                Return action()
            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Private Shared Function Iso(ByVal value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss.FFF", Globalization.CultureInfo.InvariantCulture).TrimEnd("."c)
        End Function

        ' A value as a Date: a kept date, a number (OLE Automation date), or text in dd.MM.yyyy (as School SMS
        ' writes its dates into text columns) or else in the current culture.
        Private Shared Function ToDate(ByVal value As Object) As Date
            Dim result As Date
            If TypeOf value Is String Then
                If Date.TryParseExact(CStr(value), DateForms, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, result) Then Return result
                If Date.TryParseExact(CStr(value), New String() {"dd.MM.yyyy HH:mm:ss", "dd.MM.yyyy"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, result) Then Return result
                Return CDate(value)
            End If
            Return Date.FromOADate(CDbl(value))
        End Function

        Friend Shared Sub RegisterFunctions()
            If _registered Then Return
            For Each f As Type In New Type() {GetType(StrFunction), GetType(CDblFunction), GetType(CDateFunction), GetType(DateValueFunction)}
                Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(f)
            Next
            _registered = True
        End Sub

        ' A Jet function: Null gives Null, and a value it can't convert gives Null too.
        Private MustInherit Class JetFunction
            Inherits Global.Mono.Data.Sqlite.SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If TypeOf args(0) Is DBNull Then Return DBNull.Value
                Try
                    Return Apply(args(0))
                Catch ex As Exception
                    Return DBNull.Value
                End Try
            End Function
            Protected MustOverride Function Apply(ByVal value As Object) As Object
        End Class

        <Global.Mono.Data.Sqlite.SqliteFunction(Name:="STR", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
        Private Class StrFunction
            Inherits JetFunction
            Protected Overrides Function Apply(ByVal value As Object) As Object
                Return Microsoft.VisualBasic.Str(value)
            End Function
        End Class

        <Global.Mono.Data.Sqlite.SqliteFunction(Name:="CDBL", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
        Private Class CDblFunction
            Inherits JetFunction
            Protected Overrides Function Apply(ByVal value As Object) As Object
                Dim kept As Date
                If TypeOf value Is String AndAlso Date.TryParseExact(CStr(value), DateForms, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, kept) Then Return kept.ToOADate()
                Return CDbl(value)
            End Function
        End Class

        <Global.Mono.Data.Sqlite.SqliteFunction(Name:="CDATE", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
        Private Class CDateFunction
            Inherits JetFunction
            Protected Overrides Function Apply(ByVal value As Object) As Object
                Return Iso(ToDate(value))
            End Function
        End Class

        <Global.Mono.Data.Sqlite.SqliteFunction(Name:="DATEVALUE", Arguments:=1, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
        Private Class DateValueFunction
            Inherits JetFunction
            Protected Overrides Function Apply(ByVal value As Object) As Object
                Return Iso(ToDate(value).Date)
            End Function
        End Class
    End Class

End Namespace
