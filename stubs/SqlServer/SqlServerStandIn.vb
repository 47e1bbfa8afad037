' Stand-in for SQL Server: a TDS 7.4 listener on 127.0.0.1 that runs the T-SQL it is sent on
' SQLite (Mono.Data.Sqlite), one file per catalog, after the few rewrites SQLite needs.
' It speaks as much of MS-TDS as System.Data.SqlClient uses for TariffDll's calls.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class SqlServerStandIn

    Private ReadOnly dataFolder As String
    Private ReadOnly gate As New Object()
    Private listener As TcpListener

    Public Sub New(dataFolder As String)
        Me.dataFolder = dataFolder
        Directory.CreateDirectory(dataFolder)
    End Sub

    ' Starts listening on 127.0.0.1 (port 0 takes a free one) and returns the port.
    Public Function Start(port As Integer) As Integer
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Threading.Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        acceptor.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    ' Runs a T-SQL script into a catalog; a line GO splits batches.
    Public Sub RunScript(catalog As String, script As String)
        Using con As SqliteConnection = Open(catalog)
            For Each batch As String In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                For Each statement As String In SplitStatements(batch)
                    Using cmd As New SqliteCommand(Rewrite(statement), con)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            Next
        End Using
    End Sub

    Private Function Open(catalog As String) As SqliteConnection
        Dim con As New SqliteConnection("Data Source=" & Path.Combine(dataFolder, catalog & ".db") & ";Version=3")
        con.Open()
        Return con
    End Function

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim worker As New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}
                worker.Start()
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Dim con As SqliteConnection = Nothing
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Integer
                    Dim message() As Byte = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New BinaryWriter(New MemoryStream())
                    Select Case type
                        Case &H12 : WritePrelogin(reply)
                        Case &H10
                            ' Only the database name is read from the login: user name and
                            ' password are not checked, and a database with no file here gets a
                            ' new empty SQLite file, where SQL Server refuses the login.
                            Dim catalog As String = LoginCatalog(message)
                            con = Open(catalog)
                            WriteLoginAck(reply, catalog)
                        Case &H1
                            Dim reader As New TdsReader(message)
                            reader.SkipAllHeaders()
                            Execute(con, reader.ReadChars((message.Length - reader.Position) \ 2), New Dictionary(Of String, Object), reply, False)
                        Case &H3 : ExecuteRpc(con, message, reply)
                        ' The attention reply cancels nothing, because each request is answered in
                        ' full before the next one is read; SQL Server stops the running batch.
                        Case &H6 : WriteDone(reply, &HFD, &H20, 0, 0)
                        Case Else : WriteDone(reply, &HFD, 0, 0, 0)
                    End Select
                    WriteMessage(stream, CType(reply.BaseStream, MemoryStream).ToArray())
                Loop
            End Using
        Catch ex As IOException
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

    ' Reads the packets of one message; Nothing when the client has gone.
    Private Shared Function ReadMessage(stream As Stream, ByRef type As Integer) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header, 8) Then Return Nothing
            type = header(0)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            If Not ReadFully(stream, body, length - 8) Then Return Nothing
            message.Write(body, 0, length - 8)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Shared Function ReadFully(stream As Stream, buffer() As Byte, count As Integer) As Boolean
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Private Shared Sub WriteMessage(stream As Stream, data() As Byte)
        Const size As Integer = 4096
        Dim offset As Integer = 0
        Dim packet As Integer = 1
        Do
            Dim chunk As Integer = Math.Min(size - 8, data.Length - offset)
            Dim last As Boolean = offset + chunk >= data.Length
            Dim header() As Byte = {4, CByte(If(last, 1, 0)), CByte((chunk + 8) >> 8), CByte((chunk + 8) And &HFF), 0, 0, CByte(packet And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, chunk)
            offset += chunk
            packet += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    Private Shared Sub WritePrelogin(w As BinaryWriter)
        ' Options: version, encryption (not supported, so no TLS follows), instance, thread id, MARS.
        Dim options(,) As Integer = {{0, 6}, {1, 1}, {2, 1}, {3, 0}, {4, 1}}
        Dim offset As Integer = 5 * 5 + 1
        For i As Integer = 0 To 4
            w.Write(CByte(options(i, 0)))
            WriteBigEndian(w, offset)
            WriteBigEndian(w, options(i, 1))
            offset += options(i, 1)
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {16, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    Private Shared Sub WriteBigEndian(w As BinaryWriter, value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

    Private Shared Function LoginCatalog(login() As Byte) As String
        Dim offset As Integer = BitConverter.ToUInt16(login, 68)
        Dim length As Integer = BitConverter.ToUInt16(login, 70)
        Return Encoding.Unicode.GetString(login, offset, length * 2)
    End Function

    Private Shared ReadOnly Collation() As Byte = {9, 4, &HD0, 0, &H34}

    Private Shared Sub WriteLoginAck(w As BinaryWriter, catalog As String)
        WriteToken(w, &HE3, Sub(t)
                                t.Write(CByte(1))
                                WriteBVarChar(t, catalog)
                                WriteBVarChar(t, "master")
                            End Sub)
        WriteToken(w, &HE3, Sub(t)
                                t.Write(CByte(7))
                                t.Write(CByte(Collation.Length))
                                t.Write(Collation)
                                t.Write(CByte(0))
                            End Sub)
        WriteToken(w, &HAD, Sub(t)
                                t.Write(CByte(1))
                                t.Write(New Byte() {&H74, 0, 0, 4})
                                WriteBVarChar(t, "SQL Server stand-in")
                                t.Write(New Byte() {16, 0, 0, 0})
                            End Sub)
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    ' A token with a USHORT length before its body.
    Private Shared Sub WriteToken(w As BinaryWriter, token As Integer, body As Action(Of BinaryWriter))
        Dim t As New BinaryWriter(New MemoryStream())
        body(t)
        Dim bytes() As Byte = CType(t.BaseStream, MemoryStream).ToArray()
        w.Write(CByte(token))
        w.Write(CUShort(bytes.Length))
        w.Write(bytes)
    End Sub

    Private Shared Sub WriteBVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Integer, status As Integer, command As Integer, count As Long)
        w.Write(CByte(token))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Private Shared Sub WriteError(w As BinaryWriter, message As String)
        w.Write(CByte(&HAA))
        Dim t As New BinaryWriter(New MemoryStream())
        ' Every error goes out as number 50000, state 1, class 16 with SQLite's text, not with the
        ' number SQL Server gives, such as 2627 for a duplicate key.
        t.Write(50000)
        t.Write(CByte(1))
        t.Write(CByte(16))
        t.Write(CUShort(message.Length))
        t.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(t, "localhost")
        WriteBVarChar(t, "")
        t.Write(1)
        Dim bytes() As Byte = CType(t.BaseStream, MemoryStream).ToArray()
        w.Write(CUShort(bytes.Length))
        w.Write(bytes)
    End Sub

    ' sp_executesql: the statement, its parameter declarations, then the parameter values.
    Private Sub ExecuteRpc(con As SqliteConnection, message() As Byte, w As BinaryWriter)
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim nameLength As Integer = reader.ReadUInt16()
        ' The procedure's name or number is read and dropped, so every RPC runs as sp_executesql
        ' would; SQL Server runs the procedure it names.
        If nameLength = &HFFFF Then reader.ReadUInt16() Else reader.ReadChars(nameLength)
        reader.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While reader.Position < message.Length
            Dim name As String = reader.ReadChars(reader.ReadByte())
            reader.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, reader.ReadValue()))
        End While
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each p As KeyValuePair(Of String, Object) In values.Skip(2)
            parameters(p.Key) = p.Value
        Next
        If Execute(con, CStr(values(0).Value), parameters, w, True) Then
            w.Write(CByte(&H79))
            w.Write(0)
            WriteDone(w, &HFE, 0, 0, 0)
        End If
    End Sub

    ' Runs each statement of a batch and writes its results; False after an error.
    Private Function Execute(con As SqliteConnection, sql As String, parameters As Dictionary(Of String, Object), w As BinaryWriter, inProc As Boolean) As Boolean
        Dim doneToken As Integer = If(inProc, &HFF, &HFD)
        ' One lock serves all connections, so their statements run one at a time, where SQL Server
        ' runs connections concurrently.
        SyncLock gate
            Try
                For Each statement As String In SplitStatements(sql)
                    Using cmd As New SqliteCommand(Rewrite(statement), con)
                        For Each p As KeyValuePair(Of String, Object) In parameters
                            If Regex.IsMatch(statement, Regex.Escape(p.Key) & "\b", RegexOptions.IgnoreCase) Then
                                cmd.Parameters.AddWithValue(p.Key, ToSqlite(p.Value))
                            End If
                        Next
                        ' Only a statement that begins with SELECT returns rows; one such as WITH
                        ' ... SELECT runs as a non-query and sends no result set, unlike on SQL
                        ' Server.
                        If statement.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                            Dim count As Integer = WriteResult(cmd, w)
                            WriteDone(w, doneToken, &H11, &HC1, count)
                        Else
                            Dim count As Integer = cmd.ExecuteNonQuery()
                            WriteDone(w, doneToken, &H11, &HC3, count)
                        End If
                    End Using
                Next
            Catch ex As SqliteException
                WriteError(w, ex.Message)
                WriteDone(w, &HFD, 2, 0, 0)
                ' The first error skips the rest of the batch; SQL Server goes on after a
                ' statement error such as a constraint violation unless XACT_ABORT is on.
                Return False
            End Try
        End SyncLock
        If Not inProc Then WriteDone(w, &HFD, 0, 0, 0)
        Return True
    End Function

    ' Splits on semicolons outside quoted text.
    Private Shared Function SplitStatements(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Dim current As New StringBuilder()
        Dim quoted As Boolean = False
        For Each c As Char In sql
            If c = "'"c Then quoted = Not quoted
            If c = ";"c AndAlso Not quoted Then
                result.Add(current.ToString())
                current.Clear()
            Else
                current.Append(c)
            End If
        Next
        result.Add(current.ToString())
        result.RemoveAll(Function(s) s.Trim() = "")
        Return result
    End Function

    ' The few rewrites SQLite needs for the T-SQL this project sends.
    Private Shared Function Rewrite(sql As String) As String
        ' Only these rewrites adapt T-SQL; other forms such as TOP or GETDATE() reach SQLite
        ' unchanged and fail there, though SQL Server runs them.
        sql = Regex.Replace(sql, "\[?dbo\]?\.", "", RegexOptions.IgnoreCase)
        ' An int IDENTITY key becomes INTEGER, which KindOf reports as int8, so the client reads
        ' such keys as Int64 where SQL Server gives Int32.
        sql = Regex.Replace(sql, "\b(big)?int\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?\s+(NOT\s+NULL\s+)?PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
        ' last_insert_rowid() has no declared type, so WriteResult sends it as bigint (Int64); SQL
        ' Server's SCOPE_IDENTITY() returns numeric(38,0), read as Decimal.
        sql = Regex.Replace(sql, "SCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        ' Only a + next to a quote becomes ||, so a + between two text columns stays numeric
        ' addition in SQLite, where SQL Server joins the strings.
        sql = Regex.Replace(sql, "'\s*\+|\+\s*'", Function(m) m.Value.Replace("+", "||"))
        Return sql
    End Function

    Private Shared Function ToSqlite(value As Object) As Object
        If TypeOf value Is Date Then Return DateText(CDate(value))
        ' Decimal and money values are stored as Double, so beyond about 15 significant digits
        ' they come back altered, unlike SQL Server's exact decimal.
        If TypeOf value Is Decimal Then Return CDbl(value)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        Return If(value, DBNull.Value)
    End Function

    Private Shared Function DateText(d As Date) As String
        Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), Globalization.CultureInfo.InvariantCulture)
    End Function

    ' Writes COLMETADATA and the ROWs of one result set; returns the row count.
    Private Shared Function WriteResult(cmd As SqliteCommand, w As BinaryWriter) As Integer
        Dim rows As New List(Of Object())
        Dim names As New List(Of String)
        Dim kinds As New List(Of String)
        Using reader As SqliteDataReader = cmd.ExecuteReader()
            For i As Integer = 0 To reader.FieldCount - 1
                names.Add(reader.GetName(i))
                kinds.Add(KindOf(reader.GetDataTypeName(i)))
            Next
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                For i As Integer = 0 To reader.FieldCount - 1
                    values(i) = If(reader.IsDBNull(i), Nothing, reader.GetValue(i))
                Next
                rows.Add(values)
            End While
        End Using
        For i As Integer = 0 To kinds.Count - 1
            If kinds(i) Is Nothing Then
                Dim sample As Object = rows.Select(Function(r) r(i)).FirstOrDefault(Function(v) v IsNot Nothing)
                ' An expression column is typed by its first non-null value, and an all-null one
                ' as nvarchar; COUNT(*) thus comes back as bigint (Int64), where SQL Server gives
                ' int.
                kinds(i) = If(TypeOf sample Is Long OrElse TypeOf sample Is Integer, "int8", If(TypeOf sample Is Double, "float", "nvarchar"))
            End If
        Next
        w.Write(CByte(&H81))
        w.Write(CUShort(names.Count))
        For i As Integer = 0 To names.Count - 1
            w.Write(0)
            w.Write(CUShort(1))
            WriteTypeInfo(w, kinds(i))
            WriteBVarChar(w, names(i))
        Next
        For Each values As Object() In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To values.Length - 1
                WriteValue(w, kinds(i), values(i))
            Next
        Next
        Return rows.Count
    End Function

    ' The TDS kind of a declared SQL type; Nothing where no type is declared.
    Private Shared Function KindOf(declared As String) As String
        Dim t As String = If(declared, "").ToLowerInvariant()
        If t = "" Then Return Nothing
        If t.StartsWith("bigint") OrElse t.StartsWith("integer") Then Return "int8"
        If t.StartsWith("int") Then Return "int4"
        If t.StartsWith("smallint") Then Return "int2"
        If t.StartsWith("tinyint") Then Return "int1"
        If t.StartsWith("bit") Then Return "bit"
        If t.Contains("money") Then Return "decimal4"
        If t.StartsWith("decimal") OrElse t.StartsWith("numeric") Then
            Dim m As Match = Regex.Match(t, ",\s*(\d+)")
            Return "decimal" & If(m.Success, m.Groups(1).Value, "0")
        End If
        If t.StartsWith("float") OrElse t.StartsWith("real") OrElse t.StartsWith("double") Then Return "float"
        If t.Contains("date") OrElse t.Contains("time") Then Return "datetime"
        Return "nvarchar"
    End Function

    Private Shared Sub WriteTypeInfo(w As BinaryWriter, kind As String)
        Select Case kind
            Case "int8", "int4", "int2", "int1"
                w.Write(CByte(&H26))
                w.Write(CByte(IntSize(kind)))
            Case "bit" : w.Write(New Byte() {&H68, 1})
            Case "float" : w.Write(New Byte() {&H6D, 8})
            Case "datetime" : w.Write(New Byte() {&H6F, 8})
            Case "nvarchar"
                w.Write(CByte(&HE7))
                w.Write(CUShort(8000))
                w.Write(Collation)
            Case Else
                w.Write(New Byte() {&H6A, 17, 38, CByte(DecimalScale(kind))})
        End Select
    End Sub

    Private Shared Function IntSize(kind As String) As Integer
        Return CInt(kind.Substring(3))
    End Function

    Private Shared Function DecimalScale(kind As String) As Integer
        Return CInt(kind.Substring(7))
    End Function

    Private Shared Sub WriteValue(w As BinaryWriter, kind As String, value As Object)
        If value Is Nothing Then
            If kind = "nvarchar" Then w.Write(CUShort(&HFFFF)) Else w.Write(CByte(0))
            Return
        End If
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Select Case kind
            Case "int8" : w.Write(CByte(8)) : w.Write(Convert.ToInt64(value, inv))
            Case "int4" : w.Write(CByte(4)) : w.Write(Convert.ToInt32(value, inv))
            Case "int2" : w.Write(CByte(2)) : w.Write(Convert.ToInt16(value, inv))
            Case "int1" : w.Write(CByte(1)) : w.Write(Convert.ToByte(value, inv))
            Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(Convert.ToBoolean(value, inv), 1, 0)))
            Case "float" : w.Write(CByte(8)) : w.Write(Convert.ToDouble(value, inv))
            Case "datetime"
                Dim d As Date = If(TypeOf value Is Date, CDate(value), Date.Parse(value.ToString(), inv))
                Dim since As TimeSpan = d - New Date(1900, 1, 1)
                w.Write(CByte(8))
                w.Write(CInt(Math.Floor(since.TotalDays)))
                w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            Case "nvarchar"
                Dim bytes() As Byte = Encoding.Unicode.GetBytes(If(TypeOf value Is Date, DateText(CDate(value)), Convert.ToString(value, inv)))
                w.Write(CUShort(bytes.Length))
                w.Write(bytes)
            Case Else
                Dim scale As Integer = DecimalScale(kind)
                ' Math.Round rounds halves to even, so 2.345 read from a decimal(10,2) column
                ' gives 2.34, where SQL Server rounds halves away from zero on storing and gives
                ' 2.35.
                Dim d As Decimal = Math.Round(Convert.ToDecimal(value, inv), scale)
                Dim whole As Decimal = Math.Abs(d) * CDec(Math.Pow(10, scale))
                Dim bits() As Integer = Decimal.GetBits(Decimal.Truncate(whole))
                w.Write(CByte(17))
                w.Write(CByte(If(d < 0, 0, 1)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
        End Select
    End Sub

End Class

' Reads the client's TDS messages: little-endian numbers, UCS-2 text and typed RPC values.
Friend Class TdsReader

    Private ReadOnly data() As Byte
    Public Position As Integer

    Public Sub New(data() As Byte)
        Me.data = data
    End Sub

    Public Sub SkipAllHeaders()
        Position = BitConverter.ToInt32(data, 0)
    End Sub

    Public Function ReadByte() As Integer
        Position += 1
        Return data(Position - 1)
    End Function

    Public Function ReadUInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Public Function ReadInt32() As Integer
        Position += 4
        Return BitConverter.ToInt32(data, Position - 4)
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Dim bytes(count - 1) As Byte
        Array.Copy(data, Position, bytes, 0, count)
        Position += count
        Return bytes
    End Function

    Public Function ReadChars(count As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(count * 2))
    End Function

    ' TYPE_INFO then the value, for the types that SqlClient sends as RPC parameters.
    Public Function ReadValue() As Object
        Dim type As Integer = ReadByte()
        Select Case type
            Case &H26
                ReadByte()
                Dim bytes() As Byte = ReadBytes(ReadByte())
                Select Case bytes.Length
                    Case 0 : Return Nothing
                    Case 1 : Return CLng(bytes(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(bytes, 0))
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &H68
                ReadByte()
                Dim bytes() As Byte = ReadBytes(ReadByte())
                If bytes.Length = 0 Then Return Nothing
                Return bytes(0) <> 0
            Case &H6A, &H6C
                ReadByte() : ReadByte()
                Dim scale As Integer = ReadByte()
                Dim length As Integer = ReadByte()
                If length = 0 Then Return Nothing
                Dim negative As Boolean = ReadByte() = 0
                Dim bytes(15) As Byte
                Array.Copy(ReadBytes(length - 1), bytes, length - 1)
                Return New Decimal(BitConverter.ToInt32(bytes, 0), BitConverter.ToInt32(bytes, 4), BitConverter.ToInt32(bytes, 8), negative, CByte(scale))
            Case &H6E
                ReadByte()
                Dim length As Integer = ReadByte()
                If length = 0 Then Return Nothing
                If length = 4 Then Return ReadInt32() / 10000D
                Dim high As Long = ReadInt32()
                Dim low As Long = CUInt(ReadInt32() And &HFFFFFFFFL)
                Return ((high << 32) Or low) / 10000D
            Case &H6D
                ReadByte()
                Dim bytes() As Byte = ReadBytes(ReadByte())
                If bytes.Length = 0 Then Return Nothing
                Return If(bytes.Length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
            Case &H6F
                ReadByte()
                Dim length As Integer = ReadByte()
                If length = 0 Then Return Nothing
                If length = 4 Then
                    Dim days As Integer = ReadUInt16()
                    Return New Date(1900, 1, 1).AddDays(days).AddMinutes(ReadUInt16())
                End If
                Dim day As Integer = ReadInt32()
                Dim ticks As Long = CUInt(ReadInt32() And &HFFFFFFFFL)
                Return New Date(1900, 1, 1).AddDays(day).AddMilliseconds(Math.Round(ticks / 0.3))
            Case &H28
                If ReadByte() = 0 Then Return Nothing
                Return New Date(1, 1, 1).AddDays(ReadByte() Or (ReadByte() << 8) Or (ReadByte() << 16))
            Case &HE7, &HEF, &HA7, &HAF
                Dim maxLength As Integer = ReadUInt16()
                ReadBytes(5)
                Dim bytes() As Byte = If(maxLength = &HFFFF, ReadPlp(), ReadShortBytes())
                If bytes Is Nothing Then Return Nothing
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(bytes), Encoding.GetEncoding(1252).GetString(bytes))
            Case &H63, &H23
                ReadInt32()
                ReadBytes(5)
                Dim pointer As Integer = ReadByte()
                If pointer = 0 Then Return Nothing
                ReadBytes(pointer + 8)
                Dim bytes() As Byte = ReadBytes(ReadInt32())
                Return If(type = &H63, Encoding.Unicode.GetString(bytes), Encoding.GetEncoding(1252).GetString(bytes))
            Case Else
                Throw New NotSupportedException("TDS type " & type.ToString("X2"))
        End Select
    End Function

    Private Function ReadShortBytes() As Byte()
        Dim length As Integer = ReadUInt16()
        If length = &HFFFF Then Return Nothing
        Return ReadBytes(length)
    End Function

    Private Function ReadPlp() As Byte()
        Dim total As Long = BitConverter.ToInt64(ReadBytes(8), 0)
        If total = -1 Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk As Integer = ReadInt32()
            If chunk = 0 Then Exit Do
            result.Write(ReadBytes(chunk), 0, chunk)
        Loop
        Return result.ToArray()
    End Function

End Class
