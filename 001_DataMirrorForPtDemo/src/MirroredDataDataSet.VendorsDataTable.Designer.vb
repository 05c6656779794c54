Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VendorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VendorsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShipmentsAddrTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipmentsAddrType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShipViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShipViaIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipViaIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telephone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telephone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Type1099Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType1099
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseStandardTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseStandardTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorUseBillPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorUseBillPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorSinceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorSinceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POAddrTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOAddrType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefCashAcct_RecNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefCashAcct_RecNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultPaymentMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultPaymentMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsePaymentDefaultsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePaymentDefaults
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastSavedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastSavedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VendorsRow
            Get
                Return CType(Me.Rows(index),VendorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorsRowChanging As VendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorsRowChanged As VendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorsRowDeleting As VendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorsRowDeleted As VendorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVendorsRow(ByVal row As VendorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVendorsRow( _
                    ByVal AccountNumber As String,  _
                    ByVal CODTerms As Boolean,  _
                    ByVal Contact As String,  _
                    ByVal CreditLimit As Double,  _
                    ByVal CurrentBalance As Double,  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal DiscountDays As Short,  _
                    ByVal DiscountPercent As Double,  _
                    ByVal DueAtEndOfMonth As Boolean,  _
                    ByVal DueOnDayOfNextMonth As Boolean,  _
                    ByVal Email As String,  _
                    ByVal EmployeeIndex As Integer,  _
                    ByVal Fax As String,  _
                    ByVal FormsDeliveryFlags As Integer,  _
                    ByVal FormsDeliveryFlags2 As Integer,  _
                    ByVal GUID As String,  _
                    ByVal Inactive As Boolean,  _
                    ByVal LastInvoiceAmount As Double,  _
                    ByVal LastInvoiceDate As Date,  _
                    ByVal LastPaymentAmount As Double,  _
                    ByVal LastPaymentDate As Date,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal NetDueDays As Short,  _
                    ByVal PaymentAddrType As Integer,  _
                    ByVal PrepaidTerms As Boolean,  _
                    ByVal PurchaseAccount As String,  _
                    ByVal PurchaseAccountIndex As Integer,  _
                    ByVal ShipmentsAddrType As Integer,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipViaIndex As Short,  _
                    ByVal TaxIDNumber As String,  _
                    ByVal Telephone1 As String,  _
                    ByVal Telephone2 As String,  _
                    ByVal Type1099 As Short,  _
                    ByVal UseStandardTerms As Boolean,  _
                    ByVal VendorUseBillPay As Boolean,  _
                    ByVal VendorID As String,  _
                    ByVal VendorIndex As Integer,  _
                    ByVal VendorName As String,  _
                    ByVal VendorSinceDate As Date,  _
                    ByVal VendorType As String,  _
                    ByVal Web As String,  _
                    ByVal POAddrType As Integer,  _
                    ByVal DefCashAcct_RecNum As Integer,  _
                    ByVal DefaultPaymentMethod As Integer,  _
                    ByVal UsePaymentDefaults As Boolean,  _
                    ByVal LastSavedAt As String,  _
                    ByVal Notes As String) As VendorsRow
            Dim rowVendorsRow As VendorsRow = CType(Me.NewRow,VendorsRow)
            Dim columnValuesArray() As Object = New Object() {AccountNumber, CODTerms, Contact, CreditLimit, CurrentBalance, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, DiscountDays, DiscountPercent, DueAtEndOfMonth, DueOnDayOfNextMonth, Email, EmployeeIndex, Fax, FormsDeliveryFlags, FormsDeliveryFlags2, GUID, Inactive, LastInvoiceAmount, LastInvoiceDate, LastPaymentAmount, LastPaymentDate, LastUpdateCounter, NetDueDays, PaymentAddrType, PrepaidTerms, PurchaseAccount, PurchaseAccountIndex, ShipmentsAddrType, ShipVia, ShipViaIndex, TaxIDNumber, Telephone1, Telephone2, Type1099, UseStandardTerms, VendorUseBillPay, VendorID, VendorIndex, VendorName, VendorSinceDate, VendorType, Web, POAddrType, DefCashAcct_RecNum, DefaultPaymentMethod, UsePaymentDefaults, LastSavedAt, Notes}
            rowVendorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVendorsRow)
            Return rowVendorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByVendorIndex(ByVal VendorIndex As Integer) As VendorsRow
            Return CType(Me.Rows.Find(New Object() {VendorIndex}),VendorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VendorsDataTable = CType(MyBase.Clone,VendorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VendorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccountNumber = MyBase.Columns(StringLookup.GetString(676538462))
            Me.columnCODTerms = MyBase.Columns(StringLookup.GetString(676485961))
            Me.columnContact = MyBase.Columns(StringLookup.GetString(676477196))
            Me.columnCreditLimit = MyBase.Columns(StringLookup.GetString(676486008))
            Me.columnCurrentBalance = MyBase.Columns(StringLookup.GetString(676485917))
            Me.columnCustomField1 = MyBase.Columns(StringLookup.GetString(676486122))
            Me.columnCustomField2 = MyBase.Columns(StringLookup.GetString(676486045))
            Me.columnCustomField3 = MyBase.Columns(StringLookup.GetString(676486016))
            Me.columnCustomField4 = MyBase.Columns(StringLookup.GetString(676486067))
            Me.columnCustomField5 = MyBase.Columns(StringLookup.GetString(676486054))
            Me.columnDiscountDays = MyBase.Columns(StringLookup.GetString(676486257))
            Me.columnDiscountPercent = MyBase.Columns(StringLookup.GetString(676486244))
            Me.columnDueAtEndOfMonth = MyBase.Columns(StringLookup.GetString(676486154))
            Me.columnDueOnDayOfNextMonth = MyBase.Columns(StringLookup.GetString(676486192))
            Me.columnEmail = MyBase.Columns(StringLookup.GetString(676477780))
            Me.columnEmployeeIndex = MyBase.Columns(StringLookup.GetString(676545984))
            Me.columnFax = MyBase.Columns(StringLookup.GetString(676471029))
            Me.columnFormsDeliveryFlags = MyBase.Columns(StringLookup.GetString(676380629))
            Me.columnFormsDeliveryFlags2 = MyBase.Columns(StringLookup.GetString(676380670))
            Me.columnGUID = MyBase.Columns(StringLookup.GetString(676561584))
            Me.columnInactive = MyBase.Columns(StringLookup.GetString(676462910))
            Me.columnLastInvoiceAmount = MyBase.Columns(StringLookup.GetString(676486407))
            Me.columnLastInvoiceDate = MyBase.Columns(StringLookup.GetString(676486417))
            Me.columnLastPaymentAmount = MyBase.Columns(StringLookup.GetString(676486613))
            Me.columnLastPaymentDate = MyBase.Columns(StringLookup.GetString(676486447))
            Me.columnLastUpdateCounter = MyBase.Columns(StringLookup.GetString(676561737))
            Me.columnNetDueDays = MyBase.Columns(StringLookup.GetString(676486629))
            Me.columnPaymentAddrType = MyBase.Columns(StringLookup.GetString(676380568))
            Me.columnPrepaidTerms = MyBase.Columns(StringLookup.GetString(676486730))
            Me.columnPurchaseAccount = MyBase.Columns(StringLookup.GetString(676380558))
            Me.columnPurchaseAccountIndex = MyBase.Columns(StringLookup.GetString(676451060))
            Me.columnShipmentsAddrType = MyBase.Columns(StringLookup.GetString(676380596))
            Me.columnShipVia = MyBase.Columns(StringLookup.GetString(676541885))
            Me.columnShipViaIndex = MyBase.Columns(StringLookup.GetString(676376668))
            Me.columnTaxIDNumber = MyBase.Columns(StringLookup.GetString(676376655))
            Me.columnTelephone1 = MyBase.Columns(StringLookup.GetString(676470995))
            Me.columnTelephone2 = MyBase.Columns(StringLookup.GetString(676470980))
            Me.columnType1099 = MyBase.Columns(StringLookup.GetString(676376689))
            Me.columnUseStandardTerms = MyBase.Columns(StringLookup.GetString(676486786))
            Me.columnVendorUseBillPay = MyBase.Columns(StringLookup.GetString(676376672))
            Me.columnVendorID = MyBase.Columns(StringLookup.GetString(676376599))
            Me.columnVendorIndex = MyBase.Columns(StringLookup.GetString(676546544))
            Me.columnVendorName = MyBase.Columns(StringLookup.GetString(676376582))
            Me.columnVendorSinceDate = MyBase.Columns(StringLookup.GetString(676376631))
            Me.columnVendorType = MyBase.Columns(StringLookup.GetString(676376797))
            Me.columnWeb = MyBase.Columns(StringLookup.GetString(676376782))
            Me.columnPOAddrType = MyBase.Columns(StringLookup.GetString(676376824))
            Me.columnDefCashAcct_RecNum = MyBase.Columns(StringLookup.GetString(676376809))
            Me.columnDefaultPaymentMethod = MyBase.Columns(StringLookup.GetString(676376722))
            Me.columnUsePaymentDefaults = MyBase.Columns(StringLookup.GetString(676376765))
            Me.columnLastSavedAt = MyBase.Columns(StringLookup.GetString(676471112))
            Me.columnNotes = MyBase.Columns(StringLookup.GetString(676581099))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccountNumber = New Global.System.Data.DataColumn(StringLookup.GetString(676538462), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNumber)
            Me.columnCODTerms = New Global.System.Data.DataColumn(StringLookup.GetString(676485961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODTerms)
            Me.columnContact = New Global.System.Data.DataColumn(StringLookup.GetString(676477196), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnCreditLimit = New Global.System.Data.DataColumn(StringLookup.GetString(676486008), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnCurrentBalance = New Global.System.Data.DataColumn(StringLookup.GetString(676485917), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentBalance)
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
            Me.columnDiscountDays = New Global.System.Data.DataColumn(StringLookup.GetString(676486257), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountDays)
            Me.columnDiscountPercent = New Global.System.Data.DataColumn(StringLookup.GetString(676486244), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPercent)
            Me.columnDueAtEndOfMonth = New Global.System.Data.DataColumn(StringLookup.GetString(676486154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueAtEndOfMonth)
            Me.columnDueOnDayOfNextMonth = New Global.System.Data.DataColumn(StringLookup.GetString(676486192), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueOnDayOfNextMonth)
            Me.columnEmail = New Global.System.Data.DataColumn(StringLookup.GetString(676477780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnEmployeeIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676545984), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeIndex)
            Me.columnFax = New Global.System.Data.DataColumn(StringLookup.GetString(676471029), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnFormsDeliveryFlags = New Global.System.Data.DataColumn(StringLookup.GetString(676380629), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormsDeliveryFlags)
            Me.columnFormsDeliveryFlags2 = New Global.System.Data.DataColumn(StringLookup.GetString(676380670), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormsDeliveryFlags2)
            Me.columnGUID = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnInactive = New Global.System.Data.DataColumn(StringLookup.GetString(676462910), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnLastInvoiceAmount = New Global.System.Data.DataColumn(StringLookup.GetString(676486407), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInvoiceAmount)
            Me.columnLastInvoiceDate = New Global.System.Data.DataColumn(StringLookup.GetString(676486417), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInvoiceDate)
            Me.columnLastPaymentAmount = New Global.System.Data.DataColumn(StringLookup.GetString(676486613), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPaymentAmount)
            Me.columnLastPaymentDate = New Global.System.Data.DataColumn(StringLookup.GetString(676486447), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPaymentDate)
            Me.columnLastUpdateCounter = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateCounter)
            Me.columnNetDueDays = New Global.System.Data.DataColumn(StringLookup.GetString(676486629), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetDueDays)
            Me.columnPaymentAddrType = New Global.System.Data.DataColumn(StringLookup.GetString(676380568), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentAddrType)
            Me.columnPrepaidTerms = New Global.System.Data.DataColumn(StringLookup.GetString(676486730), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaidTerms)
            Me.columnPurchaseAccount = New Global.System.Data.DataColumn(StringLookup.GetString(676380558), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseAccount)
            Me.columnPurchaseAccountIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676451060), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseAccountIndex)
            Me.columnShipmentsAddrType = New Global.System.Data.DataColumn(StringLookup.GetString(676380596), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipmentsAddrType)
            Me.columnShipVia = New Global.System.Data.DataColumn(StringLookup.GetString(676541885), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipVia)
            Me.columnShipViaIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676376668), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipViaIndex)
            Me.columnTaxIDNumber = New Global.System.Data.DataColumn(StringLookup.GetString(676376655), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIDNumber)
            Me.columnTelephone1 = New Global.System.Data.DataColumn(StringLookup.GetString(676470995), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone1)
            Me.columnTelephone2 = New Global.System.Data.DataColumn(StringLookup.GetString(676470980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone2)
            Me.columnType1099 = New Global.System.Data.DataColumn(StringLookup.GetString(676376689), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType1099)
            Me.columnUseStandardTerms = New Global.System.Data.DataColumn(StringLookup.GetString(676486786), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseStandardTerms)
            Me.columnVendorUseBillPay = New Global.System.Data.DataColumn(StringLookup.GetString(676376672), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorUseBillPay)
            Me.columnVendorID = New Global.System.Data.DataColumn(StringLookup.GetString(676376599), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnVendorIndex = New Global.System.Data.DataColumn(StringLookup.GetString(676546544), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorIndex)
            Me.columnVendorName = New Global.System.Data.DataColumn(StringLookup.GetString(676376582), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnVendorSinceDate = New Global.System.Data.DataColumn(StringLookup.GetString(676376631), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorSinceDate)
            Me.columnVendorType = New Global.System.Data.DataColumn(StringLookup.GetString(676376797), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorType)
            Me.columnWeb = New Global.System.Data.DataColumn(StringLookup.GetString(676376782), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnPOAddrType = New Global.System.Data.DataColumn(StringLookup.GetString(676376824), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOAddrType)
            Me.columnDefCashAcct_RecNum = New Global.System.Data.DataColumn(StringLookup.GetString(676376809), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefCashAcct_RecNum)
            Me.columnDefaultPaymentMethod = New Global.System.Data.DataColumn(StringLookup.GetString(676376722), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPaymentMethod)
            Me.columnUsePaymentDefaults = New Global.System.Data.DataColumn(StringLookup.GetString(676376765), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePaymentDefaults)
            Me.columnLastSavedAt = New Global.System.Data.DataColumn(StringLookup.GetString(676471112), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSavedAt)
            Me.columnNotes = New Global.System.Data.DataColumn(StringLookup.GetString(676581099), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.columnVendorIndex}, true))
            Me.columnAccountNumber.MaxLength = 25
            Me.columnContact.MaxLength = 20
            Me.columnCustomField1.MaxLength = 40
            Me.columnCustomField2.MaxLength = 40
            Me.columnCustomField3.MaxLength = 40
            Me.columnCustomField4.MaxLength = 40
            Me.columnCustomField5.MaxLength = 40
            Me.columnEmail.MaxLength = 64
            Me.columnFax.MaxLength = 20
            Me.columnGUID.MaxLength = 39
            Me.columnPurchaseAccount.MaxLength = 15
            Me.columnShipVia.MaxLength = 20
            Me.columnTaxIDNumber.MaxLength = 20
            Me.columnTelephone1.MaxLength = 20
            Me.columnTelephone2.MaxLength = 20
            Me.columnVendorID.AllowDBNull = false
            Me.columnVendorID.MaxLength = 20
            Me.columnVendorIndex.AllowDBNull = false
            Me.columnVendorIndex.Unique = true
            Me.columnVendorName.MaxLength = 40
            Me.columnVendorType.MaxLength = 8
            Me.columnWeb.MaxLength = 255
            Me.columnLastSavedAt.MaxLength = 14
            Me.columnNotes.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVendorsRow() As VendorsRow
            Return CType(Me.NewRow,VendorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VendorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VendorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VendorsRowChangedEvent) Is Nothing) Then
                RaiseEvent VendorsRowChanged(Me, New VendorsRowChangeEvent(CType(e.Row,VendorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VendorsRowChangingEvent) Is Nothing) Then
                RaiseEvent VendorsRowChanging(Me, New VendorsRowChangeEvent(CType(e.Row,VendorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VendorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent VendorsRowDeleted(Me, New VendorsRowChangeEvent(CType(e.Row,VendorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VendorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent VendorsRowDeleting(Me, New VendorsRowChangeEvent(CType(e.Row,VendorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVendorsRow(ByVal row As VendorsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
