' Stand-in for the store's back-office SQL Server, where none can be had. It listens on 127.0.0.1,
' speaks as much TDS 7.4 as Mono's SqlClient uses (PRELOGIN without encryption, LOGIN7, SQL Batch,
' RPC sp_executesql) and runs each statement in SQLite, in a database made fresh at each start from
' BackOffice.sql beside it. At start it writes the registry values of the store's installation,
' pointing at itself.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

Public Class BackOfficeServer
    Implements IDisposable

    Public Const Database As String = "CBO"
    Public ReadOnly Port As Integer
    Private ReadOnly listener As TcpListener
    Private ReadOnly sqlite As New SqliteConnection("Data Source=:memory:")

    ''' <summary>
    ''' Runs until ended, on the port given as the first argument (1433 when none).
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim server As New BackOfficeServer(If(args.Length > 0, CInt(args(0)), 1433))
        Console.WriteLine("Back-office stand-in listening on 127.0.0.1," & server.Port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Port 0 takes a free port.
    ''' </summary>
    Public Sub New(ByVal port As Integer)
        sqlite.Open()
        Dim seedFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BackOffice.sql")
        Using seed As New SqliteCommand(File.ReadAllText(seedFile), sqlite)
            seed.ExecuteNonQuery()
        End Using
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Me.Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' Mono writes registry changes to disk seconds later unless flushed, and the program reads
        ' them from another process as soon as this stand-in listens.
        Using cbo As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Panasonic\CBO"), connections As RegistryKey = cbo.CreateSubKey("Connections")
            cbo.SetValue("SMPVersion", "5.0")
            connections.SetValue("ConnectionString", "Provider=SQLOLEDB;Server=127.0.0.1," & Me.Port & ";Database=" & Database & ";Trusted_Connection=No;UID=cbo;PWD=cbo")
            cbo.Flush()
            connections.Flush()
        End Using
        Dim acceptor As New Threading.Thread(AddressOf Accept)
        acceptor.IsBackground = True
        acceptor.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        SyncLock sqlite
            sqlite.Close()
        End SyncLock
    End Sub

    Private Sub Accept()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim session As New Threading.Thread(Sub() Serve(client))
                session.IsBackground = True
                session.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' Answers one connection's messages until the client closes it; a pooled connection sends
    ''' many.
    ''' </summary>
    Private Sub Serve(ByVal client As TcpClient)
        Dim packetSize As Integer = 4096
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message() As Byte = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 ' PRELOGIN
                            Send(stream, PreLoginAnswer(), packetSize)
                        Case &H10 ' LOGIN7
                            packetSize = BitConverter.ToInt32(message, 8)
                            Send(stream, LoginAnswer(packetSize), packetSize)
                        Case &H1 ' SQL Batch
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            Send(stream, Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object)), packetSize)
                        Case &H3 ' RPC
                            Dim parameters As New Dictionary(Of String, Object)
                            Dim statement As String = ReadRpc(message, parameters)
                            Send(stream, Execute(statement, parameters), packetSize)
                    End Select
                Loop
            End Using
        Catch ex As Exception
            ' The client went away, or sent what this stand-in does not read: the session ends.
        End Try
    End Sub

    ''' <summary>
    ''' Joins the packets of one message; Nothing when the connection closed.
    ''' </summary>
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header() As Byte = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body() As Byte = ReadExactly(stream, (CInt(header(2)) << 8 Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal stream As Stream, ByVal count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim got As Integer = stream.Read(data, done, count - done)
            If got = 0 Then Return Nothing
            done += got
        End While
        Return data
    End Function

    ''' <summary>
    ''' Sends a tabular result (packet type 4) in packets of the negotiated size.
    ''' </summary>
    Private Sub Send(ByVal stream As Stream, ByVal answer() As Byte, ByVal packetSize As Integer)
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(packetSize - 8, answer.Length - offset)
            Dim last As Boolean = offset + length = answer.Length
            Dim header() As Byte = {4, CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(answer, offset, length)
            offset += length
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' VERSION, and ENCRYPTION 2 (not supported), so the login comes in clear.
    ''' </summary>
    Private Function PreLoginAnswer() As Byte()
        Return {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2}
    End Function

    Private Function LoginAnswer(ByVal packetSize As Integer) As Byte()
        Dim answer As New MemoryStream
        Dim w As New BinaryWriter(answer)
        WriteEnvChange(w, 1, Database, "master")
        w.Write(CByte(&HE3)) ' ENVCHANGE SQL collation, so parameters can be sent
        w.Write(CUShort(8))
        w.Write(New Byte() {7, 5})
        w.Write(Collation)
        w.Write(CByte(0))
        Dim name() As Byte = Encoding.Unicode.GetBytes("Back-office stand-in")
        w.Write(CByte(&HAD)) ' LOGINACK, TDS 7.4
        w.Write(CUShort(1 + 4 + 1 + name.Length + 4))
        w.Write(New Byte() {1, &H74, 0, 0, 4, CByte(name.Length \ 2)})
        w.Write(name)
        w.Write(New Byte() {15, 0, 0, 0})
        WriteEnvChange(w, 4, packetSize.ToString(), "4096")
        WriteDone(w, 0, 0)
        Return answer.ToArray()
    End Function

    Private Shared ReadOnly Collation() As Byte = {9, 4, &HD0, 0, &H34}

    Private Sub WriteEnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        w.Write(type)
        WriteBVarChar(w, newValue)
        WriteBVarChar(w, oldValue)
    End Sub

    Private Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal status As UShort, ByVal count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    ''' <summary>
    ''' The statement of an sp_executesql call and its values by name; the declarations are
    ''' passed over.
    ''' </summary>
    Private Function ReadRpc(ByVal message() As Byte, ByVal parameters As Dictionary(Of String, Object)) As String
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4) ' ALL_HEADERS
        Dim nameLength As UShort = r.ReadUInt16()
        r.ReadBytes(If(nameLength = &HFFFF, 2, nameLength * 2)) ' proc id 10 or a name
        r.ReadUInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte() ' status flags
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        For Each value In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        Return CStr(values(0).Value)
    End Function

    ''' <summary>
    ''' One TYPE_INFO and its value, of the types that AddWithValue sends: int, bit, float,
    ''' decimal and nvarchar.
    ''' </summary>
    Private Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D ' INTN, BITN, FLTN
                r.ReadByte()
                Dim data() As Byte = r.ReadBytes(r.ReadByte())
                If data.Length = 0 Then Return DBNull.Value
                If type = &H68 Then Return data(0) <> 0
                If type = &H6D Then Return If(data.Length = 8, BitConverter.ToDouble(data, 0), BitConverter.ToSingle(data, 0))
                Select Case data.Length
                    Case 1 : Return data(0)
                    Case 2 : Return BitConverter.ToInt16(data, 0)
                    Case 4 : Return BitConverter.ToInt32(data, 0)
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadBytes(2)
                Dim scale As Byte = r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim negative As Boolean = r.ReadByte() = 0
                Dim digits(15) As Byte
                r.ReadBytes(length - 1).CopyTo(digits, 0)
                Return New Decimal(BitConverter.ToInt32(digits, 0), BitConverter.ToInt32(digits, 4), BitConverter.ToInt32(digits, 8), negative, scale)
            Case &HE7 ' NVARCHAR
                r.ReadBytes(2 + 5) ' max length, collation
                Dim length As UShort = r.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(length))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    ''' <summary>
    ''' Runs one statement in SQLite; rows come back with SQL Server's types, and a failure as
    ''' an ERROR token.
    ''' </summary>
    Private Function Execute(ByVal statement As String, ByVal parameters As Dictionary(Of String, Object)) As Byte()
        Dim answer As New MemoryStream
        Dim w As New BinaryWriter(answer)
        SyncLock sqlite
            Try
                Using command As New SqliteCommand(statement, sqlite)
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        If reader.FieldCount = 0 Then
                            WriteDone(w, &H10, reader.RecordsAffected)
                        Else
                            WriteColumns(w, reader)
                            Dim count As Long = 0
                            While reader.Read()
                                w.Write(CByte(&HD1)) ' ROW
                                For i As Integer = 0 To reader.FieldCount - 1
                                    WriteField(w, reader.GetFieldType(i), reader.GetValue(i))
                                Next
                                count += 1
                            End While
                            WriteDone(w, &H10, count)
                        End If
                    End Using
                End Using
            Catch ex As Exception
                answer.SetLength(0)
                WriteError(w, ex.Message)
                WriteDone(w, 2, 0)
            End Try
        End SyncLock
        Return answer.ToArray()
    End Function

    ''' <summary>
    ''' COLMETADATA: bit as BITN, integers as INTN, money and decimal as MONEYN, real as FLTN,
    ''' the rest as nvarchar.
    ''' </summary>
    Private Sub WriteColumns(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader)
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            w.Write(0) ' user type
            w.Write(CUShort(1)) ' nullable
            Select Case Type.GetTypeCode(reader.GetFieldType(i))
                Case TypeCode.Boolean : w.Write(New Byte() {&H68, 1})
                Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32 : w.Write(New Byte() {&H26, 4})
                Case TypeCode.Int64 : w.Write(New Byte() {&H26, 8})
                Case TypeCode.Decimal : w.Write(New Byte() {&H6E, 8})
                Case TypeCode.Double, TypeCode.Single : w.Write(New Byte() {&H6D, 8})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
    End Sub

    Private Sub WriteField(ByVal w As BinaryWriter, ByVal type As Type, ByVal value As Object)
        Dim isNull As Boolean = IsDBNull(value)
        Select Case Type.GetTypeCode(type)
            Case TypeCode.Boolean
                w.Write(CByte(If(isNull, 0, 1)))
                If Not isNull Then w.Write(CBool(value))
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32
                w.Write(CByte(If(isNull, 0, 4)))
                If Not isNull Then w.Write(CInt(value))
            Case TypeCode.Int64
                w.Write(CByte(If(isNull, 0, 8)))
                If Not isNull Then w.Write(CLng(value))
            Case TypeCode.Decimal
                w.Write(CByte(If(isNull, 0, 8)))
                If Not isNull Then
                    Dim money As Long = CLng(Math.Round(CDec(value) * 10000))
                    w.Write(CInt(money >> 32))
                    w.Write(CUInt(money And &HFFFFFFFFL))
                End If
            Case TypeCode.Double, TypeCode.Single
                w.Write(CByte(If(isNull, 0, 8)))
                If Not isNull Then w.Write(CDbl(value))
            Case Else
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim text() As Byte = Encoding.Unicode.GetBytes(CStr(value))
                    w.Write(CUShort(text.Length))
                    w.Write(text)
                End If
        End Select
    End Sub

    Private Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        w.Write(50000) ' number
        w.Write(New Byte() {1, 16}) ' state, class
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server)
        w.Write(CByte(0)) ' procedure name
        w.Write(1) ' line
    End Sub

End Class
