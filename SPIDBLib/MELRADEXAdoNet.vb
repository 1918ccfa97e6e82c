Imports System.Configuration
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MELRADEXCommonLib
Imports MELRADEXMsgManager

''' <summary>
''' Reaches the sync database through ADO.NET: SQL Server through SqlClient, any other database
''' through OLE DB, as the host program's configuration file names it. Every adapter and command
''' shares one connection, which each call opens and closes when it finds it closed.
''' </summary>
Public Class MELRADEXAdoNet
    Implements IDisposable

    ''' <summary>
    ''' The connectionStrings entry of the host program's configuration file that names the
    ''' database. Its providerName is System.Data.SqlClient for SQL Server, or System.Data.OleDb.
    ''' </summary>
    Public Const ConnectionName As String = "SyncDB"

    Private m_MELRADEX As MELRADEXCommon
    Private m_Factory As DbProviderFactory
    Private m_Connection As DbConnection
    Private m_IsSqlServer As Boolean

    Public Sub New(ByVal clsMELRADEX As MELRADEXCommon)
        m_MELRADEX = clsMELRADEX
    End Sub

    Public ReadOnly Property IsSqlServer() As Boolean
        Get
            Return m_IsSqlServer
        End Get
    End Property

    ''' <summary>
    ''' Reads the connection string and its provider from the host program's configuration file.
    ''' </summary>
    Public Sub SaveConnectionInfo()
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.SaveConnectionInfo")
        Try
            Dim Entry As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(ConnectionName)
            If Entry Is Nothing Then Throw New ConfigurationErrorsException("The configuration file has no connectionStrings entry named " & ConnectionName & ".")
            m_IsSqlServer = Len(Entry.ProviderName) = 0 OrElse Entry.ProviderName = "System.Data.SqlClient"
            m_Factory = If(m_IsSqlServer, CType(SqlClientFactory.Instance, DbProviderFactory), OleDbFactory.Instance)
            If m_Connection IsNot Nothing Then m_Connection.Dispose()
            m_Connection = m_Factory.CreateConnection()
            m_Connection.ConnectionString = Entry.ConnectionString
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the table's adapter for the current provider. Its SELECT lists the table's columns,
    ''' or is SelectStmt when one is given; with LoadSchema, SelectStmt is added to the listed
    ''' SELECT and the table takes the database's schema (field sizes, keys). BuildCmds attaches a
    ''' command builder, which makes the INSERT, UPDATE or DELETE command from the SELECT when an
    ''' update needs it, so a table without a key still takes new rows. The adapter it replaces is
    ''' disposed.
    ''' </summary>
    Public Sub DataAdapterInit(ByVal Tbl As DataTable, ByVal BuildCmds As Boolean, ByRef daSQL As SqlDataAdapter, ByRef daOle As OleDbDataAdapter,
                               ByVal LoadSchema As Boolean, ByVal SelectStmt As String)
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.DataAdapterInit " & Tbl.TableName)
        Try
            Dim SelectText As String = SelectStmt
            If Len(SelectStmt) = 0 OrElse LoadSchema Then
                SelectText = "SELECT " & String.Join(", ", Tbl.Columns.Cast(Of DataColumn).Select(Function(c) "[" & c.ColumnName & "]")) &
                             " FROM [" & Tbl.TableName & "] " & SelectStmt
            End If
            Dim Adapter As DbDataAdapter = m_Factory.CreateDataAdapter()
            Adapter.SelectCommand = NewCommand(Trim(SelectText), CommandType.Text, 0, Nothing)
            If BuildCmds Then
                Dim Builder As DbCommandBuilder = m_Factory.CreateCommandBuilder()
                Builder.DataAdapter = Adapter
            End If
            If LoadSchema Then Adapter.FillSchema(Tbl, SchemaType.Mapped)
            Dim Replaced As DbDataAdapter = CurrentAdapter(daSQL, daOle)
            If Replaced IsNot Nothing Then Replaced.Dispose()
            If m_IsSqlServer Then daSQL = CType(Adapter, SqlDataAdapter) Else daOle = CType(Adapter, OleDbDataAdapter)
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the table through its adapter, into DataSet, after clearing its rows unless Append.
    ''' </summary>
    Public Sub DataAdapterFill(ByVal Tbl As DataTable, ByVal DataSet As DataSet, ByVal daSQL As SqlDataAdapter, ByVal daOle As OleDbDataAdapter,
                               ByVal Append As Boolean, ByRef RecordsLoaded As Integer)
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.DataAdapterFill " & Tbl.TableName)
        Try
            If Not Append Then Tbl.Clear()
            RecordsLoaded = CurrentAdapter(daSQL, daOle).Fill(DataSet, Tbl.TableName)
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the table's inserted, changed and deleted rows. Returns the number of rows saved.
    ''' </summary>
    Public Function DataAdapterUpdate(ByVal Tbl As DataTable, ByVal daSQL As SqlDataAdapter, ByVal daOle As OleDbDataAdapter) As Integer
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.DataAdapterUpdate " & Tbl.TableName)
        Try
            Return CurrentAdapter(daSQL, daOle).Update(Tbl)
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Function

    ''' <summary>
    ''' Runs a command, with the parameters of the current provider, within Timeout seconds (0
    ''' keeps the provider's own limit). Returns the rows affected; with
    ''' ReturnScalar, OutParm receives the first column of the first row (Nothing for none) and the
    ''' return is -1.
    ''' </summary>
    Public Function ExecuteCmd(ByVal CommandText As String, ByVal CmdType As CommandType, ByVal Timeout As Integer,
                               ByVal SqlParameters() As SqlParameter, ByVal OleParameters() As OleDbParameter,
                               ByRef OutParm As Object, Optional ByVal ReturnScalar As Boolean = False) As Integer
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.ExecuteCmd")
        Dim WasClosed As Boolean = m_Connection.State = ConnectionState.Closed
        Try
            Using Cmd As DbCommand = NewCommand(CommandText, CmdType, Timeout, CurrentParameters(SqlParameters, OleParameters))
                If WasClosed Then m_Connection.Open()
                If Not ReturnScalar Then Return Cmd.ExecuteNonQuery()
                OutParm = Cmd.ExecuteScalar()
                If IsDBNull(OutParm) Then OutParm = Nothing
                Return -1
            End Using
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            If WasClosed Then m_Connection.Close()
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Function

    ''' <summary>
    ''' Turns the project's provider-neutral tokens into the current provider's SQL: "&lt;DELETE *&gt;"
    ''' becomes SQL Server's "DELETE" or OLE DB's "DELETE *".
    ''' </summary>
    Public Function FormatSQLCommands(ByVal CommandText As String) As String
        Return Replace(CommandText, "<DELETE *>", If(m_IsSqlServer, "DELETE", "DELETE *"), , , CompareMethod.Text)
    End Function

    ''' <summary>
    ''' Fills a table from a query, into DataSet when one is given, after clearing its rows unless
    ''' Append. The query runs through the adapter passed in for the current provider, or a new one,
    ''' which is handed back.
    ''' </summary>
    Public Sub FillDataTable(ByVal CommandText As String, ByVal DataSet As DataSet, ByVal CmdType As CommandType, ByVal Timeout As Integer,
                             ByVal SqlParameters() As SqlParameter, ByVal OleParameters() As OleDbParameter, ByVal Append As Boolean,
                             ByVal Tbl As DataTable, ByRef RecordsLoaded As Integer, ByRef daSQL As SqlDataAdapter, ByRef daOle As OleDbDataAdapter)
        Dim iStackX As Integer = m_MELRADEX.MELRADEX_RoutinePush("MELRADEXAdoNet.FillDataTable " & Tbl.TableName)
        Try
            Dim Adapter As DbDataAdapter = CurrentAdapter(daSQL, daOle)
            If Adapter Is Nothing Then Adapter = m_Factory.CreateDataAdapter()
            Adapter.SelectCommand = NewCommand(CommandText, CmdType, Timeout, CurrentParameters(SqlParameters, OleParameters))
            If Not Append Then Tbl.Clear()
            RecordsLoaded = If(DataSet Is Nothing, Adapter.Fill(Tbl), Adapter.Fill(DataSet, Tbl.TableName))
            If m_IsSqlServer Then daSQL = CType(Adapter, SqlDataAdapter) Else daOle = CType(Adapter, OleDbDataAdapter)
        Catch ex As Exception
            MELRADEX_AssertErrAttach(ex)
            Throw
        Finally
            m_MELRADEX.MELRADEX_RoutinePop(iStackX)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_Connection IsNot Nothing Then m_Connection.Dispose() : m_Connection = Nothing
    End Sub

    Private Function CurrentAdapter(ByVal daSQL As SqlDataAdapter, ByVal daOle As OleDbDataAdapter) As DbDataAdapter
        Return If(m_IsSqlServer, CType(daSQL, DbDataAdapter), daOle)
    End Function

    Private Function CurrentParameters(ByVal SqlParameters() As SqlParameter, ByVal OleParameters() As OleDbParameter) As DbParameter()
        Return If(m_IsSqlServer, CType(SqlParameters, DbParameter()), OleParameters)
    End Function

    Private Function NewCommand(ByVal CommandText As String, ByVal CmdType As CommandType, ByVal Timeout As Integer, ByVal Parameters() As DbParameter) As DbCommand
        Dim Cmd As DbCommand = m_Connection.CreateCommand()
        Cmd.CommandText = CommandText
        Cmd.CommandType = CmdType
        If Timeout > 0 Then Cmd.CommandTimeout = Timeout
        If Parameters IsNot Nothing Then Cmd.Parameters.AddRange(Parameters)
        Return Cmd
    End Function
End Class
