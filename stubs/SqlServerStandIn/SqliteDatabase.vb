' Stands in for SQL Server: runs the T-SQL that the sessions receive on a SQLite database, through
' Mono.Data.Sqlite, and gives back the results with the column metadata SQL Server would send.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' A column of a result set, described as SQL Server would: its type name, size, precision and
''' scale, and, in browse mode, its base table and key.
''' </summary>
Friend Class ResultColumn
    Public Name As String
    Public TypeName As String
    Public Size As Integer
    Public Precision As Byte
    Public Scale As Byte
    Public Nullable As Boolean = True
    Public IsKey As Boolean
    Public IsHidden As Boolean
    Public IsExpression As Boolean
    Public BaseTable As String = ""
    Public BaseColumn As String = ""
End Class

''' <summary>
''' What one statement gave back: a result set (Columns not Nothing) or a count of rows affected.
''' </summary>
Friend Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public RowCount As Integer
    Public Command As UShort
End Class

Friend Class SqliteDatabase
    Public Const CmdSelect As UShort = &HC1, CmdInsert As UShort = &HC3, CmdDelete As UShort = &HC4, CmdUpdate As UShort = &HC5

    Private m_Connection As SqliteConnection
    Private m_Lock As New Object

    ''' <summary>
    ''' Opens DbFile. When the file is new and a schema file is given, its statements create the
    ''' tables.
    ''' </summary>
    Public Sub New(ByVal DbFile As String, ByVal SchemaFile As String)
        Dim IsNew As Boolean = Not IO.File.Exists(DbFile)
        m_Connection = New SqliteConnection("Data Source=" & DbFile & ";Version=3")
        m_Connection.Open()
        If IsNew AndAlso Len(SchemaFile) > 0 Then
            Using Cmd As New SqliteCommand(Translate(IO.File.ReadAllText(SchemaFile)), m_Connection)
                Cmd.ExecuteNonQuery()
            End Using
            AddDateTimeTriggers()
        End If
    End Sub

    ''' <summary>
    ''' SQL Server keeps a datetime as a datetime, whatever form its literal was written in. So that
    ''' a row read and saved back compares equal to itself, triggers give every value written to a
    ''' datetime column the form that parameters get (ToStorage); what is no date stays as it is.
    ''' </summary>
    Private Sub AddDateTimeTriggers()
        Dim Triggers As New Text.StringBuilder
        Using Cmd As New SqliteCommand("SELECT t.name, c.name FROM sqlite_master AS t, pragma_table_info(t.name) AS c WHERE t.type = 'table' AND lower(c.type) = 'datetime'", m_Connection)
            Using Reader As SqliteDataReader = Cmd.ExecuteReader()
                Do While Reader.Read()
                    Dim Table As String = Reader.GetString(0), Column As String = Reader.GetString(1)
                    Dim Body As String = String.Format("BEGIN UPDATE [{0}] SET [{1}] = coalesce(strftime('%Y-%m-%d %H:%M:%f', [{1}]), [{1}]) WHERE rowid = NEW.rowid; END;", Table, Column)
                    Triggers.AppendFormat("CREATE TRIGGER [{0}_{1}_insert] AFTER INSERT ON [{0}] {2}", Table, Column, Body)
                    Triggers.AppendFormat("CREATE TRIGGER [{0}_{1}_update] AFTER UPDATE OF [{1}] ON [{0}] {2}", Table, Column, Body)
                Loop
            End Using
        End Using
        Using Cmd As New SqliteCommand(Triggers.ToString, m_Connection)
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs one statement. FmtOnly gives a result set its columns but no rows and runs no other
    ''' statement; Browse adds the base tables, keys and hidden key columns. A SET statement
    ''' gives Nothing: the session keeps its options.
    ''' </summary>
    Public Function ExecuteStatement(ByVal Statement As String, ByVal Parameters As Dictionary(Of String, Object), ByVal FmtOnly As Boolean, ByVal Browse As Boolean) As StatementResult
        If Regex.IsMatch(Statement, "^\s*SET\s", RegexOptions.IgnoreCase) Then Return Nothing
        Dim Result As New StatementResult
        Result.Command = CommandOf(Statement)
        If FmtOnly AndAlso Result.Command <> CmdSelect Then Return Result
        SyncLock m_Lock
            Using Cmd As New SqliteCommand(Translate(Statement), m_Connection)
                For Each Parameter As KeyValuePair(Of String, Object) In Parameters
                    If Cmd.CommandText.IndexOf(Parameter.Key, StringComparison.OrdinalIgnoreCase) >= 0 Then
                        Cmd.Parameters.Add(New SqliteParameter(Parameter.Key, ToStorage(Parameter.Value)))
                    End If
                Next
                Dim Behavior As CommandBehavior = CommandBehavior.Default
                If Browse Then Behavior = Behavior Or CommandBehavior.KeyInfo
                If FmtOnly Then Behavior = Behavior Or CommandBehavior.SchemaOnly
                Using Reader As SqliteDataReader = Cmd.ExecuteReader(Behavior)
                    If Reader.FieldCount > 0 Then
                        Dim Schema As DataTable = Reader.GetSchemaTable()
                        Do While Not FmtOnly AndAlso Reader.Read()
                            Dim Row(Reader.FieldCount - 1) As Object
                            Reader.GetValues(Row)
                            Result.Rows.Add(Row)
                        Loop
                        Result.Columns = DescribeColumns(Schema, Result.Rows)
                        Result.RowCount = Result.Rows.Count
                        Result.Command = CmdSelect
                    Else
                        Result.RowCount = Math.Max(Reader.RecordsAffected, 0)
                    End If
                End Using
            End Using
        End SyncLock
        Return Result
    End Function

    ''' <summary>
    ''' Where SQLite's SQL differs from T-SQL: "SELECT TOP n ..." becomes "SELECT ... LIMIT n",
    ''' and nvarchar(max) gets a size that SQLite takes.
    ''' </summary>
    Private Shared Function Translate(ByVal Statement As String) As String
        Statement = Regex.Replace(Statement, "\(\s*max\s*\)", "(1073741823)", RegexOptions.IgnoreCase)
        Dim Top As Match = Regex.Match(Statement, "^(\s*SELECT\s+)TOP\s*\(?\s*(\d+)\s*\)?\s+", RegexOptions.IgnoreCase)
        If Top.Success Then
            Statement = Top.Groups(1).Value & Statement.Substring(Top.Length).TrimEnd() & " LIMIT " & Top.Groups(2).Value
        End If
        Return Statement
    End Function

    ''' <summary>
    ''' Splits a batch on the semicolons that stand outside quotes and brackets.
    ''' </summary>
    Friend Shared Function SplitStatements(ByVal Sql As String) As List(Of String)
        Dim Statements As New List(Of String)
        Dim Start As Integer = 0
        Dim Closing As Char = Nothing
        For i As Integer = 0 To Sql.Length - 1
            Dim c As Char = Sql(i)
            If Closing <> Nothing Then
                If c = Closing Then Closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                Closing = c
            ElseIf c = "["c Then
                Closing = "]"c
            ElseIf c = ";"c Then
                Statements.Add(Sql.Substring(Start, i - Start))
                Start = i + 1
            End If
        Next
        Statements.Add(Sql.Substring(Start))
        Statements.RemoveAll(Function(s) s.Trim.Length = 0)
        Return Statements
    End Function

    Private Shared Function CommandOf(ByVal Statement As String) As UShort
        Select Case Regex.Match(Statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant
            Case "SELECT" : Return CmdSelect
            Case "INSERT" : Return CmdInsert
            Case "UPDATE" : Return CmdUpdate
            Case "DELETE" : Return CmdDelete
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>
    ''' The form a value is stored in, one for each kind, so that a value read and sent back
    ''' compares equal to itself: dates as "yyyy-MM-dd HH:mm:ss.fff", decimals as invariant text
    ''' (SQLite keeps them as numbers), Booleans as 0 and 1.
    ''' </summary>
    Private Shared Function ToStorage(ByVal Value As Object) As Object
        If TypeOf Value Is Date Then Return CDate(Value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf Value Is Decimal Then Return CDec(Value).ToString(CultureInfo.InvariantCulture)
        If TypeOf Value Is Boolean Then Return If(CBool(Value), 1L, 0L)
        Return Value
    End Function

    ''' <summary>
    ''' Describes the result columns from SQLite's schema table. An expression column, which has no
    ''' declared type, takes its type from the values it holds.
    ''' </summary>
    Private Shared Function DescribeColumns(ByVal Schema As DataTable, ByVal Rows As List(Of Object())) As List(Of ResultColumn)
        Dim Columns As New List(Of ResultColumn)
        For Each Info As DataRow In Schema.Rows
            Dim Column As New ResultColumn
            Dim Ordinal As Integer = Columns.Count
            Column.Name = CStr(Info("ColumnName"))
            Column.TypeName = Regex.Replace(LCase(Convert.ToString(Info("DataTypeName"))), "\(.*$", "").Trim
            Column.Size = If(IsDBNull(Info("ColumnSize")), 0, CInt(Info("ColumnSize")))
            Column.Precision = CByte(If(IsDBNull(Info("NumericPrecision")), 18, Math.Min(38, CInt(Info("NumericPrecision")))))
            Column.Scale = CByte(If(IsDBNull(Info("NumericScale")), 0, CInt(Info("NumericScale"))))
            Column.Nullable = Not Info("AllowDBNull").Equals(False)
            Column.IsKey = Info("IsKey").Equals(True)
            Column.IsHidden = Info("IsHidden").Equals(True)
            Column.BaseTable = Convert.ToString(Info("BaseTableName"))
            Column.BaseColumn = Convert.ToString(Info("BaseColumnName"))
            Column.IsExpression = Column.BaseTable.Length = 0
            If Column.TypeName.Length = 0 Then
                Dim Sample As Object = Rows.Select(Function(r) r(Ordinal)).FirstOrDefault(Function(v) Not IsDBNull(v))
                If TypeOf Sample Is Double Then
                    Column.TypeName = "float"
                ElseIf TypeOf Sample Is String Then
                    Column.TypeName = "nvarchar" : Column.Size = 4000
                ElseIf Rows.All(Function(r) IsDBNull(r(Ordinal)) OrElse (CLng(r(Ordinal)) >= Integer.MinValue AndAlso CLng(r(Ordinal)) <= Integer.MaxValue)) Then
                    Column.TypeName = "int"
                Else
                    Column.TypeName = "bigint"
                End If
            End If
            Columns.Add(Column)
        Next
        Return Columns
    End Function
End Class
