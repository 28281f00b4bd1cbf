' Stand-in for SQL Server: speaks TDS on a loopback port and hands the SQL to SQLite.
' This file: one connection's SQLite side - its current database, the T-SQL it translates,
' transactions, and the result columns typed as SQL Server would declare them.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>An error SQL Server would report to the caller (sent as an ERROR token, class 16).</summary>
Public Class SqlFailure
    Inherits Exception
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class

''' <summary>The TDS column types the stand-in sends.</summary>
Public Enum SqlType
    Int        ' INTN, Size 1, 2, 4 or 8 bytes
    NVarChar   ' NVARCHAR, Size = maximum length in bytes
    DateTime   ' DATETIMEN 8
    Float      ' FLTN 8
    [Decimal]  ' DECIMALN Precision, Scale
    Bit        ' BITN
End Enum

Public Class ColumnInfo
    Public Name As String
    Public Type As SqlType
    Public Size As Integer
    Public Precision As Integer
    Public Scale As Integer
End Class

Public Class ResultSet
    Public ReadOnly Columns As New List(Of ColumnInfo)
    ''' <summary>Values as Long, String, Date, Double, Decimal or Boolean (per column type); Nothing for NULL.</summary>
    Public ReadOnly Rows As New List(Of Object())
End Class

Public Class BatchResult
    Public ReadOnly ResultSets As New List(Of ResultSet)
    ''' <summary>Rows changed by INSERT / UPDATE / DELETE, or -1 when the batch had none.</summary>
    Public RowsAffected As Long = -1
    ''' <summary>TDS CurCmd for the row count: INSERT &amp;HC3, DELETE &amp;HC4, UPDATE &amp;HC5.</summary>
    Public Command As Integer
    ''' <summary>Set by USE: the new current database.</summary>
    Public NewDatabase As String
End Class

Public Class SqlSession
    Implements IDisposable

    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private Shared ReadOnly UseOrCreate As New Regex("^\s*(USE|CREATE\s+DATABASE)\s+\[?(\w+)\]?\s*;?\s*$", RegexOptions.IgnoreCase)
    Private Shared ReadOnly Qualified As New Regex("\b([A-Za-z_]\w*)\.\.(?=[A-Za-z_\[])", RegexOptions.IgnoreCase)
    Private Shared ReadOnly NoLock As New Regex("\s*WITH\s*\(\s*NOLOCK\s*\)", RegexOptions.IgnoreCase)
    Private Shared ReadOnly Dml As New Regex("(^|;)\s*(INSERT|UPDATE|DELETE)\b", RegexOptions.IgnoreCase)
    Private Shared ReadOnly TypeName As New Regex("^\s*(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?")

    Private ReadOnly folder As String
    Private db As SqliteConnection
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Public ReadOnly Property Database As String
    Public ReadOnly Property InTransaction As Boolean

    Public Sub New(folder As String, database As String)
        Me.folder = folder
        Open(database)
    End Sub

    ' ---- databases: <NAME>.db files, names case-insensitive ----

    Private Function FileOf(name As String) As String
        For Each f In Directory.GetFiles(folder, "*.db")
            If Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Path.Combine(folder, name.ToUpperInvariant() & ".db")
    End Function

    ''' <summary>The database's file, created (in WAL mode, so readers do not wait for writers) if missing.</summary>
    Private Function EnsureFile(name As String) As String
        Dim file = FileOf(name)
        If Not IO.File.Exists(file) Then
            Using c As New SqliteConnection("Data Source=" & file)
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Return file
    End Function

    ''' <summary>Makes <paramref name="name"/> the current database: its file is SQLite's main schema,
    ''' the other databases' files are attached under their names.</summary>
    Private Sub Open(name As String)
        db?.Dispose()
        attached.Clear()
        _InTransaction = False
        db = New SqliteConnection("Data Source=" & EnsureFile(name))
        db.Open()
        Run("PRAGMA busy_timeout=10000")
        _Database = name
        ' Attached now, because SQLite cannot ATTACH inside a transaction.
        For Each f In Directory.GetFiles(folder, "*.db")
            Dim other = Path.GetFileNameWithoutExtension(f)
            If Not other.Equals(name, StringComparison.OrdinalIgnoreCase) AndAlso Regex.IsMatch(other, "^[A-Za-z_]\w*$") Then
                Try
                    Attach(other)
                Catch ex As SqliteException
                    Console.Error.WriteLine($"attach {other}: {ex.Message}")
                End Try
            End If
        Next
    End Sub

    Private Sub Attach(name As String)
        Run($"ATTACH DATABASE '{EnsureFile(name).Replace("'", "''")}' AS [{name}]")
        attached.Add(name)
    End Sub

    Private Sub Run(sql As String)
        Using cmd = db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- transactions (the TDS transaction manager requests) ----

    Public Sub BeginTransaction()
        Guarded(Sub() Run("BEGIN IMMEDIATE"))
        _InTransaction = True
    End Sub

    Public Sub Commit()
        Guarded(Sub() Run("COMMIT"))
        _InTransaction = False
    End Sub

    Public Sub Rollback()
        _InTransaction = False
        Try
            Run("ROLLBACK")
        Catch ex As SqliteException When ex.Message.Contains("no transaction is active")
        Catch ex As Exception
            Throw New SqlFailure(Clean(ex.Message))
        End Try
    End Sub

    ''' <summary>A pooled connection taken again: SQL Server rolls back and goes back to the login's database.</summary>
    Public Sub Reset(loginDatabase As String)
        If InTransaction Then Rollback()
        If Not Database.Equals(loginDatabase, StringComparison.OrdinalIgnoreCase) Then Open(loginDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            If InTransaction Then Rollback()
        Catch ex As SqlFailure
        End Try
        db?.Dispose()
        db = Nothing
    End Sub

    ' ---- batches ----

    ''' <summary>Runs one batch (or sp_executesql statement) with its @name parameters.</summary>
    Public Function Execute(sql As String, parameters As IList(Of KeyValuePair(Of String, Object))) As BatchResult
        Dim result As New BatchResult
        sql = StripComments(sql)
        ' Only a bare USE name or CREATE DATABASE name, alone in its batch, is handled here. With
        ' other statements or options around it, the text goes on to SQLite, which has neither
        ' statement and fails, whereas SQL Server accepts both forms.
        Dim m = UseOrCreate.Match(sql)
        If m.Success Then
            Dim name = m.Groups(2).Value
            If m.Groups(1).Value.Equals("USE", StringComparison.OrdinalIgnoreCase) Then
                ' SQL Server lets USE run inside an open transaction. This stub refuses it,
                ' because Open disposes the SQLite connection and the transaction with it.
                If InTransaction Then Throw New SqlFailure("USE inside a transaction is not supported by the stand-in.")
                Guarded(Sub() Open(name))
                result.NewDatabase = name
            Else
                If File.Exists(FileOf(name)) Then Throw New SqlFailure($"Database '{name}' already exists. Choose a different database name.")
                EnsureFile(name)
            End If
            Return result
        End If

        Guarded(
            Sub()
                Using cmd = db.CreateCommand()
                    cmd.CommandText = Translate(sql)
                    If parameters IsNot Nothing Then
                        For Each p In parameters
                            cmd.Parameters.AddWithValue(p.Key, ToSqlite(p.Value))
                        Next
                    End If
                    Dim before = TotalChanges()
                    Using reader = cmd.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then result.ResultSets.Add(ReadResult(reader))
                        Loop While reader.NextResult()
                    End Using
                    Dim dmlMatch = Dml.Match(cmd.CommandText)
                    If dmlMatch.Success Then
                        ' The count is the change total of the whole batch, and Command comes from
                        ' the first INSERT, UPDATE or DELETE found. A batch of several such
                        ' statements therefore gets one row count, whereas SQL Server reports one
                        ' per statement.
                        result.RowsAffected = TotalChanges() - before
                        Select Case dmlMatch.Groups(2).Value.ToUpperInvariant()
                            Case "INSERT" : result.Command = &HC3
                            Case "DELETE" : result.Command = &HC4
                            Case Else : result.Command = &HC5
                        End Select
                    End If
                End Using
            End Sub)
        Return result
    End Function

    Private Function TotalChanges() As Long
        Using cmd = db.CreateCommand()
            cmd.CommandText = "SELECT total_changes()"
            Return Convert.ToInt64(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>Any failure below becomes the message SQL Server's caller gets.</summary>
    Private Shared Sub Guarded(action As Action)
        Try
            action()
        Catch ex As SqlFailure
            Throw
        Catch ex As Exception
            Throw New SqlFailure(Clean(ex.Message))
        End Try
    End Sub

    Private Shared Function Clean(message As String) As String
        Return Regex.Replace(message.Trim(), "\s*[\r\n]+\s*", ": ")
    End Function

    ''' <summary>SQL Server types of the parameters as SQLite values; dates as sortable text.</summary>
    Private Shared Function ToSqlite(value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(DateFormat, Inv)
        If TypeOf value Is Boolean Then Return If(DirectCast(value, Boolean), 1L, 0L)
        If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return Convert.ToDouble(value)
        Return value
    End Function

    ' ---- T-SQL to SQLite ----

    ''' <summary>Rewrites only what the project sends: DB..TABLE and WITH(NOLOCK). String literals
    ''' are left alone.</summary>
    Private Function Translate(sql As String) As String
        Dim text As New StringBuilder
        Dim i = 0
        While i < sql.Length
            Dim quote = sql.IndexOf("'"c, i)
            Dim stop_ = If(quote < 0, sql.Length, quote)
            text.Append(TranslateCode(sql.Substring(i, stop_ - i)))
            If quote < 0 Then Exit While
            Dim close = sql.IndexOf("'"c, quote + 1)
            If close < 0 Then close = sql.Length - 1
            text.Append(sql, quote, close - quote + 1)
            i = close + 1
        End While
        Return text.ToString()
    End Function

    Private Function TranslateCode(code As String) As String
        code = NoLock.Replace(code, "")
        Return Qualified.Replace(code,
            Function(m)
                Dim name = m.Groups(1).Value
                If name.Equals(Database, StringComparison.OrdinalIgnoreCase) Then Return "main."
                If Not attached.Contains(name) Then Attach(name)
                Return name & "."
            End Function)
    End Function

    ''' <summary>Drops -- comments (outside string literals).</summary>
    Private Shared Function StripComments(sql As String) As String
        Dim text As New StringBuilder
        Dim inLiteral = False
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If c = "'"c Then inLiteral = Not inLiteral
            If Not inLiteral AndAlso c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf(0)
                    i += 1
                End While
                Continue While
            End If
            text.Append(c)
            i += 1
        End While
        Return text.ToString()
    End Function

    ' ---- results typed as SQL Server declares them ----

    Private Shared Function ReadResult(reader As SqliteDataReader) As ResultSet
        Dim rs As New ResultSet
        Dim count = reader.FieldCount
        For i = 0 To count - 1
            rs.Columns.Add(Declared(reader.GetName(i), reader.GetDataTypeName(i)))
        Next
        While reader.Read()
            Dim row(count - 1) As Object
            For i = 0 To count - 1
                If reader.IsDBNull(i) Then Continue For
                Try
                    row(i) = reader.GetValue(i)
                Catch ex As FormatException When rs.Columns(i)?.Type = SqlType.DateTime
                    Throw New SqlFailure("Conversion failed when converting date and/or time from character string.")
                End Try
            Next
            rs.Rows.Add(row)
        End While
        For i = 0 To count - 1
            Dim column = i
            If rs.Columns(i) Is Nothing Then rs.Columns(i) = Inferred(reader.GetName(i), rs.Rows.Select(Function(r) r(column)).ToList())
            For Each row In rs.Rows
                row(i) = Coerce(row(i), rs.Columns(i))
            Next
        Next
        Return rs
    End Function

    ''' <summary>The column's type from its declared (CREATE TABLE) type; Nothing for an expression.</summary>
    Private Shared Function Declared(name As String, declType As String) As ColumnInfo
        Dim m = TypeName.Match(If(declType, ""))
        Dim arg1 As Integer, arg2 As Integer
        Dim hasArg1 = Integer.TryParse(m.Groups(2).Value, arg1)
        Integer.TryParse(m.Groups(3).Value, arg2)
        Dim c As New ColumnInfo With {.Name = name}
        Select Case m.Groups(1).Value.ToUpperInvariant()
            Case "INT", "INTEGER" : c.Type = SqlType.Int : c.Size = 4
            Case "BIGINT" : c.Type = SqlType.Int : c.Size = 8
            Case "SMALLINT" : c.Type = SqlType.Int : c.Size = 2
            Case "BIT" : c.Type = SqlType.Bit
            Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR"
                ' VARCHAR and CHAR columns are sent as NVARCHAR with twice the declared length in
                ' bytes. A MAX length is not a number, so it is sent as NVARCHAR of 8000 bytes,
                ' whereas SQL Server would send its VARCHAR and MAX types.
                c.Type = SqlType.NVarChar : c.Size = If(hasArg1, Math.Min(arg1 * 2, 8000), 8000)
            ' DATE columns are sent as DATETIME, whereas SQL Server sends its own DATE type for
            ' them.
            Case "DATETIME", "DATE" : c.Type = SqlType.DateTime
            ' REAL is sent as an 8-byte float, whereas SQL Server's REAL is a 4-byte float.
            Case "FLOAT", "REAL" : c.Type = SqlType.Float
            Case "DECIMAL", "NUMERIC"
                c.Type = SqlType.Decimal : c.Precision = If(hasArg1, arg1, 18) : c.Scale = arg2
            Case Else : Return Nothing
        End Select
        Return c
    End Function

    ''' <summary>An expression's type from its values: integers (COUNT(*)) INT, reals FLOAT, text in the
    ''' stored date format DATETIME, other text NVARCHAR.</summary>
    Private Shared Function Inferred(name As String, values As IEnumerable(Of Object)) As ColumnInfo
        ' A column whose values are all NULL is reported as a 4-byte INT, whatever type SQL Server
        ' would have declared for it.
        Dim c As New ColumnInfo With {.Name = name, .Type = SqlType.Int, .Size = 4}
        Dim first = values.FirstOrDefault(Function(v) v IsNot Nothing)
        If TypeOf first Is Long OrElse TypeOf first Is Integer Then
            If values.Any(Function(v) v IsNot Nothing AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)) Then c.Size = 8
        ElseIf TypeOf first Is Double Then
            c.Type = SqlType.Float
        ElseIf TypeOf first Is Date Then
            c.Type = SqlType.DateTime
        ElseIf TypeOf first Is Boolean Then
            c.Type = SqlType.Bit
        ElseIf TypeOf first Is Decimal Then
            c.Type = SqlType.Decimal : c.Precision = 38 : c.Scale = 10
        ElseIf TypeOf first Is String AndAlso values.All(Function(v) v Is Nothing OrElse IsStoredDate(v)) Then
            c.Type = SqlType.DateTime
        ElseIf first IsNot Nothing Then
            c.Type = SqlType.NVarChar : c.Size = 8000
        End If
        Return c
    End Function

    Private Shared Function IsStoredDate(value As Object) As Boolean
        Dim d As Date
        Return TypeOf value Is String AndAlso Date.TryParseExact(CStr(value), DateFormat, Inv, DateTimeStyles.None, d)
    End Function

    ''' <summary>The SQLite value as the column's SQL Server type.</summary>
    Private Shared Function Coerce(value As Object, c As ColumnInfo) As Object
        If value Is Nothing Then Return Nothing
        Select Case c.Type
            Case SqlType.Int
                Dim n As Long
                If TypeOf value Is String Then
                    If Not Long.TryParse(CStr(value), NumberStyles.Integer, Inv, n) Then Throw New SqlFailure($"Conversion failed when converting the nvarchar value '{value}' to data type int.")
                Else
                    n = Convert.ToInt64(value, Inv)
                End If
                If c.Size = 4 AndAlso (n > Integer.MaxValue OrElse n < Integer.MinValue) Then Throw New SqlFailure("Arithmetic overflow error converting expression to data type int.")
                Return n
            Case SqlType.NVarChar
                If TypeOf value Is Double Then Return DirectCast(value, Double).ToString("R", Inv)
                If TypeOf value Is Date Then Return DirectCast(value, Date).ToString(DateFormat, Inv)
                Return Convert.ToString(value, Inv)
            Case SqlType.DateTime
                If TypeOf value Is Date Then Return value
                Dim d As Date
                If Date.TryParse(Convert.ToString(value, Inv), Inv, DateTimeStyles.None, d) Then Return d
                Throw New SqlFailure("Conversion failed when converting date and/or time from character string.")
            Case SqlType.Float
                Return Convert.ToDouble(value, Inv)
            Case SqlType.Decimal
                Return Convert.ToDecimal(value, Inv)
            Case Else
                If TypeOf value Is Boolean Then Return value
                Return Convert.ToDouble(value, Inv) <> 0
        End Select
    End Function

End Class
