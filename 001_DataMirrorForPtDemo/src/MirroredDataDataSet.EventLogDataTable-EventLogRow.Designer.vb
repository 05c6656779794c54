Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EventLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of EventLogRow)
        
        Private _indexColumn As Global.System.Data.DataColumn
        
        Private _beforeAfterColumn As Global.System.Data.DataColumn
        
        Private _completedColumn As Global.System.Data.DataColumn
        
        Private _completionDateColumn As Global.System.Data.DataColumn
        
        Private _displayColumn As Global.System.Data.DataColumn
        
        Private _eventCategoryColumn As Global.System.Data.DataColumn
        
        Private _eventDateColumn As Global.System.Data.DataColumn
        
        Private _eventDaysTypeColumn As Global.System.Data.DataColumn
        
        Private _eventRecurFreqColumn As Global.System.Data.DataColumn
        
        Private _eventSourceColumn As Global.System.Data.DataColumn
        
        Private _eventTypeColumn As Global.System.Data.DataColumn
        
        Private _guidColumn As Global.System.Data.DataColumn
        
        Private _journalIdColumn As Global.System.Data.DataColumn
        
        Private _lastUpdateCounterColumn As Global.System.Data.DataColumn
        
        Private _lineNumberColumn As Global.System.Data.DataColumn
        
        Private _noteColumn As Global.System.Data.DataColumn
        
        Private _periodColumn As Global.System.Data.DataColumn
        
        Private _recurringSeriesNumColumn As Global.System.Data.DataColumn
        
        Private _subindex1Column As Global.System.Data.DataColumn
        
        Private _subindex2Column As Global.System.Data.DataColumn
        
        Private _trxNumberLColumn As Global.System.Data.DataColumn
        
        Private _nRecordColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676568430)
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
                Return Me._indexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeforeAfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._beforeAfterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._completedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._completionDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me._displayColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventCategoryColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventDaysTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventDaysTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventRecurFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventRecurFreqColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventSourceColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._eventTypeColumn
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
        Public ReadOnly Property JournalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._journalIdColumn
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
        Public ReadOnly Property LineNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lineNumberColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me._noteColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me._periodColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecurringSeriesNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recurringSeriesNumColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Subindex1Column() As Global.System.Data.DataColumn
            Get
                Return Me._subindex1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Subindex2Column() As Global.System.Data.DataColumn
            Get
                Return Me._subindex2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrxNumberLColumn() As Global.System.Data.DataColumn
            Get
                Return Me._trxNumberLColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NRecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nRecordColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EventLogRow
            Get
                Return CType(Me.Rows(index),EventLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventLogRowChanging As EventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventLogRowChanged As EventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventLogRowDeleting As EventLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventLogRowDeleted As EventLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEventLogRow(ByVal row As EventLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEventLogRow( _
                    ByVal Index As Integer,  _
                    ByVal BeforeAfter As Boolean,  _
                    ByVal Completed As Boolean,  _
                    ByVal CompletionDate As Date,  _
                    ByVal Display As Boolean,  _
                    ByVal EventCategory As Short,  _
                    ByVal EventDate As Date,  _
                    ByVal EventDaysType As Integer,  _
                    ByVal EventRecurFreq As Integer,  _
                    ByVal EventSource As String,  _
                    ByVal EventType As Integer,  _
                    ByVal GUID As String,  _
                    ByVal JournalId As Short,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal LineNumber As Integer,  _
                    ByVal Note As String,  _
                    ByVal Period As Short,  _
                    ByVal RecurringSeriesNum As Short,  _
                    ByVal Subindex1 As Byte,  _
                    ByVal Subindex2 As Byte,  _
                    ByVal TrxNumberL As Integer,  _
                    ByVal NRecord As Integer) As EventLogRow
            Dim rowEventLogRow As EventLogRow = CType(Me.NewRow,EventLogRow)
            Dim columnValuesArray() As Object = New Object() {Index, BeforeAfter, Completed, CompletionDate, Display, EventCategory, EventDate, EventDaysType, EventRecurFreq, EventSource, EventType, GUID, JournalId, LastUpdateCounter, LineNumber, Note, Period, RecurringSeriesNum, Subindex1, Subindex2, TrxNumberL, NRecord}
            rowEventLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEventLogRow)
            Return rowEventLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndexEventTypeLineNumberRecurringSeriesNum( _
                    ByVal Index As Integer,  _
                    ByVal EventType As Integer,  _
                    ByVal LineNumber As Integer,  _
                    ByVal RecurringSeriesNum As Short) As EventLogRow
            Return CType(Me.Rows.Find(New Object() {Index, EventType, LineNumber, RecurringSeriesNum}),EventLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EventLogDataTable = CType(MyBase.Clone,EventLogDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EventLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._indexColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542370))
            Me._beforeAfterColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407768))
            Me._completedColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407754))
            Me._completionDateColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407802))
            Me._displayColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407791))
            Me._eventCategoryColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407709))
            Me._eventDateColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407681))
            Me._eventDaysTypeColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407729))
            Me._eventRecurFreqColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407717))
            Me._eventSourceColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407882))
            Me._eventTypeColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407932))
            Me._guidColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561584))
            Me._journalIdColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407916))
            Me._lastUpdateCounterColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561737))
            Me._lineNumberColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407836))
            Me._noteColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676540839))
            Me._periodColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676580777))
            Me._recurringSeriesNumColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407821))
            Me._subindex1Column = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542027))
            Me._subindex2Column = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542075))
            Me._trxNumberLColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407862))
            Me._nRecordColumn = MyBase.Columns(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676543947))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542370), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._beforeAfterColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407768), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._beforeAfterColumn)
            Me._completedColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407754), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completedColumn)
            Me._completionDateColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407802), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._completionDateColumn)
            Me._displayColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407791), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._displayColumn)
            Me._eventCategoryColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407709), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventCategoryColumn)
            Me._eventDateColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407681), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventDateColumn)
            Me._eventDaysTypeColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407729), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventDaysTypeColumn)
            Me._eventRecurFreqColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407717), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventRecurFreqColumn)
            Me._eventSourceColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407882), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventSourceColumn)
            Me._eventTypeColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407932), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eventTypeColumn)
            Me._guidColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._journalIdColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407916), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._journalIdColumn)
            Me._lastUpdateCounterColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdateCounterColumn)
            Me._lineNumberColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407836), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lineNumberColumn)
            Me._noteColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676540839), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteColumn)
            Me._periodColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676580777), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._periodColumn)
            Me._recurringSeriesNumColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407821), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recurringSeriesNumColumn)
            Me._subindex1Column = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542027), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._subindex1Column)
            Me._subindex2Column = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676542075), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._subindex2Column)
            Me._trxNumberLColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407862), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._trxNumberLColumn)
            Me._nRecordColumn = New Global.System.Data.DataColumn(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676543947), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nRecordColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn,  _
                            Me._eventTypeColumn,  _
                            Me._lineNumberColumn,  _
                            Me._recurringSeriesNumColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._eventSourceColumn.MaxLength = 15
            Me._eventTypeColumn.AllowDBNull = false
            Me._guidColumn.MaxLength = 39
            Me._lineNumberColumn.AllowDBNull = false
            Me._noteColumn.MaxLength = 255
            Me._recurringSeriesNumColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEventLogRow() As EventLogRow
            Return CType(Me.NewRow,EventLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EventLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EventLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EventLogRowChanged(Me, New EventLogRowChangeEvent(CType(e.Row,EventLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EventLogRowChanging(Me, New EventLogRowChangeEvent(CType(e.Row,EventLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EventLogRowDeleted(Me, New EventLogRowChangeEvent(CType(e.Row,EventLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EventLogRowDeleting(Me, New EventLogRowChangeEvent(CType(e.Row,EventLogRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEventLogRow(ByVal row As EventLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676561793)
            attribute2.FixedValue = Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407847)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EventLogRow
        Inherits Global.System.Data.DataRow
        
        Private _eventLogTable As EventLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._eventLogTable = CType(Me.Table,EventLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Integer
            Get
                Return CType(Me(Me._eventLogTable.IndexColumn),Integer)
            End Get
            Set
                Me(Me._eventLogTable.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeforeAfter() As Boolean
            Get
                Try 
                    Return CType(Me(Me._eventLogTable.BeforeAfterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676408015), e)
                End Try
            End Get
            Set
                Me(Me._eventLogTable.BeforeAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Completed() As Boolean
            Get
                Try 
                    Return CType(Me(Me._eventLogTable.CompletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.DataMirrorForPt_Demo.ResourceStrings.GetString(676407943), e)
                End Try
            End Get
            Set
                Me(Me._eventLogTable.CompletedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
