Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me.columnEMPLOYEE_ID = New Global.System.Data.DataColumn(StringLookup.GetString(676404046), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPLOYEE_ID)
            Me.columnEFFECTIVE_RATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404083), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFFECTIVE_RATE)
            Me.columnBASE_RATE_AMOUNT = New Global.System.Data.DataColumn(StringLookup.GetString(676403993), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_RATE_AMOUNT)
            Me.columnFINAL_RATE_AMOUNT = New Global.System.Data.DataColumn(StringLookup.GetString(676403983), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINAL_RATE_AMOUNT)
            Me.columnRATE_BY_EMPLOYEE = New Global.System.Data.DataColumn(StringLookup.GetString(676404023), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE_BY_EMPLOYEE)
            Me.columnDEPARTMENT_ID = New Global.System.Data.DataColumn(StringLookup.GetString(676404188), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_ID)
            Me.columnCOMPANY_ID = New Global.System.Data.DataColumn(StringLookup.GetString(676404162), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY_ID)
            Me.columnID = New Global.System.Data.DataColumn(StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEMPLOYEE_CODE = New Global.System.Data.DataColumn(StringLookup.GetString(676404200), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPLOYEE_CODE)
            Me.columnEMPLOYEE_NAME = New Global.System.Data.DataColumn(StringLookup.GetString(676540844), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPLOYEE_NAME)
            Me.columnDOCUMENT_NUMBER = New Global.System.Data.DataColumn(StringLookup.GetString(676404121), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_NUMBER)
            Me.columnDOCUMENT_TYPE = New Global.System.Data.DataColumn(StringLookup.GetString(676404108), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_TYPE)
            Me.columnTAX_NUMBER = New Global.System.Data.DataColumn(StringLookup.GetString(676404147), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NUMBER)
            Me.columnPERSONAL_PHONE = New Global.System.Data.DataColumn(StringLookup.GetString(676404132), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONAL_PHONE)
            Me.columnPAYMENT_DAY = New Global.System.Data.DataColumn(StringLookup.GetString(676404306), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYMENT_DAY)
            Me.columnBASE_RATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404288), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASE_RATE)
            Me.columnVARIABLE_RATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404323), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARIABLE_RATE)
            Me.columnINVESTMENT_RATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404228), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVESTMENT_RATE)
            Me.columnCOMPANY_MAIL = New Global.System.Data.DataColumn(StringLookup.GetString(676544081), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY_MAIL)
            Me.columnPERSONAL_MAIL = New Global.System.Data.DataColumn(StringLookup.GetString(676544064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONAL_MAIL)
            Me.columnLAST_PAYMENT_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404261), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_PAYMENT_DATE)
            Me.columnCELLULAR_PHONE = New Global.System.Data.DataColumn(StringLookup.GetString(676544260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCELLULAR_PHONE)
            Me.columnOFFICE_PHONE = New Global.System.Data.DataColumn(StringLookup.GetString(676544288), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICE_PHONE)
            Me.columnCOMMERCIAL_STREET = New Global.System.Data.DataColumn(StringLookup.GetString(676486122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMERCIAL_STREET)
            Me.columnCOMMERCIAL_SUBURB = New Global.System.Data.DataColumn(StringLookup.GetString(676486045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMERCIAL_SUBURB)
            Me.columnCOMMERCIAL_STATE = New Global.System.Data.DataColumn(StringLookup.GetString(676486016), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMERCIAL_STATE)
            Me.columnCOMMERCIAL_COUNTRY = New Global.System.Data.DataColumn(StringLookup.GetString(676486067), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMERCIAL_COUNTRY)
            Me.columnCOMMERCIAL_CITY = New Global.System.Data.DataColumn(StringLookup.GetString(676486054), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMERCIAL_CITY)
            Me.columnADMISSION_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404437), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADMISSION_DATE)
            Me.columnBIRTH_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404421), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRTH_DATE)
            Me.columnLAST_EXPORT_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404457), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_EXPORT_DATE)
            Me.columnACTIVE = New Global.System.Data.DataColumn(StringLookup.GetString(676404382), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTIVE)
            Me.columnLAST_UPDATE_SOURCE = New Global.System.Data.DataColumn(StringLookup.GetString(676404365), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_UPDATE_SOURCE)
            Me.columnFUNCTION_CONCEPT = New Global.System.Data.DataColumn(StringLookup.GetString(676404414), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUNCTION_CONCEPT)
            Me.columnRESTRICTED_PERSONAL_EMAIL = New Global.System.Data.DataColumn(StringLookup.GetString(676404568), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_PERSONAL_EMAIL)
            Me.columnRESTRICTED_SEX = New Global.System.Data.DataColumn(StringLookup.GetString(676404567), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_SEX)
            Me.columnHASH_CODE = New Global.System.Data.DataColumn(StringLookup.GetString(676477780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHASH_CODE)
            Me.columnCOMPANY_MAIL_ENCRYPTED = New Global.System.Data.DataColumn(StringLookup.GetString(676404602), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY_MAIL_ENCRYPTED)
            Me.columnPERSONAL_MAIL_ENCRYPTED = New Global.System.Data.DataColumn(StringLookup.GetString(676404586), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONAL_MAIL_ENCRYPTED)
            Me.columnPERSONAL_PHONE_ENCRYPTED = New Global.System.Data.DataColumn(StringLookup.GetString(676404510), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONAL_PHONE_ENCRYPTED)
            Me.columnCELLULAR_PHONE_ENCRYPTED = New Global.System.Data.DataColumn(StringLookup.GetString(676404484), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCELLULAR_PHONE_ENCRYPTED)
            Me.columnOFFICE_PHONE_ENCRYPTED = New Global.System.Data.DataColumn(StringLookup.GetString(676404522), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICE_PHONE_ENCRYPTED)
            Me.columnRESTRICTED_ETHNIC_RACE_CODE = New Global.System.Data.DataColumn(StringLookup.GetString(676404694), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_ETHNIC_RACE_CODE)
            Me.columnRESTRICTED_MARITAL_STATUS_NAME = New Global.System.Data.DataColumn(StringLookup.GetString(676404734), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_MARITAL_STATUS_NAME)
            Me.columnRESTRICTED_HANDICAPPED = New Global.System.Data.DataColumn(StringLookup.GetString(676404709), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_HANDICAPPED)
            Me.columnRESTRICTED_NATIONALITY_CODE = New Global.System.Data.DataColumn(StringLookup.GetString(676404609), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_NATIONALITY_CODE)
            Me.columnRESTRICTED_MILITARY_STATUS_CODE = New Global.System.Data.DataColumn(StringLookup.GetString(676404660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_MILITARY_STATUS_CODE)
            Me.columnCOMPLIANCE_COLUMN_1 = New Global.System.Data.DataColumn(StringLookup.GetString(676404825), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_1)
            Me.columnCOMPLIANCE_COLUMN_2 = New Global.System.Data.DataColumn(StringLookup.GetString(676404812), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_2)
            Me.columnCOMPLIANCE_COLUMN_3 = New Global.System.Data.DataColumn(StringLookup.GetString(676404848), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_3)
            Me.columnCOMPLIANCE_COLUMN_4 = New Global.System.Data.DataColumn(StringLookup.GetString(676404832), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_4)
            Me.columnRESTRICTED_DOCUMENT_ISSUE_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404745), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_DOCUMENT_ISSUE_DATE)
            Me.columnRESTRICTED_FILIATION_DATE = New Global.System.Data.DataColumn(StringLookup.GetString(676404797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_FILIATION_DATE)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_9 = New Global.System.Data.DataColumn(StringLookup.GetString(676404768), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_9)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_10 = New Global.System.Data.DataColumn(StringLookup.GetString(676404944), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_10)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_11 = New Global.System.Data.DataColumn(StringLookup.GetString(676404928), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_11)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_12 = New Global.System.Data.DataColumn(StringLookup.GetString(676404976), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_12)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_13 = New Global.System.Data.DataColumn(StringLookup.GetString(676404960), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_13)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_5 = New Global.System.Data.DataColumn(StringLookup.GetString(676404884), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_5)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_6 = New Global.System.Data.DataColumn(StringLookup.GetString(676404870), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_6)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_7 = New Global.System.Data.DataColumn(StringLookup.GetString(676404909), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_7)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_14 = New Global.System.Data.DataColumn(StringLookup.GetString(676405084), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_14)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_15 = New Global.System.Data.DataColumn(StringLookup.GetString(676405070), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_15)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_16 = New Global.System.Data.DataColumn(StringLookup.GetString(676405119), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_16)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_17 = New Global.System.Data.DataColumn(StringLookup.GetString(676405088), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_17)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_8 = New Global.System.Data.DataColumn(StringLookup.GetString(676405008), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_8)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_1 = New Global.System.Data.DataColumn(StringLookup.GetString(676404994), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_1)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_2 = New Global.System.Data.DataColumn(StringLookup.GetString(676405046), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_2)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_21 = New Global.System.Data.DataColumn(StringLookup.GetString(676405210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_21)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_22 = New Global.System.Data.DataColumn(StringLookup.GetString(676405198), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_22)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_23 = New Global.System.Data.DataColumn(StringLookup.GetString(676405234), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_23)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_24 = New Global.System.Data.DataColumn(StringLookup.GetString(676405222), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_24)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_25 = New Global.System.Data.DataColumn(StringLookup.GetString(676405121), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_25)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_18 = New Global.System.Data.DataColumn(StringLookup.GetString(676405163), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_18)
            Me.columnCOMPLIANCE_COLUMN_6 = New Global.System.Data.DataColumn(StringLookup.GetString(676401235), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_6)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_19 = New Global.System.Data.DataColumn(StringLookup.GetString(676470826), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_19)
            Me.columnCURP = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnCOMPLIANCE_COLUMN_23 = New Global.System.Data.DataColumn(StringLookup.GetString(676401277), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_23)
            Me.columnCOMPLIANCE_COLUMN_24 = New Global.System.Data.DataColumn(StringLookup.GetString(676401253), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_24)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_3 = New Global.System.Data.DataColumn(StringLookup.GetString(676401165), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_3)
            Me.columnCOMPLIANCE_COLUMN_7 = New Global.System.Data.DataColumn(StringLookup.GetString(676401206), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_7)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_20 = New Global.System.Data.DataColumn(StringLookup.GetString(676462910), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_20)
            Me.columnCOMPLIANCE_COLUMN_11 = New Global.System.Data.DataColumn(StringLookup.GetString(676401361), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_11)
            Me.columnCOMPLIANCE_COLUMN_12 = New Global.System.Data.DataColumn(StringLookup.GetString(676401346), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_12)
            Me.columnCOMPLIANCE_COLUMN_13 = New Global.System.Data.DataColumn(StringLookup.GetString(676401398), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_13)
            Me.columnCOMPLIANCE_COLUMN_43 = New Global.System.Data.DataColumn(StringLookup.GetString(676401305), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_43)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_4 = New Global.System.Data.DataColumn(StringLookup.GetString(676401288), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_4)
            Me.columnCOMPLIANCE_COLUMN_8 = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_8)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_26 = New Global.System.Data.DataColumn(StringLookup.GetString(676401330), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_26)
            Me.columnCOMPLIANCE_COLUMN_14 = New Global.System.Data.DataColumn(StringLookup.GetString(676401499), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_14)
            Me.columnCOMPLIANCE_COLUMN_15 = New Global.System.Data.DataColumn(StringLookup.GetString(676401473), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_15)
            Me.columnCOMPLIANCE_COLUMN_16 = New Global.System.Data.DataColumn(StringLookup.GetString(676401513), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_16)
            Me.columnCOMPLIANCE_COLUMN_17 = New Global.System.Data.DataColumn(StringLookup.GetString(676401432), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_17)
            Me.columnCOMPLIANCE_COLUMN_18 = New Global.System.Data.DataColumn(StringLookup.GetString(676401420), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_18)
            Me.columnCOMPLIANCE_COLUMN_19 = New Global.System.Data.DataColumn(StringLookup.GetString(676401457), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_19)
            Me.columnCOMPLIANCE_COLUMN_20 = New Global.System.Data.DataColumn(StringLookup.GetString(676401440), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_20)
            Me.columnCOMPLIANCE_COLUMN_9 = New Global.System.Data.DataColumn(StringLookup.GetString(676541355), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_9)
            Me.columnCOMPLIANCE_COLUMN_21 = New Global.System.Data.DataColumn(StringLookup.GetString(676401619), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_21)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_28 = New Global.System.Data.DataColumn(StringLookup.GetString(676401601), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_28)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_30 = New Global.System.Data.DataColumn(StringLookup.GetString(676401651), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_30)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_31 = New Global.System.Data.DataColumn(StringLookup.GetString(676401635), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_31)
            Me.columnCOMPLIANCE_COLUMN_44 = New Global.System.Data.DataColumn(StringLookup.GetString(676401555), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_44)
            Me.columnCOMPLIANCE_COLUMN_5 = New Global.System.Data.DataColumn(StringLookup.GetString(676401540), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_5)
            Me.columnCOMPLIANCE_COLUMN_22 = New Global.System.Data.DataColumn(StringLookup.GetString(676401587), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_22)
            Me.columnCOMPLIANCE_COLUMN_10 = New Global.System.Data.DataColumn(StringLookup.GetString(676401572), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_10)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_32 = New Global.System.Data.DataColumn(StringLookup.GetString(676401741), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_32)
            Me.columnCOMPLIANCE_COLUMN_27 = New Global.System.Data.DataColumn(StringLookup.GetString(676401768), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_27)
            Me.columnCOMPLIANCE_COLUMN_28 = New Global.System.Data.DataColumn(StringLookup.GetString(676401681), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_28)
            Me.columnCOMPLIANCE_COLUMN_29 = New Global.System.Data.DataColumn(StringLookup.GetString(676401722), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_29)
            Me.columnCOMPLIANCE_COLUMN_30 = New Global.System.Data.DataColumn(StringLookup.GetString(676401699), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_30)
            Me.columnCOMPLIANCE_COLUMN_31 = New Global.System.Data.DataColumn(StringLookup.GetString(676401868), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_31)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_29 = New Global.System.Data.DataColumn(StringLookup.GetString(676541867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_29)
            Me.columnCOMPLIANCE_COLUMN_32 = New Global.System.Data.DataColumn(StringLookup.GetString(676401909), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_32)
            Me.columnCOMPLIANCE_COLUMN_33 = New Global.System.Data.DataColumn(StringLookup.GetString(676401819), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_33)
            Me.columnCOMPLIANCE_COLUMN_31B = New Global.System.Data.DataColumn(StringLookup.GetString(676401795), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_31B)
            Me.columnCOMPLIANCE_COLUMN_31A = New Global.System.Data.DataColumn(StringLookup.GetString(676401832), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_31A)
            Me.columnCOMPLIANCE_COLUMN_37 = New Global.System.Data.DataColumn(StringLookup.GetString(676402008), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_37)
            Me.columnCOMPLIANCE_COLUMN_36 = New Global.System.Data.DataColumn(StringLookup.GetString(676402007), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_36)
            Me.columnCOMPLIANCE_COLUMN_35 = New Global.System.Data.DataColumn(StringLookup.GetString(676401990), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_35)
            Me.columnCOMPLIANCE_COLUMN_40 = New Global.System.Data.DataColumn(StringLookup.GetString(676402037), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_40)
            Me.columnCOMPLIANCE_COLUMN_39 = New Global.System.Data.DataColumn(StringLookup.GetString(676402020), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_39)
            Me.columnCOMPLIANCE_COLUMN_26 = New Global.System.Data.DataColumn(StringLookup.GetString(676401938), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_26)
            Me.columnCOMPLIANCE_COLUMN_25 = New Global.System.Data.DataColumn(StringLookup.GetString(676401922), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_25)
            Me.columnCOMPLIANCE_COLUMN_38 = New Global.System.Data.DataColumn(StringLookup.GetString(676401970), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_38)
            Me.columnCOMPLIANCE_COLUMN_34 = New Global.System.Data.DataColumn(StringLookup.GetString(676401953), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_34)
            Me.columnCOMPLIANCE_COLUMN_41 = New Global.System.Data.DataColumn(StringLookup.GetString(676402130), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_41)
            Me.columnCOMPLIANCE_COLUMN_42 = New Global.System.Data.DataColumn(StringLookup.GetString(676402171), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLIANCE_COLUMN_42)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_33 = New Global.System.Data.DataColumn(StringLookup.GetString(676402144), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_33)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_34 = New Global.System.Data.DataColumn(StringLookup.GetString(676402064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_34)
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_27 = New Global.System.Data.DataColumn(StringLookup.GetString(676542414), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTRICTED_COMPLIANCE_COLUMN_27)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnEMPLOYEE_CODE.MaxLength = 20
            Me.columnEMPLOYEE_NAME.MaxLength = 46
            Me.columnDOCUMENT_NUMBER.MaxLength = 8
            Me.columnTAX_NUMBER.MaxLength = 7
            Me.columnPERSONAL_PHONE.MaxLength = 20
            Me.columnCOMPANY_MAIL.MaxLength = 50
            Me.columnPERSONAL_MAIL.MaxLength = 50
            Me.columnCELLULAR_PHONE.MaxLength = 20
            Me.columnOFFICE_PHONE.MaxLength = 15
            Me.columnCOMMERCIAL_STREET.MaxLength = 40
            Me.columnCOMMERCIAL_SUBURB.MaxLength = 40
            Me.columnCOMMERCIAL_STATE.MaxLength = 40
            Me.columnCOMMERCIAL_COUNTRY.MaxLength = 40
            Me.columnCOMMERCIAL_CITY.MaxLength = 40
            Me.columnLAST_UPDATE_SOURCE.MaxLength = 50
            Me.columnRESTRICTED_PERSONAL_EMAIL.MaxLength = 50
            Me.columnHASH_CODE.MaxLength = 64
            Me.columnCOMPANY_MAIL_ENCRYPTED.MaxLength = 64
            Me.columnPERSONAL_MAIL_ENCRYPTED.MaxLength = 15
            Me.columnPERSONAL_PHONE_ENCRYPTED.MaxLength = 20
            Me.columnCELLULAR_PHONE_ENCRYPTED.MaxLength = 20
            Me.columnOFFICE_PHONE_ENCRYPTED.MaxLength = 15
            Me.columnRESTRICTED_ETHNIC_RACE_CODE.MaxLength = 15
            Me.columnRESTRICTED_MARITAL_STATUS_NAME.MaxLength = 20
            Me.columnRESTRICTED_HANDICAPPED.MaxLength = 1
            Me.columnRESTRICTED_NATIONALITY_CODE.MaxLength = 45
            Me.columnRESTRICTED_MILITARY_STATUS_CODE.MaxLength = 4
            Me.columnCOMPLIANCE_COLUMN_2.MaxLength = 9
            Me.columnCOMPLIANCE_COLUMN_3.MaxLength = 20
            Me.columnCOMPLIANCE_COLUMN_4.MaxLength = 15
            Me.columnRESTRICTED_DOCUMENT_ISSUE_DATE.MaxLength = 15
            Me.columnRESTRICTED_FILIATION_DATE.MaxLength = 15
            Me.columnCURP.MaxLength = 39
            Me.columnCOMPLIANCE_COLUMN_43.MaxLength = 40
            Me.columnCOMPLIANCE_COLUMN_16.MaxLength = 50
            Me.columnCOMPLIANCE_COLUMN_19.MaxLength = 15
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_28.MaxLength = 20
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_30.MaxLength = 20
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_31.MaxLength = 39
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_32.MaxLength = 24
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_29.MaxLength = 2
            Me.columnCOMPLIANCE_COLUMN_31B.MaxLength = 39
            Me.columnCOMPLIANCE_COLUMN_31A.MaxLength = 20
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_33.MaxLength = 8
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_34.MaxLength = 2
            Me.columnRESTRICTED_COMPLIANCE_COLUMN_27.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeesRow() As EmployeesRow
            Return CType(Me.NewRow,EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployeesRowChanged(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployeesRowChanging(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployeesRowDeleted(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployeesRowDeleting(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmployeesRow(ByVal row As EmployeesRow)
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
            attribute2.FixedValue = StringLookup.GetString(676402048)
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
    Partial Public Class EmployeesRow
        Inherits Global.System.Data.DataRow
        
        Private _employeesTable As EmployeesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._employeesTable = CType(Me.Table,EmployeesDataTable)
        End Sub
        
    End Class
    
End Class
