' Part of the SQL Server stand-in: one client connection, spoken in TDS 7.4 without encryption.
' It answers prelogin and login, runs SQL batches and sp_executesql calls on SQLite, and begins,
' commits and rolls back transactions.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one client connection on its own thread: Run reads each TDS message, dispatches it by
''' packet type, and sends back as one message the tokens its handler wrote to a memory buffer.
''' Statements run through SqlTranslator on the session's own SQLite connection, under the
''' transaction kept in _transaction. Unlike SQL Server, any other packet type ends the session, an
''' attention included.
''' </summary>
Public Class TdsSession

    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As UShort = &H1US
    Private Const DoneError As UShort = &H2US
    Private Const DoneCount As UShort = &H10US
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _connection As SqliteConnection
    Private _transaction As SqliteTransaction
    Private _transactionId As Long

    Public Sub New(client As TcpClient, connectionString As String)
        _client = client
        _stream = client.GetStream()
        _connection = New SqliteConnection(connectionString)
    End Sub

    Public Sub Run()
        Try
            _connection.Open()
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Dim response As New BinaryWriter(New MemoryStream())
                Select Case type
                    Case &H12 : WritePrelogin(response)
                    Case &H10 : WriteLogin(response)
                    Case &H1 : RunBatch(Encoding.Unicode.GetString(message, AllHeadersLength(message), message.Length - AllHeadersLength(message)), Nothing, response, False)
                    Case &H3 : RunRpc(message, response)
                    Case &HE : RunTransactionRequest(message, response)
                    Case Else : Exit Do
                End Select
                SendMessage(CType(response.BaseStream, MemoryStream).ToArray())
            Loop
        Catch ex As IOException
        Finally
            _connection.Dispose()
            _client.Close()
        End Try
    End Sub

    ' --- packets ---

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim offset As Integer = 0
        While offset < buffer.Length
            Dim count As Integer = _stream.Read(buffer, offset, buffer.Length - offset)
            If count = 0 Then Return False
            offset += count
        End While
        Return True
    End Function

    Private Sub SendMessage(payload As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + length = payload.Length
            Dim header As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, packetId, 0}
            _stream.Write(header, 0, 8)
            _stream.Write(payload, offset, length)
            offset += length
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function AllHeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ' --- prelogin and login ---

    Private Shared Sub WritePrelogin(w As BinaryWriter)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, MARS (off): option headers, then their data.
        Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens As Byte() = {0, 1, 2, 4}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Write(tokens(i))
            WriteBigEndian(w, offset)
            WriteBigEndian(w, options(i).Length)
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each data As Byte() In options
            w.Write(data)
        Next
    End Sub

    Private Shared Sub WriteBigEndian(w As BinaryWriter, value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

    Private Shared Sub WriteLogin(w As BinaryWriter)
        ' Any login is taken. The collation (Latin1_General, code page 1252) is the one strings are sent in.
        WriteEnvChange(w, 7, New Byte() {9, 4, &HD0, 0, &H34}, New Byte() {})
        ' The packet size is fixed at 4096 and reported as both the new and the old value,
        ' whatever the client asked for; SQL Server negotiates it.
        WriteEnvChange(w, 4, Encoding.Unicode.GetBytes(PacketSize.ToString()), Encoding.Unicode.GetBytes(PacketSize.ToString()), True)
        Dim progName As Byte() = Encoding.Unicode.GetBytes("SqlServerStandIn")
        w.Write(CByte(&HAD))
        w.Write(CShort(1 + 4 + 1 + progName.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(CByte(progName.Length \ 2))
        w.Write(progName)
        w.Write(New Byte() {15, 0, 7, 208})
        WriteDone(w, 0, 0, 0)
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte(), Optional inCharacters As Boolean = False)
        Dim unit As Integer = If(inCharacters, 2, 1)
        w.Write(CByte(&HE3))
        w.Write(CShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(newValue.Length \ unit))
        w.Write(newValue)
        w.Write(CByte(oldValue.Length \ unit))
        w.Write(oldValue)
    End Sub

    ' --- transactions ---

    Private Sub RunTransactionRequest(message As Byte(), w As BinaryWriter)
        Dim request As Short = BitConverter.ToInt16(message, AllHeadersLength(message))
        Dim descriptor As Byte() = BitConverter.GetBytes(_transactionId)
        ' Only begin, commit and rollback act here; any other request, such as a save point, gets
        ' a bare DONE, where SQL Server carries it out.
        Select Case request
            Case 5
                _transaction = _connection.BeginTransaction()
                _transactionId += 1
                WriteEnvChange(w, 8, BitConverter.GetBytes(_transactionId), New Byte() {})
            Case 7
                _transaction.Commit()
                _transaction = Nothing
                WriteEnvChange(w, 9, New Byte() {}, descriptor)
            Case 8
                _transaction.Rollback()
                _transaction = Nothing
                WriteEnvChange(w, 10, New Byte() {}, descriptor)
        End Select
        WriteDone(w, 0, 0, 0)
    End Sub

    ' --- sp_executesql ---

    Private Sub RunRpc(message As Byte(), w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = AllHeadersLength(message)
        Dim nameLength As UShort = r.ReadUInt16()
        ' The procedure name or ID is skipped: every RPC runs as sp_executesql would, where SQL
        ' Server runs the named procedure.
        If nameLength = &HFFFFUS Then
            r.ReadUInt16()
        Else
            r.ReadBytes(nameLength * 2)
        End If
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        ' The statement, the parameters' declaration, then the parameters by name.
        RunBatch(CStr(values(0).Value), values.GetRange(2, values.Count - 2), w, True)
    End Sub

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F
                r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data As Byte() = r.ReadBytes(length)
                Select Case type
                    Case &H26 : Return If(length = 8, BitConverter.ToInt64(data, 0), CLng(BitConverter.ToInt32(data, 0)))
                    Case &H68 : Return CLng(data(0))
                    Case &H6D : Return CDbl(BitConverter.ToSingle(data, 0))
                    Case Else
                        Dim moment As Date = BaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddTicks(CLng(Math.Round(BitConverter.ToInt32(data, 4) * 10000000.0 / 300)))
                        Return moment.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
                End Select
            Case &HE7
                r.ReadBytes(7)
                Dim length As UShort = r.ReadUInt16()
                If length = &HFFFFUS Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(length))
            Case Else
                ' Parameters of any other type are refused here, though SQL Server accepts them.
                Throw New NotSupportedException(String.Format("TDS type 0x{0:X2} is not supported by the stand-in.", type))
        End Select
    End Function

    ' --- statements ---

    Private Sub RunBatch(batch As String, parameters As List(Of KeyValuePair(Of String, Object)), w As BinaryWriter, isRpc As Boolean)
        Dim doneToken As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        Try
            For Each statement As String In SqlTranslator.SplitStatements(batch)
                Using command As SqliteCommand = _connection.CreateCommand()
                    command.Transaction = _transaction
                    command.CommandText = SqlTranslator.Rewrite(statement)
                    If parameters IsNot Nothing Then
                        For Each parameter As KeyValuePair(Of String, Object) In parameters
                            ' A parameter is bound only if its name occurs in the statement, and
                            ' only by its value; the declared types are not used, unlike in SQL
                            ' Server.
                            If command.CommandText.Contains(parameter.Key, StringComparison.OrdinalIgnoreCase) Then
                                command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                            End If
                        Next
                    End If
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Dim code As UShort = SqlTranslator.CommandCode(statement)
                        If reader.FieldCount > 0 Then
                            WriteDone(w, DoneMore Or DoneCount, code, WriteResult(reader, w), doneToken)
                        Else
                            WriteDone(w, DoneMore Or If(code = 0, 0US, DoneCount), code, reader.RecordsAffected, doneToken)
                        End If
                    End Using
                End Using
            Next
        Catch ex As SqliteException
            WriteError(w, ex.Message)
            WriteDone(w, DoneError, 0, 0, If(isRpc, CByte(&HFE), CByte(&HFD)))
            Return
        End Try
        If isRpc Then
            w.Write(CByte(&H79))
            w.Write(0)
            WriteDone(w, 0, 0, 0, &HFE)
        Else
            WriteDone(w, 0, 0, 0)
        End If
    End Sub

    ' Column types come from the declared types of the schema: bigint, int, bit, real, datetime, nvarchar.
    Private Shared Function WriteResult(reader As SqliteDataReader, w As BinaryWriter) As Integer
        Dim types(reader.FieldCount - 1) As String
        w.Write(CByte(&H81))
        w.Write(CShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            types(i) = reader.GetDataTypeName(i).ToLowerInvariant()
            w.Write(0)
            ' Every column is sent as nullable, whatever the schema declares.
            w.Write(CShort(1))
            Select Case True
                Case types(i) = "int" : w.Write(New Byte() {&H26, 4})
                Case types(i) = "bigint", types(i) = "integer" : w.Write(New Byte() {&H26, 8})
                Case types(i) = "bit" : w.Write(New Byte() {&H68, 1})
                Case types(i) = "real" : w.Write(New Byte() {&H6D, 4})
                Case types(i) = "datetime" : w.Write(New Byte() {&H6F, 8})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CShort(8000))
                    w.Write(New Byte() {9, 4, &HD0, 0, &H34})
            End Select
            Dim name As Byte() = Encoding.Unicode.GetBytes(reader.GetName(i))
            w.Write(CByte(name.Length \ 2))
            w.Write(name)
        Next
        Dim rows As Integer = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim data As Byte() = If(reader.IsDBNull(i), Nothing, ValueBytes(reader, i, types(i)))
                Dim isText As Boolean = Array.IndexOf({"int", "bigint", "integer", "bit", "real", "datetime"}, types(i)) < 0
                If data Is Nothing Then
                    If isText Then w.Write(&HFFFFUS) Else w.Write(CByte(0))
                Else
                    If isText Then w.Write(CUShort(data.Length)) Else w.Write(CByte(data.Length))
                    w.Write(data)
                End If
            Next
            rows += 1
        End While
        Return rows
    End Function

    Private Shared Function ValueBytes(reader As SqliteDataReader, i As Integer, type As String) As Byte()
        Select Case type
            Case "int" : Return BitConverter.GetBytes(reader.GetInt32(i))
            Case "bigint", "integer" : Return BitConverter.GetBytes(reader.GetInt64(i))
            Case "bit" : Return New Byte() {If(reader.GetInt64(i) <> 0, CByte(1), CByte(0))}
            Case "real" : Return BitConverter.GetBytes(CSng(reader.GetDouble(i)))
            Case "datetime" : Return DateTimeBytes(Date.Parse(reader.GetString(i), CultureInfo.InvariantCulture))
            Case Else : Return Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i), CultureInfo.InvariantCulture))
        End Select
    End Function

    Private Shared Function DateTimeBytes(moment As Date) As Byte()
        Dim days As Integer = (moment.Date - BaseDate).Days
        Dim ticks As Integer = CInt(Math.Round(moment.TimeOfDay.Ticks * 300.0 / 10000000))
        If ticks = 300 * 86400 Then
            days += 1
            ticks = 0
        End If
        Dim data(7) As Byte
        BitConverter.GetBytes(days).CopyTo(data, 0)
        BitConverter.GetBytes(ticks).CopyTo(data, 4)
        Return data
    End Function

    Private Shared Sub WriteError(w As BinaryWriter, text As String)
        Dim message As Byte() = Encoding.Unicode.GetBytes(text)
        Dim server As Byte() = Encoding.Unicode.GetBytes("SqlServerStandIn")
        w.Write(CByte(&HAA))
        w.Write(CShort(4 + 1 + 1 + 2 + message.Length + 1 + server.Length + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CShort(message.Length \ 2))
        w.Write(message)
        w.Write(CByte(server.Length \ 2))
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, status As UShort, command As UShort, count As Long, Optional token As Byte = &HFD)
        w.Write(token)
        w.Write(status)
        w.Write(command)
        w.Write(count)
    End Sub

End Class
