' SQL Server stand-in: a plain TDS 7.4 server for this project's tests and example, not SQL Server.
' It listens on 127.0.0.1, takes any SQL login without encryption, and answers SQL batches and
' sp_executesql calls (NVarChar and Int parameters) by handing each statement to SQLite, in memory,
' through Mono.Data.Sqlite. It translates only the dbo prefix, SCOPE_IDENTITY() and IDENTITY(1,1).
' Start: mono SqlServerStandIn.exe PORT [SCRIPT.sql]   (the script, such as the schema, runs first)

Public Module Program
    Public Sub Main(ByVal args As String())
        Dim server As New TdsServer(Integer.Parse(args(0)))
        If args.Length > 1 Then server.RunScript(File.ReadAllText(args(1)))
        server.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module

Public Class TdsServer
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly listener As TcpListener
    Private ReadOnly database As New SqliteConnection("Data Source=:memory:")

    Public Sub New(ByVal port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
        database.Open()
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Dim acceptThread As New Thread(AddressOf AcceptClients)
        acceptThread.IsBackground = True
        acceptThread.Start()
    End Sub

    Public Sub RunScript(ByVal sql As String)
        SyncLock database
            Execute(sql, New Dictionary(Of String, Object), New TokenWriter(), False)
        End SyncLock
    End Sub

    Private Sub AcceptClients()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim packetSize As Integer = 4096
            Try
                Do
                    Dim packetType As Integer
                    Dim message As Byte() = ReadMessage(stream, packetType)
                    If message Is Nothing Then Return
                    Dim reply As New TokenWriter()
                    Select Case packetType
                        Case &H12
                            reply.PreLoginResponse()
                        Case &H10
                            packetSize = BitConverter.ToInt32(message, 8)
                            ' The database named in the login is accepted as given and echoed
                            ' back, while SQL Server refuses a login to a database that does not
                            ' exist.
                            Dim catalog As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70))
                            reply.LoginResponse(catalog, packetSize)
                        Case &H1, &H3
                            Answer(message, packetType = &H3, reply)
                        Case &H6
                            reply.Done(&HFD, &H20, 0, 0)
                        ' Any other packet type, such as a transaction manager request, ends the
                        ' session here, where SQL Server would answer it.
                        Case Else
                            Return
                    End Select
                    WriteMessage(stream, reply.ToArray(), packetSize)
                Loop
            Catch e As IOException
            End Try
        End Using
    End Sub

    Private Sub Answer(ByVal message As Byte(), ByVal rpc As Boolean, ByVal reply As TokenWriter)
        Dim status As Integer = 0
        Try
            SyncLock database
                If rpc Then
                    ExecuteRpc(message, reply)
                Else
                    Dim headers As Integer = BitConverter.ToInt32(message, 0)
                    Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object), reply, False)
                End If
            End SyncLock
        Catch e As Exception
            reply.ErrorMessage(e.Message)
            status = &H2
        End Try
        If rpc Then
            reply.Write(CByte(&H79))
            reply.Write(0)
            reply.Done(&HFE, status, 0, 0)
        Else
            reply.Done(&HFD, status, 0, 0)
        End If
    End Sub

    Private Sub ExecuteRpc(ByVal message As Byte(), ByVal reply As TokenWriter)
        Dim reader As New BinaryReader(New MemoryStream(message))
        ' Every RPC is run here as sp_executesql, whereas SQL Server runs the procedure that is
        ' named. The procedure name or ID is skipped, the first parameter is taken as the
        ' statement and the second, the parameter declarations, is dropped.
        reader.ReadBytes(reader.ReadInt32() - 4)
        Dim procedureName As Integer = reader.ReadUInt16()
        reader.ReadBytes(If(procedureName = &HFFFF, 2, 2 * procedureName) + 2)
        Dim sql As String = Nothing
        Dim values As New Dictionary(Of String, Object)
        Dim position As Integer = 0
        Do While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(reader.ReadBytes(2 * reader.ReadByte()))
            reader.ReadByte()
            Dim value As Object = ReadValue(reader)
            If position = 0 Then
                sql = CStr(value)
            ElseIf position > 1 Then
                values(name) = value
            End If
            position += 1
        Loop
        Execute(sql, values, reply, True)
    End Sub

    Private Shared Function ReadValue(ByVal reader As BinaryReader) As Object
        Select Case reader.ReadByte()
            Case &H26
                reader.ReadByte()
                If reader.ReadByte() = 0 Then Return DBNull.Value
                Return reader.ReadInt32()
            Case &HE7
                reader.ReadBytes(7)
                Dim length As Integer = reader.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(reader.ReadBytes(length))
            Case Else
                Throw New NotSupportedException("The SQL Server stand-in takes only NVarChar and Int parameters.")
        End Select
    End Function

    ' Runs each statement on SQLite and writes its result set and its DONE (DONEINPROC in an RPC) with the row count.
    Private Sub Execute(ByVal sql As String, ByVal values As Dictionary(Of String, Object), ByVal reply As TokenWriter, ByVal inProcedure As Boolean)
        ' SQL Server needs no semicolons between statements, but here only semicolons outside
        ' quotes split a batch into statements.
        For Each statement As Match In Regex.Matches(Translate(sql), "(?:'[^']*'|--[^\n]*|[^;'])+")
            If statement.Value.Trim() = "" Then Continue For
            Using command As New SqliteCommand(statement.Value, database)
                For Each value As KeyValuePair(Of String, Object) In values
                    ' Declared parameter types play no part here: SQLite gets each value as it was
                    ' read, while SQL Server converts it to its declared type.
                    If Regex.IsMatch(statement.Value, value.Key & "\b", RegexOptions.IgnoreCase) Then command.Parameters.AddWithValue(value.Key, value.Value)
                Next
                Dim reader As SqliteDataReader = command.ExecuteReader()
                Dim count As Integer = 0
                ' DONE's current command: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE; a SELECT's count is its rows
                Dim verb As Integer = Array.IndexOf(New String() {"SELECT", "", "INSERT", "DELETE", "UPDATE"}, statement.Value.Trim().Split()(0).ToUpperInvariant())
                If reader.FieldCount > 0 Then
                    count = WriteResults(reader, reply)
                    verb = 0
                End If
                reader.Close()
                If verb > 0 Then count = reader.RecordsAffected
                reply.Done(If(inProcedure, &HFF, &HFD), If(verb >= 0, &H11, &H1), If(verb >= 0, &HC1 + verb, 0), count)
            End Using
        Next
    End Sub

    Private Shared Function Translate(ByVal sql As String) As String
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bint\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    End Function

    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef packetType As Integer) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header) Then Return Nothing
            packetType = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadExactly(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Shared Function ReadExactly(ByVal stream As Stream, ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim read As Integer = stream.Read(buffer, done, buffer.Length - done)
            If read = 0 Then Return False
            done += read
        Loop
        Return True
    End Function

    Private Shared Sub WriteMessage(ByVal stream As Stream, ByVal payload As Byte(), ByVal packetSize As Integer)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim length As Integer = Math.Min(packetSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + length = payload.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, header.Length)
            stream.Write(payload, offset, length)
            offset += length
            packetId += 1
        Loop Until offset = payload.Length
    End Sub

    ' Builds the token stream of one reply message.
    Private Class TokenWriter
        Inherits BinaryWriter

        Public Sub New()
            MyBase.New(New MemoryStream())
        End Sub

        Public Function ToArray() As Byte()
            Return CType(BaseStream, MemoryStream).ToArray()
        End Function

        Public Sub Text(ByVal value As String, ByVal wideLength As Boolean)
            If wideLength Then Write(CUShort(value.Length)) Else Write(CByte(value.Length))
            Write(Encoding.Unicode.GetBytes(value))
        End Sub

        Public Sub Token(ByVal tokenType As Integer, ByVal body As TokenWriter)
            Dim bytes As Byte() = body.ToArray()
            Write(CByte(tokenType))
            Write(CUShort(bytes.Length))
            Write(bytes)
        End Sub

        Public Sub Done(ByVal tokenType As Integer, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
            Write(CByte(tokenType))
            Write(CUShort(status))
            Write(CUShort(command))
            Write(count)
        End Sub

        Public Sub PreLoginResponse()
            ' VERSION, ENCRYPTION (not supported), INSTOPT and MARS options, then their data
            Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF})
            Write(New Byte() {11, 0, 8, 52, 0, 0, 2, 0, 0})
        End Sub

        Public Sub LoginResponse(ByVal catalog As String, ByVal packetSize As Integer)
            Dim loginAck As New TokenWriter()
            loginAck.Write(New Byte() {1, &H74, 0, 0, 4})
            loginAck.Text("SQL Server stand-in", False)
            loginAck.Write(New Byte() {11, 0, 8, 52})
            Token(&HAD, loginAck)
            Dim databaseChange As New TokenWriter()
            databaseChange.Write(CByte(1))
            databaseChange.Text(catalog, False)
            databaseChange.Text("", False)
            Token(&HE3, databaseChange)
            Dim collationChange As New TokenWriter()
            collationChange.Write(New Byte() {7, 5})
            collationChange.Write(Collation)
            collationChange.Write(CByte(0))
            Token(&HE3, collationChange)
            Dim packetSizeChange As New TokenWriter()
            packetSizeChange.Write(CByte(4))
            packetSizeChange.Text(packetSize.ToString(), False)
            packetSizeChange.Text("", False)
            Token(&HE3, packetSizeChange)
            Done(&HFD, 0, 0, 0)
        End Sub

        Public Sub ErrorMessage(ByVal message As String)
            Dim body As New TokenWriter()
            ' Every failure is reported with the same fixed number, state, severity and line, plus
            ' SQLite's message text, whereas SQL Server sends those of the actual error.
            body.Write(50000)
            body.Write(New Byte() {1, 16})
            body.Text(message, True)
            body.Text("", False)
            body.Text("", False)
            body.Write(1)
            Token(&HAA, body)
        End Sub
    End Class

    ' Integer columns go as INTN(4), all others as NVARCHAR(4000).
    Private Shared Function WriteResults(ByVal reader As SqliteDataReader, ByVal reply As TokenWriter) As Integer
        Dim integers(reader.FieldCount - 1) As Boolean
        reply.Write(CByte(&H81))
        reply.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim code As TypeCode = Type.GetTypeCode(reader.GetFieldType(i))
            integers(i) = code >= TypeCode.Int16 AndAlso code <= TypeCode.UInt64
            reply.Write(0)
            reply.Write(CUShort(1))
            If integers(i) Then
                reply.Write(New Byte() {&H26, 4})
            Else
                reply.Write(CByte(&HE7))
                reply.Write(CUShort(8000))
                reply.Write(Collation)
            End If
            reply.Text(reader.GetName(i), False)
        Next
        Dim count As Integer = 0
        Do While reader.Read()
            reply.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim value As Object = reader.GetValue(i)
                If IsDBNull(value) Then
                    reply.Write(If(integers(i), New Byte() {0}, New Byte() {&HFF, &HFF}))
                ElseIf integers(i) Then
                    reply.Write(CByte(4))
                    reply.Write(Convert.ToInt32(value))
                Else
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    reply.Write(CUShort(bytes.Length))
                    reply.Write(bytes)
                End If
            Next
            count += 1
        Loop
        Return count
    End Function
End Class
