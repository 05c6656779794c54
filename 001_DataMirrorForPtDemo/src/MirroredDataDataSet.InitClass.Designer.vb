Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitializeDataSet()
        Me.DataSetName = StringLookup.GetString(676533824)
        Me.Prefix = String.Empty
        Me.Namespace = StringLookup.GetString(676386856)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._auditTrailTable = New AuditTrailDataTable()
        MyBase.Tables.Add(Me._auditTrailTable)
        Me._companyInformationTable = New CompanyInformationDataTable()
        MyBase.Tables.Add(Me._companyInformationTable)
        Me._companySetupFlagsTable = New CompanySetupFlagsDataTable()
        MyBase.Tables.Add(Me._companySetupFlagsTable)
        Me._customerHistoryTable = New CustomerHistoryDataTable()
        MyBase.Tables.Add(Me._customerHistoryTable)
        Me._customersTable = New CustomersDataTable()
        MyBase.Tables.Add(Me._customersTable)
        Me._transactionLogTable = New Transaction_LogDataTable()
        MyBase.Tables.Add(Me._transactionLogTable)
        Me._currentCompanyTable = New CurrentCompanyDataTable()
        MyBase.Tables.Add(Me._currentCompanyTable)
        Me._vendorsTable = New VendorsDataTable()
        MyBase.Tables.Add(Me._vendorsTable)
        Me._vendorHistoryTable = New VendorHistoryDataTable()
        MyBase.Tables.Add(Me._vendorHistoryTable)
        Me._dataToMirrorTable = New DataToMirrorDataTable()
        MyBase.Tables.Add(Me._dataToMirrorTable)
        Me._addressesTable = New AddressesDataTable()
        MyBase.Tables.Add(Me._addressesTable)
        Me._optionalDataTable = New OptionalDataDataTable()
        MyBase.Tables.Add(Me._optionalDataTable)
        Me._lineItemsTable = New LineItemsDataTable()
        MyBase.Tables.Add(Me._lineItemsTable)
        Me._lineItemAttributesTable = New LineItemAttributesDataTable()
        MyBase.Tables.Add(Me._lineItemAttributesTable)
        Me._lineItemComponentsTable = New LineItemComponentsDataTable()
        MyBase.Tables.Add(Me._lineItemComponentsTable)
        Me._lineItemHistoryTable = New LineItemHistoryDataTable()
        MyBase.Tables.Add(Me._lineItemHistoryTable)
        Me._lineItemPriceLevelsTable = New LineItemPriceLevelsDataTable()
        MyBase.Tables.Add(Me._lineItemPriceLevelsTable)
        Me._chartTable = New ChartDataTable()
        MyBase.Tables.Add(Me._chartTable)
        Me._chartHistoryTable = New ChartHistoryDataTable()
        MyBase.Tables.Add(Me._chartHistoryTable)
        Me._chartPurgeDataTable = New ChartPurgeDataDataTable()
        MyBase.Tables.Add(Me._chartPurgeDataTable)
        Me._employeesTable = New EmployeesDataTable()
        MyBase.Tables.Add(Me._employeesTable)
        Me._employeeEeDetailTable = New EmployeeEEDetailDataTable()
        MyBase.Tables.Add(Me._employeeEeDetailTable)
        Me._employeeErDetailTable = New EmployeeERDetailDataTable()
        MyBase.Tables.Add(Me._employeeErDetailTable)
        Me._employeePayInfoTable = New EmployeePayInfoDataTable()
        MyBase.Tables.Add(Me._employeePayInfoTable)
        Me._employeePayrollDetailTable = New EmployeePayrollDetailDataTable()
        MyBase.Tables.Add(Me._employeePayrollDetailTable)
        Me._employeeDirectDepositDataTable = New EmployeeDirectDepositDataDataTable()
        MyBase.Tables.Add(Me._employeeDirectDepositDataTable)
        Me._taxAuthoritiesTable = New TaxAuthoritiesDataTable()
        MyBase.Tables.Add(Me._taxAuthoritiesTable)
        Me._taxCodesTable = New TaxCodesDataTable()
        MyBase.Tables.Add(Me._taxCodesTable)
        Me._taxTableDataTable = New TaxTableDataTable()
        MyBase.Tables.Add(Me._taxTableDataTable)
        Me._taxTableDetailTable = New TaxTableDetailDataTable()
        MyBase.Tables.Add(Me._taxTableDetailTable)
        Me._costTable = New CostDataTable()
        MyBase.Tables.Add(Me._costTable)
        Me._phaseTable = New PhaseDataTable()
        MyBase.Tables.Add(Me._phaseTable)
        Me._journalSerialNoTable = New JrnlSNoDataTable()
        MyBase.Tables.Add(Me._journalSerialNoTable)
        Me._generalJournalHeaderTable = New General_Journal_HeaderDataTable()
        MyBase.Tables.Add(Me._generalJournalHeaderTable)
        Me._defaultItemTaxTypesTable = New Default_Item_Tax_TypesDataTable()
        MyBase.Tables.Add(Me._defaultItemTaxTypesTable)
        Me._defaultPayMethodTable = New Default_Pay_MethodDataTable()
        MyBase.Tables.Add(Me._defaultPayMethodTable)
        Me._defaultStatementDataTable = New Default_Statement_DataDataTable()
        MyBase.Tables.Add(Me._defaultStatementDataTable)
        Me._defaultVendorDataTable = New Default_Vendor_DataDataTable()
        MyBase.Tables.Add(Me._defaultVendorDataTable)
        Me._defaultEmployeeEeFieldsTable = New Default_Employee_EE_FieldsDataTable()
        MyBase.Tables.Add(Me._defaultEmployeeEeFieldsTable)
        Me._defaultEmployeePayLevelTable = New Default_Employee_Pay_LevelDataTable()
        MyBase.Tables.Add(Me._defaultEmployeePayLevelTable)
        Me._defaultEmployeePayrollLookupTable = New Default_Employee_Payroll_LookupDataTable()
        MyBase.Tables.Add(Me._defaultEmployeePayrollLookupTable)
        Me._defaultEmployeeErFieldsTable = New Default_Employee_ER_FieldsDataTable()
        MyBase.Tables.Add(Me._defaultEmployeeErFieldsTable)
        Me._defaultEmployeeGeneralDataTable = New Default_Employee_General_DataDataTable()
        MyBase.Tables.Add(Me._defaultEmployeeGeneralDataTable)
        Me._defaultEmployeeW2BoxesTable = New Default_Employee_W2_BoxesDataTable()
        MyBase.Tables.Add(Me._defaultEmployeeW2BoxesTable)
        Me._defaultEmployeeW2FieldsTable = New Default_Employee_W2_FieldsDataTable()
        MyBase.Tables.Add(Me._defaultEmployeeW2FieldsTable)
        Me._generalDataTable = New General_DataDataTable()
        MyBase.Tables.Add(Me._generalDataTable)
        Me._generalData2Table = New General_Data_2DataTable()
        MyBase.Tables.Add(Me._generalData2Table)
        Me._batchPostingDataTable = New Batch_Posting_DataDataTable()
        MyBase.Tables.Add(Me._batchPostingDataTable)
        Me._periodsTable = New PeriodsDataTable()
        MyBase.Tables.Add(Me._periodsTable)
        Me._accountSegmentsTable = New Account_SegmentsDataTable()
        MyBase.Tables.Add(Me._accountSegmentsTable)
        Me._defaultPriceLevelsTable = New Default_Price_LevelsDataTable()
        MyBase.Tables.Add(Me._defaultPriceLevelsTable)
        Me._defaultShipMethodTable = New Default_Ship_MethodDataTable()
        MyBase.Tables.Add(Me._defaultShipMethodTable)
        Me._defaultGlAccountsTable = New Default_GL_AccountsDataTable()
        MyBase.Tables.Add(Me._defaultGlAccountsTable)
        Me._defaultInventoryDataTable = New Default_Inventory_DataDataTable()
        MyBase.Tables.Add(Me._defaultInventoryDataTable)
        Me._bomHistoryTable = New BOM_HistoryDataTable()
        MyBase.Tables.Add(Me._bomHistoryTable)
        Me._bomItemsTable = New BOM_ItemsDataTable()
        MyBase.Tables.Add(Me._bomItemsTable)
        Me._bomHistoryComponentsTable = New BOM_History_ComponentsDataTable()
        MyBase.Tables.Add(Me._bomHistoryComponentsTable)
        Me._workTicketHeaderTable = New Work_Ticket_HeaderDataTable()
        MyBase.Tables.Add(Me._workTicketHeaderTable)
        Me._workTicketDetailTable = New Work_Ticket_DetailDataTable()
        MyBase.Tables.Add(Me._workTicketDetailTable)
        Me._contactsTable = New ContactsDataTable()
        MyBase.Tables.Add(Me._contactsTable)
        Me._eventLogTable = New EventLogDataTable()
        MyBase.Tables.Add(Me._eventLogTable)
        Me._ticketRegisterTable = New TicketRegisterDataTable()
        MyBase.Tables.Add(Me._ticketRegisterTable)
        Me._inventoryCostTable = New InventoryCostDataTable()
        MyBase.Tables.Add(Me._inventoryCostTable)
        Me._currentCompany1Table = New CurrentCompany1DataTable()
        MyBase.Tables.Add(Me._currentCompany1Table)
        Me._versionTable = New VersionDataTable()
        MyBase.Tables.Add(Me._versionTable)
        Me._defaultCustomerDataTable = New Default_Customer_DataDataTable()
        MyBase.Tables.Add(Me._defaultCustomerDataTable)
        Me._defaultJobDataTable = New Default_Job_DataDataTable()
        MyBase.Tables.Add(Me._defaultJobDataTable)
        Me._jobDataTable = New JobDataDataTable()
        MyBase.Tables.Add(Me._jobDataTable)
        Me._optionsTable = New OptionsDataTable()
        MyBase.Tables.Add(Me._optionsTable)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676485878), New Global.System.Data.DataColumn() {Me._customersTable.CustomerIndexColumn}, New Global.System.Data.DataColumn() {Me._customerHistoryTable.CustomerIndexColumn})
        Me._customerHistoryTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676380470), New Global.System.Data.DataColumn() {Me._vendorsTable.VendorIndexColumn}, New Global.System.Data.DataColumn() {Me._vendorHistoryTable.VendorIndexColumn})
        Me._vendorHistoryTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676428412), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemAttributesTable.ItemIndexColumn})
        Me._lineItemAttributesTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676428621), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemComponentsTable.ItemIndexColumn})
        Me._lineItemComponentsTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676429254), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemHistoryTable.ItemIndexColumn})
        Me._lineItemHistoryTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676425869), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemPriceLevelsTable.ItemIndexColumn})
        Me._lineItemPriceLevelsTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676463459), New Global.System.Data.DataColumn() {Me._chartTable.IndexColumn}, New Global.System.Data.DataColumn() {Me._chartHistoryTable.IndexColumn})
        Me._chartHistoryTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676463980), New Global.System.Data.DataColumn() {Me._chartTable.IndexColumn}, New Global.System.Data.DataColumn() {Me._chartPurgeDataTable.IndexColumn})
        Me._chartPurgeDataTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676367237), New Global.System.Data.DataColumn() {Me._taxTableDataTable.CodeIDColumn}, New Global.System.Data.DataColumn() {Me._taxTableDetailTable.CodeIDColumn})
        Me._taxTableDetailTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676465861), New Global.System.Data.DataColumn() {Me._bomHistoryTable.RecordNumberColumn}, New Global.System.Data.DataColumn() {Me._bomHistoryComponentsTable.RecordNumberColumn})
        Me._bomHistoryComponentsTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(StringLookup.GetString(676372755), New Global.System.Data.DataColumn() {Me._workTicketHeaderTable.RecordNumberColumn}, New Global.System.Data.DataColumn() {Me._workTicketDetailTable.RecordNumberColumn})
        Me._workTicketDetailTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me._relationOne = New Global.System.Data.DataRelation(StringLookup.GetString(676485878), New Global.System.Data.DataColumn() {Me._customersTable.CustomerIndexColumn}, New Global.System.Data.DataColumn() {Me._customerHistoryTable.CustomerIndexColumn}, False)
        Me.Relations.Add(Me._relationOne)
        Me._relationTwo = New Global.System.Data.DataRelation(StringLookup.GetString(676380470), New Global.System.Data.DataColumn() {Me._vendorsTable.VendorIndexColumn}, New Global.System.Data.DataColumn() {Me._vendorHistoryTable.VendorIndexColumn}, False)
        Me.Relations.Add(Me._relationTwo)
        Me._relationThree = New Global.System.Data.DataRelation(StringLookup.GetString(676428412), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemAttributesTable.ItemIndexColumn}, False)
        Me.Relations.Add(Me._relationThree)
        Me._relationFour = New Global.System.Data.DataRelation(StringLookup.GetString(676428621), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemComponentsTable.ItemIndexColumn}, False)
        Me.Relations.Add(Me._relationFour)
        Me._relationFive = New Global.System.Data.DataRelation(StringLookup.GetString(676429254), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemHistoryTable.ItemIndexColumn}, False)
        Me.Relations.Add(Me._relationFive)
        Me._relationSix = New Global.System.Data.DataRelation(StringLookup.GetString(676425869), New Global.System.Data.DataColumn() {Me._lineItemsTable.ItemIndexColumn}, New Global.System.Data.DataColumn() {Me._lineItemPriceLevelsTable.ItemIndexColumn}, False)
        Me.Relations.Add(Me._relationSix)
        Me._relationSeven = New Global.System.Data.DataRelation(StringLookup.GetString(676463459), New Global.System.Data.DataColumn() {Me._chartTable.IndexColumn}, New Global.System.Data.DataColumn() {Me._chartHistoryTable.IndexColumn}, False)
        Me.Relations.Add(Me._relationSeven)
        Me._relationEight = New Global.System.Data.DataRelation(StringLookup.GetString(676463980), New Global.System.Data.DataColumn() {Me._chartTable.IndexColumn}, New Global.System.Data.DataColumn() {Me._chartPurgeDataTable.IndexColumn}, False)
        Me.Relations.Add(Me._relationEight)
        Me._relationNine = New Global.System.Data.DataRelation(StringLookup.GetString(676367237), New Global.System.Data.DataColumn() {Me._taxTableDataTable.CodeIDColumn}, New Global.System.Data.DataColumn() {Me._taxTableDetailTable.CodeIDColumn}, False)
        Me.Relations.Add(Me._relationNine)
        Me._relationTen = New Global.System.Data.DataRelation(StringLookup.GetString(676465861), New Global.System.Data.DataColumn() {Me._bomHistoryTable.RecordNumberColumn}, New Global.System.Data.DataColumn() {Me._bomHistoryComponentsTable.RecordNumberColumn}, False)
        Me.Relations.Add(Me._relationTen)
        Me._relationEleven = New Global.System.Data.DataRelation(StringLookup.GetString(676372755), New Global.System.Data.DataColumn() {Me._workTicketHeaderTable.RecordNumberColumn}, New Global.System.Data.DataColumn() {Me._workTicketDetailTable.RecordNumberColumn}, False)
        Me.Relations.Add(Me._relationEleven)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAuditTrail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompanyInformation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompanySetupFlags() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomerHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTransaction_Log() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCurrentCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVendors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVendorHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDataToMirror() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAddresses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOptionalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLineItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLineItemAttributes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLineItemComponents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLineItemHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLineItemPriceLevels() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeChart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeChartHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeChartPurgeData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeeEEDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeeERDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeePayInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeePayrollDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmployeeDirectDepositData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaxAuthorities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaxCodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaxTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaxTableDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePhase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJrnlSNo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Journal_Header() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDefault_Item_Tax_Types() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDefault_Pay_Method() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDefault_Statement_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDefault_Vendor_Data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDefault_Employee_EE_Fields() As Boolean
        Return false
    End Function
    
End Class
