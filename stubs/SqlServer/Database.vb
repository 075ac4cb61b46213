' Part of the stand-in for Microsoft SQL Server (see SqlServer.vb): the database behind it. Each
' T-SQL statement is rewritten where SQLite differs and run on SQLite through Mono.Data.Sqlite.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>A result column as SQL Server describes it: Type is bigint, int, smallint, tinyint, bit,
''' datetime, float, nvarchar or varbinary; Length counts characters or bytes, -1 for max.</summary>
Public Class ResultColumn
    Public Name As String
    Public Type As String
    Public Length As Integer
End Class

''' <summary>What one statement gave: rows (Columns is Nothing when none), a row count (-1 when
''' none is reported), the TDS command code, or an error.</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public Command As Integer
    Public ErrorNumber As Integer
    Public ErrorMessage As String
End Class

Public Class Database
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private ReadOnly connection As SqliteConnection

    Public Sub New(ByVal schemaFile As String, ByVal dataFile As String)
        Dim isNew = Not File.Exists(dataFile)
        connection = New SqliteConnection("Data Source=" & dataFile)
        connection.Open()
        ' The schema's foreign keys hold, with their ON DELETE CASCADE, as under SQL Server.
        Using pragma As New SqliteCommand("PRAGMA foreign_keys = ON", connection)
            pragma.ExecuteNonQuery()
        End Using
        If Not isNew Then Return
        For Each batch In Regex.Split(File.ReadAllText(schemaFile), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If batch.Trim = "" Then Continue For
            Using command As New SqliteCommand(Translate(CreateTable(batch)), connection)
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>CREATE TABLE in T-SQL made SQLite's: an identity key becomes an AUTOINCREMENT rowid
    ''' whose sequence starts at the seed; text compares without case as under SQL Server's default
    ''' collation, and a value longer than its column's (n) is refused.</summary>
    Private Shared Function CreateTable(ByVal sql As String) As String
        sql = Regex.Replace(sql, "\[dbo\]\.", "", RegexOptions.IgnoreCase)
        Dim table = Regex.Match(sql, "CREATE\s+TABLE\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
        Dim seed As String = Nothing
        sql = Regex.Replace(sql, "\w+\s+IDENTITY\s*\(\s*(\d+)\s*,\s*\d+\s*\)\s*NOT\s+NULL\s+PRIMARY\s+KEY", Function(m)
                                                                                                                  seed = m.Groups(1).Value
                                                                                                                  Return "INTEGER PRIMARY KEY AUTOINCREMENT"
                                                                                                              End Function, RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "(\[\w+\])\s+(n?(?:var)?char|n?text|varbinary)(?:\((\w+)\))?",
            Function(m)
                Dim size = m.Groups(3).Value
                Dim s = m.Groups(1).Value & " " & m.Groups(2).Value & If(size = "", "", "(" & If(size.ToLower = "max", "-1", size) & ")")
                If Not m.Groups(2).Value.ToLower.EndsWith("binary") Then s &= " COLLATE NOCASE"
                If IsNumeric(size) Then s &= " CHECK (length(" & m.Groups(1).Value & ") <= " & size & ")"
                Return s
            End Function, RegexOptions.IgnoreCase)
        If seed IsNot Nothing Then sql &= ";" & vbLf & "INSERT INTO sqlite_sequence (name, seq) VALUES ('" & table & "', " & (CLng(seed) - 1) & ")"
        Return sql
    End Function

    ''' <summary>Runs a batch statement by statement, as SQL Server does; an error ends it.</summary>
    Public Function Execute(ByVal sql As String, ByVal parameters As IDictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock connection
            For Each statement In Statements(sql)
                Dim result As New StatementResult
                results.Add(result)
                Try
                    Run(Translate(statement), parameters, result)
                Catch ex As Exception
                    result.Columns = Nothing
                    result.ErrorMessage = ex.Message.Replace(vbCrLf, " ").Replace(vbLf, " ")
                    result.ErrorNumber = 50000
                    If ex.Message.Contains("CHECK constraint failed: length(") Then
                        result.ErrorNumber = 8152
                        result.ErrorMessage = "String or binary data would be truncated."
                    End If
                    Console.WriteLine("error " & result.ErrorNumber & ": " & result.ErrorMessage & " in: " & statement)
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    Private Sub Run(ByVal sql As String, ByVal parameters As IDictionary(Of String, Object), ByVal result As StatementResult)
        Using command As New SqliteCommand(sql, connection)
            For Each p In parameters
                command.Parameters.AddWithValue(p.Key, ToSqlite(p.Value))
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    Select Case Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant
                        Case "INSERT" : result.Command = &HC3
                        Case "DELETE" : result.Command = &HC4
                        Case "UPDATE" : result.Command = &HC5
                        Case Else : Return
                    End Select
                    result.Count = reader.RecordsAffected
                    Return
                End If
                result.Command = &HC1
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    For i = 0 To row.Length - 1
                        row(i) = If(reader.IsDBNull(i), Nothing, reader.GetValue(i))
                    Next
                    result.Rows.Add(row)
                End While
                result.Count = result.Rows.Count
                result.Columns = New List(Of ResultColumn)
                For i = 0 To reader.FieldCount - 1
                    result.Columns.Add(Describe(reader.GetName(i), reader.GetDataTypeName(i), result.Rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing).ToList))
                Next
            End Using
        End Using
    End Sub

    ''' <summary>The SQL Server type of a column: the schema's declared type, or for an expression the
    ''' type of its values (a count is an int, as in SQL Server).</summary>
    Private Shared Function Describe(ByVal name As String, ByVal declared As String, ByVal values As List(Of Object)) As ResultColumn
        Dim m = Regex.Match(If(declared, "").ToLowerInvariant, "^(\w+)(?:\((-?\d+)\))?")
        Dim size = If(m.Groups(2).Success, CInt(m.Groups(2).Value), -1)
        Dim c As New ResultColumn With {.Name = name, .Type = m.Groups(1).Value, .Length = -1}
        Select Case c.Type
            Case "integer", "bigint" : c.Type = "bigint"
            Case "int", "smallint", "tinyint", "bit", "datetime", "float"
            Case "real", "decimal", "numeric", "money" : c.Type = "float"
            Case "smalldatetime", "date" : c.Type = "datetime"
            Case "varbinary", "binary", "image" : c.Type = "varbinary" : c.Length = If(size > 8000, -1, size)
            Case "nvarchar", "varchar", "nchar", "char" : c.Type = "nvarchar" : c.Length = If(size > 4000, -1, size)
            Case "ntext", "text" : c.Type = "nvarchar"
            Case Else
                Dim v = values.FirstOrDefault
                If TypeOf v Is Long Then
                    c.Type = If(values.All(Function(x) CLng(x) >= Integer.MinValue AndAlso CLng(x) <= Integer.MaxValue), "int", "bigint")
                ElseIf TypeOf v Is Double Then
                    c.Type = "float"
                ElseIf TypeOf v Is Byte() Then
                    c.Type = "varbinary"
                Else
                    c.Type = "nvarchar"
                    If values.All(Function(x) x.ToString.Length <= 4000) Then c.Length = 4000
                End If
        End Select
        Return c
    End Function

    ''' <summary>A value as SQLite stores it: bits as 0/1, dates as sortable text.</summary>
    Private Shared Function ToSqlite(ByVal value As Object) As Object
        If value Is Nothing Then Return DBNull.Value
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
        If TypeOf value Is Decimal Then Return CDbl(value)
        If TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer Then Return CLng(value)
        Return value
    End Function

    ''' <summary>Splits a batch at the semicolons outside quotes and brackets.</summary>
    Private Shared Function Statements(ByVal sql As String) As List(Of String)
        Dim list As New List(Of String)
        Dim start = 0
        Dim closing As Char = Nothing
        For i = 0 To sql.Length - 1
            Dim ch = sql(i)
            If closing <> Nothing Then
                If ch = closing Then closing = Nothing
            ElseIf ch = "'"c Then
                closing = "'"c
            ElseIf ch = "["c Then
                closing = "]"c
            ElseIf ch = ";"c Then
                list.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        list.Add(sql.Substring(start))
        Return list.Where(Function(s) s.Trim <> "").ToList
    End Function

    ''' <summary>Rewrites the T-SQL that SQLite reads otherwise, outside string literals: TOP (n) becomes
    ''' LIMIT n, SCOPE_IDENTITY() and @@IDENTITY last_insert_rowid(), GETDATE() the local time, ISNULL
    ''' IFNULL, '+' next to a string literal '||', N'..' '..', and 'True'/'False' compared with a bit 1/0.</summary>
    Public Shared Function Translate(ByVal statement As String) As String
        Dim parts = Regex.Split(statement, "('(?:[^']|'')*')")
        Dim top As String = Nothing
        For i = 0 To parts.Length - 1 Step 2
            Dim p = parts(i)
            p = Regex.Replace(p, "\bTOP\s*\(?\s*(\d+)\s*\)?", Function(m)
                                                                  top = m.Groups(1).Value
                                                                  Return ""
                                                              End Function, RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')", RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
            p = Regex.Replace(p, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
            If i > 0 Then p = Regex.Replace(p, "^\s*\+", " ||")
            If i < parts.Length - 1 Then
                p = Regex.Replace(p, "\+\s*$", "|| ")
                p = Regex.Replace(p, "(?<![\w@#])N$", "", RegexOptions.IgnoreCase)
                Dim literal = parts(i + 1).ToLowerInvariant
                If (literal = "'true'" OrElse literal = "'false'") AndAlso Regex.IsMatch(p, "(=|<>|!=)\s*$") Then
                    parts(i + 1) = If(literal = "'true'", "1", "0")
                End If
            End If
            parts(i) = p
        Next
        Dim sql = String.Concat(parts).Trim
        If top IsNot Nothing Then sql &= " LIMIT " & top
        Return sql
    End Function
End Class
