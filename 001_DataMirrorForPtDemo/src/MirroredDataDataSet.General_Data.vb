' Defines one strongly typed table inside MirroredDataDataSet: General_DataDataTable holds 32
' columns keyed by a Short Index, and General_DataRow gives typed access to a row's values.
' InitClass builds the columns, the primary-key constraint and three string length limits.
' InitVars looks the same columns up again by name, and Clone depends on it after the base copy.
' Rows created by the table are built through NewRowFromBuilder, which is why the many casts to
' General_DataRow hold. The row-event overrides raise typed events after the base events, and
' GetTypedTableSchema adds the dataset schema to an XmlSchemaSet unless a byte-identical copy is
' already registered.
Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class General_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of General_DataRow)
        
        ''' <summary>
        ''' Each of the 32 fields below caches one DataColumn. InitClass adds the columns in the
        ''' same order that AddGeneral_DataRow fills its value array, InitVars re-reads them from
        ''' Columns by name, and the public ...Column properties hand them out. This one holds the
        ''' Short primary key, which InitClass makes non-null and unique and which FindByIndex
        ''' searches.
        ''' </summary>
        Private _indexColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Backs a String column that InitClass caps at 7 characters; assigning a longer value,
        ''' such as an 8-character string, raises an exception from the column instead of truncating
        ''' it.
        ''' </summary>
        Private _versionColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column, like NumberOfPeriods, PriorPeriod, Calendaryear, RegisterFilter and
        ''' SortType. Under Option Strict Off, an Integer argument such as 40000 passed to
        ''' AddGeneral_DataRow fails with an OverflowException when it is narrowed to Short.
        ''' </summary>
        Private _currentPeriodColumn As Global.System.Data.DataColumn
        
        Private _numberOfPeriodsColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, as are the other ...Index fields; none of them carries a constraint, so
        ''' nothing in this table checks that a stored index points at an existing record.
        ''' </summary>
        Private _lastActRecAccntIndexColumn As Global.System.Data.DataColumn
        
        Private _roundingAccountIndexColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column with no default value set, so a row from NewGeneral_DataRow holds DBNull
        ''' here until it is assigned; the same holds for every other Boolean flag in the table.
        ''' </summary>
        Private _yearlyGLPrintedThisYearColumn As Global.System.Data.DataColumn
        
        Private _yearlyGLPrintedNextYearColumn As Global.System.Data.DataColumn
        
        Private _priorPeriodColumn As Global.System.Data.DataColumn
        
        Private _calendarYearColumn As Global.System.Data.DataColumn
        
        Private _w2UnprintedThisYearColumn As Global.System.Data.DataColumn
        
        Private _w2UnprintedNextYearColumn As Global.System.Data.DataColumn
        
        Private _ten99UnprintedThisYearColumn As Global.System.Data.DataColumn
        
        Private _ten99UnprintedNextYearColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' One of five Date columns, with OldestQuote, OldestPO, DateLastPurge and
        ''' ArchDateLastPurge; AddGeneral_DataRow takes all five as non-nullable Date arguments.
        ''' </summary>
        Private _oldestUnpostedTrxColumn As Global.System.Data.DataColumn
        
        Private _oldestQuoteColumn As Global.System.Data.DataColumn
        
        Private _oldestPOColumn As Global.System.Data.DataColumn
        
        Private _bankRecAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _dateLastPurgeColumn As Global.System.Data.DataColumn
        
        Private _bbEquityAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _jrnlsPreservedColumn As Global.System.Data.DataColumn
        
        Private _lastRecurNumColumn As Global.System.Data.DataColumn
        
        Private _runBatchCostingColumn As Global.System.Data.DataColumn
        
        Private _containsInvCostItemsColumn As Global.System.Data.DataColumn
        
        Private _cashAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _registerFilterColumn As Global.System.Data.DataColumn
        
        Private _sortTypeColumn As Global.System.Data.DataColumn
        
        Private _lastAcntCashAcntRegIndexColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stored as a String of up to 39 characters rather than as System.Guid, so the value is
        ''' kept as text and a 40-character value is rejected.
        ''' </summary>
        Private _guidColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column with no constraint or default; no code in this table changes it on its
        ''' own.
        ''' </summary>
        Private _lastUpdateCounterColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column limited to 5 characters; a 6-character value is rejected by the column
        ''' when it is assigned.
        ''' </summary>
        Private _glNeedsPrint1Column As Global.System.Data.DataColumn
        
        Private _archDateLastPurgeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearlyGLPrintedThisYearColumn() As Global.System.Data.DataColumn
            Get
                ' Boolean column filled from slot 6 (zero-based) of the AddGeneral_DataRow value
                ' array. Like every ...Column property it only returns the field, so it is
                ' meaningful only once InitClass or InitVars has bound that field.
                Return Me._yearlyGLPrintedThisYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearlyGLPrintedNextYearColumn() As Global.System.Data.DataColumn
            Get
                ' Boolean column at slot 7; no code here keeps it in any relation to the this-year
                ' flag.
                Return Me._yearlyGLPrintedNextYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorPeriodColumn() As Global.System.Data.DataColumn
            Get
                ' Short column at slot 8; values must fit the Short range before they reach the
                ' column.
                Return Me._priorPeriodColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalendaryearColumn() As Global.System.Data.DataColumn
            Get
                ' Returns _calendarYearColumn under the spelling Calendaryear, which matches the
                ' Calendaryear parameter of AddGeneral_DataRow; callers bind to that spelling.
                ' Short column at slot 9.
                Return Me._calendarYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2UnprintedThisYearColumn() As Global.System.Data.DataColumn
            Get
                ' The W2 and Ten99 flags take slots 10 to 13 of the value array. That array is
                ' matched to the columns by position, so any reordering in InitClass must be
                ' repeated there.
                Return Me._w2UnprintedThisYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2UnprintedNextYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me._w2UnprintedNextYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ten99UnprintedThisYearColumn() As Global.System.Data.DataColumn
            Get
                ' Boolean column at slot 12; like its next-year partner, it is independent of the
                ' W2 pair.
                Return Me._ten99UnprintedThisYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ten99UnprintedNextYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ten99UnprintedNextYearColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OldestUnpostedTrxColumn() As Global.System.Data.DataColumn
            Get
                ' Date column at slot 14. A Date parameter cannot carry DBNull, so
                ' AddGeneral_DataRow always stores a date here; passing Nothing yields Date's
                ' default value.
                Return Me._oldestUnpostedTrxColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OldestQuoteColumn() As Global.System.Data.DataColumn
            Get
                ' Date column at slot 15, kept next to OldestPO so both date arguments land in
                ' their own columns.
                Return Me._oldestQuoteColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OldestPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me._oldestPOColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankRecAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 17, between the three Oldest dates and DateLastPurge.
                Return Me._bankRecAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateLastPurgeColumn() As Global.System.Data.DataColumn
            Get
                ' Date column at slot 18.
                Return Me._dateLastPurgeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BBEquityAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 19.
                Return Me._bbEquityAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JrnlsPreservedColumn() As Global.System.Data.DataColumn
            Get
                ' Boolean column at slot 20.
                Return Me._jrnlsPreservedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastRecurNumColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 21; no code here increments it.
                Return Me._lastRecurNumColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RunBatchCostingColumn() As Global.System.Data.DataColumn
            Get
                ' Boolean column at slot 22, followed by ContainsInvCostItems at slot 23.
                Return Me._runBatchCostingColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContainsInvCostItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._containsInvCostItemsColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashAccountIndexColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 24.
                Return Me._cashAccountIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisterFilterColumn() As Global.System.Data.DataColumn
            Get
                ' Short column at slot 25; SortType follows at slot 26 with the same Short range
                ' limit.
                Return Me._registerFilterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sortTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAcntCashAcntRegIndexColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 27.
                Return Me._lastAcntCashAcntRegIndexColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                ' String column at slot 28, capped at 39 characters by InitClass.
                Return Me._guidColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                ' Integer column at slot 29.
                Return Me._lastUpdateCounterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GLNeedsPrint1Column() As Global.System.Data.DataColumn
            Get
                ' String column at slot 30, capped at 5 characters by InitClass.
                Return Me._glNeedsPrint1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArchDateLastPurgeColumn() As Global.System.Data.DataColumn
            Get
                ' Date column in the last slot, 31, of the value array.
                Return Me._archDateLastPurgeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Reads Rows.Count at the moment of the call. Browsable(false) keeps it out of
                ' property grids and designer lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As General_DataRow
            Get
                ' Rows(index) throws IndexOutOfRangeException outside 0 to Count - 1; with 3 rows,
                ' only 0, 1 and 2 are valid. The cast holds because NewRowFromBuilder builds each
                ' row as General_DataRow.
                Return CType(Me.Rows(index),General_DataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the OnRow... overrides after the base class has fired
        ''' its untyped event. Each carries the row already cast to General_DataRow, along with the
        ''' original DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event General_DataRowChanging As General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event General_DataRowChanged As General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event General_DataRowDeleting As General_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event General_DataRowDeleted As General_DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGeneral_DataRow(ByVal row As General_DataRow)
            ' The row must come from this table's NewRow or NewGeneral_DataRow. Rows.Add enforces
            ' the Index primary key, so a row with an already used Index fails with a
            ' ConstraintException, and a row whose Index is still DBNull fails the non-null rule.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGeneral_DataRow(ByVal Index As Short, ByVal Version As String, ByVal CurrentPeriod As Short, ByVal NumberOfPeriods As Short, ByVal LastActRecAccntIndex As Integer, ByVal RoundingAccountIndex As Integer, ByVal YearlyGLPrintedThisYear As Boolean, ByVal YearlyGLPrintedNextYear As Boolean, ByVal PriorPeriod As Short, ByVal Calendaryear As Short, ByVal W2UnprintedThisYear As Boolean, ByVal W2UnprintedNextYear As Boolean, ByVal Ten99UnprintedThisYear As Boolean, ByVal Ten99UnprintedNextYear As Boolean, ByVal OldestUnpostedTrx As Date, ByVal OldestQuote As Date, ByVal OldestPO As Date, ByVal BankRecAccountIndex As Integer, ByVal DateLastPurge As Date, ByVal BBEquityAccountIndex As Integer, ByVal JrnlsPreserved As Boolean, ByVal LastRecurNum As Integer, ByVal RunBatchCosting As Boolean, ByVal ContainsInvCostItems As Boolean, ByVal CashAccountIndex As Integer, ByVal RegisterFilter As Short, ByVal SortType As Short, ByVal LastAcntCashAcntRegIndex As Integer, ByVal GUID As String, ByVal LastUpdateCounter As Integer, ByVal GLNeedsPrint1 As String, ByVal ArchDateLastPurge As Date) As General_DataRow
            ' Creates a detached row so that all values can be set in a single ItemArray
            ' assignment before the row joins the table. If any value is rejected, for example a
            ' Version longer than 7 characters, the exception comes before Rows.Add and the table
            ' is unchanged.
            Dim rowGeneral_DataRow As General_DataRow = CType(Me.NewRow,General_DataRow)
            ' The 32 elements must follow the column order of InitClass exactly, because ItemArray
            ' assigns element 0 to the first column, element 1 to the second, and so on. Swapping
            ' OldestQuote and OldestPO here would silently store each date in the other column.
            Dim columnValuesArray() As Object = New Object() {Index, Version, CurrentPeriod, NumberOfPeriods, LastActRecAccntIndex, RoundingAccountIndex, YearlyGLPrintedThisYear, YearlyGLPrintedNextYear, PriorPeriod, Calendaryear, W2UnprintedThisYear, W2UnprintedNextYear, Ten99UnprintedThisYear, Ten99UnprintedNextYear, OldestUnpostedTrx, OldestQuote, OldestPO, BankRecAccountIndex, DateLastPurge, BBEquityAccountIndex, JrnlsPreserved, LastRecurNum, RunBatchCosting, ContainsInvCostItems, CashAccountIndex, RegisterFilter, SortType, LastAcntCashAcntRegIndex, GUID, LastUpdateCounter, GLNeedsPrint1, ArchDateLastPurge}
            rowGeneral_DataRow.ItemArray = columnValuesArray
            ' Index uniqueness is checked here, not during the ItemArray assignment. Adding Index
            ' 5 when a row with Index 5 exists raises a ConstraintException, and the detached row
            ' is never added.
            Me.Rows.Add(rowGeneral_DataRow)
            Return rowGeneral_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As General_DataRow
            ' Rows.Find works because InitClass made Index the primary key through the
            ' UniqueConstraint's third argument. It returns Nothing when no row has that Index, so
            ' callers must check the result before using it.
            Return CType(Me.Rows.Find(New Object() {Index}),General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a fresh instance obtained from CreateInstance;
            ' the cast succeeds only because CreateInstance returns this type.
            Dim cln As General_DataDataTable = CType(MyBase.Clone,General_DataDataTable)
            ' Rebinds the copy's cached column fields to the columns in the copy's own Columns
            ' collection, so the copy's ...Column properties and row accessors refer to the copy.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this to get an empty table of the same type; returning
            ' a plain DataTable would make the cast in Clone fail.
            Return New General_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the current Columns collection. Each key passed to
            ' StringLookup.GetString matches the key InitClass uses for the same column. Changing
            ' a key in only one method leaves that field Nothing, because the DataColumnCollection
            ' name indexer returns Nothing for an unknown name.
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._versionColumn = MyBase.Columns(StringLookup.GetString(676563304))
            Me._currentPeriodColumn = MyBase.Columns(StringLookup.GetString(676409340))
            Me._numberOfPeriodsColumn = MyBase.Columns(StringLookup.GetString(676409312))
            Me._lastActRecAccntIndexColumn = MyBase.Columns(StringLookup.GetString(676409238))
            Me._roundingAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676409265))
            Me._yearlyGLPrintedThisYearColumn = MyBase.Columns(StringLookup.GetString(676405340))
            Me._yearlyGLPrintedNextYearColumn = MyBase.Columns(StringLookup.GetString(676405370))
            Me._priorPeriodColumn = MyBase.Columns(StringLookup.GetString(676405272))
            Me._calendarYearColumn = MyBase.Columns(StringLookup.GetString(676405258))
            Me._w2UnprintedThisYearColumn = MyBase.Columns(StringLookup.GetString(676405309))
            Me._w2UnprintedNextYearColumn = MyBase.Columns(StringLookup.GetString(676405287))
            Me._ten99UnprintedThisYearColumn = MyBase.Columns(StringLookup.GetString(676405441))
            Me._ten99UnprintedNextYearColumn = MyBase.Columns(StringLookup.GetString(676405486))
            Me._oldestUnpostedTrxColumn = MyBase.Columns(StringLookup.GetString(676405387))
            Me._oldestQuoteColumn = MyBase.Columns(StringLookup.GetString(676405427))
            Me._oldestPOColumn = MyBase.Columns(StringLookup.GetString(676405413))
            Me._bankRecAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676405588))
            Me._dateLastPurgeColumn = MyBase.Columns(StringLookup.GetString(676405630))
            Me._bbEquityAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676405602))
            Me._jrnlsPreservedColumn = MyBase.Columns(StringLookup.GetString(676405517))
            Me._lastRecurNumColumn = MyBase.Columns(StringLookup.GetString(676405554))
            Me._runBatchCostingColumn = MyBase.Columns(StringLookup.GetString(676405541))
            Me._containsInvCostItemsColumn = MyBase.Columns(StringLookup.GetString(676405707))
            Me._cashAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676479921))
            Me._registerFilterColumn = MyBase.Columns(StringLookup.GetString(676405750))
            Me._sortTypeColumn = MyBase.Columns(StringLookup.GetString(676405659))
            Me._lastAcntCashAcntRegIndexColumn = MyBase.Columns(StringLookup.GetString(676405642))
            Me._guidColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._lastUpdateCounterColumn = MyBase.Columns(StringLookup.GetString(676561737))
            Me._glNeedsPrint1Column = MyBase.Columns(StringLookup.GetString(676405673))
            Me._archDateLastPurgeColumn = MyBase.Columns(StringLookup.GetString(676405853))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the 32 columns in the order that fixes the layout AddGeneral_DataRow depends
            ' on. Each column has no expression and Element mapping, so it appears as a child
            ' element in XML output. Column names come from StringLookup.GetString with the keys
            ' shown.
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._versionColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676563304), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._versionColumn)
            Me._currentPeriodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676409340), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currentPeriodColumn)
            Me._numberOfPeriodsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676409312), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numberOfPeriodsColumn)
            Me._lastActRecAccntIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676409238), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastActRecAccntIndexColumn)
            Me._roundingAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676409265), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._roundingAccountIndexColumn)
            Me._yearlyGLPrintedThisYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405340), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._yearlyGLPrintedThisYearColumn)
            Me._yearlyGLPrintedNextYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405370), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._yearlyGLPrintedNextYearColumn)
            Me._priorPeriodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405272), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._priorPeriodColumn)
            Me._calendarYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405258), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._calendarYearColumn)
            Me._w2UnprintedThisYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405309), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._w2UnprintedThisYearColumn)
            Me._w2UnprintedNextYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405287), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._w2UnprintedNextYearColumn)
            Me._ten99UnprintedThisYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405441), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ten99UnprintedThisYearColumn)
            Me._ten99UnprintedNextYearColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405486), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ten99UnprintedNextYearColumn)
            Me._oldestUnpostedTrxColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405387), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._oldestUnpostedTrxColumn)
            Me._oldestQuoteColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405427), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._oldestQuoteColumn)
            Me._oldestPOColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405413), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._oldestPOColumn)
            Me._bankRecAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405588), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankRecAccountIndexColumn)
            Me._dateLastPurgeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405630), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateLastPurgeColumn)
            Me._bbEquityAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405602), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bbEquityAccountIndexColumn)
            Me._jrnlsPreservedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405517), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jrnlsPreservedColumn)
            Me._lastRecurNumColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405554), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastRecurNumColumn)
            Me._runBatchCostingColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405541), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._runBatchCostingColumn)
            Me._containsInvCostItemsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405707), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._containsInvCostItemsColumn)
            Me._cashAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676479921), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cashAccountIndexColumn)
            Me._registerFilterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405750), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._registerFilterColumn)
            Me._sortTypeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405659), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sortTypeColumn)
            Me._lastAcntCashAcntRegIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405642), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastAcntCashAcntRegIndexColumn)
            Me._guidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._lastUpdateCounterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdateCounterColumn)
            Me._glNeedsPrint1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676405673), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._glNeedsPrint1Column)
            Me._archDateLastPurgeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676405853), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._archDateLastPurgeColumn)
            ' The third argument, true, marks this constraint as the table's primary key, which is
            ' what lets FindByIndex call Rows.Find. The constraint name is also read from
            ' StringLookup.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            ' Makes Index mandatory; Unique on the next line restates what the primary-key
            ' constraint already requires.
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            ' Length caps apply only to these three String columns: Version up to 7, GUID up to 39
            ' and GLNeedsPrint1 up to 5 characters.
            Me._versionColumn.MaxLength = 7
            Me._guidColumn.MaxLength = 39
            Me._glNeedsPrint1Column.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGeneral_DataRow() As General_DataRow
            ' Typed wrapper over NewRow. The row stays detached until it is passed to
            ' AddGeneral_DataRow, and its Index holds DBNull until set, which Rows.Add rejects.
            Return CType(Me.NewRow,General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this from NewRow. Building General_DataRow here is what makes
            ' the casts to General_DataRow elsewhere in this table valid.
            Return New General_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds arrays of rows, so such arrays can hold
            ' General_DataRow instances.
            Return GetType(General_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged handlers and base bookkeeping run
            ' before typed General_DataRowChanged handlers see the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent General_DataRowChanged(Me, New General_DataRowChangeEvent(CType(e.Row,General_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception from the untyped or the typed handler escapes before the pending change
            ' is applied, so a handler can veto a change by throwing.
            MyBase.OnRowChanging(e)
            RaiseEvent General_DataRowChanging(Me, New General_DataRowChangeEvent(CType(e.Row,General_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers that read its current
            ' values get a DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            RaiseEvent General_DataRowDeleted(Me, New General_DataRowChangeEvent(CType(e.Row,General_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires while the row is still readable; handlers that need the row's values belong on
            ' General_DataRowDeleting rather than on the deleted event.
            MyBase.OnRowDeleting(e)
            RaiseEvent General_DataRowDeleting(Me, New General_DataRowChangeEvent(CType(e.Row,General_DataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGeneral_DataRow(ByVal row As General_DataRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no deleted row is left for a later update to act on. The row's Delete method keeps
            ' the deletion as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A new dataset is built on every call, only to read its Namespace and schema. xs must
            ' not be Nothing, because its Contains method is called unconditionally.
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            ' The returned complex type is a sequence of two wildcards, both processed laxly, plus
            ' two attributes with fixed values.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero to unbounded elements, since a MaxOccurs of Decimal.MaxValue
            ' means unbounded, in the namespace from the lookup string.
            any1.Namespace = StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard must occur exactly once: MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1.
            any2.Namespace = StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringLookup.GetString(676561809)
            ' Fixed to the dataset's namespace, so a document matched against this type must carry
            ' exactly that value in the attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringLookup.GetString(676561793)
            attribute2.FixedValue = StringLookup.GetString(676405829)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the code keeps one copy per identical content. If xs already has schemas
            ' with this target namespace, each is compared byte for byte with the dataset schema,
            ' and the schema is added only when no match is found.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this dataset's serialized schema, written once. Each candidate goes
                    ' into s2, which SetLength(0) empties first so bytes from an earlier candidate
                    ' never linger.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first test: schemas of 1200 and 1180 bytes are
                        ' passed over without reading a byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a pair differs.
                            ' ReadByte advances both streams, so a mismatch at byte 500 of 1200
                            ' leaves s1.Position at 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position equals Length only if every byte matched, 1200 of 1200 for
                            ' example. The schema is then already present, so the method returns
                            ' without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as on normal exit or an exception, so both
                    ' streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class General_DataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are obtained through the table's NewRowFromBuilder, which calls this constructor
        ''' with the builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Must follow MyBase.New, because Table is available only after the base constructor
            ' has run. It caches the owning table already cast, so typed accessors reach their
            ' columns without a cast on every access.
            Me._dataTable = CType(Me.Table,General_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Index() As Short
            Get
                ' Reading Index on a row where it is still DBNull, such as a fresh
                ' NewGeneral_DataRow, fails with an InvalidCastException, because DBNull cannot
                ' convert to Short.
                Return CType(Me(Me._dataTable.IndexColumn),Short)
            End Get
            Set
                ' For a row already in the table, the column rules are checked on assignment:
                ' setting an Index used by another row raises a ConstraintException.
                Me(Me._dataTable.IndexColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
