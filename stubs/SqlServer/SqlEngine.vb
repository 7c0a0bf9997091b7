' The SQL side of SqlServerStub: one SQLite connection per client connection, the T-SQL to SQLite
' translation, and the SQL Server column types that results are reported with.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

' The SQL Server types a result column can be reported as. Size: bytes for Int, characters for the
' character types, -1 for the (max) types.
Public Enum ColKind
    Int
    Bit
    Float
    DateTime
    NVarChar
    NChar
    VarChar
    [Char]
    NText
    Text
    Binary
End Enum

Public Class ColumnInfo
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer
    Public Table As String = ""
    Public FromValues As Boolean ' an expression: typed from the values it returned
End Class

Public Class StatementResult
    Public Columns As List(Of ColumnInfo) ' Nothing when the statement returns no result set
    Public Rows As New List(Of Object())
    Public Count As Long = -1             ' rows returned or affected; -1 when none is reported
    Public CurCmd As UShort               ' the TDS token of the statement: &HC1 SELECT, &HC3 INSERT, ...
End Class

Public Class SqlEngine
    Implements IDisposable

    Private ReadOnly conn As SqliteConnection
    Private ReadOnly declaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)

    Public Sub New(dbFile As String)
        conn = New SqliteConnection("Data Source=" & dbFile)
        conn.Open()
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA foreign_keys = ON"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        conn.Dispose()
    End Sub

    ' Runs every statement of a batch in order, adding one result per statement. Returns the
    ' SQLite error message that stopped the batch, or Nothing.
    Public Function Execute(sql As String, params As Dictionary(Of String, Object), results As List(Of StatementResult)) As String
        Try
            For Each statement In Translate(sql, params)
                results.Add(Run(statement, params))
            Next
            Return Nothing
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException
            Return ex.Message
        End Try
    End Function

    Private Function Run(statement As String, params As Dictionary(Of String, Object)) As StatementResult
        Dim res As New StatementResult
        Dim verb = Regex.Match(statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Using cmd = conn.CreateCommand()
            cmd.CommandText = statement
            Dim value As Object = Nothing ' bound under the name as written (SQL Server ignores its case)
            For Each name In Regex.Matches(statement, "@\w+").Select(Function(m) m.Value).Distinct()
                If params.TryGetValue(name, value) Then cmd.Parameters.AddWithValue(name, If(value, DBNull.Value))
            Next
            Using reader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    res.Columns = DescribeColumns(reader)
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        res.Rows.Add(row)
                    End While
                    TypeFromValues(res)
                    res.Count = res.Rows.Count
                    res.CurCmd = &HC1
                ElseIf verb = "INSERT" OrElse verb = "UPDATE" OrElse verb = "DELETE" Then
                    res.Count = reader.RecordsAffected
                    res.CurCmd = If(verb = "INSERT", &HC3US, If(verb = "UPDATE", &HC5US, &HC4US))
                End If
            End Using
        End Using
        Return res
    End Function

    ' Columns taken straight from a table or view get the SQL Server type of their declared type.
    Private Function DescribeColumns(reader As SqliteDataReader) As List(Of ColumnInfo)
        Dim cols As New List(Of ColumnInfo)
        declaredTypes.Clear() ' another connection may have changed the schema
        Dim schema = reader.GetSchemaTable()
        For i = 0 To reader.FieldCount - 1
            Dim table = schema.Rows(i)("BaseTableName").ToString()
            Dim column = schema.Rows(i)("BaseColumnName").ToString()
            Dim col = If(table <> "" AndAlso column <> "", FromDeclared(DeclaredType(table, column)), Nothing)
            If col Is Nothing Then
                col = New ColumnInfo With {.FromValues = True}
            Else
                col.Table = table
            End If
            col.Name = reader.GetName(i)
            cols.Add(col)
        Next
        Return cols
    End Function

    Private Function DeclaredType(table As String, column As String) As String
        Dim key = table & "." & column
        If Not declaredTypes.ContainsKey(key) Then
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
                cmd.Parameters.AddWithValue("@t", table)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        declaredTypes(table & "." & r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            End Using
        End If
        Dim result As String = Nothing
        declaredTypes.TryGetValue(key, result)
        Return result
    End Function

    ' bigint -> INTN(8), int -> INTN(4), nvarchar(n) -> NVARCHAR(n), datetime -> DATETIMN, ...
    Public Shared Function FromDeclared(declared As String) As ColumnInfo
        If declared Is Nothing Then Return Nothing
        Dim m = Regex.Match(declared.ToLowerInvariant(), "^\s*([a-z ]+?)\s*(?:\(\s*(-?\d+)\s*(?:,\s*\d+\s*)?\))?\s*$")
        If Not m.Success Then Return Nothing
        Dim n = If(m.Groups(2).Success, CLng(m.Groups(2).Value), 0L)
        Dim c As New ColumnInfo
        Select Case m.Groups(1).Value
            Case "bigint", "integer" : c.Kind = ColKind.Int : c.Size = 8
            Case "int" : c.Kind = ColKind.Int : c.Size = 4
            Case "smallint" : c.Kind = ColKind.Int : c.Size = 2
            Case "tinyint" : c.Kind = ColKind.Int : c.Size = 1
            Case "bit" : c.Kind = ColKind.Bit
            Case "datetime", "smalldatetime", "date" : c.Kind = ColKind.DateTime
            Case "float", "real", "decimal", "numeric", "money" : c.Kind = ColKind.Float
            Case "nvarchar" : c.Kind = ColKind.NVarChar : c.Size = If(n < 1 OrElse n > 4000, -1, CInt(n))
            Case "nchar" : c.Kind = ColKind.NChar : c.Size = CInt(Math.Max(1, Math.Min(n, 4000)))
            Case "varchar" : c.Kind = ColKind.VarChar : c.Size = If(n < 1 OrElse n > 8000, -1, CInt(n))
            Case "char" : c.Kind = ColKind.Char : c.Size = CInt(Math.Max(1, Math.Min(n, 8000)))
            Case "ntext" : c.Kind = ColKind.NText
            Case "text" : c.Kind = ColKind.Text
            Case "varbinary", "binary", "image", "blob" : c.Kind = ColKind.Binary : c.Size = If(n < 1 OrElse n > 8000, -1, CInt(n))
            Case Else : Return Nothing
        End Select
        Return c
    End Function

    ' Expressions: integer -> bigint, real -> float, blob -> varbinary, text (or only NULLs) -> nvarchar(4000),
    ' or nvarchar(max) when a value is longer.
    Private Shared Sub TypeFromValues(res As StatementResult)
        For i = 0 To res.Columns.Count - 1
            Dim c = res.Columns(i)
            If Not c.FromValues Then Continue For
            c.Kind = ColKind.NVarChar : c.Size = 4000
            For Each row In res.Rows
                Dim v = row(i)
                If TypeOf v Is Long Then c.Kind = ColKind.Int : c.Size = 8 : Exit For
                If TypeOf v Is Double Then c.Kind = ColKind.Float : Exit For
                If TypeOf v Is Byte() Then c.Kind = ColKind.Binary : c.Size = -1 : Exit For
                If TypeOf v Is String AndAlso CStr(v).Length > 4000 Then c.Size = -1
            Next
        Next
    End Sub

    ' ---- datetime: stored as text 'yyyy-MM-dd HH:mm:ss.fff', its milliseconds being the 1/300 s tick
    ' rounded as SQL Server shows it, so that parameters, literals and reads all agree.
    Public Shared Function DateText(days As Integer, ticks As Long) As String
        Dim ms = (ticks * 10 + 1) \ 3
        Return BaseDate.AddDays(days).AddMilliseconds(ms).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    ' A stored value back to SQL Server's (days since 1900-01-01, 1/300 s ticks since midnight).
    Public Shared Function DaysTicks(value As Object) As (Days As Integer, Ticks As Integer)
        Dim d As Date
        If TypeOf value Is Date Then
            d = CDate(value)
        ElseIf TypeOf value Is String Then
            d = Date.Parse(CStr(value), Inv, DateTimeStyles.None)
        Else
            d = BaseDate.AddDays(Convert.ToDouble(value, Inv))
        End If
        Dim days = (d.Date - BaseDate).Days
        Dim ticks = (d.TimeOfDay.Ticks * 3 + 50000) \ 100000
        If ticks >= 300L * 86400 Then days += 1 : ticks = 0
        Return (days, CInt(ticks))
    End Function

    ' ---- T-SQL to SQLite ----------------------------------------------------------------------
    Private Shared ReadOnly TokenRx As New Regex(
        "\s+|--[^\n]*|/\*.*?\*/|[Nn]?'(?:[^']|'')*'|\[[^\]]*\]|""[^""]*""|[@#]*[A-Za-z_][\w@$#]*|\d+(?:\.\d+)?(?:[eE][-+]?\d+)?|.",
        RegexOptions.Singleline)

    Private Shared ReadOnly DateLiteralRx As New Regex("^'\d{4}-\d\d-\d\d([ T]\d\d:\d\d(:\d\d(\.\d{1,7})?)?)?'$")

    ' Splits a batch into statements at ';' and rewrites what SQLite lacks: SCOPE_IDENTITY(),
    ' CONVERT(type, x), '+' joining strings, N'..' literals, date literals ('yyyy-MM-dd[ HH:mm[:ss[.fff]]]'
    ' to the stored datetime form), and in CREATE TABLE the IDENTITY columns and (max) lengths.
    Public Function Translate(sql As String, params As Dictionary(Of String, Object)) As List(Of String)
        Dim toks = TokenRx.Matches(sql).Select(Function(m) m.Value).ToList()
        For i = 0 To toks.Count - 1
            If toks(i).StartsWith("N'") OrElse toks(i).StartsWith("n'") Then toks(i) = toks(i).Substring(1)
            Dim d As Date
            If DateLiteralRx.IsMatch(toks(i)) AndAlso Date.TryParse(toks(i).Trim("'"c), Inv, DateTimeStyles.None, d) Then
                Dim dt = DaysTicks(d) ' stored the way datetime parameters are
                toks(i) = "'" & DateText(dt.Days, dt.Ticks) & "'"
            End If
            If toks(i).Equals("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase) Then toks(i) = "last_insert_rowid"
        Next
        For i = 0 To toks.Count - 1
            If toks(i) = "+" AndAlso IsStringJoin(toks, i, params) Then toks(i) = "||"
        Next
        For i = toks.Count - 1 To 0 Step -1 ' innermost first
            If toks(i).Equals("CONVERT", StringComparison.OrdinalIgnoreCase) Then RewriteConvert(toks, i)
        Next

        Dim statements As New List(Of String)
        Dim current As New Text.StringBuilder
        Dim depth = 0, hasCode = False
        For Each t In toks
            If t = "(" Then depth += 1
            If t = ")" Then depth -= 1
            If t = ";" AndAlso depth <= 0 Then
                If hasCode Then statements.Add(FixCreateTable(current.ToString()))
                current.Clear() : hasCode = False
            ElseIf hasCode OrElse Not IsBlank(t) Then ' leading comments dropped
                current.Append(t)
                hasCode = True
            End If
        Next
        If hasCode Then statements.Add(FixCreateTable(current.ToString()))
        Return statements
    End Function

    Private Shared Function IsBlank(t As String) As Boolean
        Return String.IsNullOrWhiteSpace(t) OrElse t.StartsWith("--") OrElse t.StartsWith("/*")
    End Function

    Private Shared Function FixCreateTable(statement As String) As String
        If Not Regex.IsMatch(statement, "^\s*CREATE\s+TABLE\b", RegexOptions.IgnoreCase) Then Return statement
        statement = Regex.Replace(statement,
            "\b\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?",
            "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        Return Regex.Replace(statement, "\(\s*max\s*\)", "(2147483647)", RegexOptions.IgnoreCase)
    End Function

    Private Shared Function NextCode(toks As List(Of String), i As Integer, dirn As Integer) As Integer
        i += dirn
        While i >= 0 AndAlso i < toks.Count AndAlso IsBlank(toks(i))
            i += dirn
        End While
        Return i
    End Function

    Private Shared Function Matching(toks As List(Of String), i As Integer, dirn As Integer) As Integer
        Dim depth = 0
        Do While i >= 0 AndAlso i < toks.Count
            If toks(i) = "(" Then depth += dirn
            If toks(i) = ")" Then depth -= dirn
            If depth = 0 Then Return i
            i += dirn
        Loop
        Return -1
    End Function

    ' CONVERT(type, expr [, style]) -> CAST(expr AS TEXT|INTEGER|REAL), or just (expr) for dates.
    Private Shared Sub RewriteConvert(toks As List(Of String), i As Integer)
        Dim open = NextCode(toks, i, 1)
        If open >= toks.Count OrElse toks(open) <> "(" Then Return
        Dim close = Matching(toks, open, 1)
        If close < 0 Then Return
        Dim commas As New List(Of Integer)
        Dim depth = 0
        For k = open + 1 To close - 1
            If toks(k) = "(" Then depth += 1
            If toks(k) = ")" Then depth -= 1
            If toks(k) = "," AndAlso depth = 0 Then commas.Add(k)
        Next
        If commas.Count = 0 Then Return
        Dim typeName = String.Concat(toks.Skip(open + 1).Take(commas(0) - open - 1)).Trim().ToLowerInvariant()
        Dim exprEnd = If(commas.Count > 1, commas(1), close)
        Dim expr = String.Concat(toks.Skip(commas(0) + 1).Take(exprEnd - commas(0) - 1))
        Dim affinity = If(typeName.Contains("char") OrElse typeName.Contains("text"), "TEXT",
                       If(typeName.Contains("int") OrElse typeName.StartsWith("bit"), "INTEGER",
                       If(Regex.IsMatch(typeName, "^(float|real|decimal|numeric|money)"), "REAL", Nothing)))
        toks.RemoveRange(i, close - i + 1)
        toks.Insert(i, If(affinity Is Nothing, "(" & expr & ")", "CAST(" & expr & " AS " & affinity & ")"))
    End Sub

    ' '+' joins strings when an operand is a string (literal, text cast, string parameter or character
    ' column) and neither is a number.
    Private Function IsStringJoin(toks As List(Of String), i As Integer, params As Dictionary(Of String, Object)) As Boolean
        Dim left = OperandKind(toks, NextCode(toks, i, -1), -1, params)
        Dim right = OperandKind(toks, NextCode(toks, i, 1), 1, params)
        Return (left = 1 OrElse right = 1) AndAlso left <> -1 AndAlso right <> -1
    End Function

    ' 1 string, -1 number, 0 unknown.
    Private Function OperandKind(toks As List(Of String), j As Integer, dirn As Integer, params As Dictionary(Of String, Object)) As Integer
        If j < 0 OrElse j >= toks.Count Then Return 0
        Dim t = toks(j)
        If t.StartsWith("'") OrElse t.StartsWith("N'") Then Return 1
        If Char.IsDigit(t(0)) Then Return -1
        If t.StartsWith("@") Then
            Dim v As Object = Nothing
            If Not params.TryGetValue(t, v) OrElse v Is Nothing Then Return 0
            Return If(TypeOf v Is String, 1, If(TypeOf v Is Long OrElse TypeOf v Is Double, -1, 0))
        End If
        If dirn = -1 AndAlso t = ")" Then ' CONVERT(type, ...) on the left
            Dim open = Matching(toks, j, -1)
            Dim fn = If(open > 0, NextCode(toks, open, -1), -1)
            If fn < 0 OrElse Not toks(fn).Equals("CONVERT", StringComparison.OrdinalIgnoreCase) Then Return 0
            Return KindOf(FromDeclared(toks(NextCode(toks, open, 1))))
        End If
        If dirn = 1 AndAlso t.Equals("CONVERT", StringComparison.OrdinalIgnoreCase) Then
            Dim open = NextCode(toks, j, 1)
            If open >= toks.Count OrElse toks(open) <> "(" Then Return 0
            Return KindOf(FromDeclared(toks(NextCode(toks, open, 1))))
        End If
        If Not (Char.IsLetter(t(0)) OrElse t(0) = "_"c OrElse t(0) = "["c) Then Return 0
        If dirn = 1 Then ' a qualified name: the column is its last part
            Dim dot = NextCode(toks, j, 1)
            While dot < toks.Count AndAlso toks(dot) = "."
                j = NextCode(toks, dot, 1)
                dot = NextCode(toks, j, 1)
            End While
            If j >= toks.Count OrElse (dot < toks.Count AndAlso toks(dot) = "(") Then Return 0 ' a function
        End If
        Return KindOf(FromDeclared(ColumnTypeByName(toks(j).Trim("["c, "]"c))))
    End Function

    Private Shared Function KindOf(c As ColumnInfo) As Integer
        If c Is Nothing Then Return 0
        Select Case c.Kind
            Case ColKind.NVarChar, ColKind.NChar, ColKind.VarChar, ColKind.Char, ColKind.NText, ColKind.Text : Return 1
            Case ColKind.Int, ColKind.Float, ColKind.Bit : Return -1
        End Select
        Return 0
    End Function

    ' The declared type of a column of that name in any table (the first found).
    Private Function ColumnTypeByName(column As String) As String
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT p.type FROM sqlite_master m JOIN pragma_table_info(m.name) p " &
                              "WHERE m.type = 'table' AND p.name = @c COLLATE NOCASE LIMIT 1"
            cmd.Parameters.AddWithValue("@c", column)
            Return TryCast(cmd.ExecuteScalar(), String)
        End Using
    End Function
End Class
