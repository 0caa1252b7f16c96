' Replacement for SQL Server used for runs on this machine: listens for TDS on 127.0.0.1 and hands statements on to SQLite
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Module Program
    ''' <summary>
    ''' SqlServer.dll database-file [port]: a new database file first gets pointage.sql (copied next to the dll).
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: dotnet SqlServer.dll <database file> [port]")
            Return 2
        End If
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 1433)
        ' varchar parameters come in the code page of the collation (1252)
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        Try
            Database.Open(args(0))
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer: " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServer: listening on 127.0.0.1:" & port & ", database " & args(0))
        Do
            Dim session As New Session(listener.AcceptTcpClient())
            Dim t As New Threading.Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module

''' <summary>Type of a result column as sent in COLMETADATA.</summary>
Enum ColType
    Int
    SmallInt
    TinyInt
    BigInt
    Bit
    Money
    DateTime
    Float
    Text
End Enum

''' <summary>What one statement gave: rows of a SELECT, a row count, or an error.</summary>
Class StatementResult
    Public Names As String()
    Public Types As ColType()
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public Command As Integer  ' TDS CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE
    Public ErrorText As String
End Class

Module Database
    Private Db As SqliteConnection
    ' one SQLite connection for all clients, one batch at a time
    Private ReadOnly Gate As New Object

    Sub Open(file As String)
        Dim isNew As Boolean = Not IO.File.Exists(file)
        Db = New SqliteConnection("Data Source=" & file)
        Db.Open()
        Db.CreateFunction("tds_now", Function() DateText(Date.Now))
        ' no wait for the disk after each statement: the imports insert line by line
        Check(Execute("PRAGMA synchronous = OFF", Nothing, False))
        Try
            Check(Execute("CREATE TABLE IF NOT EXISTS _procedures (name TEXT PRIMARY KEY, body TEXT)", Nothing, False))
            If isNew Then RunScript(IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "pointage.sql")))
        Catch
            If isNew Then
                Db.Close()
                SqliteConnection.ClearAllPools()
                IO.File.Delete(file)
            End If
            Throw
        End Try
    End Sub

    ''' <summary>A T-SQL script: batches separated by GO; CREATE PROCEDURE batches are kept in _procedures.</summary>
    Sub RunScript(text As String)
        For Each batch As String In Regex.Split(text, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim name As String = Nothing
            Dim body As String = Nothing
            If ParseProcedure(Regex.Replace(batch, "^\s*--.*$", "", RegexOptions.Multiline), name, body) Then
                Dim p As New Dictionary(Of String, Object) From {{"@name", name}, {"@body", body}}
                Check(Execute("INSERT OR REPLACE INTO _procedures (name, body) VALUES (@name, @body)", p, False))
            Else
                Check(Execute(batch, Nothing, True))
            End If
        Next
    End Sub

    Private Sub Check(results As List(Of StatementResult))
        For Each r As StatementResult In results
            If r.ErrorText IsNot Nothing Then Throw New Exception(r.ErrorText)
        Next
    End Sub

    ''' <summary>Runs the statements of a batch in order; stops at the first failing one (its result holds the error).</summary>
    Function Execute(sql As String, params As Dictionary(Of String, Object), script As Boolean) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock Gate
            For Each stmt As String In Translate.Split(sql, script)
                Dim s As String = ToSqlite(stmt)
                If s = "" Then Continue For
                Try
                    results.Add(RunOne(s, params))
                Catch ex As Exception
                    Console.Error.WriteLine("SqlServer: " & ex.Message & " in: " & s)
                    results.Add(New StatementResult With {.ErrorText = ex.Message})
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    Function CallProcedure(name As String, params As Dictionary(Of String, Object)) As List(Of StatementResult)
        SyncLock Gate
            Dim p As New Dictionary(Of String, Object) From {{"@name", ProcedureName(name)}}
            Dim found As List(Of StatementResult) = Execute("SELECT body FROM _procedures WHERE name = @name", p, False)
            If found(0).Rows.Count = 0 Then
                Return New List(Of StatementResult) From {New StatementResult With {.ErrorText = "Could not find stored procedure '" & name & "'."}}
            End If
            Return Execute(CStr(found(0).Rows(0)(0)), params, True)
        End SyncLock
    End Function

    Private Function RunOne(sql As String, params As Dictionary(Of String, Object)) As StatementResult
        Dim res As New StatementResult
        Using cmd As SqliteCommand = Db.CreateCommand()
            cmd.CommandText = sql
            If params IsNot Nothing Then
                For Each kv As KeyValuePair(Of String, Object) In params
                    cmd.Parameters.AddWithValue(kv.Key, If(kv.Value, DBNull.Value))
                Next
            End If
            Using r As SqliteDataReader = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    Select Case sql.Split(" "c, CChar(vbTab), CChar(vbCr), CChar(vbLf))(0).ToUpperInvariant()
                        Case "INSERT" : res.Command = &HC3
                        Case "DELETE" : res.Command = &HC4
                        Case "UPDATE" : res.Command = &HC5
                    End Select
                    If res.Command <> 0 Then res.Count = r.RecordsAffected
                    Return res
                End If
                Dim n As Integer = r.FieldCount
                Dim decl(n - 1) As String
                ReDim res.Names(n - 1)
                ReDim res.Types(n - 1)
                For i As Integer = 0 To n - 1
                    res.Names(i) = r.GetName(i)
                    Try
                        decl(i) = r.GetDataTypeName(i)
                    Catch
                        decl(i) = ""
                    End Try
                Next
                While r.Read()
                    Dim row(n - 1) As Object
                    For i As Integer = 0 To n - 1
                        row(i) = r.GetValue(i)
                    Next
                    res.Rows.Add(row)
                End While
                For i As Integer = 0 To n - 1
                    res.Types(i) = TypeOfColumn(decl(i), res.Rows, i)
                Next
                res.Command = &HC1
                res.Count = res.Rows.Count
            End Using
        End Using
        Return res
    End Function

    ''' <summary>From the column's declared type in the schema; for expressions, from the values.</summary>
    Private Function TypeOfColumn(decl As String, rows As List(Of Object()), i As Integer) As ColType
        ' without a declared type, Microsoft.Data.Sqlite names the storage class of the first value, in capitals
        If decl = "INTEGER" OrElse decl = "REAL" OrElse decl = "TEXT" OrElse decl = "BLOB" Then decl = ""
        Dim d As String = If(decl, "").ToLowerInvariant().Replace("[", "").Replace("]", "").Trim()
        If d.StartsWith("datetime") OrElse d = "date" OrElse d = "smalldatetime" Then Return ColType.DateTime
        If d.Contains("money") OrElse d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then Return ColType.Money
        If d = "bit" Then Return ColType.Bit
        If d.StartsWith("tinyint") Then Return ColType.TinyInt
        If d.StartsWith("smallint") Then Return ColType.SmallInt
        If d.StartsWith("bigint") Then Return ColType.BigInt
        If d.Contains("int") Then Return ColType.Int
        If d.StartsWith("float") OrElse d.StartsWith("real") OrElse d.StartsWith("double") Then Return ColType.Float
        If d <> "" AndAlso d <> "blob" Then Return ColType.Text
        ' an expression (SUM, COUNT, MAX, IFNULL...): integers as int (bigint when too large), other numbers as money
        Dim kind As ColType = ColType.Text
        For Each row As Object() In rows
            Dim v As Object = row(i)
            If TypeOf v Is Long Then
                If kind = ColType.Text Then kind = ColType.Int
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then kind = ColType.BigInt
            ElseIf TypeOf v Is Double Then
                Return ColType.Money
            ElseIf TypeOf v Is String AndAlso kind = ColType.Text Then
                Return ColType.Text
            End If
        Next
        Return kind
    End Function
End Module
