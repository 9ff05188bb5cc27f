' Part of the SQL Server stand-in: one client connection, in TDS 7.4 as System.Data.SqlClient speaks it.
' It answers PRELOGIN (no encryption), LOGIN7, SQL batches and sp_executesql RPC calls, and runs their SQL on SQLite.
Class TdsSession

    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10
    Private Const TokenDone As Byte = &HFD, TokenDoneProc As Byte = &HFE, TokenDoneInProc As Byte = &HFF

    ' SQL_Latin1_General_CP1_CI_AS: varchar, char and text values travel in code page 1252.
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly CodePage As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private db As SqliteConnection

    Sub New(client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                Select Case type
                    Case 18 : Send(Prelogin())
                    Case 16 : Send(Login(message))
                    Case 1 : Send(Batch(message))
                    Case 3 : Send(Rpc(message))
                    ' SQL Server also serves other message types, such as an attention request
                    ' that cancels a running batch. Here any type other than these four ends the
                    ' connection.
                    Case Else : Throw New InvalidDataException("TDS message type " & type & " is not served")
                End Select
            Loop
        Catch ex As EndOfStreamException
        Catch ex As Exception
            Console.Error.WriteLine("connection closed: " & ex.Message)
        Finally
            db?.Dispose()
            client.Close()
        End Try
    End Sub

    ' A message is one or more packets; the last one has the end-of-message bit. The reset-connection bits need nothing here.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header, 0, header.Length)
            type = header(0)
            Dim payload((CInt(header(2)) << 8 Or header(3)) - 9) As Byte
            stream.ReadExactly(payload, 0, payload.Length)
            message.Write(payload, 0, payload.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    ' Sends a reply as tabular-result packets no larger than the packet size agreed at login.
    Private Sub Send(body As Byte())
        Dim offset = 0, id = 1
        Do
            Dim size = Math.Min(packetSize - 8, body.Length - offset)
            Dim last = offset + size = body.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, 1, 0)
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(body, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            id += 1
            If last Then Return
        Loop
    End Sub

    Private Function Prelogin() As Byte()
        ' VERSION, ENCRYPTION (2: not supported), INSTOPT, MARS
        Dim options As Byte() = {0, 1, 2, 4}
        ' The reply always declares encryption not supported. A client that requires encryption
        ' therefore cannot connect, whereas SQL Server can offer TLS.
        Dim values As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim out As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            out.Write({options(i), CByte(offset >> 8), CByte(offset And &HFF), CByte(0), CByte(values(i).Length)}, 0, 5)
            offset += values(i).Length
        Next
        out.WriteByte(&HFF)
        For Each value In values
            out.Write(value, 0, value.Length)
        Next
        Return out.ToArray()
    End Function

    Private Function Login(message As Byte()) As Byte()
        packetSize = BitConverter.ToInt32(message, 8)
        Dim offset = BitConverter.ToUInt16(message, 68), length = BitConverter.ToUInt16(message, 70)
        Dim database = Encoding.Unicode.GetString(message, offset, length * 2)
        If database = "" Then database = "master"
        db = OpenDatabase(database)
        Dim out As New TdsWriter()
        Dim change As New TdsWriter()
        change.Write(CByte(1)) : change.BVarChar(database) : change.BVarChar("")
        out.Token(&HE3, change)
        change = New TdsWriter()
        change.Write(CByte(7)) : change.Write(CByte(Collation.Length)) : change.Write(Collation) : change.Write(CByte(0))
        out.Token(&HE3, change)
        change = New TdsWriter()
        change.Write(CByte(4)) : change.BVarChar(packetSize.ToString(CultureInfo.InvariantCulture)) : change.BVarChar("4096")
        out.Token(&HE3, change)
        Dim ack As New TdsWriter()
        ack.Write(CByte(1)) : ack.Write(New Byte() {&H74, 0, 0, 4}) : ack.BVarChar("SQL Server stand-in") : ack.Write(New Byte() {15, 0, 7, 208})
        out.Token(&HAD, ack)
        out.Done(TokenDone, 0, 0, 0)
        Return out.ToArray()
    End Function

    ' A SQL batch: ALL_HEADERS, then the SQL text.
    Private Function Batch(message As Byte()) As Byte()
        Dim headers = BitConverter.ToInt32(message, 0)
        Dim out As New TdsWriter()
        Dim ok = Execute(out, Encoding.Unicode.GetString(message, headers, message.Length - headers), New List(Of SqliteParameter), TokenDone)
        out.Done(TokenDone, If(ok, 0US, DoneError), 0, 0)
        Return out.ToArray()
    End Function

    ' RPC calls of sp_executesql: the statement, the declarations, then each named parameter.
    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = r.ReadInt32()
        Dim out As New TdsWriter()
        Do While r.BaseStream.Position < message.Length
            Dim nameLength = r.ReadUInt16()
            Dim procedure = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
            r.ReadUInt16()
            Dim values As New List(Of KeyValuePair(Of String, Object))
            Do While r.BaseStream.Position < message.Length AndAlso message(CInt(r.BaseStream.Position)) <> &HFF AndAlso message(CInt(r.BaseStream.Position)) <> &H80
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            Loop
            r.BaseStream.Position += 1
            Dim ok = False
            If procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim parameters = values.Skip(2).Select(Function(v) New SqliteParameter(v.Key, If(v.Value, DBNull.Value))).ToList()
                ok = Execute(out, CStr(values(0).Value), parameters, TokenDoneInProc)
            Else
                out.Error("Could not find stored procedure '" & procedure & "'.", 2812)
            End If
            out.Write(CByte(&H79)) : out.Write(0)
            out.Done(TokenDoneProc, If(ok, 0US, DoneError) Or If(r.BaseStream.Position < message.Length, DoneMore, 0US), 0, 0)
        Loop
        Return out.ToArray()
    End Function

    ' Runs the SQL on SQLite: each result set as COLMETADATA, ROW and DONE tokens, and the rows that INSERT, UPDATE
    ' and DELETE statements changed as DONE tokens with a count; a SELECT's rows are not counted.
    Private Function Execute(out As TdsWriter, sql As String, parameters As List(Of SqliteParameter), done As Byte) As Boolean
        Dim reported = -1
        Try
            Using command = db.CreateCommand()
                command.CommandText = sql
                command.Parameters.AddRange(parameters)
                Using reader = command.ExecuteReader()
                    Do
                        ReportChanges(out, reader, reported, done)
                        If reader.FieldCount > 0 Then WriteResult(out, reader, done)
                    Loop While reader.NextResult()
                    ReportChanges(out, reader, reported, done)
                End Using
            End Using
            Return True
        Catch ex As SqliteException
            out.Error(ex.Message, 50000 + ex.SqliteErrorCode)
            out.Done(done, DoneMore Or DoneError, 0, 0)
            Return False
        End Try
    End Function

    Private Sub ReportChanges(out As TdsWriter, reader As SqliteDataReader, ByRef reported As Integer, done As Byte)
        If reader.RecordsAffected < 0 OrElse reader.RecordsAffected = reported Then Return
        out.Done(done, DoneMore Or DoneCount, &HC3, reader.RecordsAffected - Math.Max(reported, 0))
        reported = reader.RecordsAffected
    End Sub

    Private Sub WriteResult(out As TdsWriter, reader As SqliteDataReader, done As Byte)
        Dim columns(reader.FieldCount - 1) As ColumnType
        out.Write(CByte(&H81))
        out.Write(CUShort(columns.Length))
        For i = 0 To columns.Length - 1
            columns(i) = New ColumnType(reader.GetDataTypeName(i))
            out.Write(0)
            out.Write(CUShort(1))
            columns(i).WriteTypeInfo(out)
            out.BVarChar(reader.GetName(i))
        Next
        While reader.Read()
            out.Write(CByte(&HD1))
            For i = 0 To columns.Length - 1
                columns(i).WriteValue(out, reader.GetValue(i))
            Next
        End While
        ' SQL Server ends a result set with a DONE token carrying DONE_COUNT and the row count
        ' (unless NOCOUNT is on). Here the count is 0 and the count flag is not set.
        out.Done(done, DoneMore, &HC1, 0)
    End Sub

    ' A parameter's TYPE_INFO and value, as a value for SQLite: integers, bits and whole decimals as Long,
    ' floats and other decimals as Double, datetime as text in one fixed form, strings as text; NULL as Nothing.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F
                r.ReadByte()
                Dim bytes = r.ReadBytes(r.ReadByte())
                If bytes.Length = 0 Then Return Nothing
                Select Case type
                    Case &H26
                        Return If(bytes.Length = 8, BitConverter.ToInt64(bytes, 0), If(bytes.Length = 4, BitConverter.ToInt32(bytes, 0), If(bytes.Length = 2, BitConverter.ToInt16(bytes, 0), CLng(bytes(0)))))
                    Case &H68
                        Return CLng(bytes(0))
                    Case &H6D
                        Return If(bytes.Length = 4, BitConverter.ToSingle(bytes, 0), BitConverter.ToDouble(bytes, 0))
                    Case Else
                        Dim value = If(bytes.Length = 4,
                            New SqlDateTime(BitConverter.ToUInt16(bytes, 0), BitConverter.ToUInt16(bytes, 2) * SqlDateTime.SQLTicksPerMinute),
                            New SqlDateTime(BitConverter.ToInt32(bytes, 0), BitConverter.ToInt32(bytes, 4)))
                        ' SQL Server keeps datetime parameters as dates, while here they reach
                        ' SQLite as text in the form of FormatDate.
                        Return ColumnType.FormatDate(value.Value)
                End Select
            Case &H6A, &H6C
                r.ReadByte()
                Dim precision = r.ReadByte(), scale = r.ReadByte(), length = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim positive = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                r.ReadBytes(length - 1).CopyTo(magnitude, 0)
                Dim value = New SqlDecimal(precision, scale, positive, BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), BitConverter.ToInt32(magnitude, 12)).Value
                If value = Decimal.Truncate(value) AndAlso Math.Abs(value) <= Long.MaxValue Then Return CLng(value)
                Return CDbl(value)
            Case &HA7, &HAF, &HE7, &HEF
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim length = r.ReadUInt16()
                    bytes = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If bytes Is Nothing Then Return Nothing
                Return If(type >= &HE7, Encoding.Unicode, CodePage).GetString(bytes)
            Case &H23, &H63
                r.ReadInt32()
                r.ReadBytes(5)
                Dim length = r.ReadInt32()
                If length = -1 Then Return Nothing
                Return If(type = &H63, Encoding.Unicode, CodePage).GetString(r.ReadBytes(length))
            Case Else
                Throw New InvalidDataException("TDS parameter type " & type & " is not served")
        End Select
    End Function

    ' A (max) value in chunks: its total length (all ones for NULL), then chunks, each with its length, to a zero length.
    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

End Class

' The TDS type of a result column, taken from the column's declared type in SQLite.
Class ColumnType

    Private ReadOnly name As String
    Private ReadOnly precision As Byte = 18, scale As Byte = 0

    Sub New(declared As String)
        Dim parts = declared.ToLowerInvariant().Split("("c, ","c, ")"c)
        name = parts(0).Trim()
        If (name = "decimal" OrElse name = "numeric") AndAlso parts.Length > 2 Then
            precision = Byte.Parse(parts(1))
            scale = Byte.Parse(parts(2))
        End If
    End Sub

    Private ReadOnly Property Size As Byte
        Get
            Select Case name
                Case "int", "smallint", "tinyint" : Return 4
                Case "bit" : Return 1
                Case "bigint", "integer", "float", "real", "datetime", "smalldatetime", "date" : Return 8
                Case "decimal", "numeric" : Return If(precision < 10, 5, If(precision < 20, 9, If(precision < 29, 13, 17)))
                Case Else : Return 0
            End Select
        End Get
    End Property

    Private ReadOnly Property TypeId As Byte
        Get
            Select Case name
                Case "int", "smallint", "tinyint", "bigint", "integer" : Return &H26
                Case "bit" : Return &H68
                Case "float", "real" : Return &H6D
                Case "datetime", "smalldatetime", "date" : Return &H6F
                Case "decimal", "numeric" : Return &H6A
                ' SQL Server sends each column's declared type. Here char, varchar, text and every
                ' unlisted type arrive at the client as nvarchar(max).
                Case Else : Return &HE7
            End Select
        End Get
    End Property

    ' Strings of every declared kind go out as nvarchar(max), in chunks.
    Sub WriteTypeInfo(out As TdsWriter)
        out.Write(TypeId)
        If TypeId = &HE7 Then
            out.Write(UShort.MaxValue)
            out.Write(TdsSession.Collation)
            Return
        End If
        out.Write(Size)
        If TypeId = &H6A Then out.Write(precision) : out.Write(scale)
    End Sub

    Sub WriteValue(out As TdsWriter, value As Object)
        Dim invariant = CultureInfo.InvariantCulture
        If TypeId = &HE7 Then
            If value Is DBNull.Value Then out.Write(ULong.MaxValue) : Return
            Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(value, invariant))
            out.Write(CULng(bytes.Length))
            If bytes.Length > 0 Then out.Write(bytes.Length) : out.Write(bytes)
            out.Write(0)
            Return
        End If
        If value Is DBNull.Value Then out.Write(CByte(0)) : Return
        out.Write(Size)
        Select Case TypeId
            Case &H26
                If Size = 4 Then out.Write(Convert.ToInt32(value, invariant)) Else out.Write(Convert.ToInt64(value, invariant))
            Case &H68
                out.Write(CByte(If(Convert.ToDouble(value, invariant) <> 0, 1, 0)))
            Case &H6D
                out.Write(Convert.ToDouble(value, invariant))
            Case &H6F
                Dim time As New SqlDateTime(Convert.ToDateTime(value, invariant))
                out.Write(time.DayTicks)
                out.Write(time.TimeTicks)
            Case &H6A
                Dim number = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Convert.ToDecimal(value, invariant)), precision, scale)
                out.Write(CByte(If(number.IsPositive, 1, 0)))
                Dim magnitude = number.Data.SelectMany(Function(part) BitConverter.GetBytes(part)).ToArray()
                out.Write(magnitude, 0, Size - 1)
        End Select
    End Sub

    ' The one form in which datetime values are stored, so that a stored value compares equal to the same parameter.
    Shared Function FormatDate(value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

End Class

' Writes TDS tokens, little-endian.
Class TdsWriter
    Inherits BinaryWriter

    Sub New()
        MyBase.New(New MemoryStream(), Encoding.Unicode)
    End Sub

    Function ToArray() As Byte()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Sub BVarChar(text As String)
        Write(CByte(text.Length))
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Sub Token(type As Byte, body As TdsWriter)
        Dim bytes = body.ToArray()
        Write(type)
        Write(CUShort(bytes.Length))
        Write(bytes)
    End Sub

    Sub Done(token As Byte, status As UShort, command As UShort, count As Long)
        Write(token)
        Write(status)
        Write(command)
        Write(count)
    End Sub

    Sub [Error](message As String, number As Integer)
        Dim body As New TdsWriter()
        body.Write(number)
        body.Write(CByte(1))
        body.Write(CByte(16))
        body.Write(CUShort(message.Length))
        body.Write(Encoding.Unicode.GetBytes(message))
        body.BVarChar("SQL Server stand-in")
        body.BVarChar("")
        body.Write(1)
        Token(&HAA, body)
    End Sub

End Class
