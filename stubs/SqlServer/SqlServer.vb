' Stand-in for Microsoft SQL Server, which can't be had here: a small TCP server speaking as much of
' TDS 7.4 as Mono's SqlClient uses. It answers PRELOGIN with no encryption, takes any LOGIN7 (its
' Initial Catalog chooses the database) and hands each SQL batch to SQLite through Mono.Data.Sqlite,
' one database file per catalog (CATALOG.db) in the folder named on its command line. It sends back
' result sets, row counts, and errors as ERROR tokens. It also answers SQL Server Browser requests
' on UDP 1434 for instance SQLEXPRESS with its TCP port.
' Start: mono SqlServer.exe [port (1433)] [folder (the current one)]
Public Module SqlServer

    Private Const Instance As String = "SQLEXPRESS"
    Private Const PacketSize As Integer = 4096

    Sub Main(args As String())
        Start(If(args.Length > 0, CInt(args(0)), 1433), If(args.Length > 1, args(1), "."))
        Console.WriteLine("SQL Server stand-in: instance " & Instance & " listening")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Listens on TCP port and on UDP 1434 of this machine, each in background threads.</summary>
    Public Sub Start(port As Integer, folder As String)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim browser As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Background(Sub()
                       Do
                           Dim client = listener.AcceptTcpClient()
                           Background(Sub() Serve(client, folder))
                       Loop
                   End Sub)
        Background(Sub() Answer(browser, port))
    End Sub

    Private Sub Background(work As ThreadStart)
        Dim thread As New Thread(work) With {.IsBackground = True}
        thread.Start()
    End Sub

    ''' <summary>SQL Server Browser: a CLNT_UCAST_INST request for the instance gets its TCP port.</summary>
    Private Sub Answer(browser As UdpClient, port As Integer)
        Do
            Dim sender As IPEndPoint = Nothing
            Dim request = browser.Receive(sender)
            If request.Length > 1 AndAlso request(0) = 4 AndAlso
               String.Equals(Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0)), Instance, StringComparison.OrdinalIgnoreCase) Then
                Dim text = Encoding.ASCII.GetBytes($"ServerName;{Dns.GetHostName()};InstanceName;{Instance};IsClustered;No;Version;15.0.2000.5;tcp;{port};;")
                Dim reply = New Byte() {5, CByte(text.Length And &HFF), CByte(text.Length >> 8)}.Concat(text).ToArray()
                browser.Send(reply, reply.Length, sender)
            End If
        Loop
    End Sub

    Private Sub Serve(client As TcpClient, folder As String)
        Dim database As SqliteConnection = Nothing
        Using stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim request = Receive(stream, type)
                    If request Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 ' PRELOGIN: version 15.0, encryption not supported
                            Send(stream, {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2})
                        Case &H10 ' LOGIN7
                            Dim catalog = Encoding.Unicode.GetString(request, BitConverter.ToUInt16(request, 68), 2 * BitConverter.ToUInt16(request, 70))
                            If catalog = "" Then catalog = "master"
                            Dim file = Path.Combine(folder, catalog & ".db")
                            database = New SqliteConnection("Data Source=" & file)
                            database.Open()
                            ' T-SQL's dbo schema names the same tables.
                            Using attach As New SqliteCommand("ATTACH DATABASE @file AS dbo", database)
                                attach.Parameters.AddWithValue("@file", file)
                                attach.ExecuteNonQuery()
                            End Using
                            Send(stream, LoginAck(catalog))
                        Case &H1 ' SQL batch, after its ALL_HEADERS
                            Dim headers = BitConverter.ToInt32(request, 0)
                            Send(stream, Run(database, Encoding.Unicode.GetString(request, headers, request.Length - headers)))
                        Case &H6 ' attention
                            Send(stream, Done(New Tokens, &H20, 0, 0).ToArray())
                    End Select
                Loop
            Catch e As IOException
            Finally
                If database IsNot Nothing Then database.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>One whole message: the payloads of its packets up to the one marked last.</summary>
    Private Function Receive(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not Fill(stream, header) Then Return Nothing
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            If Not Fill(stream, payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function Fill(stream As Stream, buffer As Byte()) As Boolean
        Dim read = 0
        While read < buffer.Length
            Dim count = stream.Read(buffer, read, buffer.Length - read)
            If count = 0 Then Return False
            read += count
        End While
        Return True
    End Function

    ''' <summary>Sends a reply as tabular-result packets.</summary>
    Private Sub Send(stream As Stream, reply As Byte())
        Dim offset = 0, packet = 1
        Do
            Dim size = Math.Min(PacketSize - 8, reply.Length - offset)
            Dim length = size + 8
            Dim last = offset + size = reply.Length
            stream.Write(New Byte() {4, If(last, 1, 0), CByte(length >> 8), CByte(length And &HFF), 0, 0, CByte(packet And &HFF), 0}, 0, 8)
            stream.Write(reply, offset, size)
            offset += size
            packet += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Function LoginAck(catalog As String) As Byte()
        Dim reply As New Tokens
        Dim program = "SQL Server"
        reply.Write(CByte(&HAD))
        reply.Write(CUShort(1 + 4 + 1 + 2 * program.Length + 4))
        reply.Write(New Byte() {1, &H74, 0, 0, 4})
        reply.BVarChar(program)
        reply.Write(New Byte() {15, 0, 7, &HD0})
        ' ENVCHANGE: the database
        reply.Write(CByte(&HE3))
        reply.Write(CUShort(1 + 1 + 2 * catalog.Length + 1))
        reply.Write(CByte(1))
        reply.BVarChar(catalog)
        reply.BVarChar("")
        Return Done(reply, 0, 0, 0).ToArray()
    End Function

    ''' <summary>
    ''' Runs a batch: each result set as COLMETADATA, ROWs and a DONE with its row count, then a DONE
    ''' with the rows changed; a failing statement ends the reply with an ERROR token.
    ''' </summary>
    Private Function Run(database As SqliteConnection, sql As String) As Byte()
        Dim reply As New Tokens
        Try
            Using command As New SqliteCommand(sql, database), reader = command.ExecuteReader()
                Do
                    If reader.FieldCount > 0 Then
                        Dim rows As New List(Of Object())
                        While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            reader.GetValues(values)
                            rows.Add(values)
                        End While
                        Dim types = Enumerable.Range(0, reader.FieldCount).Select(Function(i) ColumnType(reader.GetFieldType(i), rows.Select(Function(r) r(i)))).ToArray()
                        reply.Columns(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetName(i)).ToArray(), types)
                        For Each row In rows
                            reply.Row(row, types)
                        Next
                        Done(reply, &H11, &HC1, rows.Count)
                    End If
                Loop While reader.NextResult()
                Done(reply, &H10, 0, Math.Max(reader.RecordsAffected, 0))
            End Using
        Catch e As SqliteException
            reply.Failure(e.Message)
            Done(reply, 2, 0, 0)
        End Try
        Return reply.ToArray()
    End Function

    ''' <summary>Whole numbers go as bigint, other numbers as float, the rest as nvarchar(max).</summary>
    Private Function ColumnType(declared As Type, values As IEnumerable(Of Object)) As Byte
        Dim kinds = values.Where(Function(v) Not IsDBNull(v)).Select(Function(v) Kind(v.GetType())).Distinct().ToArray()
        Return If(kinds.Length = 0, Kind(declared), If(kinds.Length = 1, kinds(0), &HE7))
    End Function

    Private Function Kind(type As Type) As Byte
        Select Case Type.GetTypeCode(type)
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Boolean : Return &H26
            Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal : Return &H6D
            Case Else : Return &HE7
        End Select
    End Function

    Private Function Done(reply As Tokens, status As UShort, command As UShort, count As Long) As Tokens
        reply.Write(CByte(&HFD))
        reply.Write(status)
        reply.Write(command)
        reply.Write(count)
        Return reply
    End Function

    ''' <summary>A reply's tokens, little-endian.</summary>
    Private Class Tokens
        Inherits BinaryWriter

        Public Sub New()
            MyBase.New(New MemoryStream)
        End Sub

        Public Function ToArray() As Byte()
            Return CType(BaseStream, MemoryStream).ToArray()
        End Function

        Public Sub BVarChar(text As String)
            Write(CByte(text.Length))
            Write(Encoding.Unicode.GetBytes(text))
        End Sub

        Public Sub Columns(names As String(), types As Byte())
            Write(CByte(&H81))
            Write(CUShort(names.Length))
            For i = 0 To names.Length - 1
                Write(0UI)              ' user type
                Write(CUShort(1))       ' nullable
                Write(types(i))
                If types(i) = &HE7 Then
                    Write(&HFFFFUS)      ' nvarchar(max), then its collation
                    Write(New Byte() {9, 4, &HD0, 0, &H34})
                Else
                    Write(CByte(8))
                End If
                BVarChar(names(i))
            Next
        End Sub

        Public Sub Row(values As Object(), types As Byte())
            Write(CByte(&HD1))
            For i = 0 To values.Length - 1
                Dim value = values(i)
                If types(i) = &HE7 Then
                    If IsDBNull(value) Then
                        Write(ULong.MaxValue)
                    Else
                        Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                        Write(CULng(text.Length))
                        If text.Length > 0 Then
                            Write(text.Length)
                            Write(text)
                        End If
                        Write(0)
                    End If
                ElseIf IsDBNull(value) Then
                    Write(CByte(0))
                Else
                    Write(CByte(8))
                    If types(i) = &H26 Then Write(Convert.ToInt64(value)) Else Write(Convert.ToDouble(value))
                End If
            Next
        End Sub

        Public Sub Failure(message As String)
            Dim server = Dns.GetHostName()
            Write(CByte(&HAA))
            Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
            Write(50000)
            Write(CByte(1))             ' state
            Write(CByte(16))            ' class: an error the caller gets as a SqlException
            Write(CUShort(message.Length))
            Write(Encoding.Unicode.GetBytes(message))
            BVarChar(server)
            BVarChar("")
            Write(1)                    ' line
        End Sub
    End Class
End Module
