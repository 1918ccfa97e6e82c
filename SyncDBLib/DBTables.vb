' Defines an in-memory dataset schema with two keyed tables. SPI_Control holds one named setting
' per row, with integer, decimal, double, date and string slots plus last-user and last-altered
' stamps. AlertData holds named alert entries with address, profile, an integer flag set and
' alteration stamps. Each table's public constructor builds its columns and primary-key constraint
' between BeginInit and EndInit and caches every column in a field; InitVars rebinds those fields
' by name after cloning or deserialization. Rows come from NewRow, which the base class routes to
' NewRowFromBuilder, and base row events are re-raised as typed events.
Option Strict Off
Option Explicit On

Partial Public Class DBTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPI_ControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of SPI_ControlRow)
        
        ''' <summary>
        ''' These column fields are filled in column order by InitClass and rebound by name in
        ''' InitVars, and the ...Column properties return them as they stand. A column added to
        ''' InitClass therefore also needs a field and an InitVars line, or its property would
        ''' return Nothing or a stale column.
        ''' </summary>
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        Private columnIntegerValue As Global.System.Data.DataColumn
        
        Private columnCurrencyValue As Global.System.Data.DataColumn
        
        Private columnFloatValue As Global.System.Data.DataColumn
        
        Private columnDateValue As Global.System.Data.DataColumn
        
        Private columnStringValue As Global.System.Data.DataColumn
        
        Private columnLastUser As Global.System.Data.DataColumn
        
        Private columnLastAltered As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Visual Basic backs each event with a hidden field named after it plus Event, such as
        ''' SPI_ControlRowChangingEvent. The OnRow overrides below test that field so that no typed
        ''' event-args object is built when nobody listens.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SPI_ControlRowChanging As SPI_ControlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SPI_ControlRowChanged As SPI_ControlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SPI_ControlRowDeleting As SPI_ControlRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SPI_ControlRowDeleted As SPI_ControlRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSPI_ControlRow(ByVal row As SPI_ControlRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSPI_ControlRow( _
                    ByVal ItemName As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal IntegerValue As Integer,  _
                    ByVal CurrencyValue As Decimal,  _
                    ByVal FloatValue As Double,  _
                    ByVal DateValue As Date,  _
                    ByVal StringValue As String,  _
                    ByVal LastUser As String,  _
                    ByVal LastAltered As Date) As SPI_ControlRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds for this
            ' table.
            Dim rowSPI_ControlRow As SPI_ControlRow = CType(Me.NewRow,SPI_ControlRow)
            ' ItemArray assigns by position, so the array order must match the column order built
            ' in InitClass: ItemName first, LastAltered ninth. The value-type parameters cannot
            ' carry DBNull, so this overload always stores a concrete number and date in each
            ' typed slot.
            Dim columnValuesArray() As Object = New Object() {ItemName, ItemDescription, IntegerValue, CurrencyValue, FloatValue, DateValue, StringValue, LastUser, LastAltered}
            ' Assigning ItemArray checks each value against its column, so a 255-character
            ' ItemName fails here against its limit of 254 before any row is added.
            rowSPI_ControlRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. Key comparison follows the table's CaseSensitive
            ' setting, which defaults to false, so under the default "abc" after "ABC" throws
            ' ConstraintException.
            Me.Rows.Add(rowSPI_ControlRow)
            Return rowSPI_ControlRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByItemName(ByVal ItemName As String) As SPI_ControlRow
            ' Rows.Find works only because InitClass made ItemName the primary key. It returns
            ' Nothing when no row has that name.
            Return CType(Me.Rows.Find(New Object() {ItemName}),SPI_ControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance. InitVars
            ' then rebinds the copy's column fields by name to the columns it actually holds, so
            ' its ...Column properties cannot return columns that are not in the copy.
            Dim cln As SPI_ControlDataTable = CType(MyBase.Clone,SPI_ControlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base cloning and copying call this for an empty instance, which keeps copies of the
            ' typed class so that the cast in Clone holds.
            Return New SPI_ControlDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so a schema that lacks one of these names leaves that
            ' field Nothing rather than throwing.
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnIntegerValue = MyBase.Columns("IntegerValue")
            Me.columnCurrencyValue = MyBase.Columns("CurrencyValue")
            Me.columnFloatValue = MyBase.Columns("FloatValue")
            Me.columnDateValue = MyBase.Columns("DateValue")
            Me.columnStringValue = MyBase.Columns("StringValue")
            Me.columnLastUser = MyBase.Columns("LastUser")
            Me.columnLastAltered = MyBase.Columns("LastAltered")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the value-array overload of AddSPI_ControlRow
            ' depends on. MappingType.Element makes each column a child element when the table is
            ' written as XML.
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
            Me.columnIntegerValue = New Global.System.Data.DataColumn("IntegerValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegerValue)
            Me.columnCurrencyValue = New Global.System.Data.DataColumn("CurrencyValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyValue)
            Me.columnFloatValue = New Global.System.Data.DataColumn("FloatValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatValue)
            Me.columnDateValue = New Global.System.Data.DataColumn("DateValue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValue)
            Me.columnStringValue = New Global.System.Data.DataColumn("StringValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStringValue)
            Me.columnLastUser = New Global.System.Data.DataColumn("LastUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUser)
            Me.columnLastAltered = New Global.System.Data.DataColumn("LastAltered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAltered)
            ' The True argument makes ItemName the primary key, which Rows.Find in FindByItemName
            ' needs. The AllowDBNull and Unique settings that follow restate the same rule on the
            ' column itself.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnItemName}, true))
            Me.columnItemName.AllowDBNull = false
            Me.columnItemName.Unique = true
            ' MaxLength constrains only string columns. The limits differ: 254 for ItemName and
            ' LastUser, and 255 for ItemDescription and StringValue. A value one character over
            ' its column's limit is rejected when it is assigned.
            Me.columnItemName.MaxLength = 254
            Me.columnItemDescription.MaxLength = 255
            Me.columnStringValue.MaxLength = 255
            Me.columnLastUser.MaxLength = 254
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSPI_ControlRow() As SPI_ControlRow
            ' Returns a detached row whose columns are all DBNull. ItemName must be set before the
            ' row goes to AddSPI_ControlRow, because the key rejects nulls.
            Return CType(Me.NewRow,SPI_ControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row the table creates is a SPI_ControlRow and
            ' the CType casts in this class hold.
            Return New SPI_ControlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it creates arrays of rows for this table.
            Return GetType(SPI_ControlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first. The typed event then fires with the same row and action,
            ' after the change has been applied.
            MyBase.OnRowChanged(e)
            If (Not (Me.SPI_ControlRowChangedEvent) Is Nothing) Then
                RaiseEvent SPI_ControlRowChanged(Me, New SPI_ControlRowChangeEvent(CType(e.Row,SPI_ControlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the proposed values are committed. An exception from a handler
            ' of either event propagates out of the call that made the change, and the change is
            ' not applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.SPI_ControlRowChangingEvent) Is Nothing) Then
                RaiseEvent SPI_ControlRowChanging(Me, New SPI_ControlRowChangeEvent(CType(e.Row,SPI_ControlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this fires the row is in the Deleted state, so reading its current
            ' values throws. Handlers must read DataRowVersion.Original instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPI_ControlRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPI_ControlRowDeleted(Me, New SPI_ControlRowChangeEvent(CType(e.Row,SPI_ControlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires while the row still has its current values, the last point at which a
            ' handler can read them normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPI_ControlRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPI_ControlRowDeleting(Me, New SPI_ControlRowChangeEvent(CType(e.Row,SPI_ControlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSPI_ControlRow(ByVal row As SPI_ControlRow)
            ' Rows.Remove deletes the row and accepts that change in one step. The row vanishes at
            ' once, and no Deleted row remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table when it goes through XmlSerializer. The
            ' type is a sequence of an optional, unbounded set of elements from the XML Schema
            ' namespace, then one required diffgram element, both validated laxly, plus two fixed
            ' attributes giving the dataset namespace and the table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DBTables supplies the namespace for the fixed attribute and the dataset
            ' schema that must end up in xs.
            Dim ds As DBTables = New DBTables()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram-namespace
            ' element follows the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPI_ControlDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for the same target
            ' namespace. Otherwise control falls through and the dataset schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and each candidate is written
                    ' into s2. Schemas are compared by their written bytes, not by object
                    ' identity.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps its length equal to the current
                        ' candidate alone. Without it, trailing bytes from a longer earlier
                        ' candidate would remain and spoil the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths skip the byte scan entirely. A 900-byte dataset schema
                        ' and a 950-byte candidate, for example, move on to the next candidate
                        ' without either stream being read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has no body; all the work happens in the condition. Each
                            ' pass reads one byte from each stream, and the loop stops at the end
                            ' of s1 or at the first pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan position has reached the end of s1, the candidate is
                            ' taken as already present. The method returns without adding
                            ' dsSchema, so an identical schema is not added to xs twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate was taken as a match. The dataset schema is added, and the
            ' same complex type is returned as on the early path.
            xs.Add(dsSchema)
            Return type
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the table is in initialization mode while
            ' its columns and key constraint are added.
            Me.TableName = "SPI_Control"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies table-level settings from an existing table but creates no columns. The
            ' column fields stay Nothing until InitVars runs on the new instance.
            Me.TableName = table.TableName
            ' Each setting is copied only when the source table differs from its own dataset, so a
            ' value the source merely inherited is not copied. The source must belong to a
            ' DataSet, because table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, for example en-US against de-DE, rather
            ' than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then binds the fields to those restored columns, because InitClass does not run on
            ' this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whatever InitClass or InitVars last stored. After the Friend constructor
                ' alone this is Nothing.
                Return Me.columnItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IntegerValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegerValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FloatValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloatValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StringValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStringValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAlteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAltered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted. The count can
                ' therefore exceed the number of rows whose current values can be read.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPI_ControlRow
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast holds
                ' because NewRowFromBuilder makes every row typed.
                Return CType(Me.Rows(index),SPI_ControlRow)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AlertDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlertDataRow)
        
        ''' <summary>
        ''' As in SPI_Control, these fields cache the columns created by InitClass or rebound by
        ''' InitVars, and the matching properties below return them.
        ''' </summary>
        Private columnAlertName As Global.System.Data.DataColumn
        
        Private columnAlertAddress As Global.System.Data.DataColumn
        
        Private columnAlertProfile As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnLastAlterDate As Global.System.Data.DataColumn
        
        Private columnLastAlterUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Builds the six columns and the AlertName key inside BeginInit and EndInit, as the
            ' other table's constructor does.
            Me.TableName = "AlertData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the source overrides its dataset's value, and the
            ' source table must belong to a DataSet. No columns are created, so the fields wait
            ' for InitVars.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Columns come back from the serialized data, and InitVars binds the fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertNameColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing until InitClass or InitVars has run on this instance.
                Return Me.columnAlertName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAlterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAlterDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAlterUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAlterUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Like the SPI_Control count, this includes rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlertDataRow
            Get
                ' Out-of-range indexes throw. Every row is an AlertDataRow because
                ' NewRowFromBuilder creates them.
                Return CType(Me.Rows(index),AlertDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each event has a hidden backing field, such as AlertDataRowChangingEvent, which the
        ''' OnRow overrides test before building event args.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlertDataRowChanging As AlertDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlertDataRowChanged As AlertDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlertDataRowDeleting As AlertDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlertDataRowDeleted As AlertDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAlertDataRow(ByVal row As AlertDataRow)
            ' Adding enforces the AlertName primary key, so a duplicate name throws
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAlertDataRow(ByVal AlertName As String, ByVal AlertAddress As String, ByVal AlertProfile As String, ByVal Flags As Integer, ByVal LastAlterDate As Date, ByVal LastAlterUser As String) As AlertDataRow
            ' NewRow routes through NewRowFromBuilder, so the typed cast holds.
            Dim rowAlertDataRow As AlertDataRow = CType(Me.NewRow,AlertDataRow)
            ' Positions must match InitClass: AlertName first, Flags fourth, LastAlterUser sixth.
            ' Flags and LastAlterDate always get concrete values through this overload.
            Dim columnValuesArray() As Object = New Object() {AlertName, AlertAddress, AlertProfile, Flags, LastAlterDate, LastAlterUser}
            ' Values are checked on assignment, so a 255-character AlertAddress is rejected here
            ' against its limit of 254.
            rowAlertDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlertDataRow)
            Return rowAlertDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAlertName(ByVal AlertName As String) As AlertDataRow
            ' Find relies on AlertName being the primary key and returns Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {AlertName}),AlertDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy's column fields are rebound by name so they refer to the copy's own
            ' columns.
            Dim cln As AlertDataDataTable = CType(MyBase.Clone,AlertDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Cloning and copying use this, so copies keep the typed class.
            Return New AlertDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A missing column name leaves its field Nothing rather than throwing.
            Me.columnAlertName = MyBase.Columns("AlertName")
            Me.columnAlertAddress = MyBase.Columns("AlertAddress")
            Me.columnAlertProfile = MyBase.Columns("AlertProfile")
            Me.columnFlags = MyBase.Columns("Flags")
            Me.columnLastAlterDate = MyBase.Columns("LastAlterDate")
            Me.columnLastAlterUser = MyBase.Columns("LastAlterUser")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here fixes the positions used by the value-array AddAlertDataRow.
            Me.columnAlertName = New Global.System.Data.DataColumn("AlertName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertName)
            Me.columnAlertAddress = New Global.System.Data.DataColumn("AlertAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertAddress)
            Me.columnAlertProfile = New Global.System.Data.DataColumn("AlertProfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertProfile)
            Me.columnFlags = New Global.System.Data.DataColumn("Flags", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnLastAlterDate = New Global.System.Data.DataColumn("LastAlterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlterDate)
            Me.columnLastAlterUser = New Global.System.Data.DataColumn("LastAlterUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlterUser)
            ' True makes AlertName the primary key, which FindByAlertName needs for Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAlertName}, true))
            Me.columnAlertName.AllowDBNull = false
            Me.columnAlertName.Unique = true
            ' Limits here are 254 for AlertName, AlertAddress and AlertProfile but 255 for
            ' LastAlterUser. SPI_Control sets its user column to 254 instead, so the two tables
            ' cannot share one length rule.
            Me.columnAlertName.MaxLength = 254
            Me.columnAlertAddress.MaxLength = 254
            Me.columnAlertProfile.MaxLength = 254
            Me.columnLastAlterUser.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAlertDataRow() As AlertDataRow
            ' The returned row is detached and all DBNull. AlertName must be set before the row is
            ' added.
            Return CType(Me.NewRow,AlertDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, so every row in this table is an AlertDataRow.
            Return New AlertDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Used by the base class when it creates arrays of rows for this table.
            Return GetType(AlertDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run before the typed event, which receives the same row and action.
            MyBase.OnRowChanged(e)
            If (Not (Me.AlertDataRowChangedEvent) Is Nothing) Then
                RaiseEvent AlertDataRowChanged(Me, New AlertDataRowChangeEvent(CType(e.Row,AlertDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler exception here propagates out of the change, and the change is not
            ' applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.AlertDataRowChangingEvent) Is Nothing) Then
                RaiseEvent AlertDataRowChanging(Me, New AlertDataRowChangeEvent(CType(e.Row,AlertDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already Deleted here, so handlers must read DataRowVersion.Original
            ' values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlertDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlertDataRowDeleted(Me, New AlertDataRowChangeEvent(CType(e.Row,AlertDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Current values are still readable while Deleting fires.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AlertDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent AlertDataRowDeleting(Me, New AlertDataRowChangeEvent(CType(e.Row,AlertDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAlertDataRow(ByVal row As AlertDataRow)
            ' Remove deletes and accepts at once, leaving no Deleted row behind.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class SchedulesRow
        
        ''' <summary>
        ''' Bits of Schedules.Flags. They lie apart from the bits of MELRADEXCommon.ScheduleFlags,
        ''' which share the same column.
        ''' </summary>
        Public Enum Flag As Integer
            ''' <summary>
            ''' Test the bit with (Flags And Flag.SyncOrInitalSynInProcess) &lt;&gt; 0: a stored 5
            ''' gives 5 And 4 = 4, so the bit is set. Set it with Or and clear it with And Not, so
            ''' the other bits sharing the column survive.
            ''' </summary>
            SyncOrInitalSynInProcess = &H4
        End Enum
    End Class
    
    Partial Public Class RelationRootsRow
        
        ''' <summary>
        ''' Bits of RelationRoots.Flags.
        ''' </summary>
        Public Enum Flag As Integer
            ''' <summary>
            ''' Bit 0 of the flags value: 3 And 1 = 1 means set, and 2 And 1 = 0 means clear. Update
            ''' it with Or or And Not so the remaining bits keep their values.
            ''' </summary>
            RelationInitSyncRequired = &H1
        End Enum
    End Class
    
End Class
