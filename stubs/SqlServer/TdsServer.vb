' Stand-in for the host database, Microsoft SQL Server, which is not to be had here: a small TDS 7.4
' server on 127.0.0.1 that accepts any SQL login, runs each SQL batch it receives on a SQLite
' database file (attached as schema dbo) and sends back the result sets, row counts and errors.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Every SQLite error, whatever its kind, goes out as error number 50000, state 1 and class 16 from
''' WriteError, unlike SQL Server, which gives each error its own number and severity.
''' </summary>
Public Class TdsServer

    Private Const PACKET_SQLBATCH As Byte = &H1
    Private Const PACKET_REPLY As Byte = &H4
    Private Const PACKET_ATTENTION As Byte = &H6
    Private Const PACKET_LOGIN7 As Byte = &H10
    Private Const PACKET_PRELOGIN As Byte = &H12
    Private Const DONE_MORE As UShort = &H1
    Private Const DONE_ERROR As UShort = &H2
    Private Const DONE_COUNT As UShort = &H10
    Private Const DONE_ATTN As UShort = &H20
    Private Const MAX_PACKET As Integer = 4096
    ' Latin1_General, code page 1252: the collation sent with each character column.
    Private Shared ReadOnly COLLATION As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly mListener As TcpListener
    Private ReadOnly mDatabaseFile As String

    ''' <summary>
    ''' Listens on 127.0.0.1 at the port given (0 takes a free one). A database file that does not
    ''' exist yet is made by running the T-SQL script files given.
    ''' </summary>
    Public Sub New(ByVal Port As Integer, ByVal DatabaseFile As String, ByVal ParamArray SchemaFiles() As String)
        mDatabaseFile = DatabaseFile
        If Not File.Exists(DatabaseFile) Then
            Using Conn As SqliteConnection = OpenDatabase()
                For Each Script As String In SchemaFiles
                    Using Cmd As New SqliteCommand(File.ReadAllText(Script), Conn)
                        Cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End If
        mListener = New TcpListener(IPAddress.Loopback, Port)
        mListener.Start()
        Dim Acceptor As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        Acceptor.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(mListener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Function OpenDatabase() As SqliteConnection
        Dim Conn As New SqliteConnection("Data Source=:memory:")
        Conn.Open()
        Using Cmd As New SqliteCommand("ATTACH DATABASE @File AS dbo", Conn)
            Cmd.Parameters.AddWithValue("@File", mDatabaseFile)
            Cmd.ExecuteNonQuery()
        End Using
        Return Conn
    End Function

    Private Sub AcceptClients()
        Do
            Dim Client As TcpClient = mListener.AcceptTcpClient()
            Dim Worker As New Thread(Sub() Serve(Client)) With {.IsBackground = True}
            Worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal Client As TcpClient)
        Try
            Using Conn As SqliteConnection = OpenDatabase(), Stream As NetworkStream = Client.GetStream()
                Dim PacketType As Byte
                Dim Message As Byte() = ReadMessage(Stream, PacketType)
                Do While Message IsNot Nothing
                    Dim Reply As New BinaryWriter(New MemoryStream())
                    Select Case PacketType
                        Case PACKET_PRELOGIN
                            ' VERSION and ENCRYPTION (not supported), so the login comes in the clear.
                            Reply.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2})
                        Case PACKET_LOGIN7
                            ' The login is answered with LOGINACK and DONE only, without the
                            ' ENVCHANGE tokens for database, language and packet size that SQL
                            ' Server also sends after a login.
                            WriteLoginAck(Reply)
                        Case PACKET_SQLBATCH
                            ' The ALL_HEADERS block, whose first four bytes give its length, comes before the text.
                            Dim HeadersLength As Integer = BitConverter.ToInt32(Message, 0)
                            RunBatch(Reply, Conn, Encoding.Unicode.GetString(Message, HeadersLength, Message.Length - HeadersLength))
                        ' An attention is only acknowledged. Each batch has already run to its end
                        ' before the next message is read, so there is nothing left to cancel,
                        ' whereas SQL Server stops the batch still running.
                        Case PACKET_ATTENTION
                            WriteDone(Reply, DONE_ATTN, 0)
                        ' Any other request, such as an RPC call that a client sends for a
                        ' parameterized query, gets this error, where SQL Server would run it.
                        Case Else
                            WriteError(Reply, "Only SQL batches are supported.")
                            WriteDone(Reply, DONE_ERROR, 0)
                    End Select
                    SendReply(Stream, CType(Reply.BaseStream, MemoryStream).ToArray())
                    Message = ReadMessage(Stream, PacketType)
                Loop
            End Using
        Catch ex As IOException
            ' The client went away.
        End Try
    End Sub

    ''' <summary>
    ''' Reads the packets of one message up to the one marked end of message; Nothing when the
    ''' client has closed the connection.
    ''' </summary>
    Private Shared Function ReadMessage(ByVal Stream As Stream, ByRef PacketType As Byte) As Byte()
        Dim Message As New MemoryStream()
        Dim Header(7) As Byte
        Do
            If Not ReadExactly(Stream, Header) Then Return Nothing
            PacketType = Header(0)
            Dim Payload((Header(2) * 256 + Header(3)) - 9) As Byte
            If Not ReadExactly(Stream, Payload) Then Return Nothing
            Message.Write(Payload, 0, Payload.Length)
        Loop Until (Header(1) And 1) = 1
        Return Message.ToArray()
    End Function

    Private Shared Function ReadExactly(ByVal Stream As Stream, ByVal Buffer As Byte()) As Boolean
        Dim Offset As Integer = 0
        Do While Offset < Buffer.Length
            Dim Count As Integer = Stream.Read(Buffer, Offset, Buffer.Length - Offset)
            If Count = 0 Then Return False
            Offset += Count
        Loop
        Return True
    End Function

    Private Shared Sub SendReply(ByVal Stream As Stream, ByVal Data As Byte())
        Dim Offset As Integer = 0
        Dim PacketId As Byte = 1
        Do
            Dim Count As Integer = Math.Min(MAX_PACKET - 8, Data.Length - Offset)
            Dim Last As Boolean = Offset + Count = Data.Length
            Dim Length As Integer = Count + 8
            Stream.Write(New Byte() {PACKET_REPLY, If(Last, CByte(1), CByte(0)), CByte(Length \ 256), CByte(Length Mod 256), 0, 0, PacketId, 0}, 0, 8)
            Stream.Write(Data, Offset, Count)
            Offset += Count
            PacketId = CByte((PacketId + 1) Mod 256)
            If Last Then Exit Do
        Loop
    End Sub

    Private Shared Sub WriteBVarchar(ByVal W As BinaryWriter, ByVal Text As String)
        W.Write(CByte(Text.Length))
        W.Write(Encoding.Unicode.GetBytes(Text))
    End Sub

    Private Shared Sub WriteLoginAck(ByVal W As BinaryWriter)
        Const NAME As String = "SQL Server stand-in"
        W.Write(CByte(&HAD))
        W.Write(CUShort(1 + 4 + 1 + NAME.Length * 2 + 4))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, &H4})
        WriteBVarchar(W, NAME)
        W.Write(New Byte() {11, 0, 0, 0})
        WriteDone(W, 0, 0)
    End Sub

    Private Shared Sub WriteDone(ByVal W As BinaryWriter, ByVal Status As UShort, ByVal RowCount As Long)
        W.Write(CByte(&HFD))
        W.Write(Status)
        W.Write(CUShort(0))
        W.Write(RowCount)
    End Sub

    Private Shared Sub WriteError(ByVal W As BinaryWriter, ByVal Message As String)
        Const SERVER As String = "127.0.0.1"
        W.Write(CByte(&HAA))
        W.Write(CUShort(4 + 1 + 1 + 2 + Message.Length * 2 + 1 + SERVER.Length * 2 + 1 + 4))
        W.Write(50000)
        W.Write(CByte(1))
        W.Write(CByte(16))
        W.Write(CUShort(Message.Length))
        W.Write(Encoding.Unicode.GetBytes(Message))
        WriteBVarchar(W, SERVER)
        WriteBVarchar(W, "")
        W.Write(1)
    End Sub

    ''' <summary>
    ''' Runs the batch on SQLite and writes each result set and the row count, or the error.
    ''' </summary>
    Private Shared Sub RunBatch(ByVal W As BinaryWriter, ByVal Conn As SqliteConnection, ByVal Sql As String)
        Try
            Using Cmd As New SqliteCommand(Sql, Conn), Reader As SqliteDataReader = Cmd.ExecuteReader()
                Do
                    If Reader.FieldCount > 0 Then WriteResultSet(W, Reader)
                Loop While Reader.NextResult()
                WriteDone(W, If(Reader.RecordsAffected >= 0, DONE_COUNT, 0US), Math.Max(Reader.RecordsAffected, 0))
            End Using
        Catch ex As SqliteException
            WriteError(W, ex.Message)
            WriteDone(W, DONE_ERROR, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the column metadata, the rows and their count. A column's TDS type comes from its
    ''' declared type, or, for an expression, from its first value: I int, L bigint, F float,
    ''' D datetime, S nvarchar.
    ''' </summary>
    Private Shared Sub WriteResultSet(ByVal W As BinaryWriter, ByVal Reader As SqliteDataReader)
        Dim Kinds(Reader.FieldCount - 1) As Char
        For i As Integer = 0 To Reader.FieldCount - 1
            Dim Declared As String = Reader.GetDataTypeName(i).ToUpperInvariant()
            Kinds(i) = If(Declared.Contains("BIGINT"), "L"c, If(Declared.Contains("INT"), "I"c,
                       If(Declared.Contains("CHAR") OrElse Declared.Contains("TEXT"), "S"c,
                       If(Declared.Contains("DATE") OrElse Declared.Contains("TIME"), "D"c,
                       If(Declared.Contains("REAL") OrElse Declared.Contains("FLOA") OrElse Declared.Contains("DOUB"), "F"c, "?"c)))))
        Next
        Dim Rows As New List(Of Object())
        While Reader.Read()
            Dim Values(Reader.FieldCount - 1) As Object
            Reader.GetValues(Values)
            Rows.Add(Values)
            For i As Integer = 0 To Values.Length - 1
                If Kinds(i) = "?"c AndAlso Not IsDBNull(Values(i)) Then
                    Kinds(i) = If(TypeOf Values(i) Is Long OrElse TypeOf Values(i) Is Integer, "L"c, If(TypeOf Values(i) Is Double, "F"c, If(TypeOf Values(i) Is Date, "D"c, "S"c)))
                End If
            Next
        End While

        W.Write(CByte(&H81))
        W.Write(CUShort(Kinds.Length))
        For i As Integer = 0 To Kinds.Length - 1
            W.Write(0UI)
            ' Every column is flagged nullable, whatever its declaration, unlike SQL Server, which
            ' reports the real nullability of each column.
            W.Write(CUShort(1))
            Select Case Kinds(i)
                Case "I"c : W.Write(New Byte() {&H26, 4})
                Case "L"c : W.Write(New Byte() {&H26, 8})
                Case "F"c : W.Write(New Byte() {&H6D, 8})
                Case "D"c : W.Write(New Byte() {&H6F, 8})
                Case Else
                    W.Write(CByte(&HE7))
                    W.Write(CUShort(8000))
                    W.Write(COLLATION)
            End Select
            WriteBVarchar(W, Reader.GetName(i))
        Next

        For Each Values As Object() In Rows
            W.Write(CByte(&HD1))
            For i As Integer = 0 To Values.Length - 1
                Dim Value As Object = Values(i)
                Dim Kind As Char = If(IsDBNull(Value), "N"c, Kinds(i))
                Select Case Kind
                    Case "N"c : If Kinds(i) = "S"c OrElse Kinds(i) = "?"c Then W.Write(&HFFFFUS) Else W.Write(CByte(0))
                    Case "I"c : W.Write(CByte(4)) : W.Write(Convert.ToInt32(Value))
                    Case "L"c : W.Write(CByte(8)) : W.Write(Convert.ToInt64(Value))
                    Case "F"c : W.Write(CByte(8)) : W.Write(Convert.ToDouble(Value))
                    Case "D"c
                        ' Days since 1900-01-01, then three-hundredths of a second since midnight.
                        Dim Stamp As Date = Convert.ToDateTime(Value)
                        W.Write(CByte(8))
                        W.Write(CInt((Stamp.Date - New Date(1900, 1, 1)).TotalDays))
                        W.Write(CUInt(Math.Floor(Stamp.TimeOfDay.TotalMilliseconds * 0.3)))
                    Case Else
                        Dim Text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(Value))
                        W.Write(CUShort(Text.Length))
                        W.Write(Text)
                End Select
            Next
        Next
        WriteDone(W, DONE_COUNT Or DONE_MORE, Rows.Count)
    End Sub

End Class

Module Program

    ''' <summary>
    ''' SqlServerStandIn.exe PORT DATABASE-FILE [SCHEMA.sql ...]
    ''' </summary>
    Sub Main(ByVal Args As String())
        Dim Server As New TdsServer(CInt(Args(0)), Args(1), Args.Skip(2).ToArray())
        Console.WriteLine("SQL Server stand-in on 127.0.0.1,{0}, database {1}", Server.Port, Args(1))
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
