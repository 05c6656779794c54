Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InventoryCostDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryCostRow)
        
        Private _indexColumn As Global.System.Data.DataColumn
        
        Private _entryDateColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _numberColumn As Global.System.Data.DataColumn
        
        Private _beginningBalanceFlagColumn As Global.System.Data.DataColumn
        
        Private _cost1Column As Global.System.Data.DataColumn
        
        Private _quantity1Column As Global.System.Data.DataColumn
        
        Private _cost2Column As Global.System.Data.DataColumn
        
        Private _quantity2Column As Global.System.Data.DataColumn
        
        Private _inventoryAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _quantitySoldColumn As Global.System.Data.DataColumn
        
        Private _recordCodeColumn As Global.System.Data.DataColumn
        
        Private _recordTypeColumn As Global.System.Data.DataColumn
        
        Private _saleFlagColumn As Global.System.Data.DataColumn
        
        Private _gUIDColumn As Global.System.Data.DataColumn
        
        Private _lastUpdateCounterColumn As Global.System.Data.DataColumn
        
        Private _salesAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _hasAvailableItemColumn As Global.System.Data.DataColumn
        
        Private _majorTypeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676418589)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._indexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._entryDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._codeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._numberColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeginningBalanceFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._beginningBalanceFlagColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cost1Column() As Global.System.Data.DataColumn
            Get
                Return Me._cost1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quantity1Column() As Global.System.Data.DataColumn
            Get
                Return Me._quantity1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cost2Column() As Global.System.Data.DataColumn
            Get
                Return Me._cost2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quantity2Column() As Global.System.Data.DataColumn
            Get
                Return Me._quantity2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InventoryAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._inventoryAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantitySoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me._quantitySoldColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recordCodeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recordTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._saleFlagColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._gUIDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lastUpdateCounterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalesAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._salesAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasAvailableItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me._hasAvailableItemColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MajorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._majorTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventoryCostDataTable = CType(MyBase.Clone,InventoryCostDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventoryCostDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._entryDateColumn = MyBase.Columns(StringLookup.GetString(676418561))
            Me._codeColumn = MyBase.Columns(StringLookup.GetString(676418609))
            Me._numberColumn = MyBase.Columns(StringLookup.GetString(676418604))
            Me._beginningBalanceFlagColumn = MyBase.Columns(StringLookup.GetString(676420769))
            Me._cost1Column = MyBase.Columns(StringLookup.GetString(676418777))
            Me._quantity1Column = MyBase.Columns(StringLookup.GetString(676418773))
            Me._cost2Column = MyBase.Columns(StringLookup.GetString(676418757))
            Me._quantity2Column = MyBase.Columns(StringLookup.GetString(676418801))
            Me._inventoryAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676418785))
            Me._quantitySoldColumn = MyBase.Columns(StringLookup.GetString(676418701))
            Me._recordCodeColumn = MyBase.Columns(StringLookup.GetString(676418721))
            Me._recordTypeColumn = MyBase.Columns(StringLookup.GetString(676418898))
            Me._saleFlagColumn = MyBase.Columns(StringLookup.GetString(676418881))
            Me._gUIDColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._lastUpdateCounterColumn = MyBase.Columns(StringLookup.GetString(676561737))
            Me._salesAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676418921))
            Me._hasAvailableItemColumn = MyBase.Columns(StringLookup.GetString(676418832))
            Me._majorTypeColumn = MyBase.Columns(StringLookup.GetString(676418736))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._entryDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418561), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._entryDateColumn)
            Me._codeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418609), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._numberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418604), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numberColumn)
            Me._beginningBalanceFlagColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676420769), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._beginningBalanceFlagColumn)
            Me._cost1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676418777), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cost1Column)
            Me._quantity1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676418773), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantity1Column)
            Me._cost2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676418757), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cost2Column)
            Me._quantity2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676418801), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantity2Column)
            Me._inventoryAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418785), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._inventoryAccountIndexColumn)
            Me._quantitySoldColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418701), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantitySoldColumn)
            Me._recordCodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418721), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recordCodeColumn)
            Me._recordTypeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418898), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recordTypeColumn)
            Me._saleFlagColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418881), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._saleFlagColumn)
            Me._gUIDColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._gUIDColumn)
            Me._lastUpdateCounterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdateCounterColumn)
            Me._salesAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418921), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._salesAccountIndexColumn)
            Me._hasAvailableItemColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418832), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hasAvailableItemColumn)
            Me._majorTypeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676418736), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._majorTypeColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInventoryCostRow() As InventoryCostRow
            Return CType(Me.NewRow,InventoryCostRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventoryCostRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventoryCostRow)
        End Function
    End Class
End Class
