Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Default_Vendor_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Default_Vendor_DataRow)

        Private _indexColumn As Global.System.Data.DataColumn

        Private _ageByDueDateColumn As Global.System.Data.DataColumn

        Private _agingDays1Column As Global.System.Data.DataColumn

        Private _agingDays2Column As Global.System.Data.DataColumn

        Private _agingDays3Column As Global.System.Data.DataColumn

        Private _agingDays4Column As Global.System.Data.DataColumn

        Private _agingHeading1Column As Global.System.Data.DataColumn

        Private _agingHeading2Column As Global.System.Data.DataColumn

        Private _agingHeading3Column As Global.System.Data.DataColumn

        Private _agingHeading4Column As Global.System.Data.DataColumn

        Private _apAccountIndexColumn As Global.System.Data.DataColumn

        Private _cashAccountIndexColumn As Global.System.Data.DataColumn

        Private _codColumn As Global.System.Data.DataColumn

        Private _creditLimitColumn As Global.System.Data.DataColumn

        Private _discountDaysColumn As Global.System.Data.DataColumn

        Private _discountGLAccountIndexColumn As Global.System.Data.DataColumn

        Private _discountPercentColumn As Global.System.Data.DataColumn

        Private _dueAtEndOfMonthColumn As Global.System.Data.DataColumn

        Private _dueOnDayOfNextMonthColumn As Global.System.Data.DataColumn

        Private _guidColumn As Global.System.Data.DataColumn

        Private _lastPONumberColumn As Global.System.Data.DataColumn

        Private _lastUpdateCounterColumn As Global.System.Data.DataColumn

        Private _netDueDaysColumn As Global.System.Data.DataColumn

        Private _nLabelsColumn As Global.System.Data.DataColumn

        Private _prepaidColumn As Global.System.Data.DataColumn

        Private _purchaseAccountIndexColumn As Global.System.Data.DataColumn

        Private _termsChargeInterestColumn As Global.System.Data.DataColumn

        Private _writeCheckCashAccountIndexColumn As Global.System.Data.DataColumn

        Private _nextCheckColumn As Global.System.Data.DataColumn

        Private _nextTicketColumn As Global.System.Data.DataColumn

        Private _nextEmailPOColumn As Global.System.Data.DataColumn

        Private _customFieldLabel1Column As Global.System.Data.DataColumn

        Private _customFieldLabel2Column As Global.System.Data.DataColumn

        Private _customFieldLabel3Column As Global.System.Data.DataColumn

        Private _customFieldLabel4Column As Global.System.Data.DataColumn

        Private _customFieldLabel5Column As Global.System.Data.DataColumn

        Private _customFieldEnabled1Column As Global.System.Data.DataColumn

        Private _customFieldEnabled2Column As Global.System.Data.DataColumn

        Private _customFieldEnabled3Column As Global.System.Data.DataColumn

        Private _customFieldEnabled4Column As Global.System.Data.DataColumn

        Private _customFieldEnabled5Column As Global.System.Data.DataColumn

        Private _recentMethodColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddDefault_Vendor_DataRow(ByVal Index As Short, ByVal AgeByDueDate As Boolean, ByVal AgingDays1 As Short, ByVal AgingDays2 As Short, ByVal AgingDays3 As Short, ByVal AgingDays4 As Short, ByVal AgingHeading1 As String, ByVal AgingHeading2 As String, ByVal AgingHeading3 As String, ByVal AgingHeading4 As String, ByVal APAccountIndex As Integer, ByVal CashAccountIndex As Integer, ByVal COD As Boolean, ByVal CreditLimit As Double, ByVal DiscountDays As Short, ByVal DiscountGLAccountIndex As Integer, ByVal DiscountPercent As Double, ByVal DueAtEndOfMonth As Boolean, ByVal DueOnDayOfNextMonth As Boolean, ByVal GUID As String, ByVal LastPONumber As String, ByVal LastUpdateCounter As Integer, ByVal NetDueDays As Short, ByVal NLabels As Short, ByVal Prepaid As Boolean, ByVal PurchaseAccountIndex As Integer, ByVal TermsChargeInterest As Boolean, ByVal WriteCheckCashAccountIndex As Integer, ByVal NextCheck As String, ByVal NextTicket As String, ByVal NextEmailPO As String, ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal CustomFieldEnabled1 As Boolean, ByVal CustomFieldEnabled2 As Boolean, ByVal CustomFieldEnabled3 As Boolean, ByVal CustomFieldEnabled4 As Boolean, ByVal CustomFieldEnabled5 As Boolean, ByVal RecentMethod As Integer) As Default_Vendor_DataRow
            Dim rowDefault_Vendor_DataRow As Default_Vendor_DataRow = CType(Me.NewRow,Default_Vendor_DataRow)
            Dim columnValuesArray() As Object = New Object() {Index, AgeByDueDate, AgingDays1, AgingDays2, AgingDays3, AgingDays4, AgingHeading1, AgingHeading2, AgingHeading3, AgingHeading4, APAccountIndex, CashAccountIndex, COD, CreditLimit, DiscountDays, DiscountGLAccountIndex, DiscountPercent, DueAtEndOfMonth, DueOnDayOfNextMonth, GUID, LastPONumber, LastUpdateCounter, NetDueDays, NLabels, Prepaid, PurchaseAccountIndex, TermsChargeInterest, WriteCheckCashAccountIndex, NextCheck, NextTicket, NextEmailPO, CustomFieldLabel1, CustomFieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, CustomFieldEnabled1, CustomFieldEnabled2, CustomFieldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, RecentMethod}
            rowDefault_Vendor_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefault_Vendor_DataRow)
            Return rowDefault_Vendor_DataRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByIndex(ByVal Index As Short) As Default_Vendor_DataRow
            Return CType(Me.Rows.Find(New Object() {Index}),Default_Vendor_DataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Default_Vendor_DataDataTable = CType(MyBase.Clone,Default_Vendor_DataDataTable)
            cln.InitializeColumns
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Default_Vendor_DataDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitializeColumns()
            Me._indexColumn = MyBase.Columns(StringLookup.GetString(676542370))
            Me._ageByDueDateColumn = MyBase.Columns(StringLookup.GetString(676479816))
            Me._agingDays1Column = MyBase.Columns(StringLookup.GetString(676479867))
            Me._agingDays2Column = MyBase.Columns(StringLookup.GetString(676479852))
            Me._agingDays3Column = MyBase.Columns(StringLookup.GetString(676479773))
            Me._agingDays4Column = MyBase.Columns(StringLookup.GetString(676479758))
            Me._agingHeading1Column = MyBase.Columns(StringLookup.GetString(676479807))
            Me._agingHeading2Column = MyBase.Columns(StringLookup.GetString(676479779))
            Me._agingHeading3Column = MyBase.Columns(StringLookup.GetString(676479959))
            Me._agingHeading4Column = MyBase.Columns(StringLookup.GetString(676479995))
            Me._apAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676451036))
            Me._cashAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676479921))
            Me._codColumn = MyBase.Columns(StringLookup.GetString(676480088))
            Me._creditLimitColumn = MyBase.Columns(StringLookup.GetString(676486008))
            Me._discountDaysColumn = MyBase.Columns(StringLookup.GetString(676486257))
            Me._discountGLAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676480278))
            Me._discountPercentColumn = MyBase.Columns(StringLookup.GetString(676486244))
            Me._dueAtEndOfMonthColumn = MyBase.Columns(StringLookup.GetString(676486154))
            Me._dueOnDayOfNextMonthColumn = MyBase.Columns(StringLookup.GetString(676486192))
            Me._guidColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._lastPONumberColumn = MyBase.Columns(StringLookup.GetString(676451009))
            Me._lastUpdateCounterColumn = MyBase.Columns(StringLookup.GetString(676561737))
            Me._netDueDaysColumn = MyBase.Columns(StringLookup.GetString(676486629))
            Me._nLabelsColumn = MyBase.Columns(StringLookup.GetString(676480817))
            Me._prepaidColumn = MyBase.Columns(StringLookup.GetString(676480815))
            Me._purchaseAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676451060))
            Me._termsChargeInterestColumn = MyBase.Columns(StringLookup.GetString(676450975))
            Me._writeCheckCashAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676451001))
            Me._nextCheckColumn = MyBase.Columns(StringLookup.GetString(676451162))
            Me._nextTicketColumn = MyBase.Columns(StringLookup.GetString(676451146))
            Me._nextEmailPOColumn = MyBase.Columns(StringLookup.GetString(676451195))
            Me._customFieldLabel1Column = MyBase.Columns(StringLookup.GetString(676480082))
            Me._customFieldLabel2Column = MyBase.Columns(StringLookup.GetString(676480122))
            Me._customFieldLabel3Column = MyBase.Columns(StringLookup.GetString(676480098))
            Me._customFieldLabel4Column = MyBase.Columns(StringLookup.GetString(676480010))
            Me._customFieldLabel5Column = MyBase.Columns(StringLookup.GetString(676480050))
            Me._customFieldEnabled1Column = MyBase.Columns(StringLookup.GetString(676480218))
            Me._customFieldEnabled2Column = MyBase.Columns(StringLookup.GetString(676480196))
            Me._customFieldEnabled3Column = MyBase.Columns(StringLookup.GetString(676480238))
            Me._customFieldEnabled4Column = MyBase.Columns(StringLookup.GetString(676480136))
            Me._customFieldEnabled5Column = MyBase.Columns(StringLookup.GetString(676480178))
            Me._recentMethodColumn = MyBase.Columns(StringLookup.GetString(676451181))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub BuildColumns()
            Me._indexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542370), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._indexColumn)
            Me._ageByDueDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676479816), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ageByDueDateColumn)
            Me._agingDays1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479867), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays1Column)
            Me._agingDays2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479852), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays2Column)
            Me._agingDays3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479773), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays3Column)
            Me._agingDays4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479758), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingDays4Column)
            Me._agingHeading1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479807), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading1Column)
            Me._agingHeading2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479779), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading2Column)
            Me._agingHeading3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479959), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading3Column)
            Me._agingHeading4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676479995), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agingHeading4Column)
            Me._apAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451036), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._apAccountIndexColumn)
            Me._cashAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676479921), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cashAccountIndexColumn)
            Me._codColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676480088), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codColumn)
            Me._creditLimitColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486008), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditLimitColumn)
            Me._discountDaysColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486257), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._discountDaysColumn)
            Me._discountGLAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676480278), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._discountGLAccountIndexColumn)
            Me._discountPercentColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486244), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._discountPercentColumn)
            Me._dueAtEndOfMonthColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dueAtEndOfMonthColumn)
            Me._dueOnDayOfNextMonthColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486192), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dueOnDayOfNextMonthColumn)
            Me._guidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._lastPONumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451009), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastPONumberColumn)
            Me._lastUpdateCounterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdateCounterColumn)
            Me._netDueDaysColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676486629), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._netDueDaysColumn)
            Me._nLabelsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676480817), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nLabelsColumn)
            Me._prepaidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676480815), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._prepaidColumn)
            Me._purchaseAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451060), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._purchaseAccountIndexColumn)
            Me._termsChargeInterestColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676450975), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._termsChargeInterestColumn)
            Me._writeCheckCashAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451001), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._writeCheckCashAccountIndexColumn)
            Me._nextCheckColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451162), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nextCheckColumn)
            Me._nextTicketColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451146), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nextTicketColumn)
            Me._nextEmailPOColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451195), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nextEmailPOColumn)
            Me._customFieldLabel1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480082), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel1Column)
            Me._customFieldLabel2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel2Column)
            Me._customFieldLabel3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480098), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel3Column)
            Me._customFieldLabel4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel4Column)
            Me._customFieldLabel5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480050), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldLabel5Column)
            Me._customFieldEnabled1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480218), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled1Column)
            Me._customFieldEnabled2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480196), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled2Column)
            Me._customFieldEnabled3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480238), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled3Column)
            Me._customFieldEnabled4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480136), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled4Column)
            Me._customFieldEnabled5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676480178), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customFieldEnabled5Column)
            Me._recentMethodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676451181), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recentMethodColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._indexColumn}, true))
            Me._indexColumn.AllowDBNull = false
            Me._indexColumn.Unique = true
            Me._agingHeading1Column.MaxLength = 15
            Me._agingHeading2Column.MaxLength = 15
            Me._agingHeading3Column.MaxLength = 15
            Me._agingHeading4Column.MaxLength = 15
            Me._guidColumn.MaxLength = 39
            Me._lastPONumberColumn.MaxLength = 200
            Me._nextCheckColumn.MaxLength = 20
            Me._nextTicketColumn.MaxLength = 20
            Me._nextEmailPOColumn.MaxLength = 20
            Me._customFieldLabel1Column.MaxLength = 16
            Me._customFieldLabel2Column.MaxLength = 16
            Me._customFieldLabel3Column.MaxLength = 16
            Me._customFieldLabel4Column.MaxLength = 16
            Me._customFieldLabel5Column.MaxLength = 16
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewDefault_Vendor_DataRow() As Default_Vendor_DataRow
            Return CType(Me.NewRow,Default_Vendor_DataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Default_Vendor_DataRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Default_Vendor_DataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Default_Vendor_DataRowChanged(Me, New Default_Vendor_DataRowChangeEvent(CType(e.Row,Default_Vendor_DataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Default_Vendor_DataRowChanging(Me, New Default_Vendor_DataRowChangeEvent(CType(e.Row,Default_Vendor_DataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Default_Vendor_DataRowDeleted(Me, New Default_Vendor_DataRowChangeEvent(CType(e.Row,Default_Vendor_DataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Default_Vendor_DataRowDeleting(Me, New Default_Vendor_DataRowChangeEvent(CType(e.Row,Default_Vendor_DataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveDefault_Vendor_DataRow(ByVal row As Default_Vendor_DataRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringLookup.GetString(676561793)
            attribute2.FixedValue = StringLookup.GetString(676451088)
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

                            Do While ((s1.Position <> s1.Length) _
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
    Partial Public Class Default_Vendor_DataRow
        Inherits Global.System.Data.DataRow

        Private _dataTable As Default_Vendor_DataDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._dataTable = CType(Me.Table,Default_Vendor_DataDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Index() As Short
            Get
                Return CType(Me(Me._dataTable.IndexColumn),Short)
            End Get
            Set
                Me(Me._dataTable.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgeByDueDate() As Boolean
            Get
                Try
                    Return CType(Me(Me._dataTable.AgeByDueDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451123), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgeByDueDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingDays1() As Short
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingDays1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451303), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingDays1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingDays2() As Short
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingDays2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451401), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingDays2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingDays3() As Short
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingDays3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451387), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingDays3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingDays4() As Short
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingDays4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451565), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingDays4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingHeading1() As String
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingHeading1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451679), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingHeading1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingHeading2() As String
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingHeading2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451588), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingHeading2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingHeading3() As String
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingHeading3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451817), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingHeading3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AgingHeading4() As String
            Get
                Try
                    Return CType(Me(Me._dataTable.AgingHeading4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451934), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AgingHeading4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property APAccountIndex() As Integer
            Get
                Try
                    Return CType(Me(Me._dataTable.APAccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676451843), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.APAccountIndexColumn) = value
            End Set
        End Property

    End Class

End Class
