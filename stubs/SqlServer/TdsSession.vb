' Part of the SQL Server stand-in: one client connection, from pre-login to the last request.

Public Class TdsSession
    Private Const PreLogin As Byte = &H12, Login7 As Byte = &H10, SqlBatch As Byte = &H1, Rpc As Byte = &H3,
        Attention As Byte = &H6, TabularResult As Byte = &H4
    Private Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10,
        DoneAttention As Integer = &H20
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Epoch As New DateTime(1900, 1, 1)

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly dataFolder As String
    Private ReadOnly schemaFolder As String
    Private connection As SqliteConnection
    Private ReadOnly declaredTypes As New Dictionary(Of String, String)

    Public Sub New(client As TcpClient, dataFolder As String, schemaFolder As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.dataFolder = dataFolder
        Me.schemaFolder = schemaFolder
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case PreLogin : Send(PreLoginResponse())
                    Case Login7 : Send(LoginResponse(message))
                    ' Only these five message types are answered; any other, such as a transaction
                    ' manager request, gets no reply at all, where SQL Server answers every
                    ' request.
                    Case SqlBatch : Send(Execute(Encoding.Unicode.GetString(message, HeadersLength(message), message.Length - HeadersLength(message)), New Dictionary(Of String, Object), False))
                    Case Rpc : Send(ExecuteRpc(message))
                    Case Attention : Send(Done(&HFD, DoneAttention, 0, 0))
                End Select
            Loop
        Catch ex As IOException
        Finally
            connection?.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    ''' <summary>
    ''' Reads one message, joining its packets, or returns Nothing when the client has gone.
    ''' </summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim offset = 0
        While offset < buffer.Length
            Dim count = stream.Read(buffer, offset, buffer.Length - offset)
            If count = 0 Then Return False
            offset += count
        End While
        Return True
    End Function

    ''' <summary>
    ''' Sends a tabular result in packets of at most 4096 bytes, the smallest size a client accepts.
    ''' </summary>
    Private Sub Send(payload As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim size = Math.Min(4088, payload.Length - offset)
            Dim last = offset + size = payload.Length
            Dim length = size + 8
            stream.Write({TabularResult, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And 255), 0, 0, CByte(packetId And 255), 0}, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----

    Private Shared Function PreLoginResponse() As Byte()
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT (instance matches) and MARS (off).
        Dim data As Byte() = {16, 0, 0, 0, 0, 0, 2, 0, 0}
        Dim w As New BinaryWriter(New MemoryStream)
        Dim offsets() = {0, 6, 7, 8}, lengths() = {6, 1, 1, 1}, tokens() = {0, 1, 2, 4}
        For i = 0 To 3
            w.Write(CByte(tokens(i)))
            w.Write(CByte(0)) : w.Write(CByte(21 + offsets(i)))
            w.Write(CByte(0)) : w.Write(CByte(lengths(i)))
        Next
        w.Write(CByte(&HFF))
        w.Write(data)
        Return ToBytes(w)
    End Function

    Private Function LoginResponse(login As Byte()) As Byte()
        ' The login's user name and password are never read, and any database name is accepted, a
        ' missing one becoming a new SQLite file in Open; SQL Server checks the credentials and
        ' refuses a login to a database that does not exist.
        Dim database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        Open(database)

        Dim w As New BinaryWriter(New MemoryStream)
        WriteEnvChange(w, 1, UnicodeBVarChar(database), UnicodeBVarChar("master"))
        WriteEnvChange(w, 7, {CByte(Collation.Length)}.Concat(Collation).ToArray(), {0})
        ' The packet size is always reported as 4096, whatever the login asked for, and Send never
        ' uses more; SQL Server grants the size the client requests within its limits.
        WriteEnvChange(w, 4, UnicodeBVarChar("4096"), UnicodeBVarChar("4096"))
        Dim program = UnicodeBVarChar("SQL Server stand-in")
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + program.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(program)
        w.Write(New Byte() {16, 0, 0, 0})
        w.Write(Done(&HFD, 0, 0, 0))
        Return ToBytes(w)
    End Function

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    ''' <summary>
    ''' Opens the database's SQLite file; a new one gets its tables from the schema.
    ''' </summary>
    Private Sub Open(database As String)
        connection = New SqliteConnection("Data Source=" & Path.Combine(dataFolder, database & ".db"))
        connection.Open()
        connection.CreateFunction("SCOPE_IDENTITY", Function() SQLitePCL.raw.sqlite3_last_insert_rowid(connection.Handle))
        Dim schema = Path.Combine(schemaFolder, database & ".sql")
        Using count = connection.CreateCommand()
            count.CommandText = "SELECT count(*) FROM sqlite_master"
            If CLng(count.ExecuteScalar()) = 0 AndAlso File.Exists(schema) Then
                ' An IDENTITY key becomes SQLite's INTEGER PRIMARY KEY, which numbers new rows itself.
                count.CommandText = Regex.Replace(File.ReadAllText(schema), "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)", "INTEGER", RegexOptions.IgnoreCase)
                count.ExecuteNonQuery()
            End If
        End Using

        ' The columns' declared types, with the scale of their decimals, which results follow.
        Using columns = connection.CreateCommand()
            columns.CommandText = "SELECT c.name, c.type FROM sqlite_master t, pragma_table_info(t.name) c WHERE t.type = 'table'"
            Using reader = columns.ExecuteReader()
                While reader.Read()
                    declaredTypes(reader.GetString(0)) = reader.GetString(1)
                End While
            End Using
        End Using
    End Sub

    ' ---- requests ----

    Private Shared Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ''' <summary>
    ''' An sp_executesql call: the statement, the parameter declarations, then the parameters.
    ''' </summary>
    Private Function ExecuteRpc(message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = HeadersLength(message)
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of Object), names As New List(Of String)
        While r.BaseStream.Position < message.Length
            names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
            r.ReadByte()
            values.Add(ReadValue(r))
        End While
        Dim parameters As New Dictionary(Of String, Object)
        For i = 2 To names.Count - 1
            parameters(names(i)) = values(i)
        Next
        Return Execute(CStr(values(0)), parameters, True)
    End Function

    ''' <summary>
    ''' Reads a parameter's TYPE_INFO and value, for the types that SqlClient sends.
    ''' </summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim bytes = r.ReadBytes(length)
                Select Case type
                    Case &H6D : Return If(length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                    Case &H6F
                        Dim days = If(length = 4, BitConverter.ToUInt16(bytes, 0), BitConverter.ToInt32(bytes, 0))
                        Dim time = If(length = 4, BitConverter.ToUInt16(bytes, 2) * 60000.0, BitConverter.ToUInt32(bytes, 4) / 0.3)
                        Return Epoch.AddDays(days).AddMilliseconds(Math.Round(time))
                    Case Else : Return If(length = 8, BitConverter.ToInt64(bytes, 0), If(length = 4, BitConverter.ToInt32(bytes, 0), CLng(If(length = 2, BitConverter.ToInt16(bytes, 0), bytes(0)))))
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                r.ReadBytes(length - 1).CopyTo(magnitude, 0)
                Dim value As New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale)
                ' A decimal parameter reaches SQLite as a Double, so digits beyond a Double's
                ' precision are lost, where SQL Server keeps the exact decimal value.
                Return CDbl(value)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim text = If(type >= &HE7, Encoding.Unicode, Encoding.Latin1)
                If maxLength = &HFFFF Then Return ReadPartiallyLengthPrefixed(r, text)
                Dim length = r.ReadUInt16()
                Return If(length = &HFFFF, DBNull.Value, CObj(text.GetString(r.ReadBytes(length))))
            Case &H63, &H23 ' NTEXT, TEXT
                r.ReadInt32()
                r.ReadBytes(5)
                Dim length = r.ReadInt32()
                If length = -1 Then Return DBNull.Value
                Return If(type = &H63, Encoding.Unicode, Encoding.Latin1).GetString(r.ReadBytes(length))
        End Select
        ' Other parameter types, such as binary data or uniqueidentifier, are refused here, though
        ' SQL Server accepts them.
        Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
    End Function

    Private Shared Function ReadPartiallyLengthPrefixed(r As BinaryReader, text As Encoding) As Object
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
        Dim data As New MemoryStream
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Return text.GetString(data.ToArray())
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ''' <summary>
    ''' Runs each statement of a batch in turn and answers with its rows or its row count.
    ''' </summary>
    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object), inProcedure As Boolean) As Byte()
        Dim w As New BinaryWriter(New MemoryStream)
        Dim doneToken As Byte = If(inProcedure, &HFF, &HFD)
        Try
            For Each statement In SplitStatements(sql)
                Using command = connection.CreateCommand()
                    command.CommandText = statement
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Dim rows = WriteRows(w, reader)
                            w.Write(Done(doneToken, DoneMore Or DoneCount, &HC1, rows))
                        Else
                            w.Write(Done(doneToken, DoneMore Or DoneCount, CommandToken(statement), reader.RecordsAffected))
                        End If
                    End Using
                End Using
            Next
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is FormatException
            WriteError(w, ex.Message)
            w.Write(Done(&HFD, DoneError, 0, 0))
            Return ToBytes(w)
        End Try
        If inProcedure Then
            w.Write(CByte(&H79)) : w.Write(0)
            w.Write(Done(&HFE, 0, 0, 0))
        Else
            w.Write(Done(&HFD, 0, 0, 0))
        End If
        Return ToBytes(w)
    End Function

    ''' <summary>
    ''' Splits a batch at the semicolons that stand outside quotes and brackets.
    ''' </summary>
    Private Shared Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0
        Dim closing As Char = Nothing
        For i = 0 To sql.Length - 1
            Dim c = sql(i)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        statements.Add(sql.Substring(start))
        Return statements.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    Private Shared Function CommandToken(statement As String) As Integer
        Select Case statement.Trim().Split(" "c, ChrW(13), ChrW(10))(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    ' ---- results ----

    Private Enum Kind
        Int
        DateTime
        [Decimal]
        Float
        Text
    End Enum

    ''' <summary>
    ''' Writes the column metadata and every row; the TDS type follows the column's declared type.
    ''' </summary>
    Private Function WriteRows(w As BinaryWriter, reader As SqliteDataReader) As Integer
        Dim kinds(reader.FieldCount - 1) As Kind, scales(reader.FieldCount - 1) As Byte
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared = If(declaredTypes.GetValueOrDefault(reader.GetName(i)), reader.GetDataTypeName(i)).ToUpperInvariant()
            Dim scale = Regex.Match(declared, "\(\s*\d+\s*,\s*(\d+)\s*\)")
            kinds(i) = If(declared.Contains("INT"), Kind.Int, If(declared.Contains("DATE"), Kind.DateTime,
                If(declared.StartsWith("DEC") OrElse declared.StartsWith("NUMERIC"), Kind.Decimal,
                If(declared.Contains("REAL") OrElse declared.Contains("FLOA"), Kind.Float, Kind.Text))))
            scales(i) = If(scale.Success, CByte(scale.Groups(1).Value), CByte(0))
            w.Write(0)
            w.Write(CUShort(1))
            Select Case kinds(i)
                ' Every integer column, bigint and tinyint included, is sent as a 4-byte int, and
                ' every column that is not a number or date is sent as nvarchar of at most 8000
                ' bytes, where SQL Server sends each column's own type and length.
                Case Kind.Int : w.Write(New Byte() {&H26, 4})
                Case Kind.DateTime : w.Write(New Byte() {&H6F, 8})
                ' Decimals always carry precision 38 with only the declared scale taken over; SQL
                ' Server sends the column's declared precision.
                Case Kind.Decimal : w.Write(New Byte() {&H6A, 17, 38, scales(i)})
                Case Kind.Float : w.Write(New Byte() {&H6D, 8})
                Case Kind.Text : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            End Select
            w.Write(UnicodeBVarChar(reader.GetName(i)))
        Next

        Dim rows = 0
        While reader.Read()
            rows += 1
            w.Write(CByte(&HD1))
            For i = 0 To reader.FieldCount - 1
                Dim isNull = reader.IsDBNull(i)
                Select Case kinds(i)
                    Case Kind.Int
                        w.Write(CByte(If(isNull, 0, 4)))
                        If Not isNull Then w.Write(CInt(reader.GetInt64(i)))
                    Case Kind.DateTime
                        w.Write(CByte(If(isNull, 0, 8)))
                        If Not isNull Then
                            Dim value = reader.GetDateTime(i)
                            w.Write(CInt((value.Date - Epoch).TotalDays))
                            w.Write(CUInt(Math.Round(value.TimeOfDay.TotalMilliseconds * 0.3)))
                        End If
                    Case Kind.Decimal
                        w.Write(CByte(If(isNull, 0, 17)))
                        If Not isNull Then
                            Dim value = Math.Round(Convert.ToDecimal(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture), scales(i))
                            Dim magnitude = Decimal.Truncate(Math.Abs(value) * CDec(Math.Pow(10, scales(i))))
                            Dim bits = Decimal.GetBits(magnitude)
                            w.Write(CByte(If(value < 0, 0, 1)))
                            w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                        End If
                    Case Kind.Float
                        w.Write(CByte(If(isNull, 0, 8)))
                        If Not isNull Then w.Write(reader.GetDouble(i))
                    Case Kind.Text
                        If isNull Then
                            w.Write(CUShort(&HFFFF))
                        Else
                            Dim bytes = Encoding.Unicode.GetBytes(reader.GetString(i))
                            w.Write(CUShort(bytes.Length))
                            w.Write(bytes)
                        End If
                End Select
            Next
        End While
        Return rows
    End Function

    Private Shared Sub WriteError(w As BinaryWriter, message As String)
        Dim text = Encoding.Unicode.GetBytes(message)
        Dim server = UnicodeBVarChar("stand-in")
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + server.Length + 1 + 4))
        ' Every error carries number 50000, state 1 and severity 16 with SQLite's message, where
        ' SQL Server sends each error's own number and severity.
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(text)
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Function Done(token As Byte, status As Integer, command As Integer, count As Long) As Byte()
        Dim w As New BinaryWriter(New MemoryStream)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        Return ToBytes(w)
    End Function

    Private Shared Function UnicodeBVarChar(text As String) As Byte()
        Return {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

    Private Shared Function ToBytes(w As BinaryWriter) As Byte()
        w.Flush()
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function
End Class
