' A stand-in for SQL Server that hands each stored-procedure call on to MariaDB.
' It speaks just enough TDS 7.4 for LANTADEX.API.SQL.Result through Mono's SqlClient:
' PRELOGIN, LOGIN7 and RPC calls of sp_N(@UserId, @ObjId OUTPUT, @ObjXml OUTPUT).
' Usage: mono SqlServer.exe <listen port> "<MariaDB connection string>"

Module Program

    ' The MariaDB connection string given on the command line.
    Private ConnString As String

    ' Collation sent with NVARCHAR columns (Latin1_General_CI_AS).
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub Main(args As String())
        ConnString = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        Do
            ' One thread per client connection.
            Dim t As New Threading.Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start(listener.AcceptTcpClient())
        Loop
    End Sub

    ' Answers the messages of one connection, one after another, until it closes.
    Private Sub Serve(state As Object)
        Using client As TcpClient = DirectCast(state, TcpClient)
            Try
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim msg As Byte() = ReadMessage(stream, type)
                    If msg Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : Send(stream, PreloginAnswer())
                        Case &H10 : Send(stream, LoginAnswer())
                        Case &H3 : Send(stream, RpcAnswer(msg))
                        Case Else : Exit Do ' not handled: close the connection
                    End Select
                Loop
            Catch ex As Exception
                ' The client went away; the connection is closed.
            End Try
        End Using
    End Sub

    ' Reads one message (all its packets); Nothing once the client has closed.
    ' The reset-connection status bit (0x08) needs no answer and is ignored.
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header, 8) Then Return Nothing
            type = header(0)
            Dim length As Integer = CInt(header(2)) * 256 + header(3) - 8
            Dim data(length - 1) As Byte
            If Not ReadFully(stream, data, length) Then Return Nothing
            body.Write(data, 0, length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(stream As Stream, buffer As Byte(), count As Integer) As Boolean
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        End While
        Return True
    End Function

    ' Sends one answer as packets of type 0x04, at most 4096 bytes each, ids from 1.
    Private Sub Send(stream As Stream, body As Byte())
        Const MaxData As Integer = 4096 - 8
        Dim offset As Integer = 0
        Dim id As Integer = 1
        Do
            Dim size As Integer = Math.Min(MaxData, body.Length - offset)
            Dim last As Boolean = offset + size >= body.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(body, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' PRELOGIN answer: option table (token, big-endian offset and length), 0xFF, then the data:
    ' VERSION 15.0.2000, ENCRYPTION 2 (not supported), INSTOPT 0, THREADID empty, MARS 0.
    Private Function PreloginAnswer() As Byte()
        Return New Byte() {
            0, 0, 26, 0, 6,
            1, 0, 32, 0, 1,
            2, 0, 33, 0, 1,
            3, 0, 34, 0, 0,
            4, 0, 34, 0, 1,
            &HFF,
            15, 0, &H7, &HD0, 0, 0,
            2,
            0,
            0}
    End Function

    ' LOGIN7 answer: LOGINACK for TDS 7.4, then DONE. Credentials are not checked.
    Private Function LoginAnswer() As Byte()
        Dim ms As New MemoryStream()
        Dim w As New BinaryWriter(ms)
        Dim prog As String = "SqlServer"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1))                       ' interface: T-SQL
        w.Write(New Byte() {&H74, 0, 0, 4})     ' TDS 7.4
        WriteBVarChar(w, prog)
        w.Write(New Byte() {15, 0, &H7, &HD0})  ' program version
        WriteDone(w, &HFD, 0, 0, 0)
        Return ms.ToArray()
    End Function

    ' Answers one RPC message; any failure becomes an ERROR token and DONEPROC with the error bit.
    Private Function RpcAnswer(msg As Byte()) As Byte()
        Dim ms As New MemoryStream()
        Try
            CallProcedure(msg, New BinaryWriter(ms))
        Catch ex As Exception
            ms = New MemoryStream()
            Dim w As New BinaryWriter(ms)
            Dim number As Integer = 50000
            If TypeOf ex Is MySqlConnector.MySqlException Then number = DirectCast(ex, MySqlConnector.MySqlException).Number
            WriteError(w, number, ex.Message)
            WriteDone(w, &HFE, 2, 0, 0)
        End Try
        Return ms.ToArray()
    End Function

    ' Reads the RPC (procedure name and parameters), runs the procedure on MariaDB and writes
    ' its result sets, return status, output values and DONEPROC.
    Private Sub CallProcedure(msg As Byte(), w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.ReadBytes(r.ReadInt32() - 4)          ' ALL_HEADERS
        Dim procName As String = ReadUsVarChar(r)
        r.ReadUInt16()                          ' option flags
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim ordinals As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = ReadBVarChar(r)
            r.ReadByte()                        ' status (output or not)
            ordinals(name) = ordinals.Count
            values(name) = ReadValue(r)
        End While

        Dim objId As Object = DBNull.Value
        Dim objXml As Object = DBNull.Value
        Using db As New MySqlConnector.MySqlConnection(ConnString)
            db.Open()
            Using cmd As New MySqlConnector.MySqlCommand("SET @o = @ObjId, @x = @ObjXml", db)
                cmd.Parameters.AddWithValue("@ObjId", ValueOf(values, "@ObjId"))
                cmd.Parameters.AddWithValue("@ObjXml", ValueOf(values, "@ObjXml"))
                cmd.ExecuteNonQuery()
            End Using
            Dim callText As String = "CALL `" & procName.Replace("`", "``") & "`(@UserId, @o, @x)"
            Using cmd As New MySqlConnector.MySqlCommand(callText, db)
                cmd.Parameters.AddWithValue("@UserId", ValueOf(values, "@UserId"))
                Using reader As MySqlConnector.MySqlDataReader = cmd.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then WriteResultSet(w, reader)
                    Loop While reader.NextResult()
                End Using
            End Using
            Using cmd As New MySqlConnector.MySqlCommand("SELECT @o, @x", db)
                Using reader As MySqlConnector.MySqlDataReader = cmd.ExecuteReader()
                    reader.Read()
                    objId = reader.GetValue(0)
                    objXml = reader.GetValue(1)
                End Using
            End Using
        End Using

        w.Write(CByte(&H79))                    ' RETURNSTATUS 0
        w.Write(0)
        If ordinals.ContainsKey("@ObjId") Then WriteReturnValue(w, ordinals("@ObjId"), "@ObjId", 4, objId)
        If ordinals.ContainsKey("@ObjXml") Then WriteReturnValue(w, ordinals("@ObjXml"), "@ObjXml", 0, objXml)
        WriteDone(w, &HFE, 0, 0, 0)             ' DONEPROC
    End Sub

    Private Function ValueOf(values As Dictionary(Of String, Object), name As String) As Object
        If values.ContainsKey(name) Then Return values(name)
        Return DBNull.Value
    End Function

    ' Reads one parameter's TYPE_INFO and value: INTN or XML only.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26                           ' INTN
                r.ReadByte()                    ' maximum length
                Select Case r.ReadByte()        ' actual length, 0 for NULL
                    Case 0 : Return DBNull.Value
                    Case 1 : Return r.ReadByte()
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HF1                           ' XML: no schema, then PLP UTF-16LE with a BOM
                r.ReadByte()
                Dim bytes As Byte() = ReadPlp(r)
                If bytes Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(bytes).TrimStart(ChrW(&HFEFF))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & Hex(type) & " is not supported.")
        End Select
    End Function

    ' PLP value: total length (all ones for NULL), then chunks up to a zero-length one.
    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Function ReadBVarChar(r As BinaryReader) As String
        Return Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
    End Function

    Private Function ReadUsVarChar(r As BinaryReader) As String
        Return Encoding.Unicode.GetString(r.ReadBytes(r.ReadUInt16() * 2))
    End Function

    ' One result set: COLMETADATA, a ROW per row, DONEINPROC with the row count.
    Private Sub WriteResultSet(w As BinaryWriter, reader As MySqlConnector.MySqlDataReader)
        Dim n As Integer = reader.FieldCount
        Dim sizes(n - 1) As Integer
        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i As Integer = 0 To n - 1
            sizes(i) = IntSize(reader.GetFieldType(i))
            w.Write(0UI)                        ' user type
            w.Write(CUShort(1))                 ' flags: nullable
            WriteTypeInfo(w, sizes(i))
            WriteBVarChar(w, reader.GetName(i))
        Next
        Dim rows As Long = 0
        While reader.Read()
            Dim row(n - 1) As Object
            reader.GetValues(row)
            w.Write(CByte(&HD1))
            For i As Integer = 0 To n - 1
                WriteValue(w, sizes(i), row(i))
            Next
            rows += 1
        End While
        WriteDone(w, &HFF, &H11, &HC1, rows)    ' DONEINPROC: more follows, count valid, SELECT
    End Sub

    ' 4 or 8 for integer columns (sent as INTN), 0 for the rest (sent as NVARCHAR(MAX)).
    Private Function IntSize(t As Type) As Integer
        If t Is GetType(Long) OrElse t Is GetType(UInteger) Then Return 8
        If t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(UShort) OrElse
           t Is GetType(Byte) OrElse t Is GetType(SByte) OrElse t Is GetType(Boolean) Then Return 4
        Return 0
    End Function

    Private Sub WriteTypeInfo(w As BinaryWriter, size As Integer)
        If size > 0 Then
            w.Write(CByte(&H26))
            w.Write(CByte(size))
        Else
            w.Write(CByte(&HE7))
            w.Write(CUShort(&HFFFF))            ' MAX: the value is PLP
            w.Write(Collation)
        End If
    End Sub

    ' A value as INTN (size 4 or 8) or as PLP UTF-16LE text (size 0); NULL either way.
    Private Sub WriteValue(w As BinaryWriter, size As Integer, v As Object)
        If size = 0 Then
            WritePlp(w, If(IsDBNull(v), Nothing, Encoding.Unicode.GetBytes(Text(v))))
        ElseIf IsDBNull(v) Then
            w.Write(CByte(0))
        ElseIf size = 4 Then
            w.Write(CByte(4))
            w.Write(Convert.ToInt32(v))
        Else
            w.Write(CByte(8))
            w.Write(Convert.ToInt64(v))
        End If
    End Sub

    Private Function Text(v As Object) As String
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    ' PLP: total length (all ones for NULL), one chunk, zero terminator.
    Private Sub WritePlp(w As BinaryWriter, bytes As Byte())
        If bytes Is Nothing Then
            w.Write(&HFFFFFFFFFFFFFFFFUL)
            Return
        End If
        w.Write(CULng(bytes.Length))
        If bytes.Length > 0 Then
            w.Write(bytes.Length)
            w.Write(bytes)
        End If
        w.Write(0)
    End Sub

    ' RETURNVALUE for an output parameter: INTN 4 (size 4) or XML without schema (size 0).
    Private Sub WriteReturnValue(w As BinaryWriter, ordinal As Integer, name As String, size As Integer, v As Object)
        w.Write(CByte(&HAC))
        w.Write(CUShort(ordinal))
        WriteBVarChar(w, name)
        w.Write(CByte(1))                       ' status: output parameter
        w.Write(0UI)                            ' user type
        w.Write(CUShort(1))                     ' flags: nullable
        If size > 0 Then
            WriteTypeInfo(w, size)
        Else
            w.Write(CByte(&HF1))
            w.Write(CByte(0))                   ' no XML schema
        End If
        WriteValue(w, size, v)
    End Sub

    ' ERROR token, class 16, with the message text.
    Private Sub WriteError(w As BinaryWriter, number As Integer, message As String)
        Dim server As String = "SqlServer"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))                       ' state
        w.Write(CByte(16))                      ' class
        WriteUsVarChar(w, message)
        WriteBVarChar(w, server)
        WriteBVarChar(w, "")                    ' procedure
        w.Write(1)                              ' line number
    End Sub

    ' DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).
    Private Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, curCmd As Integer, rows As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(curCmd))
        w.Write(rows)
    End Sub

    Private Sub WriteBVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub WriteUsVarChar(w As BinaryWriter, s As String)
        w.Write(CUShort(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

End Module
