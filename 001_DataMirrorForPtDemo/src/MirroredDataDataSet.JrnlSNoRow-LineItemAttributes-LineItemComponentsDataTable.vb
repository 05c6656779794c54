' Defines the typed row, table and event-argument classes for a journal row and for the line-item
' attribute and component tables of MirroredDataDataSet. LineItemAttributesDataTable builds six
' columns keyed by the composite primary key ItemIndex, Type and AttributeIndex. It exposes typed
' column accessors, and it re-raises the base DataTable row events as its own events carrying
' LineItemAttributesRowChangeEvent. LineItemAttributesRow reads and writes values through the
' column references cached on its owning table. Those references must therefore be set, by
' CreateColumns at construction or by BindColumns after deserialization or cloning, before any row
' property is used. GetTypedTableSchema adds the dataset schema to a schema set unless a
' byte-identical copy is already registered under the same target namespace.
Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlSNoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull into the WorkTktReferenceNumber column through the column reference held
        ''' by the owning journal table. The write uses the ordinary DataRow indexer, so
        ''' column-change notifications and that column's null rule apply as for any other
        ''' assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkTktReferenceNumberNull()
            Me(Me._jrnlSNoTable.WorkTktReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class JrnlSNoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that changed and what happened to it, both set once in the constructor and only
        ''' read afterwards.
        ''' </summary>
        Private _changedRow As JrnlSNoRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the affected journal row and the DataRowAction reported by the table. It does
        ''' no validation, so a Nothing row is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As JrnlSNoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the exact row instance passed to the constructor. Handlers see the live row, not
        ''' a snapshot of it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As JrnlSNoRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction (Add, Change, Delete and so on) that the table reported for this
        ''' notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LineItemAttributesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineItemAttributesRow)
        
        ''' <summary>
        ''' Cached column references used by the typed properties and by LineItemAttributesRow.
        ''' CreateColumns fills them when a new table is built, and BindColumns re-reads them by
        ''' name after deserialization or Clone. They stay Nothing until one of those runs.
        ''' </summary>
        Private _itemIndexColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _attributeIndexColumn As Global.System.Data.DataColumn
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table and creates its columns inside BeginInit/EndInit, so the table completes
        ''' its initialisation only after all columns and the primary-key constraint exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LineItemAttributes"
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the table-level settings that differ from the source table's DataSet, so
        ''' settings that match keep being inherited. No columns are created here. The source table
        ''' must belong to a DataSet, because each comparison reads table.DataSet. Example: a
        ''' case-sensitive table in a case-insensitive DataSet gets CaseSensitive = True copied,
        ''' while matching locales are left alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized stream. BindColumns then
        ''' points the cached fields at those restored columns by name, because CreateColumns does
        ''' not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.BindColumns
        End Sub
        
        ''' <summary>
        ''' Each column property returns a cached field as is. It yields Nothing if neither
        ''' CreateColumns nor BindColumns has populated the field, for instance if BindColumns found
        ''' no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._itemIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttributeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._attributeIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) hides it from property grids.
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
        ''' Casts the row at the given position to the typed row. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a LineItemAttributesRow. An out-of-range
        ''' index throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LineItemAttributesRow
            Get
                Return CType(Me.Rows(index),LineItemAttributesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LineItemAttributesRowChanging As LineItemAttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LineItemAttributesRowChanged As LineItemAttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LineItemAttributesRowDeleting As LineItemAttributesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LineItemAttributesRowDeleted As LineItemAttributesRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was created by this table, normally through NewLineItemAttributesRow.
        ''' Adding a duplicate (ItemIndex, Type, AttributeIndex) key, a null key column or a row
        ''' from another table raises the usual DataRowCollection exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLineItemAttributesRow(ByVal row As LineItemAttributesRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the row in column order: ItemIndex, Type, AttributeIndex, ID, Description, Name.
        ''' The ItemIndex slot is filled from the parent row's first column, so a parent whose first
        ''' value is 7, called with Type "A" and AttributeIndex 2, produces the key (7, "A", 2). A
        ''' Nothing entry in ItemArray leaves that column unset, so without a parent ItemIndex stays
        ''' DBNull and Add fails its AllowDBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLineItemAttributesRow(ByVal parentLineItemsRowByFK_LineItems_LineItemAttributes As LineItemsRow, ByVal Type As String, ByVal AttributeIndex As Short, ByVal ID As String, ByVal Description As String, ByVal Name As String) As LineItemAttributesRow
            Dim rowLineItemAttributesRow As LineItemAttributesRow = CType(Me.NewRow,LineItemAttributesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Type, AttributeIndex, ID, Description, Name}
            If (Not (parentLineItemsRowByFK_LineItems_LineItemAttributes) Is Nothing) Then
                columnValuesArray(0) = parentLineItemsRowByFK_LineItems_LineItemAttributes(0)
            End If
            ' Assigning ItemArray checks each value against its column's type and MaxLength before
            ' the row is added. For example, a two-character Type is rejected because Type allows
            ' one character.
            rowLineItemAttributesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineItemAttributesRow)
            Return rowLineItemAttributesRow
        End Function
        
        ''' <summary>
        ''' Looks the row up by primary key. The values must be passed in key order: ItemIndex,
        ''' Type, AttributeIndex. For example, FindByItemIndexTypeAttributeIndex(3, "C", 1) returns
        ''' the matching row, or Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByItemIndexTypeAttributeIndex(ByVal ItemIndex As Integer, ByVal Type As String, ByVal AttributeIndex As Short) As LineItemAttributesRow
            Return CType(Me.Rows.Find(New Object() {ItemIndex, Type, AttributeIndex}),LineItemAttributesRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies this table's schema into a new instance produced by
        ''' CreateInstance. BindColumns then looks the columns up by name in that clone, so its
        ''' cached fields refer to the clone's own column objects and not to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineItemAttributesDataTable = CType(MyBase.Clone,LineItemAttributesDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by base DataTable copy operations, so that clones and copies are instances of
        ''' this typed class rather than plain DataTables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineItemAttributesDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its exact name. Renaming a column in the schema without changing
        ''' these strings leaves the matching field Nothing, and row properties that use that field
        ''' then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._itemIndexColumn = MyBase.Columns("ItemIndex")
            Me._typeColumn = MyBase.Columns("Type")
            Me._attributeIndexColumn = MyBase.Columns("AttributeIndex")
            Me._idColumn = MyBase.Columns("ID")
            Me._descriptionColumn = MyBase.Columns("Description")
            Me._nameColumn = MyBase.Columns("Name")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes column ordinals 0 to 5, which the ItemArray
        ''' built in AddLineItemAttributesRow depends on. Reordering these calls would shift values
        ''' into the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._itemIndexColumn = New Global.System.Data.DataColumn("ItemIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemIndexColumn)
            Me._typeColumn = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._attributeIndexColumn = New Global.System.Data.DataColumn("AttributeIndex", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._attributeIndexColumn)
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            ' The final True makes this unique constraint the table's primary key. Rows.Find needs
            ' that key, and it forbids two rows that share ItemIndex, Type and AttributeIndex.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("LineItemAttributesConstraint", New Global.System.Data.DataColumn() {Me._itemIndexColumn, Me._typeColumn, Me._attributeIndexColumn}, true))
            ' The three key columns reject DBNull, while ID, Description and Name accept it, which
            ' is why only those three string columns have Is…Null and Set…Null helpers on the row.
            Me._itemIndexColumn.AllowDBNull = false
            Me._typeColumn.AllowDBNull = false
            ' String length limits: Type one character, ID four, Description and Name twenty.
            ' Setting a longer string throws instead of truncating.
            Me._typeColumn.MaxLength = 1
            Me._attributeIndexColumn.AllowDBNull = false
            Me._idColumn.MaxLength = 4
            Me._descriptionColumn.MaxLength = 20
            Me._nameColumn.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not part of Rows until it is
        ''' passed to AddLineItemAttributesRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLineItemAttributesRow() As LineItemAttributesRow
            Return CType(Me.NewRow,LineItemAttributesRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row created for this table is a
        ''' LineItemAttributesRow. The casts in Item, the Find method and the event overrides rely
        ''' on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineItemAttributesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it allocates row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineItemAttributesRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the plain RowChanged event fires before the typed one.
        ''' LineItemAttributesRowChangedEvent is the event's backing delegate, and the check skips
        ''' building the argument object when no one is subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LineItemAttributesRowChangedEvent) Is Nothing) Then
                RaiseEvent LineItemAttributesRowChanged(Me, New LineItemAttributesRowChangeEvent(CType(e.Row,LineItemAttributesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, so a handler that throws here prevents the change,
        ''' as with the plain RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LineItemAttributesRowChangingEvent) Is Nothing) Then
                RaiseEvent LineItemAttributesRowChanging(Me, New LineItemAttributesRowChangeEvent(CType(e.Row,LineItemAttributesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read through the typed
        ''' properties; handlers should use Action or the row's original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LineItemAttributesRowDeletedEvent) Is Nothing) Then
                RaiseEvent LineItemAttributesRowDeleted(Me, New LineItemAttributesRowChangeEvent(CType(e.Row,LineItemAttributesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, while its values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LineItemAttributesRowDeletingEvent) Is Nothing) Then
                RaiseEvent LineItemAttributesRowDeleting(Me, New LineItemAttributesRowChangeEvent(CType(e.Row,LineItemAttributesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright. Unlike Delete, no Deleted-state row stays
        ''' behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLineItemAttributesRow(ByVal row As LineItemAttributesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the class's XmlSchemaProviderAttribute. It describes the table
        ''' as a complex type whose content is any elements from the XML Schema namespace (zero or
        ''' more) followed by one diffgram element. Fixed attributes record the dataset namespace
        ''' and the table type name, and the dataset schema is registered in the caller's set if
        ''' needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' while the preceding schema-namespace wildcard allows zero to unbounded.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LineItemAttributesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is serialized
            ' and compared with the dataset schema, to avoid adding a second copy of the same
            ' schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is then written
                    ' into s2, which is reused for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that bytes left over from the previous candidate cannot
                        ' affect the length check or the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A byte-by-byte comparison only runs when both serialized schemas have
                        ' the same length; candidates of different length are skipped straight
                        ' away.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first pair of
                            ' unequal bytes or when s1 is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The method then returns
                            ' the type without adding anything to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and the normal exit, so both memory streams
                    ' are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched, so the dataset schema
            ' is added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LineItemAttributesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once so that each property can use its column references
        ''' without recasting Me.Table.
        ''' </summary>
        Private _lineItemAttributesTable As LineItemAttributesDataTable
        
        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The builder attaches the row to
        ''' its table before this cast runs, so the cached table is the one that made the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._lineItemAttributesTable = CType(Me.Table,LineItemAttributesDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts the stored value straight to Integer. On a new row whose ItemIndex is
        ''' still DBNull, this raises InvalidCastException, not the StrongTypingException the
        ''' nullable columns use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemIndex() As Integer
            Get
                Return CType(Me(Me._lineItemAttributesTable.ItemIndexColumn),Integer)
            End Get
            Set
                Me(Me._lineItemAttributesTable.ItemIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type is part of the primary key and is limited to one character, so a longer string is
        ''' rejected by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me._lineItemAttributesTable.TypeColumn),String)
            End Get
            Set
                Me(Me._lineItemAttributesTable.TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AttributeIndex is stored as Short, the third part of the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttributeIndex() As Short
            Get
                Return CType(Me(Me._lineItemAttributesTable.AttributeIndexColumn),Short)
            End Get
            Set
                Me(Me._lineItemAttributesTable.AttributeIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID may be DBNull. Reading it then raises StrongTypingException wrapping the
        ''' InvalidCastException, so callers should test IsIDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemAttributesTable.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'LineItemAttributes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._lineItemAttributesTable.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as ID: test IsDescriptionNull before reading. Values are limited to
        ''' twenty characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemAttributesTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'LineItemAttributes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._lineItemAttributesTable.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as ID: test IsNameNull before reading. Values are limited to twenty
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemAttributesTable.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'LineItemAttributes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._lineItemAttributesTable.NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates the FK_LineItems_LineItemAttributes relation by name. The getter returns the
        ''' parent line item, and the setter copies the parent's key values into this row's
        ''' child-key columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineItemsRow() As LineItemsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineItems_LineItemAttributes")),LineItemsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineItems_LineItemAttributes"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when ID holds DBNull. Use this before reading ID to avoid the
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me._lineItemAttributesTable.IDColumn)
        End Function
        
        ''' <summary>
        ''' Clears ID by storing DBNull. This is allowed because ID, unlike the key columns, accepts
        ''' nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me._lineItemAttributesTable.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Description holds DBNull, the condition under which its getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._lineItemAttributesTable.DescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me._lineItemAttributesTable.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Name holds DBNull, the condition under which its getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me._lineItemAttributesTable.NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me._lineItemAttributesTable.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LineItemAttributesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed attribute row and the action reported by the table, fixed at construction.
        ''' </summary>
        Private _changedRow As LineItemAttributesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by LineItemAttributesDataTable's OnRow* overrides from the base event's row, cast
        ''' to the typed row, and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LineItemAttributesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As LineItemAttributesRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LineItemComponentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineItemComponentsRow)
        
        ''' <summary>
        ''' Names the table LineItemComponents and builds its columns between BeginInit and EndInit,
        ''' so initialisation completes only after the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LineItemComponents"
            Me.BeginInit
            Me.BuildColumns
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Like the attributes table's copy constructor: copies CaseSensitive, Locale and Namespace
        ''' only where they differ from the source's DataSet, and always copies Prefix and
        ''' MinimumCapacity. It requires the source table to belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
    End Class
    
End Class
