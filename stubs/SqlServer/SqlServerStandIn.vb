' Stand-in for Microsoft SQL Server, which can't be had here: speaks as much TDS on 127.0.0.1 as
' System.Data.SqlClient needs for the library (PRELOGIN without encryption, LOGIN7, SQL batches, RPC for
' sp_executesql and stored procedures) and hands the SQL to SqlEngine.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class SqlServerStandIn
    Private Const PacketSize As Integer = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1 (code page 1252), case-insensitive
    Private Shared ReadOnly Ansi As Encoding = CodePagesEncodingProvider.Instance.GetEncoding(1252)
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private ReadOnly _engine As SqlEngine
    Private ReadOnly _listener As TcpListener

    ''' <summary>Loads src/Database/WIC.sql into the database (in memory, or the SQLite file given).</summary>
    Public Sub New(port As Integer, Optional database As String = ":memory:")
        _engine = New SqlEngine(database)
        _engine.RunScript(Path.Combine(AppContext.BaseDirectory, "WIC.sql"))
        _listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub RunScript(path As String)
        _engine.RunScript(path)
    End Sub

    Public Sub Start()
        _listener.Start()
        Dim acceptor As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client = _listener.AcceptTcpClient()
                Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                session.Start()
            Loop
        Catch ex As SocketException
            ' Stop closed the listener.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim response As New MemoryStream
                    Dim w As New BinaryWriter(response, Encoding.Unicode)
                    Select Case type
                        Case &H12 : WritePreLoginResponse(w)
                        Case &H10 : WriteLoginResponse(w)
                        Case &H1 : Respond(w, Sub(o) RunBatch(o, message), &HFD)
                        Case &H3 : Respond(w, Sub(o) RunRpc(o, message), &HFE)
                        ' Other message types get an error reply here, including the attention
                        ' message that cancels a request, whereas SQL Server answers an attention
                        ' by stopping the request and acknowledging it.
                        Case Else : Respond(w, Sub(o) Throw New NotSupportedException($"TDS message type {type} is not supported."), &HFD)
                    End Select
                    WritePackets(stream, response.ToArray())
                Loop
            Catch ex As IOException
                ' The client closed the connection.
            End Try
        End Using
    End Sub

    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, data) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Shared Function ReadFully(stream As Stream, buffer As Byte()) As Boolean
        Dim offset = 0
        While offset < buffer.Length
            Dim count = stream.Read(buffer, offset, buffer.Length - offset)
            If count = 0 Then Return False
            offset += count
        End While
        Return True
    End Function

    Private Shared Sub WritePackets(stream As Stream, payload As Byte())
        Dim offset = 0
        Dim packetId As Byte = 1
        Do
            Dim length = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + length = payload.Length
            Dim total = length + 8
            stream.Write(New Byte() {4, If(last, 1, 0), total >> 8, total And &HFF, 0, 0, packetId, 0}, 0, 8)
            stream.Write(payload, offset, length)
            offset += length
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ''' <summary>Writes the tokens that the action writes, or an ERROR and a DONE token when it fails.</summary>
    Private Shared Sub Respond(w As BinaryWriter, action As Action(Of BinaryWriter), doneToken As Byte)
        Dim tokens As New MemoryStream
        Try
            action(New BinaryWriter(tokens, Encoding.Unicode))
            w.Write(tokens.ToArray())
        Catch ex As Exception
            Dim message = ex.Message
            Dim info As New MemoryStream
            Dim e As New BinaryWriter(info, Encoding.Unicode)
            ' Every failure is sent as error 50000, state 1, severity 16, so SqlException.Number
            ' is 50000 here for all errors, whereas SQL Server gives each error its own number.
            e.Write(50000) : e.Write(CByte(1)) : e.Write(CByte(16))
            e.Write(CUShort(message.Length)) : e.Write(message.ToCharArray())
            WriteBVarchar(e, "SqlServerStandIn") : WriteBVarchar(e, "") : e.Write(1)
            w.Write(CByte(&HAA)) : w.Write(CUShort(info.Length)) : w.Write(info.ToArray())
            WriteDone(w, doneToken, &H2, 0, 0)
        End Try
    End Sub

    Private Shared Sub WritePreLoginResponse(w As BinaryWriter)
        ' VERSION (15.0) and ENCRYPTION NOT_SUP: the login and all that follows go unencrypted.
        w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF})
        w.Write(New Byte() {15, 0, 0, 0, 0, 0, 2})
    End Sub

    Private Shared Sub WriteLoginResponse(w As BinaryWriter)
        ' Any login is accepted without checking its user or password, and the database is always
        ' reported as WIC whatever the login asked for, unlike SQL Server.
        WriteEnvChange(w, 1, "WIC", "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + Collation.Length)) : w.Write(CByte(7))
        w.Write(CByte(Collation.Length)) : w.Write(Collation) : w.Write(CByte(0))
        WriteEnvChange(w, 4, PacketSize.ToString(), PacketSize.ToString())
        Dim name = "SqlServerStandIn"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + name.Length * 2))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarchar(w, name) : w.Write(New Byte() {15, 0, 0, 0})
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2)) : w.Write(type)
        WriteBVarchar(w, newValue) : WriteBVarchar(w, oldValue)
    End Sub

    Private Shared Sub WriteBVarchar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length)) : w.Write(text.ToCharArray())
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(command)) : w.Write(count)
    End Sub

    ''' <summary>Runs a SQL batch: its text follows the ALL_HEADERS.</summary>
    Private Sub RunBatch(w As BinaryWriter, message As Byte())
        Dim start = HeadersLength(message)
        WriteResults(w, _engine.Execute(Encoding.Unicode.GetString(message, start, message.Length - start), New Dictionary(Of String, Object)), &HFD)
    End Sub

    ''' <summary>Runs an RPC request: sp_executesql (by name or by its ID, 10) or a stored procedure.</summary>
    Private Sub RunRpc(w As BinaryWriter, message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = HeadersLength(message)
        Dim nameLength = r.ReadUInt16()
        ' A procedure ID other than 10 becomes the name "?" and fails as an unknown procedure,
        ' whereas SQL Server also runs sp_prepare, sp_execute and its other special procedures by
        ' ID.
        Dim name = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLength)))
        r.ReadUInt16()
        Dim values As New List(Of ParameterValue)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim parameter As New ParameterValue With {.Name = New String(r.ReadChars(r.ReadByte()))}
            parameter.IsDefault = (r.ReadByte() And 2) = 2
            parameter.Value = ReadValue(r)
            values.Add(parameter)
        End While
        If name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' The second value holds the parameter definitions and is skipped, so declared types
            ' are not applied and OUTPUT parameters are never sent back, unlike in SQL Server.
            WriteResults(w, _engine.Execute(CStr(values(0).Value), values.Skip(2).ToDictionary(Function(v) v.Name, Function(v) v.Value)), &HFF)
        Else
            WriteResults(w, _engine.ExecuteProcedure(name, values), &HFF)
        End If
        ' The return status is always 0 here, whereas SQL Server sends the value that the
        ' procedure returns.
        w.Write(CByte(&H79)) : w.Write(0)
        WriteDone(w, &HFE, 0, 0, 0)
    End Sub

    ''' <summary>Reads a parameter's TYPE_INFO and value into the form that SqlEngine stores.</summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H24, &H26, &H68, &H6F, &H2B   ' uniqueidentifier, int types, bit, datetime, datetimeoffset
                Dim scale = r.ReadByte()
                Dim data = r.ReadBytes(r.ReadByte())
                If data.Length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H24 : Return New Guid(data).ToString()
                    Case &H26
                        Select Case data.Length
                            Case 1 : Return CLng(data(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                        End Select
                        Return BitConverter.ToInt64(data, 0)
                    Case &H68 : Return CLng(data(0))
                    Case &H6F
                        Return SqlEngine.DateTimeText(BaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(BitConverter.ToUInt32(data, 4) * 10 / 3))
                    Case Else
                        Dim n = data.Length
                        Dim time = 0L
                        For i = n - 6 To 0 Step -1
                            time = time * 256 + data(i)
                        Next
                        Dim utc = DateTime.MinValue.AddDays(data(n - 5) + data(n - 4) * 256 + data(n - 3) * 65536).AddTicks(time * CLng(10 ^ (7 - scale)))
                        Return SqlEngine.DateTimeOffsetText(New DateTimeOffset(utc, TimeSpan.Zero).ToOffset(TimeSpan.FromMinutes(BitConverter.ToInt16(data, n - 2))))
                End Select
            Case &HA7, &HAF, &HE7   ' varchar, char, nvarchar
                r.ReadUInt16() : r.ReadBytes(5)
                Dim length = r.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return If(type = &HE7, Encoding.Unicode, Ansi).GetString(r.ReadBytes(length))
        End Select
        ' Parameters of other types, such as decimal, float, money or varbinary, are refused here,
        ' though SQL Server accepts them.
        Throw New NotSupportedException($"TDS data type 0x{type:X2} is not supported.")
    End Function

    ''' <summary>Writes each statement's result set and its DONE (or DONEINPROC) token; INSERT, UPDATE and DELETE carry their row count.</summary>
    Private Shared Sub WriteResults(w As BinaryWriter, results As List(Of StatementResult), doneToken As Byte)
        For i = 0 To results.Count - 1
            Dim result = results(i)
            If result.ColumnNames IsNot Nothing Then
                w.Write(CByte(&H81)) : w.Write(CUShort(result.ColumnNames.Length))
                For c = 0 To result.ColumnNames.Length - 1
                    w.Write(0) : w.Write(CUShort(1))
                    WriteTypeInfo(w, result.ColumnTypes(c))
                    WriteBVarchar(w, result.ColumnNames(c))
                Next
                For Each row In result.Rows
                    w.Write(CByte(&HD1))
                    For c = 0 To row.Length - 1
                        WriteValue(w, result.ColumnTypes(c), row(c))
                    Next
                Next
            End If
            Dim command = Array.IndexOf({"SELECT", "", "INSERT", "DELETE", "UPDATE"}, result.Verb)
            Dim counted = command >= 2
            Dim more = doneToken = &HFF OrElse i < results.Count - 1
            WriteDone(w, doneToken, If(more, 1, 0) Or If(counted, &H10, 0), If(command < 0, 0, &HC1 + command), If(counted, result.RecordsAffected, 0))
        Next
        If results.Count = 0 AndAlso doneToken = &HFD Then WriteDone(w, doneToken, 0, 0, 0)
    End Sub

    Private Shared Function IntegerSize(type As String) As Integer
        Return Array.IndexOf({"bit", "tinyint", "smallint", "", "int", "", "", "", "integer"}, type)
    End Function

    Private Shared Sub WriteTypeInfo(w As BinaryWriter, type As String)
        Select Case type
            Case "uniqueidentifier" : w.Write(New Byte() {&H24, 16})
            Case "datetime" : w.Write(New Byte() {&H6F, 8})
            Case "datetimeoffset" : w.Write(New Byte() {&H2B, 7})
            Case "bit" : w.Write(New Byte() {&H68, 1})
            Case "tinyint", "smallint", "int", "integer" : w.Write(New Byte() {&H26, CByte(IntegerSize(type))})
            Case "char", "varchar" : w.Write(CByte(&HA7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            ' Columns of any other type are described as nvarchar here, whereas SQL Server
            ' describes each column by its own type.
            Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
        End Select
    End Sub

    Private Shared Sub WriteValue(w As BinaryWriter, type As String, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case type
            Case "uniqueidentifier", "datetime", "datetimeoffset", "bit", "tinyint", "smallint", "int", "integer"
                If isNull Then w.Write(CByte(0)) : Return
                Dim data As Byte()
                Select Case type
                    Case "uniqueidentifier" : data = Guid.Parse(CStr(value)).ToByteArray()
                    Case "datetime"
                        Dim d = SqlEngine.ParseDate(SqlEngine.DateTimeText(SqlEngine.ParseDate(CStr(value)).DateTime)).DateTime
                        data = BitConverter.GetBytes(CInt((d.Date - BaseDate).TotalDays)).Concat(BitConverter.GetBytes(CUInt(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0)))).ToArray()
                    Case "datetimeoffset"
                        Dim d = SqlEngine.ParseDate(CStr(value))
                        Dim utc = d.UtcDateTime
                        data = BitConverter.GetBytes(utc.TimeOfDay.Ticks).Take(5).Concat(BitConverter.GetBytes(CInt((utc.Date - DateTime.MinValue).TotalDays)).Take(3)).Concat(BitConverter.GetBytes(CShort(d.Offset.TotalMinutes))).ToArray()
                    Case Else
                        data = BitConverter.GetBytes(CLng(value)).Take(Math.Max(IntegerSize(type), 1)).ToArray()
                End Select
                w.Write(CByte(data.Length)) : w.Write(data)
            Case Else
                If isNull Then w.Write(CUShort(&HFFFF)) : Return
                Dim data = If(type = "char" OrElse type = "varchar", Ansi, Encoding.Unicode).GetBytes(CStr(value))
                w.Write(CUShort(data.Length)) : w.Write(data)
        End Select
    End Sub
End Class
