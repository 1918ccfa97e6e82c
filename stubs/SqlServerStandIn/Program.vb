' Stands in for SQL Server: starts the TDS listener of this folder on 127.0.0.1.
Module Program

    ''' <summary>
    ''' SqlServerStandIn.exe PORT DBFILE [SCHEMA.sql]: serves the SQLite database DBFILE on
    ''' 127.0.0.1:PORT until the process is stopped. A schema file creates the tables when DBFILE
    ''' is new.
    ''' </summary>
    Function Main(ByVal Args() As String) As Integer
        If Args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe PORT DBFILE [SCHEMA.sql]")
            Return 2
        End If
        Dim Listener As New TdsListener(CInt(Args(0)), Args(1), If(Args.Length > 2, Args(2), ""))
        Listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0}, database {1}", Listener.Port, Args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
        Return 0
    End Function
End Module
