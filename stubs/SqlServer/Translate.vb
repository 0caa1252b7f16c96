' Replacement for SQL Server used for runs on this machine: rewrites the project's T-SQL into SQLite's dialect
Imports System.Text
Imports System.Text.RegularExpressions

Module Translate
    ' Dates are stored everywhere as this text, so that comparisons in SQL work on them.
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    ' GETDATE() and { fn NOW() }: a function of this program (Database.Open), so that the time is on the datetime grid
    Private Const NowSql As String = "tds_now()"
    Private Const Opts As RegexOptions = RegexOptions.IgnoreCase
    ' Keywords that start a statement on a new line in scripts and procedure bodies (T-SQL needs no ";").
    Private ReadOnly StatementStart As New Regex("^(INSERT|UPDATE|DELETE|SELECT|CREATE|DROP|ALTER|USE)\b", Opts)
    Private ReadOnly FrDate As New Regex("^(\d{1,2})/(\d{1,2})/(\d{4})(?: (\d{1,2}):(\d{2})(?::(\d{2}))?)?$")
    Private ReadOnly IsoDate As New Regex("^\d{4}-\d{2}-\d{2}(?:[ T]\d{2}:\d{2}(?::\d{2}(?:\.\d+)?)?)?$")

    ''' <summary>
    ''' The stored text of a date, rounded as SQL Server's datetime (1/300 s), so that a value read by the
    ''' program and sent back in an adapter's WHERE clause is found again.
    ''' </summary>
    Public Function DateText(d As Date) As String
        Dim t As Double = Math.Round(d.TimeOfDay.Ticks / 10000.0 * 0.3)
        Return d.Date.AddMilliseconds(Math.Round(t * 10 / 3)).ToString(DateFormat, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Cuts a batch into statements: on ";" outside literals, brackets and parentheses, and in scripts
    ''' (byKeyword) also before a statement keyword that starts a line. Comments are dropped.
    ''' </summary>
    Public Function Split(sql As String, byKeyword As Boolean) As List(Of String)
        Dim parts As New List(Of String)
        Dim cur As New StringBuilder
        Dim depth As Integer = 0
        Dim lineStart As Boolean = True
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c Or c = "["c Then
                Dim close As Char = If(c = "'"c, "'"c, "]"c)
                Dim j As Integer = i + 1
                While j < sql.Length
                    If sql(j) = close Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 1 Else Exit While
                    End If
                    j += 1
                End While
                cur.Append(sql, i, Math.Min(j + 1, sql.Length) - i)
                i = j + 1
                lineStart = False
                Continue While
            End If
            If c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim j As Integer = sql.IndexOf("*/", i + 2)
                i = If(j < 0, sql.Length, j + 2)
                cur.Append(" "c)
                Continue While
            End If
            If c = vbLf Then lineStart = True
            If Char.IsWhiteSpace(c) Then
                cur.Append(c)
                i += 1
                Continue While
            End If
            If depth = 0 AndAlso byKeyword AndAlso lineStart AndAlso StatementStart.IsMatch(sql.Substring(i, Math.Min(10, sql.Length - i))) Then
                AddPart(parts, cur)
            End If
            lineStart = False
            If c = "("c Then depth += 1
            If c = ")"c Then depth -= 1
            If c = ";"c AndAlso depth = 0 Then
                AddPart(parts, cur)
            Else
                cur.Append(c)
            End If
            i += 1
        End While
        AddPart(parts, cur)
        Return parts
    End Function

    Private Sub AddPart(parts As List(Of String), cur As StringBuilder)
        Dim s As String = cur.ToString().Trim()
        If s <> "" Then parts.Add(s)
        cur.Clear()
    End Sub

    ''' <summary>
    ''' Rewrites one statement for SQLite. Literals are kept, dates in them get the stored text form;
    ''' the code between them gets the T-SQL replacements. Returns "" for statements SQLite has no use for.
    ''' </summary>
    Public Function ToSqlite(stmt As String) As String
        If Regex.IsMatch(stmt, "^(SET|USE|PRINT)\b", Opts) Then Return ""
        Dim sb As New StringBuilder
        Dim code As New StringBuilder
        Dim i As Integer = 0
        While i < stmt.Length
            If stmt(i) = "'"c Then
                ' N'...' : the N goes
                If code.Length > 0 AndAlso Char.ToUpper(code(code.Length - 1)) = "N"c AndAlso (code.Length = 1 OrElse Not (Char.IsLetterOrDigit(code(code.Length - 2)) OrElse code(code.Length - 2) = "_"c)) Then
                    code.Length -= 1
                End If
                Dim j As Integer = i + 1
                While j < stmt.Length
                    If stmt(j) = "'"c Then
                        If j + 1 < stmt.Length AndAlso stmt(j + 1) = "'"c Then j += 1 Else Exit While
                    End If
                    j += 1
                End While
                sb.Append(CodePart(code.ToString()))
                code.Clear()
                sb.Append(LiteralPart(stmt.Substring(i, Math.Min(j + 1, stmt.Length) - i)))
                i = j + 1
            Else
                code.Append(stmt(i))
                i += 1
            End If
        End While
        sb.Append(CodePart(code.ToString()))
        Dim result As String = sb.ToString()
        If Regex.IsMatch(result, "^CREATE\s+TABLE\b", Opts) Then result = CreateTable(result)
        Return result
    End Function

    Private Function CodePart(s As String) As String
        s = Regex.Replace(s, "(\[dbo\]|\bdbo)\s*\.\s*", "", Opts)
        s = Regex.Replace(s, "\{\s*fn\s+", "", Opts)
        s = s.Replace("}", "")
        s = Regex.Replace(s, "\b(GETDATE|NOW)\s*\(\s*\)", NowSql, Opts)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", Opts)
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", Opts)
        ' parameter names of SQL Server are without case, SQLite's are not
        s = Regex.Replace(s, "@\w+", Function(m) m.Value.ToLowerInvariant())
        Return s
    End Function

    Private Function LiteralPart(lit As String) As String
        If lit.Length < 2 Then Return lit
        Dim inner As String = lit.Substring(1, lit.Length - 2)
        Dim d As Date
        Dim m As Match = FrDate.Match(inner)
        If m.Success Then
            ' the program's dates as VB writes them in the fr-FR culture: day/month/year
            d = New Date(CInt(m.Groups(3).Value), CInt(m.Groups(2).Value), CInt(m.Groups(1).Value))
            If m.Groups(4).Success Then d = d.AddHours(CInt(m.Groups(4).Value)).AddMinutes(CInt(m.Groups(5).Value))
            If m.Groups(6).Success Then d = d.AddSeconds(CInt(m.Groups(6).Value))
            Return "'" & DateText(d) & "'"
        End If
        If IsoDate.IsMatch(inner) AndAlso Date.TryParse(inner, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
            Return "'" & DateText(d) & "'"
        End If
        Return lit
    End Function

    ''' <summary>
    ''' IDENTITY column -> INTEGER PRIMARY KEY AUTOINCREMENT (any other primary key of the table becomes
    ''' UNIQUE); (max) sizes dropped; text columns without case.
    ''' </summary>
    Private Function CreateTable(s As String) As String
        s = Regex.Replace(s, "\(\s*max\s*\)", "", Opts)
        ' text compares without case, as with SQL Server's default collation
        s = Regex.Replace(s, "\b((n?var)?n?char|n?text)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", Opts)
        Dim ident As New Regex("(\[\w+\]|\w+)\s+\[?\w+\]?\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?", Opts)
        If ident.IsMatch(s) Then
            s = ident.Replace(s, "$1 integer #PK#", 1)
            s = Regex.Replace(s, "\bPRIMARY\s+KEY\b", "UNIQUE", Opts)
            s = s.Replace("#PK#", "PRIMARY KEY AUTOINCREMENT")
        End If
        Return s
    End Function

    ''' <summary>CREATE PROCEDURE name ... AS body: the name (without dbo., brackets, case) and the body.</summary>
    Public Function ParseProcedure(batch As String, ByRef name As String, ByRef body As String) As Boolean
        Dim m As Match = Regex.Match(batch, "^\s*CREATE\s+PROC(?:EDURE)?\s+([\[\]\w\.]+)(.*?)\bAS\b(.*)$", Opts Or RegexOptions.Singleline)
        If Not m.Success Then Return False
        name = ProcedureName(m.Groups(1).Value)
        body = m.Groups(3).Value
        Dim b As Match = Regex.Match(body, "^\s*BEGIN\b(.*)\bEND\s*;?\s*$", Opts Or RegexOptions.Singleline)
        If b.Success Then body = b.Groups(1).Value
        Return True
    End Function

    Public Function ProcedureName(name As String) As String
        name = name.Replace("[", "").Replace("]", "").ToLowerInvariant()
        If name.StartsWith("dbo.") Then name = name.Substring(4)
        Return name
    End Function
End Module
