' Stand-in for Microsoft SQL Server: one client connection. It answers the TDS 7.4 requests that
' System.Data.SqlClient sends (PRELOGIN, LOGIN7, SQL batches, RPC sp_executesql, transaction
' manager requests, attention) and runs the statements on its own SQLite connection.
Imports System.Globalization
Imports System.Text.RegularExpressions

Friend Class TdsSession
    Implements IDisposable

    ''' <summary>
    ''' This size is used whatever packet size the client asks for in LOGIN7, whereas SQL Server
    ''' agrees the size with the client.
    ''' </summary>
    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    Private Const CmdSelect As Integer = &HC1
    ' Latin1_General_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly DateBase As New DateTime(1, 1, 1)
    Private Shared ReadOnly DateTimeBase As New DateTime(1900, 1, 1)
    Private Shared transactionCounter As Long

    Private ReadOnly stream As Stream
    Private ReadOnly db As SqliteConnection
    Private transactionId As Long
    Private out As New MemoryStream()

    Public Sub New(stream As Stream)
        Me.stream = stream
        db = New SqliteConnection(ConnectionString)
        db.Open()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Public Sub Run()
        Do
            Dim status As Integer = 0
            Dim type As Integer
            Dim message = ReadMessage(type, status)
            If message Is Nothing Then Return
            ' A pooled connection's first request after reuse carries the reset bit until it is
            ' acknowledged.
            If (status And &H8) <> 0 Then
                ' On a reset request this only rolls back an open transaction, whereas SQL Server
                ' also resets the rest of the session's state, such as SET options and temporary
                ' tables.
                If transactionId <> 0 Then EndTransaction("ROLLBACK", 10)
                EnvChange(18, Bytes({}), Bytes({}))
            End If
            Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
            Select Case type
                Case &H12 : PreLogin()
                Case &H10 : Login()
                Case &H1 : SkipHeaders(r) : Batch(Encoding.Unicode.GetString(r.ReadBytes(message.Length - CInt(r.BaseStream.Position))))
                Case &H3 : SkipHeaders(r) : Rpc(r)
                Case &HE : SkipHeaders(r) : TransactionRequest(r)
                Case &H6 : Done(&HFD, DoneAttention, 0, 0)
                Case Else : Throw New IOException("unsupported TDS packet type " & type)
            End Select
            Send()
        Loop
    End Sub

    ' ---- Reading packets ----

    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            status = status Or header(1)
            Dim data = ReadExact(header(2) * 256 + header(3) - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        Do While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        Loop
        Return buffer
    End Function

    Private Shared Sub SkipHeaders(r As BinaryReader)
        r.BaseStream.Position = r.ReadUInt32()
    End Sub

    ' ---- Requests ----

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported: the session stays plain), INSTOPT, THREADID, MARS
        Dim options = {New Byte() {&HF, &H0, &H7, &HD0, &H0, &H0}, New Byte() {&H2}, New Byte() {&H0}, New Byte() {}, New Byte() {&H0}}
        Dim offset = options.Length * 5 + 1
        Dim w As New BinaryWriter(out)
        For i = 0 To options.Length - 1
            w.Write(CByte(i))
            WriteBigEndian(w, offset)
            WriteBigEndian(w, options(i).Length)
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            w.Write(o)
        Next
    End Sub

    ''' <summary>
    ''' Any LOGIN7 is accepted without reading its user, password or database, and the database is
    ''' always reported as SoltaBex, whereas SQL Server checks the login and opens the database
    ''' asked for.
    ''' </summary>
    Private Sub Login()
        EnvChange(1, Text("SoltaBex"), Text("master"))
        EnvChange(7, Bytes(Collation), Bytes({}))
        EnvChange(4, Text(PacketSize.ToString()), Text(PacketSize.ToString()))
        Dim ack As New MemoryStream()
        Dim w As New BinaryWriter(ack)
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, &H0, &H0, &H4})
        WriteBVarchar(w, "Microsoft SQL Server")
        w.Write(New Byte() {&HF, &H0, &H7, &HD0})
        Token(&HAD, ack.ToArray())
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Batch(sql As String)
        If Execute(sql, New List(Of SqliteParameter)(), &HFD) Then Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Rpc(r As BinaryReader)
        Dim nameLength = r.ReadUInt16()
        Dim procId = If(nameLength = &HFFFF, r.ReadUInt16(), -1)
        If nameLength <> &HFFFF Then r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of Object)
        Dim names As New List(Of String)
        Do While r.BaseStream.Position < r.BaseStream.Length
            names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
            r.ReadByte()
            values.Add(ReadValue(r))
        Loop
        ' Only procedure id 10, sp_executesql, is run here; SQL Server runs any stored procedure,
        ' whether it is given by name or by id.
        If procId <> 10 Then
            ErrorToken("Only sp_executesql is supported by the SQL Server stand-in.")
            Done(&HFE, DoneError, 0, 0)
            Return
        End If
        Dim parameters As New List(Of SqliteParameter)
        For i = 2 To values.Count - 1
            parameters.Add(New SqliteParameter(names(i), If(values(i), DBNull.Value)))
        Next
        If Execute(CStr(values(0)), parameters, &HFF) Then
            Token(&H79, BitConverter.GetBytes(0))
            Done(&HFE, 0, 0, 0)
        End If
    End Sub

    Private Sub TransactionRequest(r As BinaryReader)
        Select Case r.ReadUInt16()
            ' Only begin, commit and rollback do anything here. The isolation level and name in a
            ' begin request are ignored, and any other request type, such as a save point, only
            ' gets a DONE. SQL Server honours all of these.
            Case 5
                Run("BEGIN")
                transactionId = Threading.Interlocked.Increment(transactionCounter)
                EnvChange(8, Bytes(BitConverter.GetBytes(transactionId)), Bytes({}))
            Case 7 : EndTransaction("COMMIT", 9)
            Case 8 : EndTransaction("ROLLBACK", 10)
        End Select
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub EndTransaction(sql As String, envType As Byte)
        Try
            Run(sql)
        Catch ex As SqliteException
            ' SQLite has already ended a transaction that an error rolled back.
        End Try
        EnvChange(envType, Bytes({}), Bytes(BitConverter.GetBytes(transactionId)))
        transactionId = 0
    End Sub

    Private Sub Run(sql As String)
        Using cmd = db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- Running statements ----

    ''' <summary>
    ''' Runs the statements and writes their result sets and counts. False after an error, which
    ''' has been written with its closing DONE.
    ''' </summary>
    Private Function Execute(sql As String, parameters As List(Of SqliteParameter), doneToken As Byte) As Boolean
        ' An error ends the rest of the batch here, whereas SQL Server goes on with the next
        ' statement after a statement-level error such as a constraint violation.
        Try
            Using cmd = db.CreateCommand()
                cmd.CommandText = Rewrite(sql)
                cmd.Parameters.AddRange(parameters)
                Using reader = cmd.ExecuteReader()
                    ' -1 until a statement that writes has run, as SQLite counts them.
                    Dim counted = -1
                    Do
                        If reader.RecordsAffected > counted Then
                            Done(doneToken, DoneMore Or DoneCount, 0, reader.RecordsAffected - Math.Max(counted, 0))
                            counted = reader.RecordsAffected
                        End If
                        If reader.FieldCount > 0 Then ResultSet(reader, doneToken)
                    Loop While reader.NextResult()
                    If reader.RecordsAffected > counted Then Done(doneToken, DoneMore Or DoneCount, 0, reader.RecordsAffected - Math.Max(counted, 0))
                End Using
            End Using
            Return True
        Catch ex As SqliteException
            ErrorToken(ex.Message)
            Done(If(doneToken = &HFF, CByte(&HFE), doneToken), DoneError, 0, 0)
            Return False
        End Try
    End Function

    Private Sub ResultSet(reader As SqliteDataReader, doneToken As Byte)
        Dim rows As New List(Of Object())
        Do While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        Loop
        Dim schema = reader.GetSchemaTable()
        Dim types(reader.FieldCount - 1) As String
        Dim kinds(reader.FieldCount - 1) As String
        Dim scales(reader.FieldCount - 1) As Integer
        Dim meta As New MemoryStream()
        Dim w As New BinaryWriter(meta)
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared As String = Nothing
            Dim baseTable = TryCast(schema.Rows(i)("BaseTableName"), String)
            Dim baseColumn = TryCast(schema.Rows(i)("BaseColumnName"), String)
            If baseTable IsNot Nothing AndAlso baseColumn IsNot Nothing Then DeclaredTypes.TryGetValue(baseTable & "." & baseColumn, declared)
            ' A column with no declared table type, such as an expression, is typed from its first
            ' non-null value, and as INT when every value is null. SQL Server types such a column
            ' from the query itself.
            types(i) = If(declared, InferType(rows, i)).ToUpperInvariant()
            w.Write(0UI)
            ' Every column is flagged nullable and not identity, whatever its declaration, whereas
            ' SQL Server reports NOT NULL and identity columns as they are declared.
            w.Write(CUShort(1))
            WriteTypeInfo(w, types(i))
            kinds(i) = Kind(types(i))
            scales(i) = If(Sizes(types(i)).Length > 1, Sizes(types(i))(1), 0)
            WriteBVarchar(w, reader.GetName(i))
        Next
        Token(&H81, meta.ToArray())
        For Each row In rows
            Dim data As New MemoryStream()
            Dim rw As New BinaryWriter(data)
            For i = 0 To row.Length - 1
                WriteValue(rw, kinds(i), scales(i), row(i))
            Next
            Token(&HD1, data.ToArray())
        Next
        Done(doneToken, DoneMore Or DoneCount, CmdSelect, rows.Count)
    End Sub

    Private Shared Function InferType(rows As List(Of Object()), i As Integer) As String
        For Each row In rows
            Select Case True
                Case TypeOf row(i) Is Long : Return If(Math.Abs(CLng(row(i))) <= Integer.MaxValue, "INT", "BIGINT")
                Case TypeOf row(i) Is Double : Return "FLOAT"
                Case TypeOf row(i) Is Byte() : Return "VARBINARY"
                Case TypeOf row(i) Is String : Return "NVARCHAR"
            End Select
        Next
        Return "INT"
    End Function

    ' ---- Types ----

    Private Shared Function Kind(type As String) As String
        Dim name = Regex.Match(type, "^\s*(\w+)").Groups(1).Value
        Select Case name
            Case "INT", "INTEGER", "SMALLINT", "TINYINT" : Return "INT"
            Case "BIGINT", "BIT", "DATE", "NCHAR" : Return name
            Case "DECIMAL", "NUMERIC" : Return "DECIMAL"
            Case "FLOAT", "REAL", "DOUBLE" : Return "FLOAT"
            Case "DATETIME", "DATETIME2", "SMALLDATETIME" : Return "DATETIME"
            Case "VARBINARY", "BINARY", "BLOB", "IMAGE" : Return "VARBINARY"
            Case Else : Return "NVARCHAR"
        End Select
    End Function

    Private Shared Function Sizes(type As String) As Integer()
        Return Regex.Matches(type, "\d+").Cast(Of Match)().Select(Function(m) Integer.Parse(m.Value)).ToArray()
    End Function

    Private Shared Sub WriteTypeInfo(w As BinaryWriter, type As String)
        Dim s = Sizes(type)
        Select Case Kind(type)
            Case "INT" : w.Write(New Byte() {&H26, 4})
            Case "BIGINT" : w.Write(New Byte() {&H26, 8})
            Case "BIT" : w.Write(New Byte() {&H68, 1})
            Case "FLOAT" : w.Write(New Byte() {&H6D, 8})
            Case "DATE" : w.Write(CByte(&H28))
            Case "DATETIME" : w.Write(New Byte() {&H6F, 8})
            Case "DECIMAL" : w.Write(New Byte() {&H6A, 17, CByte(If(s.Length > 0, s(0), 18)), CByte(If(s.Length > 1, s(1), 0))})
            Case "VARBINARY"
                w.Write(CByte(&HA5))
                w.Write(CUShort(8000))
            Case Else
                w.Write(CByte(If(Kind(type) = "NCHAR", &HEF, &HE7)))
                w.Write(CUShort(If(s.Length > 0 AndAlso s(0) <= 4000, s(0) * 2, 8000)))
                w.Write(Collation)
        End Select
    End Sub

    ''' <summary>Writes one row value of a column of that Kind (and decimal scale).</summary>
    Private Shared Sub WriteValue(w As BinaryWriter, kind As String, scale As Integer, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case kind
            Case "INT", "BIGINT", "BIT", "FLOAT", "DATE", "DATETIME", "DECIMAL"
                If isNull Then
                    w.Write(CByte(0))
                    Return
                End If
        End Select
        Select Case kind
            Case "INT"
                w.Write(CByte(4))
                w.Write(Convert.ToInt32(value, CultureInfo.InvariantCulture))
            Case "BIGINT"
                w.Write(CByte(8))
                w.Write(Convert.ToInt64(value, CultureInfo.InvariantCulture))
            Case "BIT"
                w.Write(CByte(1))
                w.Write(CByte(If(Convert.ToInt64(value, CultureInfo.InvariantCulture) <> 0, 1, 0)))
            Case "FLOAT"
                w.Write(CByte(8))
                w.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
            Case "DATE"
                Dim days = (ToDate(value).Date - DateBase).Days
                w.Write(New Byte() {3, CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte((days >> 16) And &HFF)})
            Case "DATETIME"
                Dim d = ToDate(value)
                w.Write(CByte(8))
                w.Write((d.Date - DateTimeBase).Days)
                w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
            Case "DECIMAL"
                Dim d = Convert.ToDecimal(value, CultureInfo.InvariantCulture)
                Dim bits = Decimal.GetBits(Decimal.Round(Math.Abs(d) * CDec(Math.Pow(10, scale)), 0))
                w.Write(CByte(17))
                w.Write(CByte(If(d < 0, 0, 1)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            Case "VARBINARY"
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    w.Write(CUShort(DirectCast(value, Byte()).Length))
                    w.Write(DirectCast(value, Byte()))
                End If
            Case Else
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                    w.Write(CUShort(bytes.Length))
                    w.Write(bytes)
                End If
        End Select
    End Sub

    Private Shared Function ToDate(value As Object) As DateTime
        Return DateTime.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Reads one RPC parameter's TYPE_INFO and value. Dates become ISO text, as SQLite keeps them:
    ''' a date as yyyy-MM-dd, so that it compares equal to the same date written as a literal.
    ''' </summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H6E ' INTN, BITN, FLTN, DATETIMN, MONEYN
                r.ReadByte()
                Dim len = r.ReadByte()
                Dim b = r.ReadBytes(len)
                If len = 0 Then Return Nothing
                Select Case type
                    Case &H26, &H68
                        Select Case len
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F
                        If len = 4 Then Return DateText(DateTimeBase.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                        Return DateText(DateTimeBase.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) / 0.3))
                    Case Else
                        Dim money = If(len = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                        Return money / 10000.0
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale = r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return Nothing
                Dim positive = r.ReadByte() = 1
                Dim b = r.ReadBytes(len - 1)
                Array.Resize(b, 12)
                Dim d As New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), Not positive, scale)
                ' DECIMAL and NUMERIC parameters reach SQLite as Double, so a value with no exact
                ' binary form, such as 0.1, is stored rounded. SQL Server keeps a decimal exact.
                Return CDbl(d)
            Case &H28 ' DATEN
                Dim len = r.ReadByte()
                If len = 0 Then Return Nothing
                Dim b = r.ReadBytes(3)
                Return DateText(DateBase.AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
            Case &H2A ' DATETIME2N
                Dim scale = r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return Nothing
                Dim b = r.ReadBytes(len)
                Array.Resize(b, 8)
                Dim timeLength = len - 3
                Dim time = BitConverter.ToInt64(b, 0) And ((1L << (timeLength * 8)) - 1)
                Dim days = b(timeLength) Or (CInt(b(timeLength + 1)) << 8) Or (CInt(b(timeLength + 2)) << 16)
                Return DateText(DateBase.AddDays(days).AddTicks(time * CLng(Math.Pow(10, 7 - scale))))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim b As Byte()
                If maxLength = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim len = r.ReadUInt16()
                    b = If(len = &HFFFF, Nothing, r.ReadBytes(len))
                End If
                If b Is Nothing Then Return Nothing
                If type = &HA5 OrElse type = &HAD Then Return b
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(b)
            Case &H63, &H23 ' NTEXT, TEXT
                r.ReadInt32() : r.ReadBytes(5)
                Dim len = r.ReadInt32()
                If len = -1 Then Return Nothing
                Return If(type = &H63, Encoding.Unicode, Encoding.Latin1).GetString(r.ReadBytes(len))
            Case Else
                Throw New IOException("unsupported parameter type " & type)
        End Select
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function DateText(d As DateTime) As String
        If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        Return d.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture).TrimEnd("."c)
    End Function

    ' ---- Writing tokens and packets ----

    Private Sub Token(type As Byte, body As Byte())
        out.WriteByte(type)
        If type <> &HD1 AndAlso type <> &H81 AndAlso type <> &H79 Then out.Write(BitConverter.GetBytes(CUShort(body.Length)), 0, 2)
        out.Write(body, 0, body.Length)
    End Sub

    Private Sub Done(type As Byte, status As Integer, command As Integer, count As Long)
        Dim body As New MemoryStream()
        Dim w As New BinaryWriter(body)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        out.WriteByte(type)
        out.Write(body.ToArray(), 0, 12)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Dim body As New MemoryStream()
        body.WriteByte(type)
        body.Write(newValue, 0, newValue.Length)
        body.Write(oldValue, 0, oldValue.Length)
        Token(&HE3, body.ToArray())
    End Sub

    Private Sub ErrorToken(message As String)
        Dim body As New MemoryStream()
        Dim w As New BinaryWriter(body)
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarchar(w, "SqlServer")
        WriteBVarchar(w, "")
        w.Write(1)
        Token(&HAA, body.ToArray())
    End Sub

    Private Shared Function Text(value As String) As Byte()
        Dim body As New MemoryStream()
        WriteBVarchar(New BinaryWriter(body), value)
        Return body.ToArray()
    End Function

    Private Shared Function Bytes(value As Byte()) As Byte()
        Dim result(value.Length) As Byte
        result(0) = CByte(value.Length)
        value.CopyTo(result, 1)
        Return result
    End Function

    Private Shared Sub WriteBVarchar(w As BinaryWriter, value As String)
        w.Write(CByte(value.Length))
        w.Write(Encoding.Unicode.GetBytes(value))
    End Sub

    Private Shared Sub WriteBigEndian(w As BinaryWriter, value As Integer)
        w.Write(CByte((value >> 8) And &HFF))
        w.Write(CByte(value And &HFF))
    End Sub

    Private Sub Send()
        Dim data = out.ToArray()
        out = New MemoryStream()
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim length = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + length >= data.Length
            Dim header = {CByte(4), CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), CByte(0), CByte(0), CByte(packetId And &HFF), CByte(0)}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, length)
            offset += length
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub
End Class
