' SQL Server stand-in for database SBA (not a real SQL Server). It listens on 127.0.0.1:1433 and
' speaks the part of TDS that Hydrau's SqlClient uses: PRELOGIN (no encryption), LOGIN7 (any SQL
' login is accepted) and RPC sp_executesql with NVARCHAR parameters. Each statement runs, with the
' parameters received, on the SQLite database given, made from src/schema.sql when it is new.
' Usage: dotnet SqlStub.dll database.db schema.sql
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module SqlStub
    Private Database As String
    Private ReadOnly Gate As New Object()

    Sub Main(args As String())
        Database = "Data Source=" & args(0)
        Dim isNew = Not File.Exists(args(0))
        Using connection As New SqliteConnection(Database)
            connection.Open()
            If isNew Then
                ' SQLite has no NVARCHAR(MAX): its text columns have no length limit.
                Dim create = connection.CreateCommand()
                create.CommandText = File.ReadAllText(args(1)).Replace("(MAX)", "")
                create.ExecuteNonQuery()
            End If
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:1433, database " & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 ' PRELOGIN: VERSION 15.0, ENCRYPTION not supported, INSTOPT, THREADID, MARS off
                            Send(stream, &H4, {&H0, &H0, &H1A, &H0, &H6, &H1, &H0, &H20, &H0, &H1, &H2, &H0, &H21, &H0, &H1, &H3, &H0, &H22, &H0, &H0, &H4, &H0, &H22, &H0, &H1, &HFF,
                                               &HF, &H0, &H7, &HD0, &H0, &H0, &H2, &H0, &H0})
                        Case &H10 ' LOGIN7: collation, LOGINACK for TDS 7.4, DONE
                            Dim reply As New MemoryStream()
                            reply.Write({&HE3, &H8, &H0, &H7, &H5, &H9, &H4, &HD0, &H0, &H34, &H0})
                            Dim name = Encoding.Unicode.GetBytes("SQL Server")
                            Dim ack As New List(Of Byte) From {&H1, &H74, &H0, &H0, &H4, CByte(name.Length \ 2)}
                            ack.AddRange(name)
                            ack.AddRange({&HF, &H0, &H7, &HD0})
                            reply.WriteByte(&HAD)
                            reply.Write(BitConverter.GetBytes(CUShort(ack.Count)))
                            reply.Write(ack.ToArray())
                            reply.Write(Done(0, 0))
                            Send(stream, &H4, reply.ToArray())
                        Case &H3 ' RPC
                            Send(stream, &H4, Execute(message))
                        Case Else
                            Send(stream, &H4, Failure("Only RPC requests are served by this stand-in."))
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ' Runs one sp_executesql: @stmt, @params, then the values, each NVARCHAR.
    Private Function Execute(message As Byte()) As Byte()
        Try
            Dim reader As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
            reader.ReadBytes(reader.ReadInt32() - 4) ' ALL_HEADERS
            If reader.ReadUInt16() <> &HFFFF OrElse reader.ReadUInt16() <> 10 Then Return Failure("Only sp_executesql is served by this stand-in.")
            reader.ReadUInt16() ' option flags
            Dim values As New List(Of KeyValuePair(Of String, String))
            While reader.BaseStream.Position < reader.BaseStream.Length
                Dim name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
                reader.ReadByte() ' status flags
                If reader.ReadByte() <> &HE7 Then Return Failure("Only NVARCHAR parameters are served by this stand-in.")
                Dim maxLength = reader.ReadUInt16()
                reader.ReadBytes(5) ' collation
                values.Add(New KeyValuePair(Of String, String)(name, ReadText(reader, maxLength)))
            End While
            Dim count As Integer
            SyncLock Gate
                ' Each statement gets a fresh SQLite connection, so no transaction or temporary
                ' table lasts from one call to the next, unlike a SQL Server session.
                Using connection As New SqliteConnection(Database)
                    connection.Open()
                    Dim command = connection.CreateCommand()
                    command.CommandText = values(0).Value
                    ' The declarations in @params are skipped and each value binds as text or
                    ' NULL, whereas SQL Server converts every value to the type that @params
                    ' declares.
                    For Each value In values.Skip(2)
                        command.Parameters.AddWithValue(value.Key, If(CObj(value.Value), DBNull.Value))
                    Next
                    ' Only the affected-row count goes back, as a DONE token; a statement that
                    ' selects rows gets none of them here, where SQL Server would send them as a
                    ' result set.
                    count = command.ExecuteNonQuery()
                End Using
            End SyncLock
            Console.WriteLine("Executed, " & count & " row(s): " & values(0).Value)
            Return Done(&H10, count)
        Catch ex As Exception
            Return Failure(ex.Message)
        End Try
    End Function

    ' NVARCHAR(n): a length, 0xFFFF for NULL. NVARCHAR(MAX): a total length, then chunks up to a 0.
    Private Function ReadText(reader As BinaryReader, maxLength As UShort) As String
        If maxLength <> &HFFFF Then
            Dim length = reader.ReadUInt16()
            Return If(length = &HFFFF, Nothing, Encoding.Unicode.GetString(reader.ReadBytes(length)))
        End If
        If reader.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim text As New MemoryStream()
        Do
            Dim chunk = reader.ReadInt32()
            If chunk = 0 Then Exit Do
            text.Write(reader.ReadBytes(chunk))
        Loop
        Return Encoding.Unicode.GetString(text.ToArray())
    End Function

    Private Function Done(status As UShort, count As Long) As Byte()
        Dim token As New List(Of Byte) From {&HFD}
        token.AddRange(BitConverter.GetBytes(status))
        token.AddRange({&H0, &H0})
        token.AddRange(BitConverter.GetBytes(count))
        Return token.ToArray()
    End Function

    ' ERROR token (number 50000, class 16), then DONE with the error flag: SqlClient throws SqlException.
    Private Function Failure(text As String) As Byte()
        Dim body As New List(Of Byte)
        body.AddRange(BitConverter.GetBytes(50000))
        body.AddRange({&H1, &H10})
        body.AddRange(BitConverter.GetBytes(CUShort(text.Length)))
        body.AddRange(Encoding.Unicode.GetBytes(text))
        body.AddRange({&H0, &H0})
        body.AddRange(BitConverter.GetBytes(0))
        Dim token As New List(Of Byte) From {&HAA}
        token.AddRange(BitConverter.GetBytes(CUShort(body.Count)))
        token.AddRange(body)
        token.AddRange(Done(&H2, 0))
        Return token.ToArray()
    End Function

    ' A message is one or more packets; status bit 0x01 marks the last.
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not Fill(stream, header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not Fill(stream, body) Then Return Nothing
            message.Write(body)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function Fill(stream As Stream, buffer As Byte()) As Boolean
        Dim offset = 0
        While offset < buffer.Length
            Dim read = stream.Read(buffer, offset, buffer.Length - offset)
            If read = 0 Then Return False
            offset += read
        End While
        Return True
    End Function

    Private Sub Send(stream As Stream, type As Byte, payload As Byte())
        Dim length = payload.Length + 8
        ' The whole reply goes out as one packet marked last, whatever its size, where SQL Server
        ' splits a reply at the negotiated packet size.
        stream.Write({type, &H1, CByte(length >> 8), CByte(length And &HFF), &H0, &H0, &H1, &H0})
        stream.Write(payload)
    End Sub
End Module
