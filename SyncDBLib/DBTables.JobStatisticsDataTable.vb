' Defines a typed in-memory table of per-run statistics records, keyed by the pair ExecId and
' EventNum, with thirty-four columns of counts, byte totals, times, names and flags. InitClass
' builds the columns and the primary key. InitVars re-binds the column fields by name when the
' columns already exist, which happens in the deserialization constructor and in Clone. Rows are
' created through NewRowFromBuilder, so every row is a JobStatisticsRow, and the indexer,
' FindByExecIdEventNum and the typed change events can cast safely. The positional
' AddJobStatisticsRow overload relies on its value array following the column order that InitClass
' sets up.
Option Strict Off
Option Explicit On

Partial Public Class DBTables
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JobStatisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobStatisticsRow)
        
        ''' <summary>
        ''' Builds a table that takes over another table's name and settings but none of its columns
        ''' or rows. The argument must belong to a DataSet, because table.DataSet is read for each
        ''' comparison below. CaseSensitive, Locale and Namespace are set only when they differ from
        ''' that DataSet's values. Left unset, the new table keeps following whatever DataSet it is
        ''' later placed in, instead of holding a fixed copy of the same value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' No columns are created here, so the column properties return Nothing until InitClass
            ' or InitVars runs on this instance.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their name strings, so two separate CultureInfo objects for
            ' the same culture count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison. MinimumCapacity only
            ' presizes row storage and does not limit how many rows can be added.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when a serialized table is read back. The base constructor restores the schema and
        ''' rows from info, and InitVars must follow so the column fields point at the restored
        ''' columns; without it every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field filled by InitClass or InitVars rather than doing a
        ''' lookup, so it reflects whatever those methods last assigned. ExecId is the first part of
        ''' the primary key and rejects DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExecIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecId
            End Get
        End Property
        
        ''' <summary>
        ''' Second part of the primary key. Two rows may share an ExecId only if their EventNum
        ''' values differ, for example (5, 1) and (5, 2), and they may share an EventNum only if
        ''' their ExecId values differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNum
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column with no constraint, so any value, including one repeated across rows, is
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RelationIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelationId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScheduleIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduleId
            End Get
        End Property
        
        ''' <summary>
        ''' Date column. The table does not check it against CompletionTime or Duration, so the
        ''' three values are stored exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletionTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletionTime
            End Get
        End Property
        
        ''' <summary>
        ''' Double column. It is stored independently of the two time columns and is not derived
        ''' from them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        ''' <summary>
        ''' Byte totals use Decimal columns, so values beyond the Integer range, such as
        ''' 5,000,000,000, are held exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BytesCopiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBytesCopied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BytesDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBytesDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BytesTransmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBytesTransmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceBytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBytes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceBytesForDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBytesForDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalDeltaBytesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalDeltaBytes
            End Get
        End Property
        
        ''' <summary>
        ''' Single column, which keeps about seven significant digits. A Double assigned to it is
        ''' narrowed when stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeltaEfficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaEfficiency
            End Get
        End Property
        
        ''' <summary>
        ''' The folder and file count columns that follow are plain Integer columns with no range
        ''' check; negative values are accepted as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoldersAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoldersAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoldersAlteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoldersAltered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoldersRemovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoldersRemoved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoldersScannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoldersScanned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilesAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilesReplacedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesReplaced
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilesAlteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesAltered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilesRemovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesRemoved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilesScannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilesScanned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumErrorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumErrors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumExceptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumExceptions
            End Get
        End Property
        
        ''' <summary>
        ''' String column limited to 254 characters by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserId
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column stored as given; the table applies no interpretation to individual bits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RootNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRootNum
            End Get
        End Property
        
        ''' <summary>
        ''' String column limited to 4000 characters, the widest text column in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubfolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfolder
            End Get
        End Property
        
        ''' <summary>
        ''' String column limited to 255 characters, one more than Server and UserId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean column. Like every other column except the two key columns, it can hold DBNull
        ''' when a row is built field by field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsedDeltasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsedDeltas
            End Get
        End Property
        
        ''' <summary>
        ''' Last column, at position 33 in ItemArray and in the value array of the positional
        ''' AddJobStatisticsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileAction
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count, which is 0 for an empty table. Browsable(false)
        ''' keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access, where index runs from 0 to Count - 1; any index outside that range
        ''' raises the Rows collection's exception. The cast holds because rows of this table are
        ''' built by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobStatisticsRow
            Get
                Return CType(Me.Rows(index),JobStatisticsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row made by NewJobStatisticsRow on this table. Rows.Add throws if the row
        ''' already belongs to a table, or if its ExecId or EventNum is DBNull or repeats a pair
        ''' already present. In each of those cases the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJobStatisticsRow(ByVal row As JobStatisticsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call and returns it. Every argument is a value
        ''' type or a String, so the numeric, date and Boolean columns always receive a value here.
        ''' To leave such a column DBNull, build the row with NewJobStatisticsRow, set only the
        ''' wanted fields and pass it to the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJobStatisticsRow( _
                    ByVal ExecId As Integer,  _
                    ByVal EventNum As Integer,  _
                    ByVal RelationId As Integer,  _
                    ByVal ScheduleId As Integer,  _
                    ByVal StartTime As Date,  _
                    ByVal CompletionTime As Date,  _
                    ByVal Duration As Double,  _
                    ByVal BytesCopied As Decimal,  _
                    ByVal BytesDeleted As Decimal,  _
                    ByVal BytesTransmitted As Decimal,  _
                    ByVal SourceBytes As Decimal,  _
                    ByVal SourceBytesForDelta As Decimal,  _
                    ByVal LocalDeltaBytes As Decimal,  _
                    ByVal DeltaEfficiency As Single,  _
                    ByVal FoldersAdded As Integer,  _
                    ByVal FoldersAltered As Integer,  _
                    ByVal FoldersRemoved As Integer,  _
                    ByVal FoldersScanned As Integer,  _
                    ByVal FilesAdded As Integer,  _
                    ByVal FilesReplaced As Integer,  _
                    ByVal FilesAltered As Integer,  _
                    ByVal FilesRemoved As Integer,  _
                    ByVal FilesScanned As Integer,  _
                    ByVal NumErrors As Integer,  _
                    ByVal NumExceptions As Integer,  _
                    ByVal Server As String,  _
                    ByVal UserId As String,  _
                    ByVal Flags As Integer,  _
                    ByVal RootNum As Integer,  _
                    ByVal Subfolder As String,  _
                    ByVal FileName As String,  _
                    ByVal IsSource As Boolean,  _
                    ByVal UsedDeltas As Boolean,  _
                    ByVal FileAction As Integer) As JobStatisticsRow
            ' NewRow routes through NewRowFromBuilder, so the cast succeeds. The row stays
            ' detached until Rows.Add below.
            Dim rowJobStatisticsRow As JobStatisticsRow = CType(Me.NewRow,JobStatisticsRow)
            ' The array order must match the column order created in InitClass, because ItemArray
            ' assigns by position: element 0 goes to ExecId, element 13 to DeltaEfficiency and
            ' element 33 to FileAction. Swapping two arguments of the same type, such as
            ' FilesAdded and FilesRemoved, stores each in the other's column without any error.
            Dim columnValuesArray() As Object = New Object() {ExecId, EventNum, RelationId, ScheduleId, StartTime, CompletionTime, Duration, BytesCopied, BytesDeleted, BytesTransmitted, SourceBytes, SourceBytesForDelta, LocalDeltaBytes, DeltaEfficiency, FoldersAdded, FoldersAltered, FoldersRemoved, FoldersScanned, FilesAdded, FilesReplaced, FilesAltered, FilesRemoved, FilesScanned, NumErrors, NumExceptions, Server, UserId, Flags, RootNum, Subfolder, FileName, IsSource, UsedDeltas, FileAction}
            ' Assigning ItemArray converts each element to its column's type. Because the row is
            ' still detached, no key check happens at this step.
            rowJobStatisticsRow.ItemArray = columnValuesArray
            ' Rows.Add is where the primary key is enforced. If a row with the same ExecId and
            ' EventNum already exists, it throws a ConstraintException and the new row stays out
            ' of the table.
            Me.Rows.Add(rowJobStatisticsRow)
            Return rowJobStatisticsRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key set in InitClass, so the values must be given in key order,
        ''' ExecId then EventNum. A call with (7, 3) matches only the row with ExecId 7 and EventNum
        ''' 3, not one with ExecId 3 and EventNum 7. When no row matches, Rows.Find returns Nothing
        ''' and so does this method, so callers must test the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByExecIdEventNum(ByVal ExecId As Integer, ByVal EventNum As Integer) As JobStatisticsRow
            Return CType(Me.Rows.Find(New Object() {ExecId, EventNum}),JobStatisticsRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema but no rows. The base call creates the copy through CreateInstance, so
        ''' the copy is a JobStatisticsDataTable. InitVars then binds the copy's column fields by
        ''' name to the copy's own columns, so its column properties return those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobStatisticsDataTable = CType(MyBase.Clone,JobStatisticsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new table of the same kind, as in Clone
        ''' and Copy, so copies keep this class and its row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobStatisticsDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every column field by looking the column up by name, for use when the columns
        ''' already exist. The names must match those given in InitClass. The collection indexer
        ''' returns Nothing for a name it cannot find, which leaves that property Nothing with no
        ''' error raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups by name in the Columns collection are case-insensitive when only one column
            ' matches, so a difference in letter case alone does not break the binding.
            Me.columnExecId = MyBase.Columns("ExecId")
            Me.columnEventNum = MyBase.Columns("EventNum")
            Me.columnRelationId = MyBase.Columns("RelationId")
            Me.columnScheduleId = MyBase.Columns("ScheduleId")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnCompletionTime = MyBase.Columns("CompletionTime")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnBytesCopied = MyBase.Columns("BytesCopied")
            Me.columnBytesDeleted = MyBase.Columns("BytesDeleted")
            Me.columnBytesTransmitted = MyBase.Columns("BytesTransmitted")
            Me.columnSourceBytes = MyBase.Columns("SourceBytes")
            Me.columnSourceBytesForDelta = MyBase.Columns("SourceBytesForDelta")
            Me.columnLocalDeltaBytes = MyBase.Columns("LocalDeltaBytes")
            Me.columnDeltaEfficiency = MyBase.Columns("DeltaEfficiency")
            Me.columnFoldersAdded = MyBase.Columns("FoldersAdded")
            Me.columnFoldersAltered = MyBase.Columns("FoldersAltered")
            Me.columnFoldersRemoved = MyBase.Columns("FoldersRemoved")
            Me.columnFoldersScanned = MyBase.Columns("FoldersScanned")
            Me.columnFilesAdded = MyBase.Columns("FilesAdded")
            Me.columnFilesReplaced = MyBase.Columns("FilesReplaced")
            Me.columnFilesAltered = MyBase.Columns("FilesAltered")
            Me.columnFilesRemoved = MyBase.Columns("FilesRemoved")
            Me.columnFilesScanned = MyBase.Columns("FilesScanned")
            Me.columnNumErrors = MyBase.Columns("NumErrors")
            Me.columnNumExceptions = MyBase.Columns("NumExceptions")
            Me.columnServer = MyBase.Columns("Server")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnRootNum = MyBase.Columns("RootNum")
            Me.columnSubfolder = MyBase.Columns("Subfolder")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnIsSource = MyBase.Columns("IsSource")
            Me.columnUsedDeltas = MyBase.Columns("UsedDeltas")
            Me.columnFileAction = MyBase.Columns("FileAction")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from nothing: it creates each column with its type, adds it to the
        ''' table and records it in its field. The order of the Columns.Add calls fixes each
        ''' column's position, which the positional AddJobStatisticsRow relies on. No column has an
        ''' expression, and each is written as an XML element when the table is serialized to XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the parameters of AddJobStatisticsRow.
            ' Inserting or moving a column here means moving its value in that method's array as
            ' well.
            Me.columnExecId = New Global.System.Data.DataColumn("ExecId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecId)
            Me.columnEventNum = New Global.System.Data.DataColumn("EventNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNum)
            Me.columnRelationId = New Global.System.Data.DataColumn("RelationId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationId)
            Me.columnScheduleId = New Global.System.Data.DataColumn("ScheduleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleId)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnCompletionTime = New Global.System.Data.DataColumn("CompletionTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletionTime)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnBytesCopied = New Global.System.Data.DataColumn("BytesCopied", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBytesCopied)
            Me.columnBytesDeleted = New Global.System.Data.DataColumn("BytesDeleted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBytesDeleted)
            Me.columnBytesTransmitted = New Global.System.Data.DataColumn("BytesTransmitted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBytesTransmitted)
            Me.columnSourceBytes = New Global.System.Data.DataColumn("SourceBytes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBytes)
            Me.columnSourceBytesForDelta = New Global.System.Data.DataColumn("SourceBytesForDelta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBytesForDelta)
            Me.columnLocalDeltaBytes = New Global.System.Data.DataColumn("LocalDeltaBytes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalDeltaBytes)
            Me.columnDeltaEfficiency = New Global.System.Data.DataColumn("DeltaEfficiency", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaEfficiency)
            Me.columnFoldersAdded = New Global.System.Data.DataColumn("FoldersAdded", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoldersAdded)
            Me.columnFoldersAltered = New Global.System.Data.DataColumn("FoldersAltered", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoldersAltered)
            Me.columnFoldersRemoved = New Global.System.Data.DataColumn("FoldersRemoved", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoldersRemoved)
            Me.columnFoldersScanned = New Global.System.Data.DataColumn("FoldersScanned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoldersScanned)
            Me.columnFilesAdded = New Global.System.Data.DataColumn("FilesAdded", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesAdded)
            Me.columnFilesReplaced = New Global.System.Data.DataColumn("FilesReplaced", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesReplaced)
            Me.columnFilesAltered = New Global.System.Data.DataColumn("FilesAltered", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesAltered)
            Me.columnFilesRemoved = New Global.System.Data.DataColumn("FilesRemoved", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesRemoved)
            Me.columnFilesScanned = New Global.System.Data.DataColumn("FilesScanned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilesScanned)
            Me.columnNumErrors = New Global.System.Data.DataColumn("NumErrors", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumErrors)
            Me.columnNumExceptions = New Global.System.Data.DataColumn("NumExceptions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumExceptions)
            Me.columnServer = New Global.System.Data.DataColumn("Server", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServer)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnRootNum = New Global.System.Data.DataColumn("RootNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRootNum)
            Me.columnSubfolder = New Global.System.Data.DataColumn("Subfolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfolder)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnIsSource = New Global.System.Data.DataColumn("IsSource", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSource)
            Me.columnUsedDeltas = New Global.System.Data.DataColumn("UsedDeltas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsedDeltas)
            Me.columnFileAction = New Global.System.Data.DataColumn("FileAction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileAction)
            ' The true argument makes this unique constraint the table's primary key. That forbids
            ' duplicate (ExecId, EventNum) pairs and lets Rows.Find, used by FindByExecIdEventNum,
            ' search on them. It must come after both key columns have been added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnExecId, Me.columnEventNum}, true))
            ' With these settings, a row whose ExecId or EventNum is DBNull is rejected when it is
            ' added to the table.
            Me.columnExecId.AllowDBNull = false
            Me.columnEventNum.AllowDBNull = false
            ' Server and UserId accept at most 254 characters, Subfolder 4000 and FileName 255.
            ' Assigning a longer string, such as a 300-character FileName, throws an
            ' ArgumentException.
            Me.columnServer.MaxLength = 254
            Me.columnUserId.MaxLength = 254
            Me.columnSubfolder.MaxLength = 4000
            Me.columnFileName.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema and every column DBNull. It is not in
        ''' Rows and does not count toward Count until it is passed to AddJobStatisticsRow. The cast
        ''' is safe because NewRow builds rows through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJobStatisticsRow() As JobStatisticsRow
            Return CType(Me.NewRow,JobStatisticsRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it makes a row, so every row of this table is a
        ''' JobStatisticsRow. The casts in Item, FindByExecIdEventNum, NewJobStatisticsRow and the
        ''' row event overrides depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobStatisticsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobStatisticsRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before
        ''' JobStatisticsRowChanged. The typed event receives the same row, already cast, and the
        ''' same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JobStatisticsRowChanged(Me, New JobStatisticsRowChangeEvent(CType(e.Row,JobStatisticsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. As in the other overrides, handlers of the untyped
        ''' event are notified before the typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JobStatisticsRowChanging(Me, New JobStatisticsRowChangeEvent(CType(e.Row,JobStatisticsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state. Typed handlers that read its
        ''' current values get a DeletedRowInaccessibleException and must read the Original version
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JobStatisticsRowDeleted(Me, New JobStatisticsRowChangeEvent(CType(e.Row,JobStatisticsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion, while the row's current values can still be read, with
        ''' handlers of the untyped event notified first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JobStatisticsRowDeleting(Me, New JobStatisticsRowChangeEvent(CType(e.Row,JobStatisticsRow), e.Action))
        End Sub
        
    End Class
    
End Class
