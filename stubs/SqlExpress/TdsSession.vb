' Part of the SQL Server stand-in: one client connection, spoken to in TDS 7.4 (MS-TDS) without
' encryption. It answers PRELOGIN and LOGIN7, runs SQL batches and sp_executesql RPC calls on the
' catalog that the login names, and returns result sets typed as the seed script declares them.
Friend Class TdsSession

    Private Const PacketLimit As Integer = 4096
    Private Const SelectCommand As Short = &HC1
    Private Const DoneMore As Short = &H1, DoneError As Short = &H2, DoneCount As Short = &H10, DoneAttention As Short = &H20
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly m_client As TcpClient
    Private ReadOnly m_stream As NetworkStream
    Private m_catalog As Catalog
    Private m_reset As Boolean

    Friend Sub New(ByVal client As TcpClient)
        m_client = client
        m_stream = client.GetStream()
    End Sub

    Friend Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message() As Byte = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login(message))
                    Case &H1 : Send(Batch(message))
                    Case &H3 : Send(Rpc(message))
                    ' Attention is only acknowledged. Messages are read one after another, so the
                    ' batch it was meant to cancel has already run to its end, whereas SQL Server
                    ' stops the running request.
                    Case &H6 : Send(Done(&HFD, DoneAttention, 0, 0))
                    ' Transaction manager requests (type 14), which SqlClient sends for
                    ' BeginTransaction, fail here; SQL Server serves them.
                    Case Else : Send(Failure(&HFD, "TDS message type " & type & " is not supported here."))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            If m_catalog IsNot Nothing Then m_catalog.Close()
            m_client.Close()
        End Try
    End Sub

    ' Reads the packets of one message; Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header() As Byte = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            If message.Length = 0 AndAlso (header(1) And &H18) <> 0 Then m_reset = True
            Dim body() As Byte = ReadExactly(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And &H1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        Do While done < count
            Dim n As Integer = m_stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        Loop
        Return buffer
    End Function

    ' Sends a reply as packets of type 4 (tabular result).
    Private Sub Send(ByVal tokens As MemoryStream)
        Dim data() As Byte = tokens.ToArray()
        Dim offset As Integer = 0
        Dim id As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketLimit - 8, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) \ 256)
            packet(3) = CByte((size + 8) Mod 256)
            packet(6) = id
            Array.Copy(data, offset, packet, 8, size)
            m_stream.Write(packet, 0, packet.Length)
            offset += size
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function Prelogin() As MemoryStream
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then their data.
        Dim reply As New MemoryStream
        Dim w As New BinaryWriter(reply)
        Dim lengths() As Integer = {6, 1, 1, 4, 1}
        Dim offset As Integer = lengths.Length * 5 + 1
        For item As Integer = 0 To lengths.Length - 1
            w.Write(CByte(item))
            w.Write(CByte(offset \ 256)) : w.Write(CByte(offset Mod 256))
            w.Write(CByte(0)) : w.Write(CByte(lengths(item)))
            offset += lengths(item)
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {11, 0, 8, 52, 0, 0, 2, 0, 0, 0, 0, 0, 0})
        Return reply
    End Function

    Private Function Login(ByVal message() As Byte) As MemoryStream
        Dim packetSize As Integer = BitConverter.ToInt32(message, 8)
        ' Only the database name is read from the LOGIN7 record. The user name and password are
        ' never looked at, so any login reaches a seeded catalog, where SQL Server checks them.
        Dim database As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        Try
            m_catalog = New Catalog(database)
        Catch ex As Exception
            Return Failure(&HFD, ex.Message)
        End Try
        Dim reply As New MemoryStream
        Dim w As New BinaryWriter(reply)
        EnvChange(w, 1, database, "master")
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + Collation.Length))
        w.Write(CByte(7)) : w.Write(CByte(Collation.Length)) : w.Write(Collation) : w.Write(CByte(0))
        EnvChange(w, 2, "us_english", "")
        Dim name As String = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CShort(10 + name.Length * 2))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(w, name)
        w.Write(New Byte() {11, 0, 8, 52})
        ' The client's requested packet size is echoed as the new size, yet Send still cuts
        ' replies at PacketLimit; SQL Server sends packets of the size it reports.
        EnvChange(w, 4, packetSize.ToString(CultureInfo.InvariantCulture), PacketLimit.ToString(CultureInfo.InvariantCulture))
        WriteDone(w, &HFD, 0, 0, 0)
        Return reply
    End Function

    Private Shared Sub EnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + 2 * (newValue.Length + oldValue.Length)))
        w.Write(type)
        BVarChar(w, newValue)
        BVarChar(w, oldValue)
    End Sub

    Private Shared Sub BVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Function Batch(ByVal message() As Byte) As MemoryStream
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Return Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), Nothing, &HFD)
    End Function

    ' An RPC call of sp_executesql: @stmt, @params, then the parameters by name.
    Private Function Rpc(ByVal message() As Byte) As MemoryStream
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength As Integer = r.ReadUInt16()
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = "#" & r.ReadUInt16()
        Else
            procedure = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()
        ' Only sp_executesql, by name or by procedure id 10, is run; a call to any other stored
        ' procedure fails, where SQL Server would execute it.
        If procedure <> "#10" AndAlso String.Compare(procedure, "sp_executesql", True) <> 0 Then
            Return Failure(&HFE, "Only sp_executesql is served here, not " & procedure & ".")
        End If
        Dim statement As String = Nothing
        Dim parameters As New Dictionary(Of String, Object)
        Try
            Dim index As Integer = 0
            Do While r.BaseStream.Position < r.BaseStream.Length
                Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                Dim value As Object = ReadValue(r)
                ' The second parameter, the @params declaration text, is skipped. Values therefore
                ' reach SQLite as the type they arrived in, where SQL Server converts them to the
                ' declared types.
                If index = 0 Then
                    statement = CStr(value)
                ElseIf index > 1 Then
                    parameters(name) = value
                End If
                index += 1
            Loop
        Catch ex As NotSupportedException
            Return Failure(&HFE, ex.Message)
        End Try
        Return Execute(statement, parameters, &HFE)
    End Function

    ' One parameter value: its TYPE_INFO, then the value.
    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H6A, &H6C
                r.ReadByte()
                Dim scale As Byte = 0
                If type = &H6A OrElse type = &H6C Then r.ReadByte() : scale = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim b() As Byte = r.ReadBytes(length)
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return b(0)
                            Case 2 : Return BitConverter.ToInt16(b, 0)
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(length = 4, CObj(BitConverter.ToSingle(b, 0)), CObj(BitConverter.ToDouble(b, 0)))
                    Case &H6E
                        If length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return (CLng(BitConverter.ToInt32(b, 0)) << 32 Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F
                        If length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                    Case &H24 : Return New Guid(b)
                    Case Else
                        Dim bits(15) As Byte
                        Array.Copy(b, 1, bits, 0, Math.Min(12, length - 1))
                        Return New Decimal(BitConverter.ToInt32(bits, 0), BitConverter.ToInt32(bits, 4), BitConverter.ToInt32(bits, 8), b(0) = 0, scale)
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLength As Integer = r.ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then r.ReadBytes(5)
                Dim data() As Byte
                If maxLength = &HFFFF Then
                    data = ReadPartial(r)
                Else
                    Dim length As Integer = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                Return Text(type, data)
            Case &H63, &H23, &H22
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim length As Integer = r.ReadInt32()
                Return Text(type, If(length = -1, Nothing, r.ReadBytes(length)))
            Case Else
                ' Types outside these lists, such as date, time, datetime2 and table-valued
                ' parameters, fail the whole call here; SQL Server accepts them.
                Throw New NotSupportedException("Parameters of TDS type 0x" & Hex(type) & " are not supported here.")
        End Select
    End Function

    ' PLP (max) data: total length, then chunks up to a zero-length one.
    Private Shared Function ReadPartial(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function Text(ByVal type As Byte, ByVal data() As Byte) As Object
        If data Is Nothing Then Return Nothing
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Encoding.Latin1.GetString(data)
            Case Else : Return data
        End Select
    End Function

    ' Runs the statements and answers with their result sets and counts; doneToken is DONE (&HFD)
    ' for a batch and DONEPROC (&HFE) for an RPC call, whose statements end in DONEINPROC (&HFF).
    Private Function Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal doneToken As Byte) As MemoryStream
        Dim reply As New MemoryStream
        Dim w As New BinaryWriter(reply)
        If m_reset Then
            ' Only the reset acknowledgement is sent. The catalog connection carries on unchanged,
            ' while SQL Server clears the session state on a reset.
            w.Write(New Byte() {&HE3, 3, 0, 18, 0, 0})
            m_reset = False
        End If
        Dim statementDone As Byte = If(doneToken = &HFE, CByte(&HFF), CByte(&HFD))
        Dim results As New List(Of Catalog.Result)
        Dim failure As String = Nothing
        Try
            m_catalog.Run(sql, parameters, results)
        Catch ex As CatalogException
            failure = ex.Message
        End Try
        For Each result As Catalog.Result In results
            If result.IsQuery Then
                WriteResultSet(w, result)
                WriteDone(w, statementDone, DoneMore Or DoneCount, SelectCommand, result.Rows.Count)
            Else
                WriteDone(w, statementDone, DoneMore Or DoneCount, &HC3, result.Changes)
            End If
        Next
        If failure IsNot Nothing Then WriteError(w, failure)
        If doneToken = &HFE Then w.Write(CByte(&H79)) : w.Write(If(failure Is Nothing, 0, 1))
        WriteDone(w, doneToken, If(failure Is Nothing, 0S, DoneError), 0, 0)
        Return reply
    End Function

    Private Shared Function Failure(ByVal doneToken As Byte, ByVal message As String) As MemoryStream
        Dim reply As New MemoryStream
        Dim w As New BinaryWriter(reply)
        WriteError(w, message)
        WriteDone(w, doneToken, DoneError, 0, 0)
        Return reply
    End Function

    Private Shared Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        Dim server As String = "SQLEXPRESS"
        w.Write(CByte(&HAA)) : w.Write(CShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(w, server)
        BVarChar(w, "")
        w.Write(1)
    End Sub

    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As Short, ByVal command As Short, ByVal count As Long)
        w.Write(token) : w.Write(status) : w.Write(command) : w.Write(count)
    End Sub

    Private Shared Function Done(ByVal token As Byte, ByVal status As Short, ByVal command As Short, ByVal count As Long) As MemoryStream
        Dim reply As New MemoryStream
        WriteDone(New BinaryWriter(reply), token, status, command, count)
        Return reply
    End Function

    ' COLMETADATA, then a ROW token for each row.
    Private Shared Sub WriteResultSet(ByVal w As BinaryWriter, ByVal result As Catalog.Result)
        Dim columns As Integer = result.Names.Count
        Dim types(columns - 1) As SqlType
        For c As Integer = 0 To columns - 1
            types(c) = SqlType.Declared(result.DeclaredTypes(c), result.Rows, c)
        Next
        w.Write(CByte(&H81)) : w.Write(CShort(columns))
        For c As Integer = 0 To columns - 1
            w.Write(0) : w.Write(CShort(1))
            types(c).WriteInfo(w)
            BVarChar(w, result.Names(c))
        Next
        For Each row() As Object In result.Rows
            w.Write(CByte(&HD1))
            For c As Integer = 0 To columns - 1
                types(c).WriteValue(w, row(c))
            Next
        Next
    End Sub

    ''' <summary>The SQL Server type of a result column, from the type its table declares (or, for
    ''' an expression, from its values), with its TYPE_INFO and value encodings.</summary>
    Private Class SqlType
        Private m_token As Byte
        Private m_length As Byte
        Private m_precision As Byte = 38
        Private m_scale As Byte

        Friend Shared Function Declared(ByVal declaredType As String, ByVal rows As List(Of Object()), ByVal column As Integer) As SqlType
            Dim t As New SqlType
            Dim m As Match = Regex.Match(If(declaredType, "").ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+))?)?")
            Select Case m.Groups(1).Value
                Case "int", "integer" : t.m_token = &H26 : t.m_length = 4
                Case "smallint" : t.m_token = &H26 : t.m_length = 2
                Case "tinyint" : t.m_token = &H26 : t.m_length = 1
                Case "bigint" : t.m_token = &H26 : t.m_length = 8
                Case "bit" : t.m_token = &H68 : t.m_length = 1
                Case "money" : t.m_token = &H6E : t.m_length = 8
                Case "real" : t.m_token = &H6D : t.m_length = 4
                Case "float" : t.m_token = &H6D : t.m_length = 8
                Case "datetime" : t.m_token = &H6F : t.m_length = 8
                Case "uniqueidentifier" : t.m_token = &H24 : t.m_length = 16
                Case "decimal", "numeric"
                    t.m_token = &H6A : t.m_length = 17
                    If m.Groups(2).Success Then t.m_precision = CByte(m.Groups(2).Value)
                    If m.Groups(3).Success Then t.m_scale = CByte(m.Groups(3).Value)
                ' Every character type goes out as nvarchar with the fixed collation, where SQL
                ' Server describes varchar, char and text columns with their own types.
                Case "nvarchar", "nchar", "varchar", "char", "ntext", "text" : t.m_token = &HE7
                Case Else
                    ' A column with no recognised declared type, such as an expression, is typed
                    ' from its first non-null value. A Long gives bigint and a Double gives float;
                    ' anything else, or an all-null column, gives nvarchar. SQL Server types an
                    ' expression from the expression itself.
                    t.m_token = &HE7
                    For Each row() As Object In rows
                        If TypeOf row(column) Is Long Then
                            t.m_token = &H26 : t.m_length = 8
                        ElseIf TypeOf row(column) Is Double Then
                            t.m_token = &H6D : t.m_length = 8
                        End If
                        If row(column) IsNot Nothing Then Exit For
                    Next
            End Select
            Return t
        End Function

        Friend Sub WriteInfo(ByVal w As BinaryWriter)
            w.Write(m_token)
            If m_token = &HE7 Then
                w.Write(CShort(8000)) : w.Write(Collation)
            Else
                w.Write(m_length)
                If m_token = &H6A Then w.Write(m_precision) : w.Write(m_scale)
            End If
        End Sub

        Friend Sub WriteValue(ByVal w As BinaryWriter, ByVal value As Object)
            If value Is Nothing Then
                If m_token = &HE7 Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                Return
            End If
            Select Case m_token
                Case &HE7
                    Dim s() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                    w.Write(CUShort(s.Length)) : w.Write(s)
                    Return
                Case &H26
                    w.Write(m_length)
                    Dim n As Long = Convert.ToInt64(value, CultureInfo.InvariantCulture)
                    Select Case m_length
                        Case 1 : w.Write(CByte(n))
                        Case 2 : w.Write(CShort(n))
                        Case 4 : w.Write(CInt(n))
                        Case Else : w.Write(n)
                    End Select
                Case &H68
                    w.Write(m_length) : w.Write(Convert.ToInt64(value, CultureInfo.InvariantCulture) <> 0)
                Case &H6D
                    w.Write(m_length)
                    If m_length = 4 Then w.Write(Convert.ToSingle(value, CultureInfo.InvariantCulture)) Else w.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
                Case &H6E
                    Dim money As Long = CLng(Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture) * 10000D))
                    w.Write(m_length) : w.Write(CInt(money >> 32)) : w.Write(CUInt(money And &HFFFFFFFFL))
                Case &H6F
                    Dim d As Date = Date.Parse(CStr(value), CultureInfo.InvariantCulture)
                    w.Write(m_length) : w.Write(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Case &H24
                    w.Write(m_length) : w.Write(Guid.Parse(CStr(value)).ToByteArray())
                Case &H6A
                    Dim scaled As Decimal = Decimal.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture) * CDec(Math.Pow(10, m_scale)))
                    Dim bits() As Integer = Decimal.GetBits(scaled)
                    w.Write(m_length) : w.Write(If(scaled < 0, CByte(0), CByte(1)))
                    w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            End Select
        End Sub
    End Class

End Class
