Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LineItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineItemsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me.columnItemIndex = MyBase.Columns(StringLookup.GetString(676545953))
            Me.columnBuyerIndex = MyBase.Columns(StringLookup.GetString(676425892))
            Me.columnCost = MyBase.Columns(StringLookup.GetString(676530131))
            Me.columnCostingMethod = MyBase.Columns(StringLookup.GetString(676426069))
            Me.columnCustomField1 = MyBase.Columns(StringLookup.GetString(676486122))
            Me.columnCustomField2 = MyBase.Columns(StringLookup.GetString(676486045))
            Me.columnCustomField3 = MyBase.Columns(StringLookup.GetString(676486016))
            Me.columnCustomField4 = MyBase.Columns(StringLookup.GetString(676486067))
            Me.columnCustomField5 = MyBase.Columns(StringLookup.GetString(676486054))
            Me.columnDefaultForPurchasing = MyBase.Columns(StringLookup.GetString(676426105))
            Me.columnDefaultForSales = MyBase.Columns(StringLookup.GetString(676426084))
            Me.columnDescriptionForPurchases = MyBase.Columns(StringLookup.GetString(676425994))
            Me.columnDescriptionForSales = MyBase.Columns(StringLookup.GetString(676426024))
            Me.columnExpenseAccount = MyBase.Columns(StringLookup.GetString(676426194))
            Me.columnIncomeAccount = MyBase.Columns(StringLookup.GetString(676426235))
            Me.colACRSPtaxstatusID = MyBase.Columns(StringLookup.GetString(676486519))
            Me.columnItemCode = MyBase.Columns(StringLookup.GetString(676561584))
            Me.columnActive = MyBase.Columns(StringLookup.GetString(676462910))
            Me.columnItemType = MyBase.Columns(StringLookup.GetString(676426137))
            Me.columnReorderLevel = MyBase.Columns(StringLookup.GetString(676426121))
            Me.columnReorderQuantity = MyBase.Columns(StringLookup.GetString(676426175))
            Me.columnJobName = MyBase.Columns(StringLookup.GetString(676426156))
            Me.columnMultipleEntryMode = MyBase.Columns(StringLookup.GetString(676426331))
            Me.columnItemName = MyBase.Columns(StringLookup.GetString(676561754))
            Me.columnItemGroup = MyBase.Columns(StringLookup.GetString(676561737))
            Me.columnStandardCostPrice = MyBase.Columns(StringLookup.GetString(676401513))
            Me.columnWarehouseIndex = MyBase.Columns(StringLookup.GetString(676426317))
            Me.columnUOMIndex = MyBase.Columns(StringLookup.GetString(676426352))
            Me.columnLockedToWarehouseIndex = MyBase.Columns(StringLookup.GetString(676426342))
            Me.columnValueTrackingIndex = MyBase.Columns(StringLookup.GetString(676426249))
            Me.columnCheckOutNotesIndex = MyBase.Columns(StringLookup.GetString(676426300))
            Me.columnItemGroupIndex = MyBase.Columns(StringLookup.GetString(676426277))
            Me.columnSalesTaxStatus = MyBase.Columns(StringLookup.GetString(676426432))
            Me.columnPurchasingTaxStatus = MyBase.Columns(StringLookup.GetString(676426473))
            Me.columnDefaultReviser = MyBase.Columns(StringLookup.GetString(676426394))
            Me.columnDefaultPurchasesTermsOfPayment = MyBase.Columns(StringLookup.GetString(676426368))
            Me.columnDefaultSalesTermsOfPayment = MyBase.Columns(StringLookup.GetString(676426421))
            Me.columnOverrideListValue1 = MyBase.Columns(StringLookup.GetString(676426589))
            Me.columnDefaultPrice2 = MyBase.Columns(StringLookup.GetString(676426564))
            Me.columnOverrideListValue2 = MyBase.Columns(StringLookup.GetString(676426614))
            Me.columnCheckOutNotes1 = MyBase.Columns(StringLookup.GetString(676426524))
            Me.columnCheckOutNotes2 = MyBase.Columns(StringLookup.GetString(676426508))
            Me.columnOverrideListValue3 = MyBase.Columns(StringLookup.GetString(676426559))
            Me.columnCheckOutNotes3 = MyBase.Columns(StringLookup.GetString(676426529))
            Me.columnCheckOutNotes4 = MyBase.Columns(StringLookup.GetString(676426699))
            Me.columnRetailBarCode = MyBase.Columns(StringLookup.GetString(676426734))
            Me.columnPLUName = MyBase.Columns(StringLookup.GetString(676426639))
            Me.columnRetailDepartment = MyBase.Columns(StringLookup.GetString(676426660))
            Me.columnRetailSubDepartment = MyBase.Columns(StringLookup.GetString(676426823))
            Me.columnRetailStylistCode = MyBase.Columns(StringLookup.GetString(676426859))
            Me.columnVatInclusive = MyBase.Columns(StringLookup.GetString(676426777))
            Me.colCSTPercentage = MyBase.Columns(StringLookup.GetString(676546544))
            Me.columnWarehouseIndex1 = MyBase.Columns(StringLookup.GetString(676426765))
            Me.columnOrgItemCode_B = MyBase.Columns(StringLookup.GetString(676426802))
            Me.columnBulkPicklistQty = MyBase.Columns(StringLookup.GetString(676426789))
            Me.colAppCode = MyBase.Columns(StringLookup.GetString(676471112))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me.columnItemIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545953), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIndex)
            Me.columnBuyerIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676425892), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerIndex)
            Me.columnCost = New Global.System.Data.DataColumn(StringLookup.GetString(676530131), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnCostingMethod = New Global.System.Data.DataColumn(StringLookup.GetString(676426069), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostingMethod)
            Me.columnCustomField1 = New Global.System.Data.DataColumn(StringLookup.GetString(676486122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField1)
            Me.columnCustomField2 = New Global.System.Data.DataColumn(StringLookup.GetString(676486045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField2)
            Me.columnCustomField3 = New Global.System.Data.DataColumn(StringLookup.GetString(676486016), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField3)
            Me.columnCustomField4 = New Global.System.Data.DataColumn(StringLookup.GetString(676486067), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField4)
            Me.columnCustomField5 = New Global.System.Data.DataColumn(StringLookup.GetString(676486054), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomField5)
            Me.columnDefaultForPurchasing = New Global.System.Data.DataColumn(StringLookup.GetString(676426105), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultForPurchasing)
            Me.columnDefaultForSales = New Global.System.Data.DataColumn(StringLookup.GetString(676426084), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultForSales)
            Me.columnDescriptionForPurchases = New Global.System.Data.DataColumn(StringLookup.GetString(676425994), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionForPurchases)
            Me.columnDescriptionForSales = New Global.System.Data.DataColumn(StringLookup.GetString(676426024), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescriptionForSales)
            Me.columnExpenseAccount = New Global.System.Data.DataColumn(StringLookup.GetString(676426194), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseAccount)
            Me.columnIncomeAccount = New Global.System.Data.DataColumn(StringLookup.GetString(676426235), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeAccount)
            Me.colACRSPtaxstatusID = New Global.System.Data.DataColumn(StringLookup.GetString(676486519), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.colACRSPtaxstatusID)
            Me.columnItemCode = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCode)
            Me.columnActive = New Global.System.Data.DataColumn(StringLookup.GetString(676462910), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnItemType = New Global.System.Data.DataColumn(StringLookup.GetString(676426137), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnReorderLevel = New Global.System.Data.DataColumn(StringLookup.GetString(676426121), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderLevel)
            Me.columnReorderQuantity = New Global.System.Data.DataColumn(StringLookup.GetString(676426175), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReorderQuantity)
            Me.columnJobName = New Global.System.Data.DataColumn(StringLookup.GetString(676426156), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobName)
            Me.columnMultipleEntryMode = New Global.System.Data.DataColumn(StringLookup.GetString(676426331), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultipleEntryMode)
            Me.columnItemName = New Global.System.Data.DataColumn(StringLookup.GetString(676561754), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnItemGroup = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGroup)
            Me.columnStandardCostPrice = New Global.System.Data.DataColumn(StringLookup.GetString(676401513), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardCostPrice)
            Me.columnWarehouseIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426317), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseIndex)
            Me.columnUOMIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426352), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOMIndex)
            Me.columnLockedToWarehouseIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426342), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockedToWarehouseIndex)
            Me.columnValueTrackingIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426249), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueTrackingIndex)
            Me.columnCheckOutNotesIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426300), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutNotesIndex)
            Me.columnItemGroupIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676426277), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGroupIndex)
            Me.columnSalesTaxStatus = New Global.System.Data.DataColumn(StringLookup.GetString(676426432), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTaxStatus)
            Me.columnPurchasingTaxStatus = New Global.System.Data.DataColumn(StringLookup.GetString(676426473), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasingTaxStatus)
            Me.columnDefaultReviser = New Global.System.Data.DataColumn(StringLookup.GetString(676426394), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultReviser)
            Me.columnDefaultPurchasesTermsOfPayment = New Global.System.Data.DataColumn(StringLookup.GetString(676426368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPurchasesTermsOfPayment)
            Me.columnDefaultSalesTermsOfPayment = New Global.System.Data.DataColumn(StringLookup.GetString(676426421), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSalesTermsOfPayment)
            Me.columnOverrideListValue1 = New Global.System.Data.DataColumn(StringLookup.GetString(676426589), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideListValue1)
            Me.columnDefaultPrice2 = New Global.System.Data.DataColumn(StringLookup.GetString(676426564), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPrice2)
            Me.columnOverrideListValue2 = New Global.System.Data.DataColumn(StringLookup.GetString(676426614), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideListValue2)
            Me.columnCheckOutNotes1 = New Global.System.Data.DataColumn(StringLookup.GetString(676426524), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutNotes1)
            Me.columnCheckOutNotes2 = New Global.System.Data.DataColumn(StringLookup.GetString(676426508), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutNotes2)
            Me.columnOverrideListValue3 = New Global.System.Data.DataColumn(StringLookup.GetString(676426559), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideListValue3)
            Me.columnCheckOutNotes3 = New Global.System.Data.DataColumn(StringLookup.GetString(676426529), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutNotes3)
            Me.columnCheckOutNotes4 = New Global.System.Data.DataColumn(StringLookup.GetString(676426699), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckOutNotes4)
            Me.columnRetailBarCode = New Global.System.Data.DataColumn(StringLookup.GetString(676426734), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetailBarCode)
            Me.columnPLUName = New Global.System.Data.DataColumn(StringLookup.GetString(676426639), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLUName)
            Me.columnRetailDepartment = New Global.System.Data.DataColumn(StringLookup.GetString(676426660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetailDepartment)
            Me.columnRetailSubDepartment = New Global.System.Data.DataColumn(StringLookup.GetString(676426823), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetailSubDepartment)
            Me.columnRetailStylistCode = New Global.System.Data.DataColumn(StringLookup.GetString(676426859), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetailStylistCode)
            Me.columnVatInclusive = New Global.System.Data.DataColumn(StringLookup.GetString(676426777), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatInclusive)
            Me.colCSTPercentage = New Global.System.Data.DataColumn(StringLookup.GetString(676546544), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.colCSTPercentage)
            Me.columnWarehouseIndex1 = New Global.System.Data.DataColumn(StringLookup.GetString(676426765), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseIndex1)
            Me.columnOrgItemCode_B = New Global.System.Data.DataColumn(StringLookup.GetString(676426802), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgItemCode_B)
            Me.columnBulkPicklistQty = New Global.System.Data.DataColumn(StringLookup.GetString(676426789), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBulkPicklistQty)
            Me.colAppCode = New Global.System.Data.DataColumn(StringLookup.GetString(676471112), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.colAppCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnItemIndex}, true))
            Me.columnItemIndex.AllowDBNull = false
            Me.columnItemIndex.Unique = true
            Me.columnCustomField1.MaxLength = 40
            Me.columnCustomField2.MaxLength = 40
            Me.columnCustomField3.MaxLength = 40
            Me.columnCustomField4.MaxLength = 40
            Me.columnCustomField5.MaxLength = 40
            Me.columnDescriptionForPurchases.MaxLength = 160
            Me.columnDescriptionForSales.MaxLength = 160
            Me.columnItemCode.MaxLength = 39
            Me.columnReorderLevel.MaxLength = 30
            Me.columnReorderQuantity.MaxLength = 20
            Me.columnJobName.MaxLength = 250
            Me.columnItemName.MaxLength = 20
            Me.columnStandardCostPrice.MaxLength = 10
            Me.columnWarehouseIndex.MaxLength = 20
            Me.columnPurchasingTaxStatus.MaxLength = 20
            Me.columnDefaultPurchasesTermsOfPayment.MaxLength = 39
            Me.columnDefaultSalesTermsOfPayment.MaxLength = 20
            Me.columnDefaultPrice2.MaxLength = 39
            Me.columnCheckOutNotes1.MaxLength = 39
            Me.columnCheckOutNotes2.MaxLength = 20
            Me.columnCheckOutNotes4.MaxLength = 20
            Me.columnRetailBarCode.MaxLength = 4
            Me.columnPLUName.MaxLength = 20
            Me.columnRetailDepartment.MaxLength = 54
            Me.columnRetailSubDepartment.MaxLength = 20
            Me.columnRetailStylistCode.MaxLength = 20
            Me.colAppCode.MaxLength = 14
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLineItemsRow() As LineItemsRow
            Return CType(Me.NewRow,LineItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LineItemsRowChanged(Me, New LineItemsRowChangeEvent(CType(e.Row,LineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LineItemsRowChanging(Me, New LineItemsRowChangeEvent(CType(e.Row,LineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LineItemsRowDeleted(Me, New LineItemsRowChangeEvent(CType(e.Row,LineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LineItemsRowDeleting(Me, New LineItemsRowChangeEvent(CType(e.Row,LineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLineItemsRow(ByVal row As LineItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = StringLookup.GetString(676426962)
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
    Partial Public Class LineItemsRow
        Inherits Global.System.Data.DataRow
        
        Private _lineItemsTable As LineItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._lineItemsTable = CType(Me.Table,LineItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemIndex() As Integer
            Get
                Return CType(Me(Me._lineItemsTable.ItemIndexColumn),Integer)
            End Get
            Set
                Me(Me._lineItemsTable.ItemIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuyerIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.BuyerIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427003), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.BuyerIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cost() As Double
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676426931), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostingMethod() As Byte
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CostingMethodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427125), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CostingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField1() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CustomField1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427040), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CustomField1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField2() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CustomField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427162), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CustomField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField3() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CustomField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427348), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CustomField3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField4() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CustomField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427278), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CustomField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField5() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.CustomField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427512), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.CustomField5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultForPurchasing() As Boolean
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.DefaultForPurchasingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427442), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.DefaultForPurchasingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultForSales() As Boolean
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.DefaultForSalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427620), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.DefaultForSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionForPurchases() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.DescriptionForPurchasesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427729), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.DescriptionForPurchasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescriptionForSales() As String
            Get
                Try 
                    Return CType(Me(Me._lineItemsTable.DescriptionForSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676427654), e)
                End Try
            End Get
            Set
                Me(Me._lineItemsTable.DescriptionForSalesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
