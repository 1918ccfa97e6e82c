' Stands in for SQL Server: accepts TDS connections on 127.0.0.1 and serves each in a TdsSession.
Imports System.Net
Imports System.Net.Sockets

Public Class TdsListener
    Private m_Listener As TcpListener
    Private m_Database As SqliteDatabase

    ''' <summary>
    ''' Port 0 takes a free port; Port then tells which.
    ''' </summary>
    Public Sub New(ByVal Port As Integer, ByVal DbFile As String, Optional ByVal SchemaFile As String = "")
        m_Database = New SqliteDatabase(DbFile, SchemaFile)
        m_Listener = New TcpListener(IPAddress.Loopback, Port)
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(m_Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        m_Listener.Start()
        Dim Acceptor As New Threading.Thread(AddressOf AcceptClients)
        Acceptor.IsBackground = True
        Acceptor.Start()
    End Sub

    Public Sub [Stop]()
        m_Listener.Stop()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim Client As TcpClient = m_Listener.AcceptTcpClient()
                Dim Session As New TdsSession(Client, m_Database)
                Dim Worker As New Threading.Thread(AddressOf Session.Run)
                Worker.IsBackground = True
                Worker.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub
End Class
