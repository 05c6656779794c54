Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeeERDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeERDetailRow)
        
        Private _employeeIndexColumn As Global.System.Data.DataColumn
        
        Private _eRIndexColumn As Global.System.Data.DataColumn
        
        Private _adjust1Column As Global.System.Data.DataColumn
        
        Private _adjust2Column As Global.System.Data.DataColumn
        
        Private _adjust3Column As Global.System.Data.DataColumn
        
        Private _adjust4Column As Global.System.Data.DataColumn
        
        Private _adjust5Column As Global.System.Data.DataColumn
        
        Private _adjust6Column As Global.System.Data.DataColumn
        
        Private _calcNameColumn As Global.System.Data.DataColumn
        
        Private _calcOnColumn As Global.System.Data.DataColumn
        
        Private _expenseAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _liabilityAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _useCustomColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676460701)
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
        Public ReadOnly Property EmployeeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._employeeIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ERIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eRIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust1Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust2Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust3Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust4Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust5Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adjust6Column() As Global.System.Data.DataColumn
            Get
                Return Me._adjust6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._calcNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalcOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me._calcOnColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._expenseAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LiabilityAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._liabilityAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me._useCustomColumn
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
            Dim cln As EmployeeERDetailDataTable = CType(MyBase.Clone,EmployeeERDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeeERDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._employeeIndexColumn = MyBase.Columns(StringLookup.GetString(676545984))
            Me._eRIndexColumn = MyBase.Columns(StringLookup.GetString(676460676))
            Me._adjust1Column = MyBase.Columns(StringLookup.GetString(676487241))
            Me._adjust2Column = MyBase.Columns(StringLookup.GetString(676487239))
            Me._adjust3Column = MyBase.Columns(StringLookup.GetString(676487285))
            Me._adjust4Column = MyBase.Columns(StringLookup.GetString(676487267))
            Me._adjust5Column = MyBase.Columns(StringLookup.GetString(676487185))
            Me._adjust6Column = MyBase.Columns(StringLookup.GetString(676487183))
            Me._calcNameColumn = MyBase.Columns(StringLookup.GetString(676491178))
            Me._calcOnColumn = MyBase.Columns(StringLookup.GetString(676447420))
            Me._expenseAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676436013))
            Me._liabilityAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676435969))
            Me._useCustomColumn = MyBase.Columns(StringLookup.GetString(676447398))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._employeeIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employeeIndexColumn)
            Me._eRIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676460676), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eRIndexColumn)
            Me._adjust1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487241), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust1Column)
            Me._adjust2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487239), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust2Column)
            Me._adjust3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487285), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust3Column)
            Me._adjust4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487267), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust4Column)
            Me._adjust5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487185), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust5Column)
            Me._adjust6Column = New Global.System.Data.DataColumn(StringLookup.GetString(676487183), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adjust6Column)
            Me._calcNameColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676491178), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._calcNameColumn)
            Me._calcOnColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676447420), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._calcOnColumn)
            Me._expenseAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676436013), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._expenseAccountIndexColumn)
            Me._liabilityAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676435969), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._liabilityAccountIndexColumn)
            Me._useCustomColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676447398), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._useCustomColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeeERDetailRow() As EmployeeERDetailRow
            Return CType(Me.NewRow,EmployeeERDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeeERDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeeERDetailRow)
        End Function
    End Class
End Class
