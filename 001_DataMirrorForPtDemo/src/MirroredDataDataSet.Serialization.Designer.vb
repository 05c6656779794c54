Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(StringLookup.GetString(676468236)) Is Nothing)) Then
                MyBase.Tables.Add(New AuditTrailDataTable(ds.Tables(StringLookup.GetString(676468236))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567272)) Is Nothing)) Then
                MyBase.Tables.Add(New CompanyInformationDataTable(ds.Tables(StringLookup.GetString(676567272))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676474662)) Is Nothing)) Then
                MyBase.Tables.Add(New CompanySetupFlagsDataTable(ds.Tables(StringLookup.GetString(676474662))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676485521)) Is Nothing)) Then
                MyBase.Tables.Add(New CustomerHistoryDataTable(ds.Tables(StringLookup.GetString(676485521))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568695)) Is Nothing)) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables(StringLookup.GetString(676568695))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676380114)) Is Nothing)) Then
                MyBase.Tables.Add(New Transaction_LogDataTable(ds.Tables(StringLookup.GetString(676380114))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563280)) Is Nothing)) Then
                MyBase.Tables.Add(New CurrentCompanyDataTable(ds.Tables(StringLookup.GetString(676563280))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568621)) Is Nothing)) Then
                MyBase.Tables.Add(New VendorsDataTable(ds.Tables(StringLookup.GetString(676568621))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676529696)) Is Nothing)) Then
                MyBase.Tables.Add(New VendorHistoryDataTable(ds.Tables(StringLookup.GetString(676529696))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563269)) Is Nothing)) Then
                MyBase.Tables.Add(New DataToMirrorDataTable(ds.Tables(StringLookup.GetString(676563269))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567966)) Is Nothing)) Then
                MyBase.Tables.Add(New AddressesDataTable(ds.Tables(StringLookup.GetString(676567966))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568256)) Is Nothing)) Then
                MyBase.Tables.Add(New OptionalDataDataTable(ds.Tables(StringLookup.GetString(676568256))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568066)) Is Nothing)) Then
                MyBase.Tables.Add(New LineItemsDataTable(ds.Tables(StringLookup.GetString(676568066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676427963)) Is Nothing)) Then
                MyBase.Tables.Add(New LineItemAttributesDataTable(ds.Tables(StringLookup.GetString(676427963))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676428306)) Is Nothing)) Then
                MyBase.Tables.Add(New LineItemComponentsDataTable(ds.Tables(StringLookup.GetString(676428306))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676428643)) Is Nothing)) Then
                MyBase.Tables.Add(New LineItemHistoryDataTable(ds.Tables(StringLookup.GetString(676428643))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676429209)) Is Nothing)) Then
                MyBase.Tables.Add(New LineItemPriceLevelsDataTable(ds.Tables(StringLookup.GetString(676429209))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568185)) Is Nothing)) Then
                MyBase.Tables.Add(New ChartDataTable(ds.Tables(StringLookup.GetString(676568185))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676463007)) Is Nothing)) Then
                MyBase.Tables.Add(New ChartHistoryDataTable(ds.Tables(StringLookup.GetString(676463007))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676463375)) Is Nothing)) Then
                MyBase.Tables.Add(New ChartPurgeDataDataTable(ds.Tables(StringLookup.GetString(676463375))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568082)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables(StringLookup.GetString(676568082))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676447463)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeeEEDetailDataTable(ds.Tables(StringLookup.GetString(676447463))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676460701)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeeERDetailDataTable(ds.Tables(StringLookup.GetString(676460701))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676461618)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeePayInfoDataTable(ds.Tables(StringLookup.GetString(676461618))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676462071)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeePayrollDetailDataTable(ds.Tables(StringLookup.GetString(676462071))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676569027)) Is Nothing)) Then
                MyBase.Tables.Add(New EmployeeDirectDepositDataDataTable(ds.Tables(StringLookup.GetString(676569027))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676368998)) Is Nothing)) Then
                MyBase.Tables.Add(New TaxAuthoritiesDataTable(ds.Tables(StringLookup.GetString(676368998))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676370048)) Is Nothing)) Then
                MyBase.Tables.Add(New TaxCodesDataTable(ds.Tables(StringLookup.GetString(676370048))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676542587)) Is Nothing)) Then
                MyBase.Tables.Add(New TaxTableDataTable(ds.Tables(StringLookup.GetString(676542587))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676367042)) Is Nothing)) Then
                MyBase.Tables.Add(New TaxTableDetailDataTable(ds.Tables(StringLookup.GetString(676367042))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530131)) Is Nothing)) Then
                MyBase.Tables.Add(New CostDataTable(ds.Tables(StringLookup.GetString(676530131))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530101)) Is Nothing)) Then
                MyBase.Tables.Add(New PhaseDataTable(ds.Tables(StringLookup.GetString(676530101))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530056)) Is Nothing)) Then
                MyBase.Tables.Add(New JrnlSNoDataTable(ds.Tables(StringLookup.GetString(676530056))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567425)) Is Nothing)) Then
                MyBase.Tables.Add(New General_Journal_HeaderDataTable(ds.Tables(StringLookup.GetString(676567425))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676441209)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Item_Tax_TypesDataTable(ds.Tables(StringLookup.GetString(676441209))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676439407)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Pay_MethodDataTable(ds.Tables(StringLookup.GetString(676439407))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676452623)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Statement_DataDataTable(ds.Tables(StringLookup.GetString(676452623))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568579)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Vendor_DataDataTable(ds.Tables(StringLookup.GetString(676568579))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676491241)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_EE_FieldsDataTable(ds.Tables(StringLookup.GetString(676491241))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676444890)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_Pay_LevelDataTable(ds.Tables(StringLookup.GetString(676444890))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445421)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_Payroll_LookupDataTable(ds.Tables(StringLookup.GetString(676445421))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676436064)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_ER_FieldsDataTable(ds.Tables(StringLookup.GetString(676436064))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676437936)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_General_DataDataTable(ds.Tables(StringLookup.GetString(676437936))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445489)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_W2_BoxesDataTable(ds.Tables(StringLookup.GetString(676445489))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445783)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Employee_W2_FieldsDataTable(ds.Tables(StringLookup.GetString(676445783))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676409289)) Is Nothing)) Then
                MyBase.Tables.Add(New General_DataDataTable(ds.Tables(StringLookup.GetString(676409289))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676420696)) Is Nothing)) Then
                MyBase.Tables.Add(New General_Data_2DataTable(ds.Tables(StringLookup.GetString(676420696))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676462712)) Is Nothing)) Then
                MyBase.Tables.Add(New Batch_Posting_DataDataTable(ds.Tables(StringLookup.GetString(676462712))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676372444)) Is Nothing)) Then
                MyBase.Tables.Add(New PeriodsDataTable(ds.Tables(StringLookup.GetString(676372444))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676466693)) Is Nothing)) Then
                MyBase.Tables.Add(New Account_SegmentsDataTable(ds.Tables(StringLookup.GetString(676466693))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676439452)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Price_LevelsDataTable(ds.Tables(StringLookup.GetString(676439452))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676452511)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Ship_MethodDataTable(ds.Tables(StringLookup.GetString(676452511))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676446066)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_GL_AccountsDataTable(ds.Tables(StringLookup.GetString(676446066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568181)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Inventory_DataDataTable(ds.Tables(StringLookup.GetString(676568181))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676465066)) Is Nothing)) Then
                MyBase.Tables.Add(New BOM_HistoryDataTable(ds.Tables(StringLookup.GetString(676465066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676466270)) Is Nothing)) Then
                MyBase.Tables.Add(New BOM_ItemsDataTable(ds.Tables(StringLookup.GetString(676466270))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676465809)) Is Nothing)) Then
                MyBase.Tables.Add(New BOM_History_ComponentsDataTable(ds.Tables(StringLookup.GetString(676465809))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676372770)) Is Nothing)) Then
                MyBase.Tables.Add(New Work_Ticket_HeaderDataTable(ds.Tables(StringLookup.GetString(676372770))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568356)) Is Nothing)) Then
                MyBase.Tables.Add(New Work_Ticket_DetailDataTable(ds.Tables(StringLookup.GetString(676568356))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676569044)) Is Nothing)) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables(StringLookup.GetString(676569044))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568430)) Is Nothing)) Then
                MyBase.Tables.Add(New EventLogDataTable(ds.Tables(StringLookup.GetString(676568430))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568114)) Is Nothing)) Then
                MyBase.Tables.Add(New TicketRegisterDataTable(ds.Tables(StringLookup.GetString(676568114))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676418589)) Is Nothing)) Then
                MyBase.Tables.Add(New InventoryCostDataTable(ds.Tables(StringLookup.GetString(676418589))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676485279)) Is Nothing)) Then
                MyBase.Tables.Add(New CurrentCompany1DataTable(ds.Tables(StringLookup.GetString(676485279))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563304)) Is Nothing)) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables(StringLookup.GetString(676563304))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568679)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Customer_DataDataTable(ds.Tables(StringLookup.GetString(676568679))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567870)) Is Nothing)) Then
                MyBase.Tables.Add(New Default_Job_DataDataTable(ds.Tables(StringLookup.GetString(676567870))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568485)) Is Nothing)) Then
                MyBase.Tables.Add(New JobDataDataTable(ds.Tables(StringLookup.GetString(676568485))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568654)) Is Nothing)) Then
                MyBase.Tables.Add(New OptionsDataTable(ds.Tables(StringLookup.GetString(676568654))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitializeDataTables
        Else
            Me.ReadXml(reader)
            Me.InitializeDataTables
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitializeDataTables()
        Me.BindDataTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub BindDataTables(ByVal initTable As Boolean)
        Me._auditTrailTable = CType(Me.Tables(StringLookup.GetString(676468236)),AuditTrailDataTable)
        If (initTable AndAlso (Not (Me._auditTrailTable) Is Nothing)) Then
            Me._auditTrailTable.BindColumns
        End If
        Me._companyInformationTable = CType(Me.Tables(StringLookup.GetString(676567272)),CompanyInformationDataTable)
        If (initTable AndAlso (Not (Me._companyInformationTable) Is Nothing)) Then
            Me._companyInformationTable.InitVars
        End If
        Me._companySetupFlagsTable = CType(Me.Tables(StringLookup.GetString(676474662)),CompanySetupFlagsDataTable)
        If (initTable AndAlso (Not (Me._companySetupFlagsTable) Is Nothing)) Then
            Me._companySetupFlagsTable.InitVars
        End If
        Me._customerHistoryTable = CType(Me.Tables(StringLookup.GetString(676485521)),CustomerHistoryDataTable)
        If (initTable AndAlso (Not (Me._customerHistoryTable) Is Nothing)) Then
            Me._customerHistoryTable.BindColumns
        End If
        Me._customersTable = CType(Me.Tables(StringLookup.GetString(676568695)),CustomersDataTable)
        If (initTable AndAlso (Not (Me._customersTable) Is Nothing)) Then
            Me._customersTable.BindColumns
        End If
        Me._transactionLogTable = CType(Me.Tables(StringLookup.GetString(676380114)),Transaction_LogDataTable)
        If (initTable AndAlso (Not (Me._transactionLogTable) Is Nothing)) Then
            Me._transactionLogTable.BindColumns
        End If
        Me._currentCompanyTable = CType(Me.Tables(StringLookup.GetString(676563280)),CurrentCompanyDataTable)
        If (initTable AndAlso (Not (Me._currentCompanyTable) Is Nothing)) Then
            Me._currentCompanyTable.BindCurrentCompanyColumns
        End If
        Me._vendorsTable = CType(Me.Tables(StringLookup.GetString(676568621)),VendorsDataTable)
        If (initTable AndAlso (Not (Me._vendorsTable) Is Nothing)) Then
            Me._vendorsTable.InitVars
        End If
        Me._vendorHistoryTable = CType(Me.Tables(StringLookup.GetString(676529696)),VendorHistoryDataTable)
        If (initTable AndAlso (Not (Me._vendorHistoryTable) Is Nothing)) Then
            Me._vendorHistoryTable.BindColumns
        End If
        Me._dataToMirrorTable = CType(Me.Tables(StringLookup.GetString(676563269)),DataToMirrorDataTable)
        If (initTable AndAlso (Not (Me._dataToMirrorTable) Is Nothing)) Then
            Me._dataToMirrorTable.InitVars
        End If
        Me._addressesTable = CType(Me.Tables(StringLookup.GetString(676567966)),AddressesDataTable)
        If (initTable AndAlso (Not (Me._addressesTable) Is Nothing)) Then
            Me._addressesTable.InitVars
        End If
        Me._optionalDataTable = CType(Me.Tables(StringLookup.GetString(676568256)),OptionalDataDataTable)
        If (initTable AndAlso (Not (Me._optionalDataTable) Is Nothing)) Then
            Me._optionalDataTable.InitVars
        End If
        Me._lineItemsTable = CType(Me.Tables(StringLookup.GetString(676568066)),LineItemsDataTable)
        If (initTable AndAlso (Not (Me._lineItemsTable) Is Nothing)) Then
            Me._lineItemsTable.BindColumns
        End If
        Me._lineItemAttributesTable = CType(Me.Tables(StringLookup.GetString(676427963)),LineItemAttributesDataTable)
        If (initTable AndAlso (Not (Me._lineItemAttributesTable) Is Nothing)) Then
            Me._lineItemAttributesTable.BindColumns
        End If
        Me._lineItemComponentsTable = CType(Me.Tables(StringLookup.GetString(676428306)),LineItemComponentsDataTable)
        If (initTable AndAlso (Not (Me._lineItemComponentsTable) Is Nothing)) Then
            Me._lineItemComponentsTable.BindColumns
        End If
        Me._lineItemHistoryTable = CType(Me.Tables(StringLookup.GetString(676428643)),LineItemHistoryDataTable)
        If (initTable AndAlso (Not (Me._lineItemHistoryTable) Is Nothing)) Then
            Me._lineItemHistoryTable.InitVars
        End If
        Me._lineItemPriceLevelsTable = CType(Me.Tables(StringLookup.GetString(676429209)),LineItemPriceLevelsDataTable)
        If (initTable AndAlso (Not (Me._lineItemPriceLevelsTable) Is Nothing)) Then
            Me._lineItemPriceLevelsTable.InitVars
        End If
        Me._chartTable = CType(Me.Tables(StringLookup.GetString(676568185)),ChartDataTable)
        If (initTable AndAlso (Not (Me._chartTable) Is Nothing)) Then
            Me._chartTable.BindColumns
        End If
        Me._chartHistoryTable = CType(Me.Tables(StringLookup.GetString(676463007)),ChartHistoryDataTable)
        If (initTable AndAlso (Not (Me._chartHistoryTable) Is Nothing)) Then
            Me._chartHistoryTable.BindHistoryColumns
        End If
        Me._chartPurgeDataTable = CType(Me.Tables(StringLookup.GetString(676463375)),ChartPurgeDataDataTable)
        If (initTable AndAlso (Not (Me._chartPurgeDataTable) Is Nothing)) Then
            Me._chartPurgeDataTable.InitializeColumns
        End If
        Me._employeesTable = CType(Me.Tables(StringLookup.GetString(676568082)),EmployeesDataTable)
        If (initTable AndAlso (Not (Me._employeesTable) Is Nothing)) Then
            Me._employeesTable.InitVars
        End If
        Me._employeeEeDetailTable = CType(Me.Tables(StringLookup.GetString(676447463)),EmployeeEEDetailDataTable)
        If (initTable AndAlso (Not (Me._employeeEeDetailTable) Is Nothing)) Then
            Me._employeeEeDetailTable.InitVars
        End If
        Me._employeeErDetailTable = CType(Me.Tables(StringLookup.GetString(676460701)),EmployeeERDetailDataTable)
        If (initTable AndAlso (Not (Me._employeeErDetailTable) Is Nothing)) Then
            Me._employeeErDetailTable.InitVars
        End If
        Me._employeePayInfoTable = CType(Me.Tables(StringLookup.GetString(676461618)),EmployeePayInfoDataTable)
        If (initTable AndAlso (Not (Me._employeePayInfoTable) Is Nothing)) Then
            Me._employeePayInfoTable.InitVars
        End If
        Me._employeePayrollDetailTable = CType(Me.Tables(StringLookup.GetString(676462071)),EmployeePayrollDetailDataTable)
        If (initTable AndAlso (Not (Me._employeePayrollDetailTable) Is Nothing)) Then
            Me._employeePayrollDetailTable.InitColumns
        End If
        Me._employeeDirectDepositDataTable = CType(Me.Tables(StringLookup.GetString(676569027)),EmployeeDirectDepositDataDataTable)
        If (initTable AndAlso (Not (Me._employeeDirectDepositDataTable) Is Nothing)) Then
            Me._employeeDirectDepositDataTable.BindColumns
        End If
        Me._taxAuthoritiesTable = CType(Me.Tables(StringLookup.GetString(676368998)),TaxAuthoritiesDataTable)
        If (initTable AndAlso (Not (Me._taxAuthoritiesTable) Is Nothing)) Then
            Me._taxAuthoritiesTable.InitializeColumns
        End If
        Me._taxCodesTable = CType(Me.Tables(StringLookup.GetString(676370048)),TaxCodesDataTable)
        If (initTable AndAlso (Not (Me._taxCodesTable) Is Nothing)) Then
            Me._taxCodesTable.InitVars
        End If
        Me._taxTableDataTable = CType(Me.Tables(StringLookup.GetString(676542587)),TaxTableDataTable)
        If (initTable AndAlso (Not (Me._taxTableDataTable) Is Nothing)) Then
            Me._taxTableDataTable.InitVars
        End If
        Me._taxTableDetailTable = CType(Me.Tables(StringLookup.GetString(676367042)),TaxTableDetailDataTable)
        If (initTable AndAlso (Not (Me._taxTableDetailTable) Is Nothing)) Then
            Me._taxTableDetailTable.InitVars
        End If
        Me._costTable = CType(Me.Tables(StringLookup.GetString(676530131)),CostDataTable)
        If (initTable AndAlso (Not (Me._costTable) Is Nothing)) Then
            Me._costTable.InitVars
        End If
        Me._phaseTable = CType(Me.Tables(StringLookup.GetString(676530101)),PhaseDataTable)
        If (initTable AndAlso (Not (Me._phaseTable) Is Nothing)) Then
            Me._phaseTable.BindColumns
        End If
        Me._journalSerialNoTable = CType(Me.Tables(StringLookup.GetString(676530056)),JrnlSNoDataTable)
        If (initTable AndAlso (Not (Me._journalSerialNoTable) Is Nothing)) Then
            Me._journalSerialNoTable.InitVars
        End If
        Me._generalJournalHeaderTable = CType(Me.Tables(StringLookup.GetString(676567425)),General_Journal_HeaderDataTable)
        If (initTable AndAlso (Not (Me._generalJournalHeaderTable) Is Nothing)) Then
            Me._generalJournalHeaderTable.BindColumns
        End If
        Me._defaultItemTaxTypesTable = CType(Me.Tables(StringLookup.GetString(676441209)),Default_Item_Tax_TypesDataTable)
        If (initTable AndAlso (Not (Me._defaultItemTaxTypesTable) Is Nothing)) Then
            Me._defaultItemTaxTypesTable.BindColumns
        End If
        Me._defaultPayMethodTable = CType(Me.Tables(StringLookup.GetString(676439407)),Default_Pay_MethodDataTable)
        If (initTable AndAlso (Not (Me._defaultPayMethodTable) Is Nothing)) Then
            Me._defaultPayMethodTable.BindPayMethodColumns
        End If
        Me._defaultStatementDataTable = CType(Me.Tables(StringLookup.GetString(676452623)),Default_Statement_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultStatementDataTable) Is Nothing)) Then
            Me._defaultStatementDataTable.InitializeColumns
        End If
        Me._defaultVendorDataTable = CType(Me.Tables(StringLookup.GetString(676568579)),Default_Vendor_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultVendorDataTable) Is Nothing)) Then
            Me._defaultVendorDataTable.InitializeColumns
        End If
        Me._defaultEmployeeEeFieldsTable = CType(Me.Tables(StringLookup.GetString(676491241)),Default_Employee_EE_FieldsDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeeEeFieldsTable) Is Nothing)) Then
            Me._defaultEmployeeEeFieldsTable.InitializeColumnReferences
        End If
        Me._defaultEmployeePayLevelTable = CType(Me.Tables(StringLookup.GetString(676444890)),Default_Employee_Pay_LevelDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeePayLevelTable) Is Nothing)) Then
            Me._defaultEmployeePayLevelTable.InitPayLevelColumns
        End If
        Me._defaultEmployeePayrollLookupTable = CType(Me.Tables(StringLookup.GetString(676445421)),Default_Employee_Payroll_LookupDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeePayrollLookupTable) Is Nothing)) Then
            Me._defaultEmployeePayrollLookupTable.InitLookupColumns
        End If
        Me._defaultEmployeeErFieldsTable = CType(Me.Tables(StringLookup.GetString(676436064)),Default_Employee_ER_FieldsDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeeErFieldsTable) Is Nothing)) Then
            Me._defaultEmployeeErFieldsTable.BindColumns
        End If
        Me._defaultEmployeeGeneralDataTable = CType(Me.Tables(StringLookup.GetString(676437936)),Default_Employee_General_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeeGeneralDataTable) Is Nothing)) Then
            Me._defaultEmployeeGeneralDataTable.BindColumns
        End If
        Me._defaultEmployeeW2BoxesTable = CType(Me.Tables(StringLookup.GetString(676445489)),Default_Employee_W2_BoxesDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeeW2BoxesTable) Is Nothing)) Then
            Me._defaultEmployeeW2BoxesTable.BindColumns
        End If
        Me._defaultEmployeeW2FieldsTable = CType(Me.Tables(StringLookup.GetString(676445783)),Default_Employee_W2_FieldsDataTable)
        If (initTable AndAlso (Not (Me._defaultEmployeeW2FieldsTable) Is Nothing)) Then
            Me._defaultEmployeeW2FieldsTable.BindColumns
        End If
        Me._generalDataTable = CType(Me.Tables(StringLookup.GetString(676409289)),General_DataDataTable)
        If (initTable AndAlso (Not (Me._generalDataTable) Is Nothing)) Then
            Me._generalDataTable.InitVars
        End If
        Me._generalData2Table = CType(Me.Tables(StringLookup.GetString(676420696)),General_Data_2DataTable)
        If (initTable AndAlso (Not (Me._generalData2Table) Is Nothing)) Then
            Me._generalData2Table.InitVars
        End If
        Me._batchPostingDataTable = CType(Me.Tables(StringLookup.GetString(676462712)),Batch_Posting_DataDataTable)
        If (initTable AndAlso (Not (Me._batchPostingDataTable) Is Nothing)) Then
            Me._batchPostingDataTable.InitVars
        End If
        Me._periodsTable = CType(Me.Tables(StringLookup.GetString(676372444)),PeriodsDataTable)
        If (initTable AndAlso (Not (Me._periodsTable) Is Nothing)) Then
            Me._periodsTable.BindColumns
        End If
        Me._accountSegmentsTable = CType(Me.Tables(StringLookup.GetString(676466693)),Account_SegmentsDataTable)
        If (initTable AndAlso (Not (Me._accountSegmentsTable) Is Nothing)) Then
            Me._accountSegmentsTable.InitVars
        End If
        Me._defaultPriceLevelsTable = CType(Me.Tables(StringLookup.GetString(676439452)),Default_Price_LevelsDataTable)
        If (initTable AndAlso (Not (Me._defaultPriceLevelsTable) Is Nothing)) Then
            Me._defaultPriceLevelsTable.BindPriceLevelColumns
        End If
        Me._defaultShipMethodTable = CType(Me.Tables(StringLookup.GetString(676452511)),Default_Ship_MethodDataTable)
        If (initTable AndAlso (Not (Me._defaultShipMethodTable) Is Nothing)) Then
            Me._defaultShipMethodTable.InitVars
        End If
        Me._defaultGlAccountsTable = CType(Me.Tables(StringLookup.GetString(676446066)),Default_GL_AccountsDataTable)
        If (initTable AndAlso (Not (Me._defaultGlAccountsTable) Is Nothing)) Then
            Me._defaultGlAccountsTable.InitColumns
        End If
        Me._defaultInventoryDataTable = CType(Me.Tables(StringLookup.GetString(676568181)),Default_Inventory_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultInventoryDataTable) Is Nothing)) Then
            Me._defaultInventoryDataTable.InitializeColumns
        End If
        Me._bomHistoryTable = CType(Me.Tables(StringLookup.GetString(676465066)),BOM_HistoryDataTable)
        If (initTable AndAlso (Not (Me._bomHistoryTable) Is Nothing)) Then
            Me._bomHistoryTable.InitVars
        End If
        Me._bomItemsTable = CType(Me.Tables(StringLookup.GetString(676466270)),BOM_ItemsDataTable)
        If (initTable AndAlso (Not (Me._bomItemsTable) Is Nothing)) Then
            Me._bomItemsTable.InitializeColumns
        End If
        Me._bomHistoryComponentsTable = CType(Me.Tables(StringLookup.GetString(676465809)),BOM_History_ComponentsDataTable)
        If (initTable AndAlso (Not (Me._bomHistoryComponentsTable) Is Nothing)) Then
            Me._bomHistoryComponentsTable.InitializeColumns
        End If
        Me._workTicketHeaderTable = CType(Me.Tables(StringLookup.GetString(676372770)),Work_Ticket_HeaderDataTable)
        If (initTable AndAlso (Not (Me._workTicketHeaderTable) Is Nothing)) Then
            Me._workTicketHeaderTable.InitializeColumns
        End If
        Me._workTicketDetailTable = CType(Me.Tables(StringLookup.GetString(676568356)),Work_Ticket_DetailDataTable)
        If (initTable AndAlso (Not (Me._workTicketDetailTable) Is Nothing)) Then
            Me._workTicketDetailTable.BindColumns
        End If
        Me._contactsTable = CType(Me.Tables(StringLookup.GetString(676569044)),ContactsDataTable)
        If (initTable AndAlso (Not (Me._contactsTable) Is Nothing)) Then
            Me._contactsTable.LoadColumns
        End If
        Me._eventLogTable = CType(Me.Tables(StringLookup.GetString(676568430)),EventLogDataTable)
        If (initTable AndAlso (Not (Me._eventLogTable) Is Nothing)) Then
            Me._eventLogTable.BindColumns
        End If
        Me._ticketRegisterTable = CType(Me.Tables(StringLookup.GetString(676568114)),TicketRegisterDataTable)
        If (initTable AndAlso (Not (Me._ticketRegisterTable) Is Nothing)) Then
            Me._ticketRegisterTable.InitializeColumns
        End If
        Me._inventoryCostTable = CType(Me.Tables(StringLookup.GetString(676418589)),InventoryCostDataTable)
        If (initTable AndAlso (Not (Me._inventoryCostTable) Is Nothing)) Then
            Me._inventoryCostTable.InitVars
        End If
        Me._currentCompany1Table = CType(Me.Tables(StringLookup.GetString(676485279)),CurrentCompany1DataTable)
        If (initTable AndAlso (Not (Me._currentCompany1Table) Is Nothing)) Then
            Me._currentCompany1Table.BindCompany1Columns
        End If
        Me._versionTable = CType(Me.Tables(StringLookup.GetString(676563304)),VersionDataTable)
        If (initTable AndAlso (Not (Me._versionTable) Is Nothing)) Then
            Me._versionTable.InitVars
        End If
        Me._defaultCustomerDataTable = CType(Me.Tables(StringLookup.GetString(676568679)),Default_Customer_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultCustomerDataTable) Is Nothing)) Then
            Me._defaultCustomerDataTable.BindColumns
        End If
        Me._defaultJobDataTable = CType(Me.Tables(StringLookup.GetString(676567870)),Default_Job_DataDataTable)
        If (initTable AndAlso (Not (Me._defaultJobDataTable) Is Nothing)) Then
            Me._defaultJobDataTable.InitColumns
        End If
        Me._jobDataTable = CType(Me.Tables(StringLookup.GetString(676568485)),JobDataDataTable)
        If (initTable AndAlso (Not (Me._jobDataTable) Is Nothing)) Then
            Me._jobDataTable.BindColumns
        End If
        Me._optionsTable = CType(Me.Tables(StringLookup.GetString(676568654)),OptionsDataTable)
        If (initTable AndAlso (Not (Me._optionsTable) Is Nothing)) Then
            Me._optionsTable.BindColumns
        End If
        Me._relationOne = Me.Relations(StringLookup.GetString(676485878))
        Me._relationTwo = Me.Relations(StringLookup.GetString(676380470))
        Me._relationThree = Me.Relations(StringLookup.GetString(676428412))
        Me._relationFour = Me.Relations(StringLookup.GetString(676428621))
        Me._relationFive = Me.Relations(StringLookup.GetString(676429254))
        Me._relationSix = Me.Relations(StringLookup.GetString(676425869))
        Me._relationSeven = Me.Relations(StringLookup.GetString(676463459))
        Me._relationEight = Me.Relations(StringLookup.GetString(676463980))
        Me._relationNine = Me.Relations(StringLookup.GetString(676367237))
        Me._relationTen = Me.Relations(StringLookup.GetString(676465861))
        Me._relationEleven = Me.Relations(StringLookup.GetString(676372755))
    End Sub
    
End Class
