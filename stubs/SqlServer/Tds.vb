' Replacement for SQL Server used for runs on this machine: the TDS 7.4 side (packets, prelogin, login, batches, RPC, tokens)
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>One client connection.</summary>
Class Session
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private packetSize As Integer = 4096

    Public Sub New(c As TcpClient)
        client = c
        net = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg As Byte() = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                ' the reset flag of pooled connections (status &H08) needs nothing: a session keeps no state
                Select Case type
                    ' Only these five packet types get a reply; any other request, such as a
                    ' transaction manager request, is skipped with no answer, whereas SQL Server
                    ' answers it.
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login(msg))
                    Case &H1 : Send(SqlBatch(msg))
                    Case &H3 : Send(Rpc(msg))
                    Case &H6
                        Dim w As New TokenWriter
                        w.Done(&HFD, &H20, 0, -1)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer: " & ex.ToString())
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>A whole message: the packets up to the one with the end-of-message status bit.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h As Byte() = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim body As Byte() = ReadExact(h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = net.Read(b, got, n - got)
            If k = 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends a reply (packet type 4), cut into packets of the negotiated size.</summary>
    Private Sub Send(w As TokenWriter)
        Dim data As Byte() = w.ToArray()
        Dim pos As Integer = 0
        Dim id As Integer = 1
        Dim last As Boolean
        Do
            Dim n As Integer = Math.Min(packetSize - 8, data.Length - pos)
            last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = If(last, 1, 0)
            p(2) = (n + 8) >> 8
            p(3) = (n + 8) And 255
            p(6) = id Mod 256
            Array.Copy(data, pos, p, 8, n)
            net.Write(p, 0, p.Length)
            pos += n
            id += 1
        Loop Until last
    End Sub

    ''' <summary>PRELOGIN answer: version, encryption not supported (so no TLS), no instance, no MARS.</summary>
    Private Function Prelogin() As TokenWriter
        Dim w As New TokenWriter
        w.Bytes(0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF)
        w.Bytes(11, 0, 12, 56, 0, 0, 2, 0, 0)
        Return w
    End Function

    ''' <summary>LOGIN7: any login is accepted; the packet size asked for is taken.</summary>
    Private Function Login(msg As Byte()) As TokenWriter
        Dim size As Integer = BitConverter.ToInt32(msg, 8)
        Dim ibDb As Integer = BitConverter.ToUInt16(msg, 68)
        Dim cchDb As Integer = BitConverter.ToUInt16(msg, 70)
        ' With no database named in the login, the stub reports "pointage" as the new database,
        ' while SQL Server falls back to the login's default database.
        Dim dbName As String = If(cchDb > 0, Encoding.Unicode.GetString(msg, ibDb, cchDb * 2), "pointage")
        Dim w As New TokenWriter
        w.EnvChange(1, dbName, "master")
        w.EnvCollation()
        w.LoginAck()
        w.EnvChange(4, size.ToString(), packetSize.ToString())
        w.Done(&HFD, 0, 0, -1)
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        Return w
    End Function

    Private Function SqlBatch(msg As Byte()) As TokenWriter
        Dim headers As Integer = BitConverter.ToInt32(msg, 0)
        Dim sql As String = Encoding.Unicode.GetString(msg, headers, msg.Length - headers)
        Return Answer(Database.Execute(sql, Nothing, False), False)
    End Function

    ''' <summary>RPC: sp_executesql (statement, declarations, parameters) or a stored procedure by name.</summary>
    Private Function Rpc(msg As Byte()) As TokenWriter
        Dim r As New TdsReader(msg, BitConverter.ToInt32(msg, 0))
        Dim nameLength As Integer = r.U16()
        Dim proc As String
        If nameLength = &HFFFF Then
            proc = If(r.U16() = 10, "sp_executesql", "")
        Else
            proc = r.Str(nameLength)
        End If
        r.U16() ' option flags
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        While r.Pos < msg.Length
            names.Add(r.Str(r.U8()).ToLowerInvariant())
            r.U8() ' status flags
            values.Add(r.Value())
        End While
        Dim params As New Dictionary(Of String, Object)
        If proc.ToLowerInvariant() = "sp_executesql" Then
            For i As Integer = 2 To names.Count - 1
                params(names(i)) = values(i)
            Next
            Return Answer(Database.Execute(CStr(values(0)), params, False), True)
        End If
        For i As Integer = 0 To names.Count - 1
            params(names(i)) = values(i)
        Next
        Return Answer(Database.CallProcedure(proc, params), True)
    End Function

    ''' <summary>
    ''' Each statement's rows and DONE (DONEINPROC in an RPC) in order; an error ends the answer with an
    ''' ERROR token. An RPC ends with RETURNSTATUS and DONEPROC.
    ''' </summary>
    Private Function Answer(results As List(Of StatementResult), rpc As Boolean) As TokenWriter
        Dim w As New TokenWriter
        For i As Integer = 0 To results.Count - 1
            Dim r As StatementResult = results(i)
            If r.ErrorText IsNot Nothing Then
                w.ErrorToken(r.ErrorText)
                w.Done(If(rpc, &HFE, &HFD), &H2, 0, -1)
                Return w
            End If
            If r.Names IsNot Nothing Then w.Result(r)
            Dim status As Integer = If(r.Count >= 0, &H10, 0) Or If(rpc OrElse i < results.Count - 1, &H1, 0)
            w.Done(If(rpc, &HFF, &HFD), status, r.Command, r.Count)
        Next
        If rpc Then
            ' The return status is always 0, whatever the procedure did; SQL Server sends the
            ' procedure's own RETURN value here.
            w.ReturnStatus(0)
            w.Done(&HFE, 0, 0, -1)
        ElseIf results.Count = 0 Then
            w.Done(&HFD, 0, 0, -1)
        End If
        Return w
    End Function
End Class

''' <summary>Reads the parts of a client message, parameters of RPC calls included.</summary>
Class TdsReader
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), start As Integer)
        b = data
        Pos = start
    End Sub

    Public Function U8() As Integer
        Pos += 1
        Return b(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function Str(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ''' <summary>
    ''' TYPE_INFO and value of a parameter, as SQLite takes it: integers and bit as Long, money, decimal and
    ''' float as Double, datetime as the stored text form, strings as String; NULL as Nothing.
    ''' </summary>
    Public Function Value() As Object
        Dim type As Integer = U8()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN
                U8()
                Dim n As Integer = U8()
                If n = 0 Then Return Nothing
                Dim v As Byte() = Bytes(n)
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(v(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(v, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(v, 0))
                            Case Else : Return BitConverter.ToInt64(v, 0)
                        End Select
                    Case &H68 : Return CLng(v(0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(v, 0)), BitConverter.ToDouble(v, 0))
                    Case &H6E
                        If n = 4 Then Return CDbl(BitConverter.ToInt32(v, 0) / 10000D)
                        Return CDbl(((CLng(BitConverter.ToInt32(v, 0)) << 32) Or CLng(BitConverter.ToUInt32(v, 4))) / 10000D)
                    Case Else
                        Dim d As Date
                        If n = 4 Then
                            d = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                        Else
                            d = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(v, 4) * 10 / 3.0))
                        End If
                        Return DateText(d)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                U8()
                U8()
                Dim scale As Integer = U8()
                Dim n As Integer = U8()
                If n = 0 Then Return Nothing
                Dim positive As Boolean = U8() = 1
                Dim m(15) As Byte
                Array.Copy(Bytes(n - 1), m, n - 1)
                Return CDbl(New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), Not positive, CByte(scale)))
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim max As Integer = U16()
                Bytes(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n As Integer = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return Text(type, data)
            Case &H63, &H23 ' NTEXT, TEXT
                I32()
                Bytes(5)
                Dim n As Integer = I32()
                Return Text(type, If(n = -1, Nothing, Bytes(n)))
        End Select
        ' Any other parameter type fails the whole session with this exception, for example
        ' binary, uniqueidentifier or date and datetime2, which SQL Server accepts as RPC
        ' parameters.
        Throw New NotSupportedException("TDS parameter type " & type)
    End Function

    Private Function Text(type As Integer, data As Byte()) As String
        If data Is Nothing Then Return Nothing
        If type = &HE7 OrElse type = &HEF OrElse type = &H63 Then Return Encoding.Unicode.GetString(data)
        Return Encoding.GetEncoding(1252).GetString(data)
    End Function

    ''' <summary>A (max) value: total length, then chunks up to a zero length.</summary>
    Private Function Plp() As Byte()
        Dim total As Long = BitConverter.ToInt64(Bytes(8), 0)
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n As Integer = I32()
            If n = 0 Then Exit Do
            ms.Write(Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Class

''' <summary>Builds the tokens of a reply.</summary>
Class TokenWriter
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    Private ReadOnly ms As New MemoryStream
    Private ReadOnly w As New BinaryWriter(ms)

    Public Function ToArray() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function

    Public Sub Bytes(ParamArray b As Byte())
        w.Write(b)
    End Sub

    Private Sub BVarchar(s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Done(token As Integer, status As Integer, command As Integer, count As Long)
        w.Write(CByte(token))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(If(count < 0, 0L, count))
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        w.Write(CByte(type))
        BVarchar(newValue)
        BVarchar(oldValue)
    End Sub

    ''' <summary>The default collation: SqlClient takes its code page and sends it back with string parameters.</summary>
    Public Sub EnvCollation()
        w.Write(CByte(&HE3))
        w.Write(CUShort(8))
        w.Write(CByte(7))
        w.Write(CByte(5))
        w.Write(Collation)
        w.Write(CByte(0))
    End Sub

    Public Sub LoginAck()
        Dim prog As String = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(10 + prog.Length * 2))
        w.Write(CByte(1))
        ' The TDS version and the server version (11.0) reported here are fixed; a real server
        ' reports the ones it actually runs.
        Bytes(&H74, 0, 0, 4)
        BVarchar(prog)
        Bytes(11, 0, 0, 0)
    End Sub

    Public Sub ErrorToken(message As String)
        Dim server As String = "SqlServer"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        BVarchar(server)
        BVarchar("")
        w.Write(1)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        w.Write(CByte(&H79))
        w.Write(value)
    End Sub

    ''' <summary>COLMETADATA and one ROW token per row.</summary>
    Public Sub Result(r As StatementResult)
        Dim n As Integer = r.Names.Length
        ' strings over 4000 characters go as nvarchar(max)
        Dim isMax(n - 1) As Boolean
        For Each row As Object() In r.Rows
            For i As Integer = 0 To n - 1
                If TypeOf row(i) Is String AndAlso CStr(row(i)).Length > 4000 Then isMax(i) = True
            Next
        Next
        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i As Integer = 0 To n - 1
            w.Write(0UI)
            w.Write(CUShort(1)) ' nullable
            Select Case r.Types(i)
                Case ColType.Int : Bytes(&H26, 4)
                Case ColType.SmallInt : Bytes(&H26, 2)
                Case ColType.TinyInt : Bytes(&H26, 1)
                Case ColType.BigInt : Bytes(&H26, 8)
                Case ColType.Bit : Bytes(&H68, 1)
                Case ColType.Money : Bytes(&H6E, 8)
                Case ColType.DateTime : Bytes(&H6F, 8)
                Case ColType.Float : Bytes(&H6D, 8)
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(If(isMax(i), &HFFFF, 8000)))
                    w.Write(Collation)
            End Select
            BVarchar(r.Names(i))
        Next
        For Each row As Object() In r.Rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To n - 1
                WriteValue(r.Types(i), row(i), isMax(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(type As ColType, v As Object, isMax As Boolean)
        If type = ColType.Text Then
            If v Is DBNull.Value Then
                If isMax Then w.Write(-1L) Else w.Write(CUShort(&HFFFF))
                Return
            End If
            Dim s As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
            If isMax Then
                w.Write(CLng(s.Length))
                w.Write(s.Length)
                w.Write(s)
                w.Write(0)
            Else
                w.Write(CUShort(s.Length))
                w.Write(s)
            End If
            Return
        End If
        Dim number As Object = Nothing
        If v IsNot DBNull.Value Then number = Numeric(type, v)
        If number Is Nothing Then
            w.Write(CByte(0))
            Return
        End If
        Select Case type
            Case ColType.Int : w.Write(CByte(4)) : w.Write(CInt(number))
            Case ColType.SmallInt : w.Write(CByte(2)) : w.Write(CShort(number))
            Case ColType.TinyInt : w.Write(CByte(1)) : w.Write(CByte(number))
            Case ColType.BigInt : w.Write(CByte(8)) : w.Write(CLng(number))
            Case ColType.Bit : w.Write(CByte(1)) : w.Write(CByte(If(CLng(number) <> 0, 1, 0)))
            Case ColType.Float : w.Write(CByte(8)) : w.Write(CDbl(number))
            Case ColType.Money
                Dim m As Long = CLng(Math.Round(CDec(number) * 10000D))
                w.Write(CByte(8))
                w.Write(CInt(m >> 32))
                w.Write(CUInt(m And &HFFFFFFFFL))
            Case ColType.DateTime
                Dim d As Date = CDate(number)
                Dim days As Integer = (d.Date - New Date(1900, 1, 1)).Days
                Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks / 10000D * 0.3D))
                If ticks >= 25920000 Then
                    days += 1
                    ticks = 0
                End If
                w.Write(CByte(8))
                w.Write(days)
                w.Write(CUInt(ticks))
        End Select
    End Sub

    ''' <summary>A stored value as the column's type wants it (Long, Decimal, Double or Date); Nothing when it cannot be read.</summary>
    Private Function Numeric(type As ColType, v As Object) As Object
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        If type = ColType.DateTime Then
            Dim d As Date
            If TypeOf v Is String AndAlso Date.TryParse(CStr(v), inv, Globalization.DateTimeStyles.None, d) Then Return d
            Return Nothing
        End If
        Dim x As Decimal
        If TypeOf v Is Long Then
            x = CLng(v)
        ElseIf TypeOf v Is Double Then
            If type = ColType.Float Then Return v
            x = Math.Round(CDec(CDbl(v)), 4)
        ElseIf TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            If s.ToLowerInvariant() = "true" Then s = "1"
            If s.ToLowerInvariant() = "false" Then s = "0"
            If Not Decimal.TryParse(s, Globalization.NumberStyles.Float, inv, x) Then Return Nothing
        Else
            Return Nothing
        End If
        If type = ColType.Money OrElse type = ColType.Float Then Return x
        Return CLng(Math.Round(x))
    End Function
End Class
