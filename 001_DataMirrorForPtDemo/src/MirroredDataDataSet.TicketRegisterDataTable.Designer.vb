Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TicketRegisterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TicketRegisterRow)
        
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
            Me.InitializeColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BreakHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BreakMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BreakSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletedForIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletedForIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurationHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurationMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DurationSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurationSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NRecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRecord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhaseIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhaseIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordedByIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordedByIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimburseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimburse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StopHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StopMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StopPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StopSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopSeconds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TicketDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimedDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimedDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustJobAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustJobAdmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobIndex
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TicketRegisterRow
            Get
                Return CType(Me.Rows(index),TicketRegisterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TicketRegisterRowChanging As TicketRegisterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TicketRegisterRowChanged As TicketRegisterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TicketRegisterRowDeleting As TicketRegisterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TicketRegisterRowDeleted As TicketRegisterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTicketRegisterRow(ByVal row As TicketRegisterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTicketRegisterRow( _
                    ByVal TicketNumber As String,  _
                    ByVal ARUsed As Boolean,  _
                    ByVal BillingAmount As Double,  _
                    ByVal BillingRate As Double,  _
                    ByVal BillingStatus As Short,  _
                    ByVal BillingType As Short,  _
                    ByVal BillingUnit As Double,  _
                    ByVal BreakHours As Short,  _
                    ByVal BreakMinutes As Short,  _
                    ByVal BreakSeconds As Short,  _
                    ByVal CompletedForIndex As Integer,  _
                    ByVal CostIndex As Integer,  _
                    ByVal Description As String,  _
                    ByVal DurationHours As Short,  _
                    ByVal DurationMinutes As Short,  _
                    ByVal DurationSeconds As Short,  _
                    ByVal GUID As String,  _
                    ByVal ItemClass As Short,  _
                    ByVal ItemIndex As Integer,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal Memo As String,  _
                    ByVal NRecord As Integer,  _
                    ByVal PayLevel As Short,  _
                    ByVal Period As Short,  _
                    ByVal PhaseIndex As Integer,  _
                    ByVal RecordedByIndex As Integer,  _
                    ByVal Reimburse As Boolean,  _
                    ByVal StartHours As Short,  _
                    ByVal StartMinutes As Short,  _
                    ByVal StartPM As Short,  _
                    ByVal StartSeconds As Short,  _
                    ByVal StopHours As Short,  _
                    ByVal StopMinutes As Short,  _
                    ByVal StopPM As Short,  _
                    ByVal StopSeconds As Short,  _
                    ByVal TicketDate As Date,  _
                    ByVal TimedDuration As Boolean,  _
                    ByVal VendorFlag As Boolean,  _
                    ByVal CustJobAdmin As Short,  _
                    ByVal JobIndex As Integer) As TicketRegisterRow
            Dim rowTicketRegisterRow As TicketRegisterRow = CType(Me.NewRow,TicketRegisterRow)
            Dim columnValuesArray() As Object = New Object() {TicketNumber, ARUsed, BillingAmount, BillingRate, BillingStatus, BillingType, BillingUnit, BreakHours, BreakMinutes, BreakSeconds, CompletedForIndex, CostIndex, Description, DurationHours, DurationMinutes, DurationSeconds, GUID, ItemClass, ItemIndex, LastUpdateCounter, Memo, NRecord, PayLevel, Period, PhaseIndex, RecordedByIndex, Reimburse, StartHours, StartMinutes, StartPM, StartSeconds, StopHours, StopMinutes, StopPM, StopSeconds, TicketDate, TimedDuration, VendorFlag, CustJobAdmin, JobIndex}
            rowTicketRegisterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTicketRegisterRow)
            Return rowTicketRegisterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTicketNumber(ByVal TicketNumber As String) As TicketRegisterRow
            Return CType(Me.Rows.Find(New Object() {TicketNumber}),TicketRegisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TicketRegisterDataTable = CType(MyBase.Clone,TicketRegisterDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TicketRegisterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.columnTicketNumber = MyBase.Columns(StringLookup.GetString(676368342))
            Me.columnARUsed = MyBase.Columns(StringLookup.GetString(676368377))
            Me.columnBillingAmount = MyBase.Columns(StringLookup.GetString(676368374))
            Me.columnBillingRate = MyBase.Columns(StringLookup.GetString(676368282))
            Me.columnBillingStatus = MyBase.Columns(StringLookup.GetString(676368268))
            Me.columnBillingType = MyBase.Columns(StringLookup.GetString(676368304))
            Me.columnBillingUnit = MyBase.Columns(StringLookup.GetString(676368290))
            Me.columnBreakHours = MyBase.Columns(StringLookup.GetString(676364372))
            Me.columnBreakMinutes = MyBase.Columns(StringLookup.GetString(676364357))
            Me.columnBreakSeconds = MyBase.Columns(StringLookup.GetString(676364392))
            Me.columnCompletedForIndex = MyBase.Columns(StringLookup.GetString(676364315))
            Me.columnCostIndex = MyBase.Columns(StringLookup.GetString(676545799))
            Me.columnDescription = MyBase.Columns(StringLookup.GetString(676540538))
            Me.columnDurationHours = MyBase.Columns(StringLookup.GetString(676364291))
            Me.columnDurationMinutes = MyBase.Columns(StringLookup.GetString(676364343))
            Me.columnDurationSeconds = MyBase.Columns(StringLookup.GetString(676364509))
            Me.columnGUID = MyBase.Columns(StringLookup.GetString(676561584))
            Me.columnItemClass = MyBase.Columns(StringLookup.GetString(676426137))
            Me.columnItemIndex = MyBase.Columns(StringLookup.GetString(676545953))
            Me.columnLastUpdateCounter = MyBase.Columns(StringLookup.GetString(676561737))
            Me.columnMemo = MyBase.Columns(StringLookup.GetString(676540924))
            Me.columnNRecord = MyBase.Columns(StringLookup.GetString(676543947))
            Me.columnPayLevel = MyBase.Columns(StringLookup.GetString(676364483))
            Me.columnPeriod = MyBase.Columns(StringLookup.GetString(676580777))
            Me.columnPhaseIndex = MyBase.Columns(StringLookup.GetString(676546269))
            Me.columnRecordedByIndex = MyBase.Columns(StringLookup.GetString(676364530))
            Me.columnReimburse = MyBase.Columns(StringLookup.GetString(676364440))
            Me.columnStartHours = MyBase.Columns(StringLookup.GetString(676364424))
            Me.columnStartMinutes = MyBase.Columns(StringLookup.GetString(676364473))
            Me.columnStartPM = MyBase.Columns(StringLookup.GetString(676364460))
            Me.columnStartSeconds = MyBase.Columns(StringLookup.GetString(676364634))
            Me.columnStopHours = MyBase.Columns(StringLookup.GetString(676364621))
            Me.columnStopMinutes = MyBase.Columns(StringLookup.GetString(676364669))
            Me.columnStopPM = MyBase.Columns(StringLookup.GetString(676364655))
            Me.columnStopSeconds = MyBase.Columns(StringLookup.GetString(676364572))
            Me.columnTicketDate = MyBase.Columns(StringLookup.GetString(676364558))
            Me.columnTimedDuration = MyBase.Columns(StringLookup.GetString(676364607))
            Me.columnVendorFlag = MyBase.Columns(StringLookup.GetString(676364579))
            Me.columnCustJobAdmin = MyBase.Columns(StringLookup.GetString(676364756))
            Me.columnJobIndex = MyBase.Columns(StringLookup.GetString(676546129))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildSchema()
            Me.columnTicketNumber = New Global.System.Data.DataColumn(StringLookup.GetString(676368342), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNumber)
            Me.columnARUsed = New Global.System.Data.DataColumn(StringLookup.GetString(676368377), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARUsed)
            Me.columnBillingAmount = New Global.System.Data.DataColumn(StringLookup.GetString(676368374), GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAmount)
            Me.columnBillingRate = New Global.System.Data.DataColumn(StringLookup.GetString(676368282), GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingRate)
            Me.columnBillingStatus = New Global.System.Data.DataColumn(StringLookup.GetString(676368268), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingStatus)
            Me.columnBillingType = New Global.System.Data.DataColumn(StringLookup.GetString(676368304), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingType)
            Me.columnBillingUnit = New Global.System.Data.DataColumn(StringLookup.GetString(676368290), GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingUnit)
            Me.columnBreakHours = New Global.System.Data.DataColumn(StringLookup.GetString(676364372), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakHours)
            Me.columnBreakMinutes = New Global.System.Data.DataColumn(StringLookup.GetString(676364357), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakMinutes)
            Me.columnBreakSeconds = New Global.System.Data.DataColumn(StringLookup.GetString(676364392), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakSeconds)
            Me.columnCompletedForIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676364315), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedForIndex)
            Me.columnCostIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545799), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostIndex)
            Me.columnDescription = New Global.System.Data.DataColumn(StringLookup.GetString(676540538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDurationHours = New Global.System.Data.DataColumn(StringLookup.GetString(676364291), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationHours)
            Me.columnDurationMinutes = New Global.System.Data.DataColumn(StringLookup.GetString(676364343), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationMinutes)
            Me.columnDurationSeconds = New Global.System.Data.DataColumn(StringLookup.GetString(676364509), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurationSeconds)
            Me.columnGUID = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnItemClass = New Global.System.Data.DataColumn(StringLookup.GetString(676426137), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemClass)
            Me.columnItemIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545953), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIndex)
            Me.columnLastUpdateCounter = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateCounter)
            Me.columnMemo = New Global.System.Data.DataColumn(StringLookup.GetString(676540924), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnNRecord = New Global.System.Data.DataColumn(StringLookup.GetString(676543947), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRecord)
            Me.columnPayLevel = New Global.System.Data.DataColumn(StringLookup.GetString(676364483), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayLevel)
            Me.columnPeriod = New Global.System.Data.DataColumn(StringLookup.GetString(676580777), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnPhaseIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546269), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhaseIndex)
            Me.columnRecordedByIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676364530), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordedByIndex)
            Me.columnReimburse = New Global.System.Data.DataColumn(StringLookup.GetString(676364440), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimburse)
            Me.columnStartHours = New Global.System.Data.DataColumn(StringLookup.GetString(676364424), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartHours)
            Me.columnStartMinutes = New Global.System.Data.DataColumn(StringLookup.GetString(676364473), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartMinutes)
            Me.columnStartPM = New Global.System.Data.DataColumn(StringLookup.GetString(676364460), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartPM)
            Me.columnStartSeconds = New Global.System.Data.DataColumn(StringLookup.GetString(676364634), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartSeconds)
            Me.columnStopHours = New Global.System.Data.DataColumn(StringLookup.GetString(676364621), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopHours)
            Me.columnStopMinutes = New Global.System.Data.DataColumn(StringLookup.GetString(676364669), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopMinutes)
            Me.columnStopPM = New Global.System.Data.DataColumn(StringLookup.GetString(676364655), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopPM)
            Me.columnStopSeconds = New Global.System.Data.DataColumn(StringLookup.GetString(676364572), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopSeconds)
            Me.columnTicketDate = New Global.System.Data.DataColumn(StringLookup.GetString(676364558), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketDate)
            Me.columnTimedDuration = New Global.System.Data.DataColumn(StringLookup.GetString(676364607), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimedDuration)
            Me.columnVendorFlag = New Global.System.Data.DataColumn(StringLookup.GetString(676364579), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorFlag)
            Me.columnCustJobAdmin = New Global.System.Data.DataColumn(StringLookup.GetString(676364756), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustJobAdmin)
            Me.columnJobIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546129), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobIndex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnTicketNumber}, true))
            Me.columnTicketNumber.AllowDBNull = false
            Me.columnTicketNumber.Unique = true
            Me.columnTicketNumber.MaxLength = 20
            Me.columnDescription.MaxLength = 160
            Me.columnGUID.MaxLength = 39
            Me.columnMemo.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTicketRegisterRow() As TicketRegisterRow
            Return CType(Me.NewRow,TicketRegisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TicketRegisterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TicketRegisterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TicketRegisterRowChangedEvent) Is Nothing) Then
                RaiseEvent TicketRegisterRowChanged(Me, New TicketRegisterRowChangeEvent(CType(e.Row,TicketRegisterRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
