' Part of the SQL Server stand-in: runs SMS's T-SQL on SQLite. It loads the schema script at
' start (tables and seed rows into a new data file, procedures kept by name with their declared
' parameters), and translates only what SQLite lacks: schema prefixes, IDENTITY, (max),
' computed columns, SET NOCOUNT, SCOPE_IDENTITY()/@@IDENTITY, GETDATE(), DATEDIFF and N'' literals.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Public Enum ColumnKind
    Int
    Bit
    Float
    DateTime
    [Decimal]
    Nvarchar
End Enum

Public Class Column
    Public Name As String
    Public Kind As ColumnKind
    Public Size As Integer
End Class

Public Class Result
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Long
    Public Command As Integer
    Public HasCount As Boolean
    Public ErrorNumber As Integer
    Public ErrorMessage As String
End Class

Public Class SqlFailure
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class Engine

    ''' <summary>
    ''' Dates are kept and compared as text in this format, so fractions of a second are dropped,
    ''' unlike SQL Server's datetime, which keeps about three milliseconds.
    ''' </summary>
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"
    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>The TDS command codes that DONE tokens carry with a row count.</summary>
    Private Shared ReadOnly Commands As New Dictionary(Of String, Integer) From {{"INSERT", &HC3}, {"DELETE", &HC4}, {"UPDATE", &HC5}}

    Private ReadOnly connection As SqliteConnection
    Private ReadOnly procedures As New Dictionary(Of String, Procedure)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly gate As New Object()

    Private Class Procedure
        Public Name As String
        Public Parameters As New List(Of String())
        Public Body As String
    End Class

    Public Sub New(dbPath As String, schema As String)
        Dim isNew As Boolean = Not File.Exists(dbPath)
        connection = New SqliteConnection("Data Source=" & dbPath)
        connection.Open()
        ' Declared deterministic so that computed columns may use them, as SQL Server allows.
        connection.CreateFunction("getdate", Function() Date.Now.ToString(DateFormat, Invariant), True)
        connection.CreateFunction("datediff", Function(part As String, first As Object, second As Object) DateDiff(part, first, second), True)
        connection.CreateFunction("concat", Function(values As Object()) String.Concat(values.Select(Function(v) If(v Is Nothing OrElse TypeOf v Is DBNull, "", ToText(v)))), True)
        For Each batch As String In Regex.Split(schema, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim m As Match = Regex.Match(batch, "^\s*CREATE\s+PROC(?:EDURE)?\s+([\w\.\[\]]+)(.*?)\bAS\b(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If m.Success Then
                Dim p As New Procedure With {.Name = StripSchema(m.Groups(1).Value)}
                For Each pm As Match In Regex.Matches(m.Groups(2).Value, "(@\w+)\s+(\w+(?:\s*\([^)]*\))?)(?:\s*=\s*([^,\s]+))?")
                    p.Parameters.Add({pm.Groups(1).Value, pm.Groups(2).Value, If(pm.Groups(3).Success, pm.Groups(3).Value, Nothing)})
                Next
                p.Body = Regex.Replace(m.Groups(3).Value, "^\s*BEGIN\b(.*)\bEND\s*;?\s*$", "$1", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                procedures(p.Name) = p
            ElseIf isNew AndAlso batch.Trim() <> "" Then
                Dim failure As Result = RunBatch(batch, New Dictionary(Of String, Object)).FirstOrDefault(Function(r) r.ErrorMessage IsNot Nothing)
                If failure IsNot Nothing Then Throw New InvalidOperationException(failure.ErrorMessage & " in: " & batch)
            End If
        Next
    End Sub

    Public Function RunBatch(sql As String, values As Dictionary(Of String, Object)) As List(Of Result)
        Dim bound As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each pair As KeyValuePair(Of String, Object) In values
            bound(pair.Key) = ToSqlite(pair.Value)
        Next
        SyncLock gate
            Return Execute(sql, bound)
        End SyncLock
    End Function

    Public Function RunProcedure(name As String, args As List(Of KeyValuePair(Of String, Object))) As List(Of Result)
        Dim p As Procedure = Nothing
        If Not procedures.TryGetValue(StripSchema(name), p) Then Return Failed(2812, "Could not find stored procedure '" & name & "'.")
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Try
            For Each arg As KeyValuePair(Of String, Object) In args
                If Not p.Parameters.Any(Function(d) String.Equals(d(0), arg.Key, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New SqlFailure(8145, arg.Key & " is not a parameter for procedure " & p.Name & ".")
                End If
            Next
            For Each d As String() In p.Parameters
                Dim arg = args.FirstOrDefault(Function(a) String.Equals(a.Key, d(0), StringComparison.OrdinalIgnoreCase))
                If arg.Key IsNot Nothing Then
                    values(d(0)) = ConvertParameter(d(1), arg.Value)
                ElseIf d(2) IsNot Nothing Then
                    values(d(0)) = If(d(2).ToUpperInvariant() = "NULL", DBNull.Value, ConvertParameter(d(1), d(2).Trim("'"c)))
                Else
                    Throw New SqlFailure(201, "Procedure or function '" & p.Name & "' expects parameter '" & d(0) & "', which was not supplied.")
                End If
            Next
        Catch ex As SqlFailure
            Return Failed(ex.Number, ex.Message)
        End Try
        SyncLock gate
            Return Execute(p.Body, values)
        End SyncLock
    End Function

    Private Shared Function Failed(number As Integer, message As String) As List(Of Result)
        Return New List(Of Result) From {New Result With {.ErrorNumber = number, .ErrorMessage = message}}
    End Function

    Private Function Execute(sql As String, values As Dictionary(Of String, Object)) As List(Of Result)
        Dim results As New List(Of Result)
        ' NOCOUNT starts off for every batch and procedure call here, unlike SQL Server, where SET
        ' NOCOUNT ON from an earlier batch stays on for the session.
        Dim noCount As Boolean = False
        For Each statement As String In SplitStatements(sql)
            Dim m As Match = Regex.Match(statement, "^SET\s+NOCOUNT\s+(ON|OFF)$", RegexOptions.IgnoreCase)
            If m.Success Then noCount = m.Groups(1).Value.ToUpperInvariant() = "ON" : Continue For
            ' Other SET options and CREATE SCHEMA are skipped without effect here, unlike SQL
            ' Server, which applies them.
            If Regex.IsMatch(statement, "^(SET|CREATE\s+SCHEMA)\s", RegexOptions.IgnoreCase) Then Continue For
            Try
                results.Add(RunStatement(Translate(statement), values, noCount))
            Catch ex As SqlFailure
                results.Add(New Result With {.ErrorNumber = ex.Number, .ErrorMessage = ex.Message})
                ' The batch stops at the first failing statement here, unlike SQL Server, where
                ' many statement errors, such as a constraint violation, end only that statement.
                Exit For
            Catch ex As SqliteException
                ' Every SQLite error gets number 50000 here, unlike SQL Server, which gives each
                ' error its own number, such as 2627 for a duplicate key.
                results.Add(New Result With {.ErrorNumber = 50000, .ErrorMessage = ex.Message})
                Exit For
            End Try
        Next
        Return results
    End Function

    Private Function RunStatement(sql As String, values As Dictionary(Of String, Object), noCount As Boolean) As Result
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            For Each name As String In Regex.Matches(sql, "@\w+").Cast(Of Match)().Select(Function(x) x.Value).Distinct()
                Dim value As Object = Nothing
                If Not values.TryGetValue(name, value) Then Throw New SqlFailure(137, "Must declare the scalar variable """ & name & """.")
                command.Parameters.AddWithValue(name, value)
            Next
            Using reader As SqliteDataReader = command.ExecuteReader()
                Dim keyword As String = sql.TrimStart().Split(" "c, "("c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf)(0).ToUpperInvariant()
                Dim result As New Result
                If reader.FieldCount > 0 Then
                    result.Columns = New List(Of Column)
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim typeName As String = ""
                        Try
                            typeName = reader.GetDataTypeName(i).ToLowerInvariant()
                        Catch ex As InvalidOperationException
                        End Try
                        result.Columns.Add(ColumnFor(reader.GetName(i), typeName))
                    Next
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        result.Rows.Add(row)
                        For i As Integer = 0 To row.Length - 1
                            If result.Columns(i).Kind = ColumnKind.Int AndAlso TypeOf row(i) Is Long AndAlso (CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue) Then result.Columns(i).Size = 8
                            ' A column without a declared type (a computed one) is typed from the first row; a later fraction makes it float.
                            If result.Columns(i).Kind = ColumnKind.Int AndAlso TypeOf row(i) Is Double Then result.Columns(i).Kind = ColumnKind.Float
                        Next
                    End While
                    result.Count = result.Rows.Count
                    result.Command = &HC1
                    result.HasCount = Not noCount
                Else
                    reader.Close()
                    If Commands.ContainsKey(keyword) Then
                        result.Command = Commands(keyword)
                        result.Count = reader.RecordsAffected
                        result.HasCount = Not noCount
                    End If
                End If
                Return result
            End Using
        End Using
    End Function

    Private Shared Function ColumnFor(name As String, typeName As String) As Column
        Dim c As New Column With {.Name = name, .Kind = ColumnKind.Nvarchar}
        If typeName.Contains("int") Then
            c.Kind = ColumnKind.Int : c.Size = If(typeName = "bigint", 8, 4)
        ElseIf typeName = "bit" Then
            c.Kind = ColumnKind.Bit
        ElseIf {"decimal", "numeric", "money", "smallmoney"}.Contains(typeName) Then
            c.Kind = ColumnKind.Decimal : c.Size = If(typeName.EndsWith("money"), 4, 2)
        ElseIf {"float", "real", "double"}.Contains(typeName) Then
            c.Kind = ColumnKind.Float
        ElseIf typeName.Contains("date") OrElse typeName.Contains("time") Then
            c.Kind = ColumnKind.DateTime
        End If
        Return c
    End Function

    Private Shared Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim quote As Char = Nothing
        For Each ch As Char In Regex.Replace(sql, "^\s*--.*$", "", RegexOptions.Multiline)
            If quote <> Nothing Then
                If ch = quote Then quote = Nothing
            ElseIf ch = "'"c Then
                quote = "'"c
            ElseIf ch = "["c Then
                quote = "]"c
            ElseIf ch = ";"c Then
                statements.Add(current.ToString().Trim()) : current.Clear() : Continue For
            End If
            current.Append(ch)
        Next
        statements.Add(current.ToString().Trim())
        Return statements.Where(Function(s) s <> "").ToList()
    End Function

    Private Shared Function StripSchema(sql As String) As String
        Return Regex.Replace(sql, "\[?\b(dbo|pf)\]?\.", "", RegexOptions.IgnoreCase)
    End Function

    Private Shared Function Translate(sql As String) As String
        sql = StripSchema(sql)
        ' Both give the last rowid of the one connection all clients share, so a call may see
        ' another client's earlier insert, unlike SQL Server, where both are per session and
        ' SCOPE_IDENTITY ignores triggers.
        sql = Regex.Replace(sql, "@@IDENTITY|SCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bN'", "'")
        sql = Regex.Replace(sql, "DATEDIFF\s*\(\s*(\w+)\s*,", "datediff('$1',", RegexOptions.IgnoreCase)
        If Regex.IsMatch(sql, "^CREATE\s+TABLE", RegexOptions.IgnoreCase) Then
            sql = Regex.Replace(sql, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "([,(]\s*\[?\w+\]?)\s+AS\s*\(", "$1 GENERATED ALWAYS AS (", RegexOptions.IgnoreCase)
        End If
        Return sql
    End Function

    Private Shared Function DateDiff(part As String, first As Object, second As Object) As Object
        If first Is Nothing OrElse second Is Nothing OrElse TypeOf first Is DBNull OrElse TypeOf second Is DBNull Then Return Nothing
        Dim a As DateTime = ToDate(first), b As DateTime = ToDate(second)
        Select Case part.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(b.Year - a.Year)
            Case "month", "mm", "m" : Return CLng((b.Year - a.Year) * 12 + b.Month - a.Month)
            ' Any other part, such as hour, minute or week, is counted in days here, unlike SQL
            ' Server, which counts boundaries of the named part.
            Case Else : Return CLng((b.Date - a.Date).TotalDays)
        End Select
    End Function

    Private Shared Function ConvertParameter(type As String, value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Dim baseType As String = Regex.Replace(type, "\(.*$", "").Trim().ToLowerInvariant()
        Dim text As String = If(TypeOf value Is String, CStr(value).Trim(), Nothing)
        Select Case baseType
            Case "int", "bigint", "smallint", "tinyint", "bit"
                If text Is Nothing Then Return CLng(Math.Truncate(Convert.ToDecimal(value)))
                Dim n As Long
                If text = "" Then Return 0L
                If Long.TryParse(text, NumberStyles.Integer, Invariant, n) Then Return n
                Throw New SqlFailure(245, "Conversion failed when converting the nvarchar value '" & text & "' to data type " & baseType & ".")
            Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                ' Decimal and money values become Double here, and ToSqlite does the same for
                ' batch values, unlike SQL Server, which keeps them exact.
                If text Is Nothing Then Return Convert.ToDouble(value)
                Dim d As Double
                If text = "" AndAlso Not {"decimal", "numeric"}.Contains(baseType) Then Return 0.0
                If text <> "" AndAlso Double.TryParse(text, NumberStyles.Float, Invariant, d) Then Return d
                Throw New SqlFailure(8114, "Error converting data type nvarchar to " & baseType & ".")
            Case "date", "datetime", "smalldatetime", "datetime2"
                Dim d As DateTime = New DateTime(1900, 1, 1)
                If text Is Nothing Then
                    d = ToDate(value)
                ElseIf text <> "" AndAlso Not DateTime.TryParse(text, Invariant, DateTimeStyles.None, d) Then
                    Throw New SqlFailure(241, "Conversion failed when converting date and/or time from character string.")
                End If
                Return ToText(If(baseType = "date", d.Date, d))
            Case Else
                Dim s As String = ToText(value)
                Dim size As Match = Regex.Match(type, "\(\s*(\d+)\s*\)")
                If size.Success AndAlso s.Length > CInt(size.Groups(1).Value) Then s = s.Substring(0, CInt(size.Groups(1).Value))
                Return s
        End Select
    End Function

    Private Shared Function ToSqlite(value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        If TypeOf value Is Decimal Then Return Convert.ToDouble(value)
        If TypeOf value Is DateTime Then Return ToText(value)
        Return value
    End Function

    Public Shared Function ToText(value As Object) As String
        If TypeOf value Is DateTime Then Return CDate(value).ToString(DateFormat, Invariant)
        Return Convert.ToString(value, Invariant)
    End Function

    Public Shared Function ToDate(value As Object) As DateTime
        If TypeOf value Is DateTime Then Return CDate(value)
        Return DateTime.Parse(Convert.ToString(value, Invariant), Invariant)
    End Function

End Class
