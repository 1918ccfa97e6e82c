' Defines two strongly typed in-memory tables inside the DBTables dataset: desktop folders keyed
' by one integer id, and file actions keyed by the pair of relation id and file id. Each table
' builds its columns and key constraint in InitClass and keeps those column objects in fields.
' InitVars rebinds the same fields by column name after cloning or deserialization, so the names
' used in the two methods must stay in step. NewRow calls back into NewRowFromBuilder to produce
' the typed row, which is then added or found by key through Rows. Base row notifications are
' re-raised as typed events, and GetTypedTableSchema gives XML serialization a schema type while
' registering the dataset schema once per schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections

Partial Public Class DBTables
    Inherits Data.DataSet
    
    Partial Public Class DesktopFoldersDataTable
        Inherits Data.TypedTableBase(Of DesktopFoldersRow)
        
        ''' <summary>
        ''' Adds a row the caller already built, normally one from NewDesktopFoldersRow. Rows.Add
        ''' throws if the row belongs to another table, or if its DesktopFolderId repeats a key
        ''' already in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDesktopFoldersRow(ByVal row As DesktopFoldersRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDesktopFoldersRow(ByVal DesktopFolderId As Integer, ByVal FolderName As String, ByVal FolderDescription As String, ByVal NextSecurityId As Integer, ByVal LastAlterDate As Date, ByVal LastAlterUser As String, ByVal Flags As Integer) As DesktopFoldersRow
            Dim rowDesktopFoldersRow As DesktopFoldersRow = CType(Me.NewRow,DesktopFoldersRow)
            ' Values are matched to columns by position, so this order must equal the order in
            ' which InitClass adds the columns.
            Dim columnValuesArray() As Object = New Object() {DesktopFolderId, FolderName, FolderDescription, NextSecurityId, LastAlterDate, LastAlterUser, Flags}
            rowDesktopFoldersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDesktopFoldersRow)
            Return rowDesktopFoldersRow
        End Function
        
        ''' <summary>
        ''' Searches the primary key set up by the constraint in InitClass and returns Nothing when
        ''' no row has that id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDesktopFolderId(ByVal DesktopFolderId As Integer) As DesktopFoldersRow
            Return CType(Me.Rows.Find(New Object() {DesktopFolderId}),DesktopFoldersRow)
        End Function
        
        ''' <summary>
        ''' The base clone copies the structure into a new instance made by CreateInstance. InitVars
        ''' then points the clone's column fields at the clone's own columns, found by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As DesktopFoldersDataTable = CType(MyBase.Clone,DesktopFoldersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create this typed class during Clone, which is what makes the cast in
        ''' Clone succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Data.DataTable
            Return New DesktopFoldersDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDesktopFolderId = MyBase.Columns("DesktopFolderId")
            Me.columnFolderName = MyBase.Columns("FolderName")
            Me.columnFolderDescription = MyBase.Columns("FolderDescription")
            Me.columnNextSecurityId = MyBase.Columns("NextSecurityId")
            Me.columnLastAlterDate = MyBase.Columns("LastAlterDate")
            Me.columnLastAlterUser = MyBase.Columns("LastAlterUser")
            Me.columnFlags = MyBase.Columns("Flags")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add sets each column's ordinal, and the ItemArray assignment in
        ''' AddDesktopFoldersRow depends on that ordinal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDesktopFolderId = New Data.DataColumn("DesktopFolderId", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesktopFolderId)
            Me.columnFolderName = New Data.DataColumn("FolderName", GetType(String), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolderName)
            Me.columnFolderDescription = New Data.DataColumn("FolderDescription", GetType(String), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolderDescription)
            Me.columnNextSecurityId = New Data.DataColumn("NextSecurityId", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextSecurityId)
            Me.columnLastAlterDate = New Data.DataColumn("LastAlterDate", GetType(Date), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlterDate)
            Me.columnLastAlterUser = New Data.DataColumn("LastAlterUser", GetType(String), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlterUser)
            Me.columnFlags = New Data.DataColumn("Flags", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            ' Passing true makes this unique constraint the table's primary key, and Rows.Find in
            ' FindByDesktopFolderId searches that key.
            Me.Constraints.Add(New Data.UniqueConstraint("Constraint1", New Data.DataColumn() {Me.columnDesktopFolderId}, true))
            ' The key column must always hold a value; a row with a null id is rejected.
            Me.columnDesktopFolderId.AllowDBNull = false
            Me.columnDesktopFolderId.Unique = true
            ' Text longer than these limits is rejected when assigned. FolderDescription is given
            ' a much larger limit than FolderName, and LastAlterUser is held to 50 characters.
            Me.columnFolderName.MaxLength = 255
            Me.columnFolderDescription.MaxLength = 536870910
            Me.columnLastAlterUser.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and is not part of the table until it is passed to
        ''' AddDesktopFoldersRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDesktopFoldersRow() As DesktopFoldersRow
            Return CType(Me.NewRow,DesktopFoldersRow)
        End Function
        
        ''' <summary>
        ''' The base calls this from NewRow, so every row it creates is a DesktopFoldersRow and the
        ''' casts in this class hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New DesktopFoldersRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it needs to know or
        ''' create the table's row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(DesktopFoldersRow)
        End Function
        
        ''' <summary>
        ''' The base runs first so ordinary RowChanged handlers fire before the typed one. Checking
        ''' the event's backing field skips building the typed argument when nobody has subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DesktopFoldersRowChangedEvent) Is Nothing) Then
                RaiseEvent DesktopFoldersRowChanged(Me, New DesktopFoldersRowChangeEvent(CType(e.Row,DesktopFoldersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a handler reaches the code
        ''' that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DesktopFoldersRowChangingEvent) Is Nothing) Then
                RaiseEvent DesktopFoldersRowChanging(Me, New DesktopFoldersRowChangeEvent(CType(e.Row,DesktopFoldersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers cannot read its current field
        ''' values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DesktopFoldersRowDeletedEvent) Is Nothing) Then
                RaiseEvent DesktopFoldersRowDeleted(Me, New DesktopFoldersRowChangeEvent(CType(e.Row,DesktopFoldersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, before it is marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DesktopFoldersRowDeletingEvent) Is Nothing) Then
                RaiseEvent DesktopFoldersRowDeleting(Me, New DesktopFoldersRowChangeEvent(CType(e.Row,DesktopFoldersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it deleted with Delete,
        ''' so no pending deletion remains to be sent to a database later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDesktopFoldersRow(ByVal row As DesktopFoldersRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XML serialization calls this, through the XmlSchemaProviderAttribute on the class, to
        ''' describe the table. It returns a complex type made of an open sequence and two fixed
        ''' attributes, and it registers the whole dataset schema in xs unless an identical copy is
        ''' already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            Dim ds As DBTables = New DBTables()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements, from zero up, in the XML Schema
            ' namespace, which allows an inline schema to appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' carries the row data and its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the dataset namespace and this table's type name, so a
            ' reader can map the XML back to this class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DesktopFoldersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas that share the target namespace are candidates for a match. When the
            ' namespace is new, control falls straight through to Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied before each write;
                        ' otherwise bytes from the previous schema would remain at its end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate without any byte reads. For
                        ' example, a 1200-byte dataset schema is compared byte by byte only
                        ' against candidates that also serialize to 1200 bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the end of s1
                            ' or at the first byte pair that differs. The equal-length check above
                            ' keeps s2 from running out before s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned and the schema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return, on normal completion and on exceptions, so both
                    ' buffers are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the set now
            ' contains the dataset schema for later lookups.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FileActionsDataTable
        Inherits Data.TypedTableBase(Of FileActionsRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass on normal construction or by InitVars after Clone
        ''' and deserialization. The Column properties below return them as they stand.
        ''' </summary>
        Private columnRelationId As Data.DataColumn
        
        Private columnNodeId As Data.DataColumn
        
        Private columnFileName As Data.DataColumn
        
        Private columnFileId As Data.DataColumn
        
        Private columnMethod As Data.DataColumn
        
        Private columnRuleNumber As Data.DataColumn
        
        Private columnSaveHistory As Data.DataColumn
        
        Private columnArchiveVersion As Data.DataColumn
        
        Private columnFlags As Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the column and constraint setup is completed
        ''' together at EndInit rather than one change at a time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileActions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table that must belong to a dataset; if
        ''' table.DataSet is Nothing, the first comparison throws. No columns are built here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset, so otherwise this table keeps inheriting the dataset's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is restored. The base rebuilds the columns from the stream,
        ''' and InitVars then binds the fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached fields, which lets callers refer to columns
        ''' without typing names as strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RelationIdColumn() As Data.DataColumn
            Get
                Return Me.columnRelationId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NodeIdColumn() As Data.DataColumn
            Get
                Return Me.columnNodeId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileIdColumn() As Data.DataColumn
            Get
                Return Me.columnFileId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodColumn() As Data.DataColumn
            Get
                Return Me.columnMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuleNumberColumn() As Data.DataColumn
            Get
                Return Me.columnRuleNumber
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaveHistoryColumn() As Data.DataColumn
            Get
                Return Me.columnSaveHistory
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArchiveVersionColumn() As Data.DataColumn
            Get
                Return Me.columnArchiveVersion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagsColumn() As Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(false) hides it from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Uses a zero-based position in Rows, not a key; an out-of-range index throws. The cast
        ''' holds because NewRowFromBuilder creates only FileActionsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileActionsRow
            Get
                Return CType(Me.Rows(index),FileActionsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' FileActionsRowChanging and FileActionsRowChanged are raised from the OnRowChanging and
        ''' OnRowChanged overrides below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileActionsRowChanging As FileActionsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileActionsRowChanged As FileActionsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileActionsRowDeleting As FileActionsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileActionsRowDeleted As FileActionsRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add fails when the row belongs to another table or when its RelationId and FileId
        ''' pair is already present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFileActionsRow(ByVal row As FileActionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFileActionsRow(ByVal RelationId As Integer, ByVal NodeId As Integer, ByVal FileName As String, ByVal FileId As Integer, ByVal Method As Byte, ByVal RuleNumber As Short, ByVal SaveHistory As Boolean, ByVal ArchiveVersion As Integer, ByVal Flags As Integer) As FileActionsRow
            Dim rowFileActionsRow As FileActionsRow = CType(Me.NewRow,FileActionsRow)
            Dim columnValuesArray() As Object = New Object() {RelationId, NodeId, FileName, FileId, Method, RuleNumber, SaveHistory, ArchiveVersion, Flags}
            rowFileActionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileActionsRow)
            Return rowFileActionsRow
        End Function
        
        ''' <summary>
        ''' The argument order must match the key order in the constraint, RelationId then FileId.
        ''' Swapping them searches for a different pair and may return Nothing or another row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRelationIdFileId(ByVal RelationId As Integer, ByVal FileId As Integer) As FileActionsRow
            Return CType(Me.Rows.Find(New Object() {RelationId, FileId}),FileActionsRow)
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the clone's column fields by name after the base copies the structure
        ''' into a FileActionsDataTable made by CreateInstance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As FileActionsDataTable = CType(MyBase.Clone,FileActionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns the typed class so that Clone and other base copies produce FileActionsDataTable
        ''' and not a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Data.DataTable
            Return New FileActionsDataTable()
        End Function
        
        ''' <summary>
        ''' Every name here must exactly match a column created in InitClass; a misspelled name
        ''' would leave that field Nothing after Clone or deserialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRelationId = MyBase.Columns("RelationId")
            Me.columnNodeId = MyBase.Columns("NodeId")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnFileId = MyBase.Columns("FileId")
            Me.columnMethod = MyBase.Columns("Method")
            Me.columnRuleNumber = MyBase.Columns("RuleNumber")
            Me.columnSaveHistory = MyBase.Columns("SaveHistory")
            Me.columnArchiveVersion = MyBase.Columns("ArchiveVersion")
            Me.columnFlags = MyBase.Columns("Flags")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add fixes the ordinals used by AddFileActionsRow. Method is stored
        ''' as a Byte (0 to 255) and RuleNumber as a Short.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRelationId = New Data.DataColumn("RelationId", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationId)
            Me.columnNodeId = New Data.DataColumn("NodeId", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNodeId)
            Me.columnFileName = New Data.DataColumn("FileName", GetType(String), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnFileId = New Data.DataColumn("FileId", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileId)
            Me.columnMethod = New Data.DataColumn("Method", GetType(Byte), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.columnRuleNumber = New Data.DataColumn("RuleNumber", GetType(Short), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuleNumber)
            Me.columnSaveHistory = New Data.DataColumn("SaveHistory", GetType(Boolean), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveHistory)
            Me.columnArchiveVersion = New Data.DataColumn("ArchiveVersion", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchiveVersion)
            Me.columnFlags = New Data.DataColumn("Flags", GetType(Integer), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            ' This composite constraint is the primary key that FindByRelationIdFileId searches;
            ' only the combination of the two ids must be unique.
            Me.Constraints.Add(New Data.UniqueConstraint("Constraint1", New Data.DataColumn() {Me.columnRelationId, Me.columnFileId}, true))
            ' NodeId and FileName are required along with the key columns, and FileName is limited
            ' to 255 characters. Method, RuleNumber, SaveHistory, ArchiveVersion and Flags may
            ' stay null.
            Me.columnRelationId.AllowDBNull = false
            Me.columnNodeId.AllowDBNull = false
            Me.columnFileName.AllowDBNull = false
            Me.columnFileName.MaxLength = 255
            Me.columnFileId.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose required columns must be set before AddFileActionsRow, or
        ''' the add is rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFileActionsRow() As FileActionsRow
            Return CType(Me.NewRow,FileActionsRow)
        End Function
        
        ''' <summary>
        ''' Called by the base from NewRow; wrapping the builder in FileActionsRow gives every
        ''' created row the typed accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New FileActionsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table holds, matching what NewRowFromBuilder
        ''' produces.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FileActionsRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event is raised only when it has subscribers, so no
        ''' argument object is built otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FileActionsRowChangedEvent) Is Nothing) Then
                RaiseEvent FileActionsRowChanged(Me, New FileActionsRowChangeEvent(CType(e.Row,FileActionsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is accepted; an exception from a handler propagates to the
        ''' caller that set the value or added the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FileActionsRowChangingEvent) Is Nothing) Then
                RaiseEvent FileActionsRowChanging(Me, New FileActionsRowChangeEvent(CType(e.Row,FileActionsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
