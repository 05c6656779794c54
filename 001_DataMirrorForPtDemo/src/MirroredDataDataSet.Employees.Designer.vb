Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        Private columnEMPLOYEE_ID As Global.System.Data.DataColumn
        
        Private columnEFFECTIVE_RATE As Global.System.Data.DataColumn
        
        Private columnBASE_RATE_AMOUNT As Global.System.Data.DataColumn
        
        Private columnFINAL_RATE_AMOUNT As Global.System.Data.DataColumn
        
        Private columnRATE_BY_EMPLOYEE As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT_ID As Global.System.Data.DataColumn
        
        Private columnCOMPANY_ID As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEMPLOYEE_CODE As Global.System.Data.DataColumn
        
        Private columnEMPLOYEE_NAME As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_NUMBER As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_TYPE As Global.System.Data.DataColumn
        
        Private columnTAX_NUMBER As Global.System.Data.DataColumn
        
        Private columnPERSONAL_PHONE As Global.System.Data.DataColumn
        
        Private columnPAYMENT_DAY As Global.System.Data.DataColumn
        
        Private columnBASE_RATE As Global.System.Data.DataColumn
        
        Private columnVARIABLE_RATE As Global.System.Data.DataColumn
        
        Private columnINVESTMENT_RATE As Global.System.Data.DataColumn
        
        Private columnCOMPANY_MAIL As Global.System.Data.DataColumn
        
        Private columnPERSONAL_MAIL As Global.System.Data.DataColumn
        
        Private columnLAST_PAYMENT_DATE As Global.System.Data.DataColumn
        
        Private columnCELLULAR_PHONE As Global.System.Data.DataColumn
        
        Private columnOFFICE_PHONE As Global.System.Data.DataColumn
        
        Private columnCOMMERCIAL_STREET As Global.System.Data.DataColumn
        
        Private columnCOMMERCIAL_SUBURB As Global.System.Data.DataColumn
        
        Private columnCOMMERCIAL_STATE As Global.System.Data.DataColumn
        
        Private columnCOMMERCIAL_COUNTRY As Global.System.Data.DataColumn
        
        Private columnCOMMERCIAL_CITY As Global.System.Data.DataColumn
        
        Private columnADMISSION_DATE As Global.System.Data.DataColumn
        
        Private columnBIRTH_DATE As Global.System.Data.DataColumn
        
        Private columnLAST_EXPORT_DATE As Global.System.Data.DataColumn
        
        Private columnACTIVE As Global.System.Data.DataColumn
        
        Private columnLAST_UPDATE_SOURCE As Global.System.Data.DataColumn
        
        Private columnFUNCTION_CONCEPT As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_PERSONAL_EMAIL As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_SEX As Global.System.Data.DataColumn
        
        Private columnHASH_CODE As Global.System.Data.DataColumn
        
        Private columnCOMPANY_MAIL_ENCRYPTED As Global.System.Data.DataColumn
        
        Private columnPERSONAL_MAIL_ENCRYPTED As Global.System.Data.DataColumn
        
        Private columnPERSONAL_PHONE_ENCRYPTED As Global.System.Data.DataColumn
        
        Private columnCELLULAR_PHONE_ENCRYPTED As Global.System.Data.DataColumn
        
        Private columnOFFICE_PHONE_ENCRYPTED As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_ETHNIC_RACE_CODE As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_MARITAL_STATUS_NAME As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_HANDICAPPED As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_NATIONALITY_CODE As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_MILITARY_STATUS_CODE As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_1 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_2 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_3 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_4 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_DOCUMENT_ISSUE_DATE As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_FILIATION_DATE As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_9 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_10 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_11 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_12 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_13 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_5 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_6 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_7 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_14 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_15 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_16 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_17 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_8 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_1 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_2 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_21 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_22 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_23 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_24 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_25 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_18 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_6 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_19 As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_23 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_24 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_3 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_7 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_20 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_11 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_12 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_13 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_43 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_4 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_8 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_26 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_14 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_15 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_16 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_17 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_18 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_19 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_20 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_9 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_21 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_28 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_30 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_31 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_44 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_5 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_22 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_10 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_32 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_27 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_28 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_29 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_30 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_31 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_29 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_32 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_33 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_31B As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_31A As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_37 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_36 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_35 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_40 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_39 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_26 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_25 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_38 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_34 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_41 As Global.System.Data.DataColumn
        
        Private columnCOMPLIANCE_COLUMN_42 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_33 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_34 As Global.System.Data.DataColumn
        
        Private columnRESTRICTED_COMPLIANCE_COLUMN_27 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676568082)
            Me.BeginInit
            Me.InitializeColumns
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
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BasedOnTaxDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPLOYEE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FedDeductionAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFFECTIVE_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FedDependentAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_RATE_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FedOtherIncomeAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINAL_RATE_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FedUseHigherWHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE_BY_EMPLOYEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalDependentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateDependentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPLOYEE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPLOYEE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmploymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimeEmpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONAL_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYMENT_DAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalFederalWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASE_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalLocalWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVARIABLE_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdditionalStateWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVESTMENT_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONAL_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_PAYMENT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCELLULAR_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICE_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMERCIAL_STREET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMERCIAL_SUBURB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMERCIAL_STATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMERCIAL_COUNTRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMERCIAL_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateHiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADMISSION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateLastRaiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRTH_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateTerminatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_EXPORT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeferredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAST_UPDATE_SOURCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DirectDepositActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFUNCTION_CONCEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_PERSONAL_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEPFSAStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_SEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHASH_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY_MAIL_ENCRYPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONAL_MAIL_ENCRYPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONAL_PHONE_ENCRYPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCELLULAR_PHONE_ENCRYPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyRelationshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICE_PHONE_ENCRYPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_ETHNIC_RACE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_MARITAL_STATUS_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeMiddleInitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_HANDICAPPED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_NATIONALITY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployeeSuffixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_MILITARY_STATUS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EthnicOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimeBadgeNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimeDeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimeHomeTimeClockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimePayClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_DOCUMENT_ISSUE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eTimeProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_FILIATION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Extra401kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Extra403bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Extra408kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Extra457bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraADOPTFSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraDEPFSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraDEPJOINTFSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraMEDFSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraR401kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraR403bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraRIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSIMPLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSpecial1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSpecial2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSpecial3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSpecial4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtraSpecial5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtSickAccrualMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtVacAccrualMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FederalFilingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HourlyBillingRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoursPerPayPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I9VerificationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I9VerificationStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsMedInsAvailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsW2ViaEMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastSickAccrualDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastVacAccrualDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocalFilingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextReviewDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NicknameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayFrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhotoGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RehireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalesRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SickAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SickTimeAccrualCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialAllowances1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialAllowances2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialAllowances3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialAllowances4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialAllowances5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateFilingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupervisorGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_31B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_31A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uses401kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uses403bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uses408kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uses457bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsesIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsesR401kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsesR403bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsesRIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsesSIMPLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VacationAccrualCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VacationAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLIANCE_COLUMN_42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2IDLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W2IDStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTRICTED_COMPLIANCE_COLUMN_27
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowChanging As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowChanged As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowDeleting As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowDeleted As EmployeesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesDataTable = CType(MyBase.Clone,EmployeesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEMPLOYEE_ID = MyBase.Columns(StringLookup.GetString(676404046))
            Me.columnEFFECTIVE_RATE = MyBase.Columns(StringLookup.GetString(676404083))
            Me.columnBASE_RATE_AMOUNT = MyBase.Columns(StringLookup.GetString(676403993))
            Me.columnFINAL_RATE_AMOUNT = MyBase.Columns(StringLookup.GetString(676403983))
            Me.columnRATE_BY_EMPLOYEE = MyBase.Columns(StringLookup.GetString(676404023))
            Me.columnDEPARTMENT_ID = MyBase.Columns(StringLookup.GetString(676404188))
            Me.columnCOMPANY_ID = MyBase.Columns(StringLookup.GetString(676404162))
            Me.columnID = MyBase.Columns(StringLookup.GetString(676545984))
            Me.columnEMPLOYEE_CODE = MyBase.Columns(StringLookup.GetString(676404200))
            Me.columnEMPLOYEE_NAME = MyBase.Columns(StringLookup.GetString(676540844))
            Me.columnDOCUMENT_NUMBER = MyBase.Columns(StringLookup.GetString(676404121))
            Me.columnDOCUMENT_TYPE = MyBase.Columns(StringLookup.GetString(676404108))
            Me.columnTAX_NUMBER = MyBase.Columns(StringLookup.GetString(676404147))
            Me.columnPERSONAL_PHONE = MyBase.Columns(StringLookup.GetString(676404132))
            Me.columnPAYMENT_DAY = MyBase.Columns(StringLookup.GetString(676404306))
            Me.columnBASE_RATE = MyBase.Columns(StringLookup.GetString(676404288))
            Me.columnVARIABLE_RATE = MyBase.Columns(StringLookup.GetString(676404323))
            Me.columnINVESTMENT_RATE = MyBase.Columns(StringLookup.GetString(676404228))
            Me.columnCOMPANY_MAIL = MyBase.Columns(StringLookup.GetString(676544081))
            Me.columnPERSONAL_MAIL = MyBase.Columns(StringLookup.GetString(676544064))
            Me.columnLAST_PAYMENT_DATE = MyBase.Columns(StringLookup.GetString(676404261))
            Me.columnCELLULAR_PHONE = MyBase.Columns(StringLookup.GetString(676544260))
            Me.columnOFFICE_PHONE = MyBase.Columns(StringLookup.GetString(676544288))
            Me.columnCOMMERCIAL_STREET = MyBase.Columns(StringLookup.GetString(676486122))
            Me.columnCOMMERCIAL_SUBURB = MyBase.Columns(StringLookup.GetString(676486045))
            Me.columnCOMMERCIAL_STATE = MyBase.Columns(StringLookup.GetString(676486016))
            Me.columnCOMMERCIAL_COUNTRY = MyBase.Columns(StringLookup.GetString(676486067))
            Me.columnCOMMERCIAL_CITY = MyBase.Columns(StringLookup.GetString(676486054))
            Me.columnADMISSION_DATE = MyBase.Columns(StringLookup.GetString(676404437))
            Me.columnBIRTH_DATE = MyBase.Columns(StringLookup.GetString(676404421))
            Me.columnLAST_EXPORT_DATE = MyBase.Columns(StringLookup.GetString(676404457))
            Me.columnACTIVE = MyBase.Columns(StringLookup.GetString(676404382))
            Me.columnLAST_UPDATE_SOURCE = MyBase.Columns(StringLookup.GetString(676404365))
            Me.columnFUNCTION_CONCEPT = MyBase.Columns(StringLookup.GetString(676404414))
            Me.columnRESTRICTED_PERSONAL_EMAIL = MyBase.Columns(StringLookup.GetString(676404568))
            Me.columnRESTRICTED_SEX = MyBase.Columns(StringLookup.GetString(676404567))
            Me.columnHASH_CODE = MyBase.Columns(StringLookup.GetString(676477780))
            Me.columnCOMPANY_MAIL_ENCRYPTED = MyBase.Columns(StringLookup.GetString(676404602))
            Me.columnPERSONAL_MAIL_ENCRYPTED = MyBase.Columns(StringLookup.GetString(676404586))
            Me.columnPERSONAL_PHONE_ENCRYPTED = MyBase.Columns(StringLookup.GetString(676404510))
            Me.columnCELLULAR_PHONE_ENCRYPTED = MyBase.Columns(StringLookup.GetString(676404484))
            Me.columnOFFICE_PHONE_ENCRYPTED = MyBase.Columns(StringLookup.GetString(676404522))
            Me.columnRESTRICTED_ETHNIC_RACE_CODE = MyBase.Columns(StringLookup.GetString(676404694))
            Me.columnRESTRICTED_MARITAL_STATUS_NAME = MyBase.Columns(StringLookup.GetString(676404734))
            Me.columnRESTRICTED_HANDICAPPED = MyBase.Columns(StringLookup.GetString(676404709))
            Me.columnRESTRICTED_NATIONALITY_CODE = MyBase.Columns(StringLookup.GetString(676404609))
            Me.columnRESTRICTED_MILITARY_STATUS_CODE = MyBase.Columns(StringLookup.GetString(676404660))
            Me.columnCOMPLIANCE_COLUMN_1 = MyBase.Columns(StringLookup.GetString(676404825))
            Me.columnCOMPLIANCE_COLUMN_2 = MyBase.Columns(StringLookup.GetString(676404812))
            Me.columnCOMPLIANCE_COLUMN_3 = MyBase.Columns(StringLookup.GetString(676404848))
            Me.columnCOMPLIANCE_COLUMN_4 = MyBase.Columns(StringLookup.GetString(676404832))
            Me.columnRESTRICTED_DOCUMENT_ISSUE_DATE = MyBase.Columns(StringLookup.GetString(676404745))
            Me.columnRESTRICTED_FILIATION_DATE = MyBase.Columns(StringLookup.GetString(676404797))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_9 = MyBase.Columns(StringLookup.GetString(676404768))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_10 = MyBase.Columns(StringLookup.GetString(676404944))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_11 = MyBase.Columns(StringLookup.GetString(676404928))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_12 = MyBase.Columns(StringLookup.GetString(676404976))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_13 = MyBase.Columns(StringLookup.GetString(676404960))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_5 = MyBase.Columns(StringLookup.GetString(676404884))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_6 = MyBase.Columns(StringLookup.GetString(676404870))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_7 = MyBase.Columns(StringLookup.GetString(676404909))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_14 = MyBase.Columns(StringLookup.GetString(676405084))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_15 = MyBase.Columns(StringLookup.GetString(676405070))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_16 = MyBase.Columns(StringLookup.GetString(676405119))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_17 = MyBase.Columns(StringLookup.GetString(676405088))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_8 = MyBase.Columns(StringLookup.GetString(676405008))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_1 = MyBase.Columns(StringLookup.GetString(676404994))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_2 = MyBase.Columns(StringLookup.GetString(676405046))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_21 = MyBase.Columns(StringLookup.GetString(676405210))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_22 = MyBase.Columns(StringLookup.GetString(676405198))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_23 = MyBase.Columns(StringLookup.GetString(676405234))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_24 = MyBase.Columns(StringLookup.GetString(676405222))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_25 = MyBase.Columns(StringLookup.GetString(676405121))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_18 = MyBase.Columns(StringLookup.GetString(676405163))
            Me.columnCOMPLIANCE_COLUMN_6 = MyBase.Columns(StringLookup.GetString(676401235))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_19 = MyBase.Columns(StringLookup.GetString(676470826))
            Me.columnCURP = MyBase.Columns(StringLookup.GetString(676561584))
            Me.columnCOMPLIANCE_COLUMN_23 = MyBase.Columns(StringLookup.GetString(676401277))
            Me.columnCOMPLIANCE_COLUMN_24 = MyBase.Columns(StringLookup.GetString(676401253))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_3 = MyBase.Columns(StringLookup.GetString(676401165))
            Me.columnCOMPLIANCE_COLUMN_7 = MyBase.Columns(StringLookup.GetString(676401206))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_20 = MyBase.Columns(StringLookup.GetString(676462910))
            Me.columnCOMPLIANCE_COLUMN_11 = MyBase.Columns(StringLookup.GetString(676401361))
            Me.columnCOMPLIANCE_COLUMN_12 = MyBase.Columns(StringLookup.GetString(676401346))
            Me.columnCOMPLIANCE_COLUMN_13 = MyBase.Columns(StringLookup.GetString(676401398))
            Me.columnCOMPLIANCE_COLUMN_43 = MyBase.Columns(StringLookup.GetString(676401305))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_4 = MyBase.Columns(StringLookup.GetString(676401288))
            Me.columnCOMPLIANCE_COLUMN_8 = MyBase.Columns(StringLookup.GetString(676561737))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_26 = MyBase.Columns(StringLookup.GetString(676401330))
            Me.columnCOMPLIANCE_COLUMN_14 = MyBase.Columns(StringLookup.GetString(676401499))
            Me.columnCOMPLIANCE_COLUMN_15 = MyBase.Columns(StringLookup.GetString(676401473))
            Me.columnCOMPLIANCE_COLUMN_16 = MyBase.Columns(StringLookup.GetString(676401513))
            Me.columnCOMPLIANCE_COLUMN_17 = MyBase.Columns(StringLookup.GetString(676401432))
            Me.columnCOMPLIANCE_COLUMN_18 = MyBase.Columns(StringLookup.GetString(676401420))
            Me.columnCOMPLIANCE_COLUMN_19 = MyBase.Columns(StringLookup.GetString(676401457))
            Me.columnCOMPLIANCE_COLUMN_20 = MyBase.Columns(StringLookup.GetString(676401440))
            Me.columnCOMPLIANCE_COLUMN_9 = MyBase.Columns(StringLookup.GetString(676541355))
            Me.columnCOMPLIANCE_COLUMN_21 = MyBase.Columns(StringLookup.GetString(676401619))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_28 = MyBase.Columns(StringLookup.GetString(676401601))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_30 = MyBase.Columns(StringLookup.GetString(676401651))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_31 = MyBase.Columns(StringLookup.GetString(676401635))
            Me.columnCOMPLIANCE_COLUMN_44 = MyBase.Columns(StringLookup.GetString(676401555))
            Me.columnCOMPLIANCE_COLUMN_5 = MyBase.Columns(StringLookup.GetString(676401540))
            Me.columnCOMPLIANCE_COLUMN_22 = MyBase.Columns(StringLookup.GetString(676401587))
            Me.columnCOMPLIANCE_COLUMN_10 = MyBase.Columns(StringLookup.GetString(676401572))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_32 = MyBase.Columns(StringLookup.GetString(676401741))
            Me.columnCOMPLIANCE_COLUMN_27 = MyBase.Columns(StringLookup.GetString(676401768))
            Me.columnCOMPLIANCE_COLUMN_28 = MyBase.Columns(StringLookup.GetString(676401681))
            Me.columnCOMPLIANCE_COLUMN_29 = MyBase.Columns(StringLookup.GetString(676401722))
            Me.columnCOMPLIANCE_COLUMN_30 = MyBase.Columns(StringLookup.GetString(676401699))
            Me.columnCOMPLIANCE_COLUMN_31 = MyBase.Columns(StringLookup.GetString(676401868))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_29 = MyBase.Columns(StringLookup.GetString(676541867))
            Me.columnCOMPLIANCE_COLUMN_32 = MyBase.Columns(StringLookup.GetString(676401909))
            Me.columnCOMPLIANCE_COLUMN_33 = MyBase.Columns(StringLookup.GetString(676401819))
            Me.columnCOMPLIANCE_COLUMN_31B = MyBase.Columns(StringLookup.GetString(676401795))
            Me.columnCOMPLIANCE_COLUMN_31A = MyBase.Columns(StringLookup.GetString(676401832))
            Me.columnCOMPLIANCE_COLUMN_37 = MyBase.Columns(StringLookup.GetString(676402008))
            Me.columnCOMPLIANCE_COLUMN_36 = MyBase.Columns(StringLookup.GetString(676402007))
            Me.columnCOMPLIANCE_COLUMN_35 = MyBase.Columns(StringLookup.GetString(676401990))
            Me.columnCOMPLIANCE_COLUMN_40 = MyBase.Columns(StringLookup.GetString(676402037))
            Me.columnCOMPLIANCE_COLUMN_39 = MyBase.Columns(StringLookup.GetString(676402020))
            Me.columnCOMPLIANCE_COLUMN_26 = MyBase.Columns(StringLookup.GetString(676401938))
            Me.columnCOMPLIANCE_COLUMN_25 = MyBase.Columns(StringLookup.GetString(676401922))
            Me.columnCOMPLIANCE_COLUMN_38 = MyBase.Columns(StringLookup.GetString(676401970))
            Me.columnCOMPLIANCE_COLUMN_34 = MyBase.Columns(StringLookup.GetString(676401953))
            Me.columnCOMPLIANCE_COLUMN_41 = MyBase.Columns(StringLookup.GetString(676402130))
            Me.columnCOMPLIANCE_COLUMN_42 = MyBase.Columns(StringLookup.GetString(676402171))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_33 = MyBase.Columns(StringLookup.GetString(676402144))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_34 = MyBase.Columns(StringLookup.GetString(676402064))
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_27 = MyBase.Columns(StringLookup.GetString(676542414))
        End Sub
    End Class
    
    Partial Public Class EmployeesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsesSIMPLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeesTable.UsesSIMPLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UsesSIMPLE in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.UsesSIMPLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VacationAccrualCap() As Double
            Get
                Try 
                    Return CType(Me(Me._employeesTable.VacationAccrualCapColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column VacationAccrualCap in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.VacationAccrualCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VacationAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._employeesTable.VacationAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column VacationAmount in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.VacationAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2IDLocal() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.W2IDLocalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2IDLocal in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.W2IDLocalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2IDState() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.W2IDStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column W2IDState in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.W2IDStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zipcode() As String
            Get
                Try 
                    Return CType(Me(Me._employeesTable.ZipcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Zipcode in table Employees is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._employeesTable.ZipcodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EmployeesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As EmployeesRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
    End Class
End Class
