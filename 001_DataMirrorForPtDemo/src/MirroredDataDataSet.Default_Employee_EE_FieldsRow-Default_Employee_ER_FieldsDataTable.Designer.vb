Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Employee_EE_FieldsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSequenceNull() As Boolean
            Return Me.IsNull(Me._fieldsTable.SequenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSequenceNull()
            Me(Me._fieldsTable.SequenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me._fieldsTable.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me._fieldsTable.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRelatedFieldNull() As Boolean
            Return Me.IsNull(Me._fieldsTable.RelatedFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRelatedFieldNull()
            Me(Me._fieldsTable.RelatedFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me._fieldsTable.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me._fieldsTable.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Default_Employee_EE_FieldsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As Default_Employee_EE_FieldsRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Default_Employee_EE_FieldsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Default_Employee_EE_FieldsRow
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
    Partial Public Class Default_Employee_ER_FieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Employee_ER_FieldsRow)
        
        Private _indexColumnField As Global.System.Data.DataColumn
        
        Private _descriptionColumnField As Global.System.Data.DataColumn
        
        Private _memoColumnField As Global.System.Data.DataColumn
        
        Private _liabilityAccountIndexColumnField As Global.System.Data.DataColumn
        
        Private _calcColumnField As Global.System.Data.DataColumn
        
        Private _calcNameColumnField As Global.System.Data.DataColumn
        
        Private _amountColumnField As Global.System.Data.DataColumn
        
        Private _frequencyColumnField As Global.System.Data.DataColumn
        
        Private _adjust1ColumnField As Global.System.Data.DataColumn
        
        Private _adjust2ColumnField As Global.System.Data.DataColumn
        
        Private _adjust3ColumnField As Global.System.Data.DataColumn
        
        Private _adjust4ColumnField As Global.System.Data.DataColumn
        
        Private _adjust5ColumnField As Global.System.Data.DataColumn
        
        Private _adjust6ColumnField As Global.System.Data.DataColumn
        
        Private _employerColumnField As Global.System.Data.DataColumn
        
        Private _runColumnField As Global.System.Data.DataColumn
        
        Private _expenseAccountIndexColumnField As Global.System.Data.DataColumn
        
        Private _categoryColumnField As Global.System.Data.DataColumn
        
        Private _subcategoryColumnField As Global.System.Data.DataColumn
        
        Private _sequenceColumnField As Global.System.Data.DataColumn
        
        Private _statusColumnField As Global.System.Data.DataColumn
        
        Private _relatedFieldColumnField As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676436064)
            Me.BeginInit
            Me.CreateColumns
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
            Me.BindColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._indexColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._memoColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LiabilityAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._liabilityAccountIndexColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me._calcColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._calcNameColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._amountColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me._frequencyColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust1Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust1ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust2Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust2ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust3Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust3ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust4Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust4ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust5Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust5ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust6Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust6ColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me._employerColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RunColumn() As Global.System.Data.DataColumn
            Get
                Return Me._runColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._expenseAccountIndexColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._categoryColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._subcategoryColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sequenceColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statusColumnField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RelatedFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me._relatedFieldColumnField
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Default_Employee_ER_FieldsRow
            Get
                Return CType(Me.Rows(index),Default_Employee_ER_FieldsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_ER_FieldsRowChanging As Default_Employee_ER_FieldsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_ER_FieldsRowChanged As Default_Employee_ER_FieldsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_ER_FieldsRowDeleting As Default_Employee_ER_FieldsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Default_Employee_ER_FieldsRowDeleted As Default_Employee_ER_FieldsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDefault_Employee_ER_FieldsRow(ByVal row As Default_Employee_ER_FieldsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefault_Employee_ER_FieldsRow(ByVal Index As Short, ByVal Description As String, ByVal Memo As Boolean, ByVal LiabilityAccountIndex As Integer, ByVal Calc As Boolean, ByVal CalcName As String, ByVal Amount As Double, ByVal Frequency As String, ByVal Adjust1 As Byte, ByVal Adjust2 As Byte, ByVal Adjust3 As Byte, ByVal Adjust4 As Byte, ByVal Adjust5 As Byte, ByVal Adjust6 As Byte, ByVal Employer As Boolean, ByVal Run As Boolean, ByVal ExpenseAccountIndex As Integer, ByVal Category As Integer, ByVal Subcategory As Integer, ByVal Sequence As Integer, ByVal Status As Integer, ByVal RelatedField As Integer) As Default_Employee_ER_FieldsRow
            Dim rowDefault_Employee_ER_FieldsRow As Default_Employee_ER_FieldsRow = CType(Me.NewRow,Default_Employee_ER_FieldsRow)
            Dim columnValuesArray() As Object = New Object() {Index, Description, Memo, LiabilityAccountIndex, Calc, CalcName, Amount, Frequency, Adjust1, Adjust2, Adjust3, Adjust4, Adjust5, Adjust6, Employer, Run, ExpenseAccountIndex, Category, Subcategory, Sequence, Status, RelatedField}
            rowDefault_Employee_ER_FieldsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Employee_ER_FieldsRow)
            Return rowDefault_Employee_ER_FieldsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As Default_Employee_ER_FieldsRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Employee_ER_FieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Employee_ER_FieldsDataTable = CType(MyBase.Clone,Default_Employee_ER_FieldsDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Employee_ER_FieldsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._indexColumnField = MyBase.Columns(StringLookup.GetString(676542370))
            Me._descriptionColumnField = MyBase.Columns(StringLookup.GetString(676540538))
            Me._memoColumnField = MyBase.Columns(StringLookup.GetString(676540924))
            Me._liabilityAccountIndexColumnField = MyBase.Columns(StringLookup.GetString(676435969))
            Me._calcColumnField = MyBase.Columns(StringLookup.GetString(676491199))
            Me._calcNameColumnField = MyBase.Columns(StringLookup.GetString(676491178))
            Me._amountColumnField = MyBase.Columns(StringLookup.GetString(676580774))
            Me._frequencyColumnField = MyBase.Columns(StringLookup.GetString(676487257))
            Me._adjust1ColumnField = MyBase.Columns(StringLookup.GetString(676487241))
            Me._adjust2ColumnField = MyBase.Columns(StringLookup.GetString(676487239))
            Me._adjust3ColumnField = MyBase.Columns(StringLookup.GetString(676487285))
            Me._adjust4ColumnField = MyBase.Columns(StringLookup.GetString(676487267))
            Me._adjust5ColumnField = MyBase.Columns(StringLookup.GetString(676487185))
            Me._adjust6ColumnField = MyBase.Columns(StringLookup.GetString(676487183))
            Me._employerColumnField = MyBase.Columns(StringLookup.GetString(676487229))
            Me._runColumnField = MyBase.Columns(StringLookup.GetString(676487212))
            Me._expenseAccountIndexColumnField = MyBase.Columns(StringLookup.GetString(676436013))
            Me._categoryColumnField = MyBase.Columns(StringLookup.GetString(676487375))
            Me._subcategoryColumnField = MyBase.Columns(StringLookup.GetString(676487422))
            Me._sequenceColumnField = MyBase.Columns(StringLookup.GetString(676487392))
            Me._statusColumnField = MyBase.Columns(StringLookup.GetString(676487327))
            Me._relatedFieldColumnField = MyBase.Columns(StringLookup.GetString(676487308))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._indexColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumnField)
            Me._descriptionColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676540538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumnField)
            Me._memoColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676540924), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._memoColumnField)
            Me._liabilityAccountIndexColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676435969), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._liabilityAccountIndexColumnField)
            Me._calcColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676491199), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._calcColumnField)
            Me._calcNameColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676491178), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._calcNameColumnField)
            Me._amountColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676580774), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumnField)
            Me._frequencyColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487257), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._frequencyColumnField)
            Me._adjust1ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487241), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust1ColumnField)
            Me._adjust2ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487239), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust2ColumnField)
            Me._adjust3ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487285), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust3ColumnField)
            Me._adjust4ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487267), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust4ColumnField)
            Me._adjust5ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487185), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust5ColumnField)
            Me._adjust6ColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487183), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust6ColumnField)
            Me._employerColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487229), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employerColumnField)
            Me._runColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487212), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._runColumnField)
            Me._expenseAccountIndexColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676436013), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._expenseAccountIndexColumnField)
            Me._categoryColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487375), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._categoryColumnField)
            Me._subcategoryColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487422), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._subcategoryColumnField)
            Me._sequenceColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487392), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sequenceColumnField)
            Me._statusColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487327), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statusColumnField)
            Me._relatedFieldColumnField = New Global.System.Data.DataColumn(StringLookup.GetString(676487308), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._relatedFieldColumnField)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumnField}, true))
            Me._indexColumnField.AllowDBNull = false
            Me._indexColumnField.Unique = true
            Me._descriptionColumnField.MaxLength = 11
            Me._calcNameColumnField.MaxLength = 30
            Me._frequencyColumnField.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefault_Employee_ER_FieldsRow() As Default_Employee_ER_FieldsRow
            Return CType(Me.NewRow,Default_Employee_ER_FieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Employee_ER_FieldsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Employee_ER_FieldsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Default_Employee_ER_FieldsRowChanged(Me, New Default_Employee_ER_FieldsRowChangeEvent(CType(e.Row,Default_Employee_ER_FieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Default_Employee_ER_FieldsRowChanging(Me, New Default_Employee_ER_FieldsRowChangeEvent(CType(e.Row,Default_Employee_ER_FieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Default_Employee_ER_FieldsRowDeleted(Me, New Default_Employee_ER_FieldsRowChangeEvent(CType(e.Row,Default_Employee_ER_FieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Default_Employee_ER_FieldsRowDeleting(Me, New Default_Employee_ER_FieldsRowChangeEvent(CType(e.Row,Default_Employee_ER_FieldsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefault_Employee_ER_FieldsRow(ByVal row As Default_Employee_ER_FieldsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
