' Stand-in for RenbeTro's registration server (SQL Server), for machines that have none.
' It listens on a loopback port and speaks as much TDS 7.4 as System.Data.SqlClient uses for the program's calls:
' pre-login without encryption, login, SQL batches, RPC (sp_executesql with its parameters), result sets,
' row counts and errors. The SQL itself runs in SQLite (Microsoft.Data.Sqlite), kept in a file, on the tables
' of the program's schema (src/rayregdata.sql); only IDENTITY and SCOPE_IDENTITY() are put in SQLite's words.
' Usage: RegistrationServer <port, 0 for a free one> <database file> <schema file>; it prints the port it took.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Module RegistrationServer
    Private Const PacketSize = 4096
    Private Const DoneMore As UShort = 1, DoneError As UShort = 2, DoneCount As UShort = &H10
    Private database As SqliteConnection

    Sub Main(args As String())
        database = New SqliteConnection("Data Source=" & args(1))
        database.Open()
        Using command As New SqliteCommand("SELECT count(*) FROM sqlite_master WHERE name = 'RegData2018'", database)
            If CLng(command.ExecuteScalar()) = 0 Then
                command.CommandText = Regex.Replace(File.ReadAllText(args(2)), "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)", "INTEGER", RegexOptions.IgnoreCase)
                command.ExecuteNonQuery()
            End If
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine(CType(listener.LocalEndpoint, IPEndPoint).Port)
        Do
            Dim client = listener.AcceptTcpClient()
            Call New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    Select Case type
                        Case 18 : Send(stream, PreLoginResponse())
                        Case 16 : Send(stream, LoginResponse())
                        Case 1 : Send(stream, Batch(message))
                        Case 3 : Send(stream, Rpc(message))
                        Case 6 : Send(stream, Bytes(Sub(w) Done(w, &HFD, &H20, 0, 0)))
                        ' Request types other than pre-login, login, SQL batch, RPC and attention
                        ' get an error here, whereas SQL Server serves more kinds of request.
                        Case Else : Send(stream, Failure("Request type " & type & " is not served.", False))
                    End Select
                Loop
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is EndOfStreamException
            End Try
        End Using
    End Sub

    ' One client message: the bodies of its packets up to the one marked last.
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header)
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body)
            message.Write(body)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    ' A response, as tabular-result packets.
    Private Sub Send(stream As Stream, data As Byte())
        Dim offset = 0, number As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size = data.Length
            stream.Write({4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, number, 0})
            stream.Write(data, offset, size)
            offset += size
            number = CByte((number + 1) Mod 256)
        Loop Until offset = data.Length
    End Sub

    Private Function Bytes(write As Action(Of BinaryWriter)) As Byte()
        Dim buffer As New MemoryStream
        write(New BinaryWriter(buffer))
        Return buffer.ToArray()
    End Function

    Private Sub WriteText(w As BinaryWriter, text As String, Optional longLength As Boolean = False)
        If longLength Then w.Write(CUShort(text.Length)) Else w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub Token(w As BinaryWriter, type As Byte, write As Action(Of BinaryWriter))
        Dim body = Bytes(write)
        w.Write(type)
        w.Write(CUShort(body.Length))
        w.Write(body)
    End Sub

    Private Sub Done(w As BinaryWriter, token As Byte, status As UShort, command As UShort, count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(command)
        w.Write(count)
    End Sub

    ' Version 15.0, no encryption, no MARS.
    Private Function PreLoginResponse() As Byte()
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2, 0, 0}
    End Function

    ' Any login is taken: the stand-in keeps no accounts.
    Private Function LoginResponse() As Byte()
        Return Bytes(Sub(w)
                         Token(w, &HE3, Sub(e)
                                            e.Write(CByte(7))
                                            e.Write(New Byte() {5, 9, 4, &HD0, 0, &H34, 0})
                                        End Sub)
                         Token(w, &HE3, Sub(e)
                                            e.Write(CByte(4))
                                            WriteText(e, CStr(PacketSize))
                                            WriteText(e, CStr(PacketSize))
                                        End Sub)
                         Token(w, &HAD, Sub(a)
                                            a.Write(New Byte() {1, &H74, 0, 0, 4})
                                            WriteText(a, "RegistrationServer")
                                            a.Write(New Byte() {15, 0, 0, 0})
                                        End Sub)
                         Done(w, &HFD, 0, 0, 0)
                     End Sub)
    End Function

    Private Function Batch(message As Byte()) As Byte()
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New List(Of SqliteParameter), False)
    End Function

    ' sp_executesql: the statement, the parameters' declarations, then the parameters.
    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, CStr(r.ReadUInt16()), New String(r.ReadChars(nameLength)))
        r.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        Try
            While r.BaseStream.Position < r.BaseStream.Length
                Dim name = New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                values.Add(New SqliteParameter(name, If(ReadValue(r), DBNull.Value)))
            End While
        Catch ex As NotSupportedException
            Return Failure(ex.Message, True)
        End Try
        If procedure <> "10" AndAlso Not procedure.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Failure("Procedure " & procedure & " is not served.", True)
        End If
        Return Execute(CStr(values(0).Value), values.Skip(2).ToList(), True)
    End Function

    Private Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                r.ReadByte()
                Dim data = r.ReadBytes(r.ReadByte())
                If data.Length = 0 Then Return Nothing
                If type = &H68 Then Return data(0) <> 0
                If type = &H6D Then Return If(data.Length = 4, BitConverter.ToSingle(data), BitConverter.ToDouble(data))
                If type = &H6F Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data)).AddMilliseconds(BitConverter.ToUInt32(data, 4) / 0.3)
                Select Case data.Length
                    Case 1 : Return data(0)
                    Case 2 : Return BitConverter.ToInt16(data)
                    Case 4 : Return BitConverter.ToInt32(data)
                    Case Else : Return BitConverter.ToInt64(data)
                End Select
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                If maxLength <> &HFFFF Then
                    Dim length = r.ReadUInt16()
                    Return If(length = &HFFFF, Nothing, Encoding.Unicode.GetString(r.ReadBytes(length)))
                End If
                If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
                Dim text As New MemoryStream
                Do
                    Dim chunk = r.ReadInt32()
                    If chunk = 0 Then Return Encoding.Unicode.GetString(text.ToArray())
                    text.Write(r.ReadBytes(chunk))
                Loop
            Case &H63 ' NTEXT
                r.ReadInt32()
                r.ReadBytes(5)
                Dim length = r.ReadInt32()
                Return If(length = -1, Nothing, Encoding.Unicode.GetString(r.ReadBytes(length)))
        End Select
        ' Parameter types other than these, such as decimal, varbinary or uniqueidentifier, are
        ' refused here, while SQL Server accepts them.
        Throw New NotSupportedException("Parameter type " & type & " is not served.")
    End Function

    Private Function Failure(text As String, inProcedure As Boolean) As Byte()
        Return Bytes(Sub(w)
                         Token(w, &HAA, Sub(e)
                                            ' Every failure goes out as error number 50000 at
                                            ' severity 16, carrying the SQLite or stub message.
                                            ' SQL Server reports its own number and text for each
                                            ' error, so client code that tests error numbers sees
                                            ' only 50000 here.
                                            e.Write(50000)
                                            e.Write(New Byte() {1, 16})
                                            WriteText(e, text, True)
                                            WriteText(e, "RegistrationServer")
                                            WriteText(e, "")
                                            e.Write(1)
                                        End Sub)
                         Done(w, If(inProcedure, &HFE, &HFD), DoneError, 0, 0)
                     End Sub)
    End Function

    Private Function Execute(sql As String, parameters As List(Of SqliteParameter), inProcedure As Boolean) As Byte()
        Dim doneToken As Byte = If(inProcedure, &HFF, &HFD)
        Try
            ' All sessions share one SQLite connection and run one statement at a time under this
            ' lock, unlike SQL Server, which keeps a separate session per connection and runs them
            ' concurrently.
            SyncLock database
                Using command As New SqliteCommand(Regex.Replace(sql, "SCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase), database)
                    command.Parameters.AddRange(parameters)
                    Using reader = command.ExecuteReader()
                        Dim results As New MemoryStream
                        Dim w As New BinaryWriter(results)
                        Do
                            If reader.FieldCount > 0 Then WriteResult(w, reader, doneToken)
                        Loop While reader.NextResult()
                        If reader.RecordsAffected >= 0 Then
                            Done(w, doneToken, DoneCount Or If(inProcedure, DoneMore, 0US), &HC3, reader.RecordsAffected)
                        Else
                            Done(w, doneToken, If(inProcedure, DoneMore, 0US), 0, 0)
                        End If
                        If inProcedure Then
                            w.Write(CByte(&H79))
                            w.Write(0)
                            Done(w, &HFE, 0, &HE0, 0)
                        End If
                        Return results.ToArray()
                    End Using
                End Using
            End SyncLock
        Catch ex As SqliteException
            Return Failure(ex.Message, inProcedure)
        End Try
    End Function

    ' TDS type and length for a column's declared type: int, bigint, datetime, float, else nvarchar.
    Private Function ColumnType(declared As String) As (Type As Byte, Length As Integer)
        ' Declared types other than int, bigint, datetime and float are sent as nvarchar. Bit,
        ' decimal or date columns therefore reach the client as strings, unlike SQL Server, which
        ' sends each column in its declared type.
        Select Case Regex.Replace(declared.ToLowerInvariant(), "\(.*", "")
            Case "int", "integer" : Return (&H26, 4)
            Case "bigint" : Return (&H26, 8)
            Case "datetime" : Return (&H6F, 8)
            Case "float", "real" : Return (&H6D, 8)
        End Select
        Dim size = Regex.Match(declared, "\((\d+)\)")
        Return (&HE7, If(size.Success, Math.Min(4000, CInt(size.Groups(1).Value)), 4000) * 2)
    End Function

    Private Sub WriteResult(w As BinaryWriter, reader As SqliteDataReader, doneToken As Byte)
        Dim types = Enumerable.Range(0, reader.FieldCount).Select(Function(i) ColumnType(reader.GetDataTypeName(i))).ToArray()
        w.Write(CByte(&H81))
        w.Write(CUShort(types.Length))
        For i = 0 To types.Length - 1
            w.Write(0)
            w.Write(CUShort(1))
            w.Write(types(i).Type)
            If types(i).Type = &HE7 Then
                w.Write(CUShort(types(i).Length))
                w.Write(New Byte() {9, 4, &HD0, 0, &H34})
            Else
                w.Write(CByte(types(i).Length))
            End If
            WriteText(w, reader.GetName(i))
        Next
        Dim count = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i = 0 To types.Length - 1
                Dim isNull = reader.IsDBNull(i)
                Select Case types(i).Type
                    Case &HE7
                        Dim text = If(isNull, Nothing, Encoding.Unicode.GetBytes(reader.GetString(i)))
                        w.Write(If(isNull, &HFFFFUS, CUShort(text.Length)))
                        If Not isNull Then w.Write(text)
                    Case Else
                        w.Write(CByte(If(isNull, 0, types(i).Length)))
                        If isNull Then Continue For
                        If types(i).Type = &H6D Then
                            w.Write(reader.GetDouble(i))
                        ElseIf types(i).Type = &H6F Then
                            Dim value = reader.GetDateTime(i)
                            w.Write((value.Date - New DateTime(1900, 1, 1)).Days)
                            w.Write(CUInt(Math.Round(value.TimeOfDay.TotalMilliseconds * 0.3)))
                        ElseIf types(i).Length = 8 Then
                            w.Write(reader.GetInt64(i))
                        Else
                            w.Write(reader.GetInt32(i))
                        End If
                End Select
            Next
            count += 1
        End While
        Done(w, doneToken, DoneMore Or DoneCount, &HC1, count)
    End Sub
End Module
