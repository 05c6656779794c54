Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676568485)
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
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me._address1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me._address2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingmethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me._billingMethodColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeOrdersAppliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._changeOrdersAppliedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cityColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._countryColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._customerIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField1Column() As Global.System.Data.DataColumn
            Get
                Return Me._customField1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField2Column() As Global.System.Data.DataColumn
            Get
                Return Me._customField2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField3Column() As Global.System.Data.DataColumn
            Get
                Return Me._customField3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField4Column() As Global.System.Data.DataColumn
            Get
                Return Me._customField4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField5Column() As Global.System.Data.DataColumn
            Get
                Return Me._customField5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._endDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._guidColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._inactiveColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._indexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LaborBurdenPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalExpenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalRevenueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentCompleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PONumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectedEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetainagePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnusedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsePhasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobColumn36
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As JobDataRow
            Get
                Return CType(Me.Rows(index),JobDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobDataRowChanging As JobDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobDataRowChanged As JobDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobDataRowDeleting As JobDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobDataRowDeleted As JobDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJobDataRow(ByVal row As JobDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJobDataRow( _
                    ByVal JobID As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Billingmethod As Integer,  _
                    ByVal ChangeOrdersApplied As Boolean,  _
                    ByVal City As String,  _
                    ByVal Country As String,  _
                    ByVal CustomerIndex As Integer,  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal EndDate As Date,  _
                    ByVal GUID As String,  _
                    ByVal Inactive As Boolean,  _
                    ByVal Index As Integer,  _
                    ByVal JobDescription As String,  _
                    ByVal JobNote As String,  _
                    ByVal JobType As String,  _
                    ByVal LaborBurdenPercent As Double,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal OriginalExpense As Double,  _
                    ByVal OriginalRevenue As Double,  _
                    ByVal PercentComplete As Double,  _
                    ByVal PONumber As String,  _
                    ByVal ProjectedEndDate As Date,  _
                    ByVal RetainagePercent As Double,  _
                    ByVal StartDate As Date,  _
                    ByVal State As String,  _
                    ByVal StatusGUID As String,  _
                    ByVal Supervisor As String,  _
                    ByVal Unused As String,  _
                    ByVal UsePhases As Boolean,  _
                    ByVal Zipcode As String,  _
                    ByVal JobStatus As String) As JobDataRow
            Dim rowJobDataRow As JobDataRow = CType(Me.NewRow,JobDataRow)
            Dim columnValuesArray() As Object = New Object() {JobID, Address1, Address2, Billingmethod, ChangeOrdersApplied, City, Country, CustomerIndex, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, EndDate, GUID, Inactive, Index, JobDescription, JobNote, JobType, LaborBurdenPercent, LastUpdateCounter, OriginalExpense, OriginalRevenue, PercentComplete, PONumber, ProjectedEndDate, RetainagePercent, StartDate, State, StatusGUID, Supervisor, Unused, UsePhases, Zipcode, JobStatus}
            rowJobDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobDataRow)
            Return rowJobDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJobID(ByVal JobID As String) As JobDataRow
            Return CType(Me.Rows.Find(New Object() {JobID}),JobDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobDataDataTable = CType(MyBase.Clone,JobDataDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._jobColumn01 = MyBase.Columns(StringLookup.GetString(676416028))
            Me._address1Column = MyBase.Columns(StringLookup.GetString(676544081))
            Me._address2Column = MyBase.Columns(StringLookup.GetString(676544064))
            Me._billingMethodColumn = MyBase.Columns(StringLookup.GetString(676416008))
            Me._changeOrdersAppliedColumn = MyBase.Columns(StringLookup.GetString(676416060))
            Me._cityColumn = MyBase.Columns(StringLookup.GetString(676544260))
            Me._countryColumn = MyBase.Columns(StringLookup.GetString(676544288))
            Me._customerIndexColumn = MyBase.Columns(StringLookup.GetString(676546012))
            Me._customField1Column = MyBase.Columns(StringLookup.GetString(676486122))
            Me._customField2Column = MyBase.Columns(StringLookup.GetString(676486045))
            Me._customField3Column = MyBase.Columns(StringLookup.GetString(676486016))
            Me._customField4Column = MyBase.Columns(StringLookup.GetString(676486067))
            Me._customField5Column = MyBase.Columns(StringLookup.GetString(676486054))
            Me._endDateColumn = MyBase.Columns(StringLookup.GetString(676416038))
            Me._guidColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._inactiveColumn = MyBase.Columns(StringLookup.GetString(676462910))
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._jobColumn18 = MyBase.Columns(StringLookup.GetString(676416212))
            Me._jobColumn19 = MyBase.Columns(StringLookup.GetString(676416249))
            Me._jobColumn20 = MyBase.Columns(StringLookup.GetString(676416247))
            Me._jobColumn21 = MyBase.Columns(StringLookup.GetString(676546112))
            Me._jobColumn22 = MyBase.Columns(StringLookup.GetString(676561737))
            Me._jobColumn23 = MyBase.Columns(StringLookup.GetString(676416229))
            Me._jobColumn24 = MyBase.Columns(StringLookup.GetString(676416139))
            Me._jobColumn25 = MyBase.Columns(StringLookup.GetString(676416177))
            Me._jobColumn26 = MyBase.Columns(StringLookup.GetString(676416167))
            Me._jobColumn27 = MyBase.Columns(StringLookup.GetString(676585698))
            Me._jobColumn28 = MyBase.Columns(StringLookup.GetString(676546211))
            Me._jobColumn29 = MyBase.Columns(StringLookup.GetString(676416342))
            Me._jobColumn30 = MyBase.Columns(StringLookup.GetString(676541867))
            Me._jobColumn31 = MyBase.Columns(StringLookup.GetString(676416326))
            Me._jobColumn32 = MyBase.Columns(StringLookup.GetString(676416375))
            Me._jobColumn33 = MyBase.Columns(StringLookup.GetString(676447401))
            Me._jobColumn34 = MyBase.Columns(StringLookup.GetString(676416280))
            Me._jobColumn35 = MyBase.Columns(StringLookup.GetString(676542414))
            Me._jobColumn36 = MyBase.Columns(StringLookup.GetString(676416264))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._jobColumn01 = New Global.System.Data.DataColumn(StringLookup.GetString(676416028), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn01)
            Me._address1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544081), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._address1Column)
            Me._address2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._address2Column)
            Me._billingMethodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676416008), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._billingMethodColumn)
            Me._changeOrdersAppliedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676416060), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._changeOrdersAppliedColumn)
            Me._cityColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cityColumn)
            Me._countryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544288), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._countryColumn)
            Me._customerIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676546012), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerIndexColumn)
            Me._customField1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676486122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customField1Column)
            Me._customField2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676486045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customField2Column)
            Me._customField3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676486016), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customField3Column)
            Me._customField4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676486067), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customField4Column)
            Me._customField5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676486054), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customField5Column)
            Me._endDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676416038), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endDateColumn)
            Me._guidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._inactiveColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676462910), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._inactiveColumn)
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._jobColumn18 = New Global.System.Data.DataColumn(StringLookup.GetString(676416212), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn18)
            Me._jobColumn19 = New Global.System.Data.DataColumn(StringLookup.GetString(676416249), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn19)
            Me._jobColumn20 = New Global.System.Data.DataColumn(StringLookup.GetString(676416247), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn20)
            Me._jobColumn21 = New Global.System.Data.DataColumn(StringLookup.GetString(676546112), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn21)
            Me._jobColumn22 = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn22)
            Me._jobColumn23 = New Global.System.Data.DataColumn(StringLookup.GetString(676416229), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn23)
            Me._jobColumn24 = New Global.System.Data.DataColumn(StringLookup.GetString(676416139), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn24)
            Me._jobColumn25 = New Global.System.Data.DataColumn(StringLookup.GetString(676416177), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn25)
            Me._jobColumn26 = New Global.System.Data.DataColumn(StringLookup.GetString(676416167), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn26)
            Me._jobColumn27 = New Global.System.Data.DataColumn(StringLookup.GetString(676585698), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn27)
            Me._jobColumn28 = New Global.System.Data.DataColumn(StringLookup.GetString(676546211), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn28)
            Me._jobColumn29 = New Global.System.Data.DataColumn(StringLookup.GetString(676416342), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn29)
            Me._jobColumn30 = New Global.System.Data.DataColumn(StringLookup.GetString(676541867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn30)
            Me._jobColumn31 = New Global.System.Data.DataColumn(StringLookup.GetString(676416326), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn31)
            Me._jobColumn32 = New Global.System.Data.DataColumn(StringLookup.GetString(676416375), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn32)
            Me._jobColumn33 = New Global.System.Data.DataColumn(StringLookup.GetString(676447401), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn33)
            Me._jobColumn34 = New Global.System.Data.DataColumn(StringLookup.GetString(676416280), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn34)
            Me._jobColumn35 = New Global.System.Data.DataColumn(StringLookup.GetString(676542414), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn35)
            Me._jobColumn36 = New Global.System.Data.DataColumn(StringLookup.GetString(676416264), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobColumn36)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._jobColumn01}, true))
            Me._jobColumn01.AllowDBNull = false
            Me._jobColumn01.Unique = true
            Me._jobColumn01.MaxLength = 20
            Me._address1Column.MaxLength = 50
            Me._address2Column.MaxLength = 50
            Me._cityColumn.MaxLength = 20
            Me._countryColumn.MaxLength = 15
            Me._customField1Column.MaxLength = 40
            Me._customField2Column.MaxLength = 40
            Me._customField3Column.MaxLength = 40
            Me._customField4Column.MaxLength = 40
            Me._customField5Column.MaxLength = 40
            Me._guidColumn.MaxLength = 39
            Me._jobColumn18.MaxLength = 30
            Me._jobColumn19.MaxLength = 2000
            Me._jobColumn20.MaxLength = 8
            Me._jobColumn26.MaxLength = 20
            Me._jobColumn30.MaxLength = 2
            Me._jobColumn31.MaxLength = 39
            Me._jobColumn32.MaxLength = 30
            Me._jobColumn33.MaxLength = 39
            Me._jobColumn35.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJobDataRow() As JobDataRow
            Return CType(Me.NewRow,JobDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JobDataRowChanged(Me, New JobDataRowChangeEvent(CType(e.Row,JobDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JobDataRowChanging(Me, New JobDataRowChangeEvent(CType(e.Row,JobDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JobDataRowDeleted(Me, New JobDataRowChangeEvent(CType(e.Row,JobDataRow), e.Action))
        End Sub
        
    End Class
    
End Class
