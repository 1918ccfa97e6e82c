' Stands in for SQL Server: one client connection, speaking the part of TDS 7.4 that SqlClient uses
' for this project's calls: pre-login without encryption, login (any login is taken), SQL batches,
' sp_executesql RPCs, result sets with their metadata, row counts and errors.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Serves one client connection until the client closes it. Each message is read from its packets
''' and answered according to its type, and the reply goes back in packets of at most 4096 bytes.
''' Batches and sp_executesql calls both go through RunSql. RunSql keeps SET FMTONLY and
''' NO_BROWSETABLE in fields that last across messages and passes every other statement to the
''' SQLite database. A statement that fails, or a request it cannot read, gets an ERROR token
''' instead of ending the session.
''' </summary>
Friend Class TdsSession
    Private Const PacketSize As Integer = 4096
    Private Const TypePreLogin As Byte = 18, TypeLogin As Byte = 16, TypeBatch As Byte = 1, TypeRpc As Byte = 3, TypeAttention As Byte = 6, TypeReply As Byte = 4
    Private Const DoneMore As UShort = &H1, DoneError As UShort = &H2, DoneCount As UShort = &H10, DoneAttention As UShort = &H20
    Private Const TokenDone As Byte = &HFD, TokenDoneProc As Byte = &HFE, TokenDoneInProc As Byte = &HFF
    Private Const ProcExecuteSql As Integer = 10

    Private m_Client As TcpClient
    Private m_Stream As NetworkStream
    Private m_Database As SqliteDatabase
    Private m_FmtOnly As Boolean
    Private m_Browse As Boolean

    Public Sub New(ByVal Client As TcpClient, ByVal Database As SqliteDatabase)
        m_Client = Client
        m_Stream = Client.GetStream
        m_Database = Database
    End Sub

    Public Sub Run()
        Try
            Dim MessageType As Byte
            Dim Payload() As Byte = Nothing
            Do While ReadMessage(MessageType, Payload)
                Dim Reply As New TdsWriter
                Try
                    Select Case MessageType
                        Case TypePreLogin : WritePreLogin(Reply)
                        Case TypeLogin : WriteLogin(Reply)
                        Case TypeBatch : RunBatch(New TdsReader(Payload), Reply)
                        Case TypeRpc : RunRpc(New TdsReader(Payload), Reply)
                        Case TypeAttention : Reply.Done(TokenDone, DoneAttention, 0, 0)
                        Case Else : Throw New NotSupportedException("The SQL Server stand-in does not take TDS message type " & MessageType)
                    End Select
                Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is ArgumentException
                    ' A request it cannot read is answered with an error, which SqlClient raises.
                    Reply = New TdsWriter
                    Reply.ErrorToken(ex.Message)
                    Reply.Done(TokenDone, DoneError, 0, 0)
                End Try
                SendMessage(Reply.ToArray)
            Loop
        Catch ex As IOException
            ' The client went away.
        Catch ex As ObjectDisposedException
        Finally
            m_Client.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the packets of one message, up to the one marked end of message.
    ''' </summary>
    Private Function ReadMessage(ByRef MessageType As Byte, ByRef Payload() As Byte) As Boolean
        Dim Message As New MemoryStream
        Dim Header(7) As Byte
        Do
            If Not ReadExactly(Header, 8) Then Return False
            Dim Length As Integer = (CInt(Header(2)) << 8) Or Header(3)
            Dim Body(Length - 9) As Byte
            If Not ReadExactly(Body, Length - 8) Then Return False
            Message.Write(Body, 0, Body.Length)
            MessageType = Header(0)
            If (Header(1) And 1) <> 0 Then Exit Do
        Loop
        Payload = Message.ToArray
        Return True
    End Function

    Private Function ReadExactly(ByVal Buffer() As Byte, ByVal Count As Integer) As Boolean
        Dim Done As Integer = 0
        Do While Done < Count
            Dim Read As Integer = m_Stream.Read(Buffer, Done, Count - Done)
            If Read = 0 Then Return False
            Done += Read
        Loop
        Return True
    End Function

    Private Sub SendMessage(ByVal Message() As Byte)
        Dim Offset As Integer = 0
        Dim PacketId As Byte = 1
        Do
            Dim Count As Integer = Math.Min(PacketSize - 8, Message.Length - Offset)
            Dim Last As Boolean = Offset + Count >= Message.Length
            Dim Packet(Count + 7) As Byte
            Packet(0) = TypeReply
            Packet(1) = CByte(If(Last, 1, 0))
            Packet(2) = CByte((Count + 8) >> 8)
            Packet(3) = CByte((Count + 8) And &HFF)
            Packet(6) = PacketId
            Array.Copy(Message, Offset, Packet, 8, Count)
            m_Stream.Write(Packet, 0, Packet.Length)
            Offset += Count
            PacketId = CByte((PacketId + 1) And &HFF)
            If Last Then Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' Answers the pre-login: a SQL Server 2012 version, encryption not supported, no MARS.
    ''' </summary>
    Private Sub WritePreLogin(ByVal Reply As TdsWriter)
        Dim Options()() As Byte = {New Byte() {0, 11, 0, 12, &H38, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {3}, New Byte() {4, 0}}
        Dim Offset As Integer = Options.Length * 5 + 1
        For Each OptionData As Byte() In Options
            Reply.Byte(OptionData(0))
            Reply.Byte(CByte(Offset >> 8)) : Reply.Byte(CByte(Offset And &HFF))
            Reply.Byte(0) : Reply.Byte(CByte(OptionData.Length - 1))
            Offset += OptionData.Length - 1
        Next
        Reply.Byte(&HFF)
        For Each OptionData As Byte() In Options
            Reply.Bytes(OptionData, 1, OptionData.Length - 1)
        Next
    End Sub

    ''' <summary>
    ''' Takes any login: the database, collation and packet size, then the login acknowledgement.
    ''' </summary>
    Private Sub WriteLogin(ByVal Reply As TdsWriter)
        ' The session always reports the database master and stays there, whatever database the
        ' login asked for, where SQL Server switches to the requested one.
        Reply.EnvChange(1, "master", "master")
        Dim Change As New TdsWriter
        Change.Byte(7) : Change.Byte(5) : Change.Bytes(TdsWriter.Collation, 0, 5) : Change.Byte(0)
        Reply.Token(&HE3, Change)
        ' The packet size is fixed at 4096 whatever size the client asked for, where SQL Server
        ' takes the requested size.
        Reply.EnvChange(4, PacketSize.ToString, PacketSize.ToString)
        Dim Ack As New TdsWriter
        Ack.Byte(1)
        Ack.Bytes(New Byte() {&H74, 0, 0, 4}, 0, 4)
        Ack.BVarChar("SQL Server stand-in")
        Ack.Bytes(New Byte() {11, 0, 12, &H38}, 0, 4)
        Reply.Token(&HAD, Ack)
        Reply.Done(TokenDone, 0, 0, 0)
    End Sub

    Private Sub RunBatch(ByVal Request As TdsReader, ByVal Reply As TdsWriter)
        Request.SkipAllHeaders()
        Dim Sql As String = Request.UnicodeString((Request.Remaining) \ 2)
        RunSql(Sql, New Dictionary(Of String, Object), Reply, TokenDone)
        Reply.Done(TokenDone, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Runs sp_executesql: its first parameter is the statement, the second declares the others.
    ''' </summary>
    Private Sub RunRpc(ByVal Request As TdsReader, ByVal Reply As TdsWriter)
        Request.SkipAllHeaders()
        Dim NameLength As Integer = Request.UShort
        Dim ProcName As String = If(NameLength = &HFFFF, "", Request.UnicodeString(NameLength))
        Dim ProcId As Integer = If(NameLength = &HFFFF, Request.UShort, 0)
        Request.UShort()
        Dim Values As New List(Of KeyValuePair(Of String, Object))
        Do While Request.Remaining > 0 AndAlso Request.Peek <> &H80 AndAlso Request.Peek <> &HFF
            Dim Name As String = Request.UnicodeString(Request.Byte)
            ' The parameter's status byte is skipped, so an output parameter gets no RETURNVALUE
            ' token back, unlike SQL Server.
            Request.Byte()
            Values.Add(New KeyValuePair(Of String, Object)(Name, Request.TypedValue))
        Loop
        If ProcId = ProcExecuteSql OrElse String.Equals(ProcName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim Parameters As New Dictionary(Of String, Object)
            ' The declaration string in the second parameter is never checked against the values
            ' that follow, where SQL Server rejects a mismatch.
            For i As Integer = 2 To Values.Count - 1
                Parameters(Values(i).Key) = Values(i).Value
            Next
            If RunSql(CStr(Values(0).Value), Parameters, Reply, TokenDoneInProc) Then
                Reply.Byte(&H79) : Reply.Int(0)
                Reply.Done(TokenDoneProc, 0, 0, 0)
            Else
                Reply.Done(TokenDoneProc, DoneError, 0, 0)
            End If
        Else
            Reply.ErrorToken("The SQL Server stand-in runs no procedure but sp_executesql: " & ProcName)
            Reply.Done(TokenDoneProc, DoneError, 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Runs the statements of a batch, with the session's SET FMTONLY and SET NO_BROWSETABLE
    ''' options kept as they come. Stops at the first error and returns False.
    ''' </summary>
    Private Function RunSql(ByVal Sql As String, ByVal Parameters As Dictionary(Of String, Object), ByVal Reply As TdsWriter, ByVal DoneToken As Byte) As Boolean
        Dim Pieces() As String = Regex.Split(Sql, "(SET\s+(?:FMTONLY|NO_BROWSETABLE)\s+(?:ON|OFF)\s*;?)", RegexOptions.IgnoreCase)
        For Each Piece As String In Pieces
            Dim SetOption As Match = Regex.Match(Piece, "^SET\s+(FMTONLY|NO_BROWSETABLE)\s+(ON|OFF)", RegexOptions.IgnoreCase)
            If SetOption.Success Then
                Dim IsOn As Boolean = SetOption.Groups(2).Value.ToUpperInvariant = "ON"
                If SetOption.Groups(1).Value.ToUpperInvariant = "FMTONLY" Then m_FmtOnly = IsOn Else m_Browse = IsOn
                Continue For
            End If
            For Each Statement As String In SqliteDatabase.SplitStatements(Piece)
                Dim Result As StatementResult
                Try
                    Result = m_Database.ExecuteStatement(Statement, Parameters, m_FmtOnly, m_Browse)
                Catch ex As Exception
                    Reply.ErrorToken(ex.Message)
                    Reply.Done(DoneToken, DoneError Or DoneMore, 0, 0)
                    Return False
                End Try
                If Result Is Nothing Then Continue For
                If Result.Columns IsNot Nothing Then Reply.ResultSet(Result, m_Browse)
                Reply.Done(DoneToken, DoneMore Or If(Result.Command <> 0, DoneCount, 0US), Result.Command, Result.RowCount)
            Next
        Next
        Return True
    End Function
End Class
