Option Strict Off
Option Explicit On

Partial Public Class JrnlDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlRowDataTable
        Inherits Global.System.Data.TypedTableBase(Of JrnlRowRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJrnlRowRow(ByVal parentJrnlHdrRowByFK_JrnlHdr_JrnlRow As JrnlHdrRow, ByVal LineNo As Short, ByVal TrxType As Integer, ByVal AccountIndex As Integer, ByVal Amount As Double, ByVal AmountShipped As Double, ByVal CloseOrder As Boolean, ByVal CostIndex As Integer, ByVal CostOfSalesTrx As Boolean, ByVal CustomerIndex As Integer, ByVal DateCleared As Date, ByVal Description As String, ByVal EmployeeIndex As Integer, ByVal Extension As Double, ByVal GUID As String, ByVal HasSerialNumbers As Boolean, ByVal IncludeInGL As Boolean, ByVal InvoiceNumber As String, ByVal ItemIndex As Integer, ByVal JobIndex As Integer, ByVal JournalID As Integer, ByVal LaborBurdenPercent As Double, ByVal LastUpdateCounter As Integer, ByVal LinkToOtherTrxIndex As Short, ByVal OrderLine As Short, ByVal OtherNRecord As Integer, ByVal PayrollItemIndex As Short, ByVal PhaseIndex As Integer, ByVal POCreated As Boolean, ByVal Quantity As Double, ByVal QuantityOrdered As Double, ByVal QuantityShipped As Double, ByVal ReimbursableExpense As Boolean, ByVal RetainagePercent As Double, ByVal StockingQuantity As Double, ByVal StockingQuantityOrdered As Double, ByVal StockingQuantityShipped As Double, ByVal StockingUnitPrice As Double, ByVal TaxCode As String, ByVal TaxType As Short, ByVal TrxDate As Date, ByVal UMGUID As String, ByVal UnitPrice As Double, ByVal VendorIndex As Integer, ByVal JournalRowEx As Integer, ByVal LinkJournalRowEx As Integer) As JrnlRowRow
            Dim rowJrnlRowRow As JrnlRowRow = CType(Me.NewRow,JrnlRowRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LineNo, TrxType, AccountIndex, Amount, AmountShipped, CloseOrder, CostIndex, CostOfSalesTrx, CustomerIndex, DateCleared, Description, EmployeeIndex, Extension, GUID, HasSerialNumbers, IncludeInGL, InvoiceNumber, ItemIndex, JobIndex, JournalID, LaborBurdenPercent, LastUpdateCounter, LinkToOtherTrxIndex, OrderLine, OtherNRecord, PayrollItemIndex, PhaseIndex, POCreated, Quantity, QuantityOrdered, QuantityShipped, ReimbursableExpense, RetainagePercent, StockingQuantity, StockingQuantityOrdered, StockingQuantityShipped, StockingUnitPrice, TaxCode, TaxType, TrxDate, UMGUID, UnitPrice, VendorIndex, JournalRowEx, LinkJournalRowEx}
            If (Not (parentJrnlHdrRowByFK_JrnlHdr_JrnlRow) Is Nothing) Then
                columnValuesArray(0) = parentJrnlHdrRowByFK_JrnlHdr_JrnlRow(0)
            End If
            rowJrnlRowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJrnlRowRow)
            Return rowJrnlRowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNRecordLineNoTrxTypeGUID(ByVal NRecord As Integer, ByVal LineNo As Short, ByVal TrxType As Integer, ByVal GUID As String) As JrnlRowRow
            Return CType(Me.Rows.Find(New Object() {NRecord, LineNo, TrxType, GUID}),JrnlRowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JrnlRowDataTable = CType(MyBase.Clone,JrnlRowDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JrnlRowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.columnNRecord = MyBase.Columns(StringLookup.GetString(676543947))
            Me.columnLineNo = MyBase.Columns(StringLookup.GetString(676545861))
            Me.columnTrxType = MyBase.Columns(StringLookup.GetString(676545906))
            Me.columnAccountIndex = MyBase.Columns(StringLookup.GetString(676545888))
            Me.columnAmount = MyBase.Columns(StringLookup.GetString(676580774))
            Me.columnAmountShipped = MyBase.Columns(StringLookup.GetString(676545811))
            Me.columnCloseOrder = MyBase.Columns(StringLookup.GetString(676544319))
            Me.columnCostIndex = MyBase.Columns(StringLookup.GetString(676545799))
            Me.columnCostOfSalesTrx = MyBase.Columns(StringLookup.GetString(676545847))
            Me.columnCustomerIndex = MyBase.Columns(StringLookup.GetString(676546012))
            Me.columnDateCleared = MyBase.Columns(StringLookup.GetString(676544403))
            Me.columnDescription = MyBase.Columns(StringLookup.GetString(676540538))
            Me.columnEmployeeIndex = MyBase.Columns(StringLookup.GetString(676545984))
            Me.columnExtension = MyBase.Columns(StringLookup.GetString(676546036))
            Me.columnGUID = MyBase.Columns(StringLookup.GetString(676561584))
            Me.columnHasSerialNumbers = MyBase.Columns(StringLookup.GetString(676546020))
            Me.columnIncludeInGL = MyBase.Columns(StringLookup.GetString(676545931))
            Me.columnInvoiceNumber = MyBase.Columns(StringLookup.GetString(676545981))
            Me.columnItemIndex = MyBase.Columns(StringLookup.GetString(676545953))
            Me.columnJobIndex = MyBase.Columns(StringLookup.GetString(676546129))
            Me.columnJournalID = MyBase.Columns(StringLookup.GetString(676533916))
            Me.columnLaborBurdenPercent = MyBase.Columns(StringLookup.GetString(676546112))
            Me.columnLastUpdateCounter = MyBase.Columns(StringLookup.GetString(676561737))
            Me.columnLinkToOtherTrxIndex = MyBase.Columns(StringLookup.GetString(676546153))
            Me.columnOrderLine = MyBase.Columns(StringLookup.GetString(676546067))
            Me.columnOtherNRecord = MyBase.Columns(StringLookup.GetString(676546051))
            Me.columnPayrollItemIndex = MyBase.Columns(StringLookup.GetString(676546102))
            Me.columnPhaseIndex = MyBase.Columns(StringLookup.GetString(676546269))
            Me.columnPOCreated = MyBase.Columns(StringLookup.GetString(676546254))
            Me.columnQuantity = MyBase.Columns(StringLookup.GetString(676546302))
            Me.columnQuantityOrdered = MyBase.Columns(StringLookup.GetString(676546285))
            Me.columnQuantityShipped = MyBase.Columns(StringLookup.GetString(676546195))
            Me.columnReimbursableExpense = MyBase.Columns(StringLookup.GetString(676546233))
            Me.columnRetainagePercent = MyBase.Columns(StringLookup.GetString(676546211))
            Me.columnStockingQuantity = MyBase.Columns(StringLookup.GetString(676546378))
            Me.columnStockingQuantityOrdered = MyBase.Columns(StringLookup.GetString(676546417))
            Me.columnStockingQuantityShipped = MyBase.Columns(StringLookup.GetString(676546335))
            Me.columnStockingUnitPrice = MyBase.Columns(StringLookup.GetString(676546365))
            Me.columnTaxCode = MyBase.Columns(StringLookup.GetString(676542541))
            Me.columnTaxType = MyBase.Columns(StringLookup.GetString(676546341))
            Me.columnTrxDate = MyBase.Columns(StringLookup.GetString(676542295))
            Me.columnUMGUID = MyBase.Columns(StringLookup.GetString(676546515))
            Me.columnUnitPrice = MyBase.Columns(StringLookup.GetString(676546496))
            Me.columnVendorIndex = MyBase.Columns(StringLookup.GetString(676546544))
            Me.columnJournalRowEx = MyBase.Columns(StringLookup.GetString(676546530))
            Me.columnLinkJournalRowEx = MyBase.Columns(StringLookup.GetString(676546453))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumnSchema()
            Me.columnNRecord = New Global.System.Data.DataColumn(StringLookup.GetString(676543947), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRecord)
            Me.columnLineNo = New Global.System.Data.DataColumn(StringLookup.GetString(676545861), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNo)
            Me.columnTrxType = New Global.System.Data.DataColumn(StringLookup.GetString(676545906), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrxType)
            Me.columnAccountIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545888), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountIndex)
            Me.columnAmount = New Global.System.Data.DataColumn(StringLookup.GetString(676580774), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnAmountShipped = New Global.System.Data.DataColumn(StringLookup.GetString(676545811), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountShipped)
            Me.columnCloseOrder = New Global.System.Data.DataColumn(StringLookup.GetString(676544319), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseOrder)
            Me.columnCostIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545799), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostIndex)
            Me.columnCostOfSalesTrx = New Global.System.Data.DataColumn(StringLookup.GetString(676545847), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostOfSalesTrx)
            Me.columnCustomerIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546012), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerIndex)
            Me.columnDateCleared = New Global.System.Data.DataColumn(StringLookup.GetString(676544403), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCleared)
            Me.columnDescription = New Global.System.Data.DataColumn(StringLookup.GetString(676540538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEmployeeIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeIndex)
            Me.columnExtension = New Global.System.Data.DataColumn(StringLookup.GetString(676546036), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnGUID = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnHasSerialNumbers = New Global.System.Data.DataColumn(StringLookup.GetString(676546020), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasSerialNumbers)
            Me.columnIncludeInGL = New Global.System.Data.DataColumn(StringLookup.GetString(676545931), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeInGL)
            Me.columnInvoiceNumber = New Global.System.Data.DataColumn(StringLookup.GetString(676545981), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNumber)
            Me.columnItemIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545953), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIndex)
            Me.columnJobIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546129), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobIndex)
            Me.columnJournalID = New Global.System.Data.DataColumn(StringLookup.GetString(676533916), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalID)
            Me.columnLaborBurdenPercent = New Global.System.Data.DataColumn(StringLookup.GetString(676546112), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborBurdenPercent)
            Me.columnLastUpdateCounter = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateCounter)
            Me.columnLinkToOtherTrxIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546153), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkToOtherTrxIndex)
            Me.columnOrderLine = New Global.System.Data.DataColumn(StringLookup.GetString(676546067), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderLine)
            Me.columnOtherNRecord = New Global.System.Data.DataColumn(StringLookup.GetString(676546051), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherNRecord)
            Me.columnPayrollItemIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546102), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollItemIndex)
            Me.columnPhaseIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546269), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhaseIndex)
            Me.columnPOCreated = New Global.System.Data.DataColumn(StringLookup.GetString(676546254), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOCreated)
            Me.columnQuantity = New Global.System.Data.DataColumn(StringLookup.GetString(676546302), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnQuantityOrdered = New Global.System.Data.DataColumn(StringLookup.GetString(676546285), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityOrdered)
            Me.columnQuantityShipped = New Global.System.Data.DataColumn(StringLookup.GetString(676546195), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantityShipped)
            Me.columnReimbursableExpense = New Global.System.Data.DataColumn(StringLookup.GetString(676546233), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursableExpense)
            Me.columnRetainagePercent = New Global.System.Data.DataColumn(StringLookup.GetString(676546211), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetainagePercent)
            Me.columnStockingQuantity = New Global.System.Data.DataColumn(StringLookup.GetString(676546378), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockingQuantity)
            Me.columnStockingQuantityOrdered = New Global.System.Data.DataColumn(StringLookup.GetString(676546417), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockingQuantityOrdered)
            Me.columnStockingQuantityShipped = New Global.System.Data.DataColumn(StringLookup.GetString(676546335), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockingQuantityShipped)
            Me.columnStockingUnitPrice = New Global.System.Data.DataColumn(StringLookup.GetString(676546365), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockingUnitPrice)
            Me.columnTaxCode = New Global.System.Data.DataColumn(StringLookup.GetString(676542541), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnTaxType = New Global.System.Data.DataColumn(StringLookup.GetString(676546341), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnTrxDate = New Global.System.Data.DataColumn(StringLookup.GetString(676542295), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrxDate)
            Me.columnUMGUID = New Global.System.Data.DataColumn(StringLookup.GetString(676546515), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMGUID)
            Me.columnUnitPrice = New Global.System.Data.DataColumn(StringLookup.GetString(676546496), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnVendorIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546544), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorIndex)
            Me.columnJournalRowEx = New Global.System.Data.DataColumn(StringLookup.GetString(676546530), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournalRowEx)
            Me.columnLinkJournalRowEx = New Global.System.Data.DataColumn(StringLookup.GetString(676546453), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkJournalRowEx)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnNRecord, Me.columnLineNo, Me.columnTrxType, Me.columnGUID}, true))
            Me.columnNRecord.AllowDBNull = false
            Me.columnLineNo.AllowDBNull = false
            Me.columnTrxType.AllowDBNull = false
            Me.columnDescription.MaxLength = 160
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.MaxLength = 39
            Me.columnInvoiceNumber.MaxLength = 20
            Me.columnTaxCode.MaxLength = 8
            Me.columnUMGUID.MaxLength = 39
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJrnlRowRow() As JrnlRowRow
            Return CType(Me.NewRow,JrnlRowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JrnlRowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JrnlRowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JrnlRowRowChangedEvent) Is Nothing) Then
                RaiseEvent JrnlRowRowChanged(Me, New JrnlRowRowChangeEvent(CType(e.Row,JrnlRowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JrnlRowRowChangingEvent) Is Nothing) Then
                RaiseEvent JrnlRowRowChanging(Me, New JrnlRowRowChangeEvent(CType(e.Row,JrnlRowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JrnlRowRowDeletedEvent) Is Nothing) Then
                RaiseEvent JrnlRowRowDeleted(Me, New JrnlRowRowChangeEvent(CType(e.Row,JrnlRowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JrnlRowRowDeletingEvent) Is Nothing) Then
                RaiseEvent JrnlRowRowDeleting(Me, New JrnlRowRowChangeEvent(CType(e.Row,JrnlRowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJrnlRowRow(ByVal row As JrnlRowRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JrnlDataSet = New JrnlDataSet()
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
            attribute2.FixedValue = StringLookup.GetString(676546492)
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
    Partial Public Class JrnlRowRow
        Inherits Global.System.Data.DataRow
        
        Private _dataTable As JrnlRowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._dataTable = CType(Me.Table,JrnlRowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRecord() As Integer
            Get
                Return CType(Me(Me._dataTable.NRecordColumn),Integer)
            End Get
            Set
                Me(Me._dataTable.NRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LineNo() As Short
            Get
                Return CType(Me(Me._dataTable.LineNoColumn),Short)
            End Get
            Set
                Me(Me._dataTable.LineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrxType() As Integer
            Get
                Return CType(Me(Me._dataTable.TrxTypeColumn),Integer)
            End Get
            Set
                Me(Me._dataTable.TrxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.AccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546467), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AccountIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amount() As Double
            Get
                Try 
                    Return CType(Me(Me._dataTable.AmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676558875), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountShipped() As Double
            Get
                Try 
                    Return CType(Me(Me._dataTable.AmountShippedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676559069), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.AmountShippedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me._dataTable.CloseOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676558998), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.CloseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.CostIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676559180), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.CostIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostOfSalesTrx() As Boolean
            Get
                Try 
                    Return CType(Me(Me._dataTable.CostOfSalesTrxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676559105), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.CostOfSalesTrxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._dataTable.CustomerIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676559355), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.CustomerIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCleared() As Date
            Get
                Try 
                    Return CType(Me(Me._dataTable.DateClearedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676559284), e)
                End Try
            End Get
            Set
                Me(Me._dataTable.DateClearedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
