'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MirroredDataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Private _auditTrailTable As AuditTrailDataTable
    
    Private _companyInformationTable As CompanyInformationDataTable
    
    Private _companySetupFlagsTable As CompanySetupFlagsDataTable
    
    Private _customerHistoryTable As CustomerHistoryDataTable
    
    Private _customersTable As CustomersDataTable
    
    Private _transactionLogTable As Transaction_LogDataTable
    
    Private _currentCompanyTable As CurrentCompanyDataTable
    
    Private _vendorsTable As VendorsDataTable
    
    Private _vendorHistoryTable As VendorHistoryDataTable
    
    Private _dataToMirrorTable As DataToMirrorDataTable
    
    Private _addressesTable As AddressesDataTable
    
    Private _optionalDataTable As OptionalDataDataTable
    
    Private _lineItemsTable As LineItemsDataTable
    
    Private _lineItemAttributesTable As LineItemAttributesDataTable
    
    Private _lineItemComponentsTable As LineItemComponentsDataTable
    
    Private _lineItemHistoryTable As LineItemHistoryDataTable
    
    Private _lineItemPriceLevelsTable As LineItemPriceLevelsDataTable
    
    Private _chartTable As ChartDataTable
    
    Private _chartHistoryTable As ChartHistoryDataTable
    
    Private _chartPurgeDataTable As ChartPurgeDataDataTable
    
    Private _employeesTable As EmployeesDataTable
    
    Private _employeeEeDetailTable As EmployeeEEDetailDataTable
    
    Private _employeeErDetailTable As EmployeeERDetailDataTable
    
    Private _employeePayInfoTable As EmployeePayInfoDataTable
    
    Private _employeePayrollDetailTable As EmployeePayrollDetailDataTable
    
    Private _employeeDirectDepositDataTable As EmployeeDirectDepositDataDataTable
    
    Private _taxAuthoritiesTable As TaxAuthoritiesDataTable
    
    Private _taxCodesTable As TaxCodesDataTable
    
    Private _taxTableDataTable As TaxTableDataTable
    
    Private _taxTableDetailTable As TaxTableDetailDataTable
    
    Private _costTable As CostDataTable
    
    Private _phaseTable As PhaseDataTable
    
    Private _journalSerialNoTable As JrnlSNoDataTable
    
    Private _generalJournalHeaderTable As General_Journal_HeaderDataTable
    
    Private _defaultItemTaxTypesTable As Default_Item_Tax_TypesDataTable
    
    Private _defaultPayMethodTable As Default_Pay_MethodDataTable
    
    Private _defaultStatementDataTable As Default_Statement_DataDataTable
    
    Private _defaultVendorDataTable As Default_Vendor_DataDataTable
    
    Private _defaultEmployeeEeFieldsTable As Default_Employee_EE_FieldsDataTable
    
    Private _defaultEmployeePayLevelTable As Default_Employee_Pay_LevelDataTable
    
    Private _defaultEmployeePayrollLookupTable As Default_Employee_Payroll_LookupDataTable
    
    Private _defaultEmployeeErFieldsTable As Default_Employee_ER_FieldsDataTable
    
    Private _defaultEmployeeGeneralDataTable As Default_Employee_General_DataDataTable
    
    Private _defaultEmployeeW2BoxesTable As Default_Employee_W2_BoxesDataTable
    
    Private _defaultEmployeeW2FieldsTable As Default_Employee_W2_FieldsDataTable
    
    Private _generalDataTable As General_DataDataTable
    
    Private _generalData2Table As General_Data_2DataTable
    
    Private _batchPostingDataTable As Batch_Posting_DataDataTable
    
    Private _periodsTable As PeriodsDataTable
    
    Private _accountSegmentsTable As Account_SegmentsDataTable
    
    Private _defaultPriceLevelsTable As Default_Price_LevelsDataTable
    
    Private _defaultShipMethodTable As Default_Ship_MethodDataTable
    
    Private _defaultGlAccountsTable As Default_GL_AccountsDataTable
    
    Private _defaultInventoryDataTable As Default_Inventory_DataDataTable
    
    Private _bomHistoryTable As BOM_HistoryDataTable
    
    Private _bomItemsTable As BOM_ItemsDataTable
    
    Private _bomHistoryComponentsTable As BOM_History_ComponentsDataTable
    
    Private _workTicketHeaderTable As Work_Ticket_HeaderDataTable
    
    Private _workTicketDetailTable As Work_Ticket_DetailDataTable
    
    Private _contactsTable As ContactsDataTable
    
    Private _eventLogTable As EventLogDataTable
    
    Private _ticketRegisterTable As TicketRegisterDataTable
    
    Private _inventoryCostTable As InventoryCostDataTable
    
    Private _currentCompany1Table As CurrentCompany1DataTable
    
    Private _versionTable As VersionDataTable
    
    Private _defaultCustomerDataTable As Default_Customer_DataDataTable
    
    Private _defaultJobDataTable As Default_Job_DataDataTable
    
    Private _jobDataTable As JobDataDataTable
    
    Private _optionsTable As OptionsDataTable
    
    Private _relationOne As Global.System.Data.DataRelation
    
    Private _relationTwo As Global.System.Data.DataRelation
    
    Private _relationThree As Global.System.Data.DataRelation
    
    Private _relationFour As Global.System.Data.DataRelation
    
    Private _relationFive As Global.System.Data.DataRelation
    
    Private _relationSix As Global.System.Data.DataRelation
    
    Private _relationSeven As Global.System.Data.DataRelation
    
    Private _relationEight As Global.System.Data.DataRelation
    
    Private _relationNine As Global.System.Data.DataRelation
    
    Private _relationTen As Global.System.Data.DataRelation
    
    Private _relationEleven As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitializeDataSet
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.HandleCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.BindDataTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.HandleCollectionChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(StringLookup.GetString(676575312), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(StringLookup.GetString(676468236))) Is Nothing) Then
                MyBase.Tables.Add(New AuditTrailDataTable(ds.Tables(StringLookup.GetString(676468236))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567272))) Is Nothing) Then
                MyBase.Tables.Add(New CompanyInformationDataTable(ds.Tables(StringLookup.GetString(676567272))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676474662))) Is Nothing) Then
                MyBase.Tables.Add(New CompanySetupFlagsDataTable(ds.Tables(StringLookup.GetString(676474662))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676485521))) Is Nothing) Then
                MyBase.Tables.Add(New CustomerHistoryDataTable(ds.Tables(StringLookup.GetString(676485521))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568695))) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables(StringLookup.GetString(676568695))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676380114))) Is Nothing) Then
                MyBase.Tables.Add(New Transaction_LogDataTable(ds.Tables(StringLookup.GetString(676380114))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563280))) Is Nothing) Then
                MyBase.Tables.Add(New CurrentCompanyDataTable(ds.Tables(StringLookup.GetString(676563280))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568621))) Is Nothing) Then
                MyBase.Tables.Add(New VendorsDataTable(ds.Tables(StringLookup.GetString(676568621))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676529696))) Is Nothing) Then
                MyBase.Tables.Add(New VendorHistoryDataTable(ds.Tables(StringLookup.GetString(676529696))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563269))) Is Nothing) Then
                MyBase.Tables.Add(New DataToMirrorDataTable(ds.Tables(StringLookup.GetString(676563269))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567966))) Is Nothing) Then
                MyBase.Tables.Add(New AddressesDataTable(ds.Tables(StringLookup.GetString(676567966))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568256))) Is Nothing) Then
                MyBase.Tables.Add(New OptionalDataDataTable(ds.Tables(StringLookup.GetString(676568256))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568066))) Is Nothing) Then
                MyBase.Tables.Add(New LineItemsDataTable(ds.Tables(StringLookup.GetString(676568066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676427963))) Is Nothing) Then
                MyBase.Tables.Add(New LineItemAttributesDataTable(ds.Tables(StringLookup.GetString(676427963))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676428306))) Is Nothing) Then
                MyBase.Tables.Add(New LineItemComponentsDataTable(ds.Tables(StringLookup.GetString(676428306))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676428643))) Is Nothing) Then
                MyBase.Tables.Add(New LineItemHistoryDataTable(ds.Tables(StringLookup.GetString(676428643))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676429209))) Is Nothing) Then
                MyBase.Tables.Add(New LineItemPriceLevelsDataTable(ds.Tables(StringLookup.GetString(676429209))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568185))) Is Nothing) Then
                MyBase.Tables.Add(New ChartDataTable(ds.Tables(StringLookup.GetString(676568185))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676463007))) Is Nothing) Then
                MyBase.Tables.Add(New ChartHistoryDataTable(ds.Tables(StringLookup.GetString(676463007))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676463375))) Is Nothing) Then
                MyBase.Tables.Add(New ChartPurgeDataDataTable(ds.Tables(StringLookup.GetString(676463375))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568082))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeesDataTable(ds.Tables(StringLookup.GetString(676568082))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676447463))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeEEDetailDataTable(ds.Tables(StringLookup.GetString(676447463))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676460701))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeERDetailDataTable(ds.Tables(StringLookup.GetString(676460701))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676461618))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeePayInfoDataTable(ds.Tables(StringLookup.GetString(676461618))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676462071))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeePayrollDetailDataTable(ds.Tables(StringLookup.GetString(676462071))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676569027))) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDirectDepositDataDataTable(ds.Tables(StringLookup.GetString(676569027))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676368998))) Is Nothing) Then
                MyBase.Tables.Add(New TaxAuthoritiesDataTable(ds.Tables(StringLookup.GetString(676368998))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676370048))) Is Nothing) Then
                MyBase.Tables.Add(New TaxCodesDataTable(ds.Tables(StringLookup.GetString(676370048))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676542587))) Is Nothing) Then
                MyBase.Tables.Add(New TaxTableDataTable(ds.Tables(StringLookup.GetString(676542587))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676367042))) Is Nothing) Then
                MyBase.Tables.Add(New TaxTableDetailDataTable(ds.Tables(StringLookup.GetString(676367042))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530131))) Is Nothing) Then
                MyBase.Tables.Add(New CostDataTable(ds.Tables(StringLookup.GetString(676530131))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530101))) Is Nothing) Then
                MyBase.Tables.Add(New PhaseDataTable(ds.Tables(StringLookup.GetString(676530101))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676530056))) Is Nothing) Then
                MyBase.Tables.Add(New JrnlSNoDataTable(ds.Tables(StringLookup.GetString(676530056))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567425))) Is Nothing) Then
                MyBase.Tables.Add(New General_Journal_HeaderDataTable(ds.Tables(StringLookup.GetString(676567425))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676441209))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Item_Tax_TypesDataTable(ds.Tables(StringLookup.GetString(676441209))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676439407))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Pay_MethodDataTable(ds.Tables(StringLookup.GetString(676439407))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676452623))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Statement_DataDataTable(ds.Tables(StringLookup.GetString(676452623))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568579))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Vendor_DataDataTable(ds.Tables(StringLookup.GetString(676568579))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676491241))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_EE_FieldsDataTable(ds.Tables(StringLookup.GetString(676491241))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676444890))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_Pay_LevelDataTable(ds.Tables(StringLookup.GetString(676444890))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445421))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_Payroll_LookupDataTable(ds.Tables(StringLookup.GetString(676445421))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676436064))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_ER_FieldsDataTable(ds.Tables(StringLookup.GetString(676436064))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676437936))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_General_DataDataTable(ds.Tables(StringLookup.GetString(676437936))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445489))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_W2_BoxesDataTable(ds.Tables(StringLookup.GetString(676445489))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676445783))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Employee_W2_FieldsDataTable(ds.Tables(StringLookup.GetString(676445783))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676409289))) Is Nothing) Then
                MyBase.Tables.Add(New General_DataDataTable(ds.Tables(StringLookup.GetString(676409289))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676420696))) Is Nothing) Then
                MyBase.Tables.Add(New General_Data_2DataTable(ds.Tables(StringLookup.GetString(676420696))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676462712))) Is Nothing) Then
                MyBase.Tables.Add(New Batch_Posting_DataDataTable(ds.Tables(StringLookup.GetString(676462712))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676372444))) Is Nothing) Then
                MyBase.Tables.Add(New PeriodsDataTable(ds.Tables(StringLookup.GetString(676372444))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676466693))) Is Nothing) Then
                MyBase.Tables.Add(New Account_SegmentsDataTable(ds.Tables(StringLookup.GetString(676466693))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676439452))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Price_LevelsDataTable(ds.Tables(StringLookup.GetString(676439452))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676452511))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Ship_MethodDataTable(ds.Tables(StringLookup.GetString(676452511))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676446066))) Is Nothing) Then
                MyBase.Tables.Add(New Default_GL_AccountsDataTable(ds.Tables(StringLookup.GetString(676446066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568181))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Inventory_DataDataTable(ds.Tables(StringLookup.GetString(676568181))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676465066))) Is Nothing) Then
                MyBase.Tables.Add(New BOM_HistoryDataTable(ds.Tables(StringLookup.GetString(676465066))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676466270))) Is Nothing) Then
                MyBase.Tables.Add(New BOM_ItemsDataTable(ds.Tables(StringLookup.GetString(676466270))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676465809))) Is Nothing) Then
                MyBase.Tables.Add(New BOM_History_ComponentsDataTable(ds.Tables(StringLookup.GetString(676465809))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676372770))) Is Nothing) Then
                MyBase.Tables.Add(New Work_Ticket_HeaderDataTable(ds.Tables(StringLookup.GetString(676372770))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568356))) Is Nothing) Then
                MyBase.Tables.Add(New Work_Ticket_DetailDataTable(ds.Tables(StringLookup.GetString(676568356))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676569044))) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables(StringLookup.GetString(676569044))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568430))) Is Nothing) Then
                MyBase.Tables.Add(New EventLogDataTable(ds.Tables(StringLookup.GetString(676568430))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568114))) Is Nothing) Then
                MyBase.Tables.Add(New TicketRegisterDataTable(ds.Tables(StringLookup.GetString(676568114))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676418589))) Is Nothing) Then
                MyBase.Tables.Add(New InventoryCostDataTable(ds.Tables(StringLookup.GetString(676418589))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676485279))) Is Nothing) Then
                MyBase.Tables.Add(New CurrentCompany1DataTable(ds.Tables(StringLookup.GetString(676485279))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676563304))) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables(StringLookup.GetString(676563304))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568679))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Customer_DataDataTable(ds.Tables(StringLookup.GetString(676568679))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676567870))) Is Nothing) Then
                MyBase.Tables.Add(New Default_Job_DataDataTable(ds.Tables(StringLookup.GetString(676567870))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568485))) Is Nothing) Then
                MyBase.Tables.Add(New JobDataDataTable(ds.Tables(StringLookup.GetString(676568485))))
            End If
            If (Not (ds.Tables(StringLookup.GetString(676568654))) Is Nothing) Then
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.HandleCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditTrail() As AuditTrailDataTable
        Get
            Return Me._auditTrailTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyInformation() As CompanyInformationDataTable
        Get
            Return Me._companyInformationTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanySetupFlags() As CompanySetupFlagsDataTable
        Get
            Return Me._companySetupFlagsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerHistory() As CustomerHistoryDataTable
        Get
            Return Me._customerHistoryTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me._customersTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transaction_Log() As Transaction_LogDataTable
        Get
            Return Me._transactionLogTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentCompany() As CurrentCompanyDataTable
        Get
            Return Me._currentCompanyTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vendors() As VendorsDataTable
        Get
            Return Me._vendorsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorHistory() As VendorHistoryDataTable
        Get
            Return Me._vendorHistoryTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataToMirror() As DataToMirrorDataTable
        Get
            Return Me._dataToMirrorTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Addresses() As AddressesDataTable
        Get
            Return Me._addressesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OptionalData() As OptionalDataDataTable
        Get
            Return Me._optionalDataTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineItems() As LineItemsDataTable
        Get
            Return Me._lineItemsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineItemAttributes() As LineItemAttributesDataTable
        Get
            Return Me._lineItemAttributesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineItemComponents() As LineItemComponentsDataTable
        Get
            Return Me._lineItemComponentsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineItemHistory() As LineItemHistoryDataTable
        Get
            Return Me._lineItemHistoryTable
        End Get
    End Property
    
End Class
