Imports System.Configuration
Imports System.Data.SqlClient

' The tests share the process-wide MELRADEXMsgManager.cMELRADEX and one database, so they run one
' at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The SQL Server stand-in for the tests: started once, on the port of the test configuration,
''' with a new database made from SyncDB.sql.
''' </summary>
Friend Module TestDatabase
    Private m_Listener As SqlServerStandIn.TdsListener

    Private ReadOnly Property ConnectionString() As String
        Get
            Return ConfigurationManager.ConnectionStrings("SyncDB").ConnectionString
        End Get
    End Property

    ''' <summary>
    ''' Starts the stand-in if need be and empties every table.
    ''' </summary>
    Public Sub Reset()
        If m_Listener Is Nothing Then
            Dim Port As Integer = CInt(New SqlConnectionStringBuilder(ConnectionString).DataSource.Split(","c)(1))
            Dim DbFile As String = IO.Path.Combine(IO.Path.GetTempPath, "SyncTests-" & Guid.NewGuid.ToString("N") & ".db")
            m_Listener = New SqlServerStandIn.TdsListener(Port, DbFile, IO.Path.Combine(MELRADEXMsgManager.AppPath, "SyncDB.sql"))
            m_Listener.Start()
        End If
        Dim Tables = IO.File.ReadAllLines(IO.Path.Combine(MELRADEXMsgManager.AppPath, "SyncDB.sql")).
            Where(Function(l) l.StartsWith("CREATE TABLE")).Select(Function(l) "DELETE FROM " & l.Split(" "c)(2) & ";")
        Execute(String.Join(" ", Tables))
    End Sub

    ''' <summary>
    ''' Runs SQL on the database behind the libraries' back; returns the rows affected.
    ''' </summary>
    Public Function Execute(ByVal Sql As String) As Integer
        Using Connection As New SqlConnection(ConnectionString)
            Connection.Open()
            Return New SqlCommand(Sql, Connection).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Loads the tables as the callers do: DataAdapterInit with its commands built, then a fill.
    ''' </summary>
    Public Sub Load(ByVal Access As SyncDBLib.SyncDBAccess, ByVal ParamArray Tables() As DataTable)
        For Each Table As DataTable In Tables
            Access.DataAdapterInit(Table, True)
            Access.DataAdapterFill(Table)
        Next
    End Sub

    Public Function Scalar(ByVal Sql As String) As Object
        Using Connection As New SqlConnection(ConnectionString)
            Connection.Open()
            Return New SqlCommand(Sql, Connection).ExecuteScalar()
        End Using
    End Function

    Public Function Count(ByVal Sql As String) As Integer
        Return CInt(Scalar(Sql))
    End Function
End Module
