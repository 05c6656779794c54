Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddCustomersRow(ByVal CustomerIndex As Integer, ByVal BillPresentment As Boolean, ByVal CCExpirationDate As Date, ByVal CCNumber As String, ByVal ChargeFinanceCharges As Boolean, ByVal CODTerms As Boolean, ByVal Contact As String, ByVal CreditLimit As Double, ByVal CreditStatus As Integer, ByVal CurrentBalance As Double, ByVal CustomerAccountNumber As String, ByVal CustomerID As String, ByVal CustomerSinceDate As Date, ByVal CustomerType As String, ByVal CustomField1 As String, ByVal CustomField2 As String, ByVal CustomField3 As String, ByVal CustomField4 As String, ByVal CustomField5 As String, ByVal DaysToPayInvoices As Integer, ByVal DiscountDays As Integer, ByVal DiscountPercent As Double, ByVal DueAtEndOfMonth As Boolean, ByVal DueOnDayOfNextMonth As Boolean, ByVal Email As String, ByVal Fax As String, ByVal FormOptionsBatchDeliveryMethod As Integer, ByVal FormOptionsEmailSalesRep As Boolean, ByVal FormOptionsReplaceItemIDWith As Integer, ByVal GLCashAccountID As String, ByVal GLCashAccountIndex As Integer, ByVal GLSalesAccountID As String, ByVal GLSalesAccountIndex As Integer, ByVal GUID As String, ByVal Inactive As Boolean, ByVal LastInvoiceDate As Date, ByVal LastInvoiceAmount As Double, ByVal LastPaymentDate As Date, ByVal LastPaymentAmount As Double, ByVal LastStatementDate As Date, ByVal NetDueDays As Short, ByVal NumOfPaidInvoices As Integer, ByVal OpenPONumber As String, ByVal PaymentDefaultData As Integer, ByVal PaymentMethod As String, ByVal PrepaidTerms As Boolean, ByVal PricingLevel As Short, ByVal Prospect As Boolean, ByVal ResaleNumber As String, ByVal SalesRepID As String, ByVal SalesRepEmployeeIndex As Integer, ByVal ShipVia As String, ByVal ShipViaCode As Short, ByVal Telephone1 As String, ByVal Telephone2 As String, ByVal Unknown2 As String, ByVal Unused1 As Byte, ByVal UseReceiptsWindowsSettingsNot As Integer, ByVal UseStandardTerms As Boolean, ByVal WebSite As String, ByVal CCMaskedNumber As String, ByVal CCStoredAcctRef As String, ByVal CreditStatusMsg As String, ByVal LastSavedAt As String) As CustomersRow
            Dim rowCustomersRow As CustomersRow = CType(Me.NewRow,CustomersRow)
            Dim columnValuesArray() As Object = New Object() {CustomerIndex, BillPresentment, CCExpirationDate, CCNumber, ChargeFinanceCharges, CODTerms, Contact, CreditLimit, CreditStatus, CurrentBalance, CustomerAccountNumber, CustomerID, CustomerSinceDate, CustomerType, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, DaysToPayInvoices, DiscountDays, DiscountPercent, DueAtEndOfMonth, DueOnDayOfNextMonth, Email, Fax, FormOptionsBatchDeliveryMethod, FormOptionsEmailSalesRep, FormOptionsReplaceItemIDWith, GLCashAccountID, GLCashAccountIndex, GLSalesAccountID, GLSalesAccountIndex, GUID, Inactive, LastInvoiceDate, LastInvoiceAmount, LastPaymentDate, LastPaymentAmount, LastStatementDate, NetDueDays, NumOfPaidInvoices, OpenPONumber, PaymentDefaultData, PaymentMethod, PrepaidTerms, PricingLevel, Prospect, ResaleNumber, SalesRepID, SalesRepEmployeeIndex, ShipVia, ShipViaCode, Telephone1, Telephone2, Unknown2, Unused1, UseReceiptsWindowsSettingsNot, UseStandardTerms, WebSite, CCMaskedNumber, CCStoredAcctRef, CreditStatusMsg, LastSavedAt}
            rowCustomersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomersRow)
            Return rowCustomersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCustomerIndex(ByVal CustomerIndex As Integer) As CustomersRow
            Return CType(Me.Rows.Find(New Object() {CustomerIndex}),CustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomersDataTable = CType(MyBase.Clone,CustomersDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me.CustomerIndexColumn2 = MyBase.Columns(Global.StringLookup.GetString(676546012))
            Me.BillPresentmentColumn = MyBase.Columns(Global.StringLookup.GetString(676485769))
            Me.CCExpirationDateColumn = MyBase.Columns(Global.StringLookup.GetString(676544348))
            Me.CCNumberColumn = MyBase.Columns(Global.StringLookup.GetString(676485823))
            Me.ChargeFinanceChargesColumn = MyBase.Columns(Global.StringLookup.GetString(676485806))
            Me.CODTermsColumn = MyBase.Columns(Global.StringLookup.GetString(676485961))
            Me.ContactColumn = MyBase.Columns(Global.StringLookup.GetString(676477196))
            Me.CreditLimitColumn = MyBase.Columns(Global.StringLookup.GetString(676486008))
            Me.CreditStatusColumn = MyBase.Columns(Global.StringLookup.GetString(676485994))
            Me.CurrentBalanceColumn = MyBase.Columns(Global.StringLookup.GetString(676485917))
            Me.CustomerAccountNumberColumn = MyBase.Columns(Global.StringLookup.GetString(676485890))
            Me.CustomerIDColumn = MyBase.Columns(Global.StringLookup.GetString(676485934))
            Me.CustomerSinceDateColumn = MyBase.Columns(Global.StringLookup.GetString(676486111))
            Me.CustomerTypeColumn = MyBase.Columns(Global.StringLookup.GetString(676486087))
            Me.CustomField1Column2 = MyBase.Columns(Global.StringLookup.GetString(676486122))
            Me.CustomField2Column2 = MyBase.Columns(Global.StringLookup.GetString(676486045))
            Me.CustomField3Column2 = MyBase.Columns(Global.StringLookup.GetString(676486016))
            Me.CustomField4Column2 = MyBase.Columns(Global.StringLookup.GetString(676486067))
            Me.CustomField5Column2 = MyBase.Columns(Global.StringLookup.GetString(676486054))
            Me.DaysToPayInvoicesColumn = MyBase.Columns(Global.StringLookup.GetString(676486217))
            Me.DiscountDaysColumn = MyBase.Columns(Global.StringLookup.GetString(676486257))
            Me.DiscountPercentColumn = MyBase.Columns(Global.StringLookup.GetString(676486244))
            Me.DueAtEndOfMonthColumn = MyBase.Columns(Global.StringLookup.GetString(676486154))
            Me.DueOnDayOfNextMonthColumn = MyBase.Columns(Global.StringLookup.GetString(676486192))
            Me.EmailColumn2 = MyBase.Columns(Global.StringLookup.GetString(676477780))
            Me.FaxColumn2 = MyBase.Columns(Global.StringLookup.GetString(676471029))
            Me.FormOptionsBatchDeliveryMethodColumn = MyBase.Columns(Global.StringLookup.GetString(676486362))
            Me.FormOptionsEmailSalesRepColumn = MyBase.Columns(Global.StringLookup.GetString(676486399))
            Me.FormOptionsReplaceItemIDWithColumn = MyBase.Columns(Global.StringLookup.GetString(676486302))
            Me.GLCashAccountIDColumn = MyBase.Columns(Global.StringLookup.GetString(676486321))
            Me.GLCashAccountIndexColumn = MyBase.Columns(Global.StringLookup.GetString(676486311))
            Me.GLSalesAccountIDColumn = MyBase.Columns(Global.StringLookup.GetString(676486464))
            Me.GLSalesAccountIndexColumn = MyBase.Columns(Global.StringLookup.GetString(676486519))
            Me.GUIDColumn2 = MyBase.Columns(Global.StringLookup.GetString(676561584))
            Me.InactiveColumn2 = MyBase.Columns(Global.StringLookup.GetString(676462910))
            Me.LastInvoiceDateColumn = MyBase.Columns(Global.StringLookup.GetString(676486417))
            Me.LastInvoiceAmountColumn = MyBase.Columns(Global.StringLookup.GetString(676486407))
            Me.LastPaymentDateColumn = MyBase.Columns(Global.StringLookup.GetString(676486447))
            Me.LastPaymentAmountColumn = MyBase.Columns(Global.StringLookup.GetString(676486613))
            Me.LastStatementDateColumn = MyBase.Columns(Global.StringLookup.GetString(676486653))
            Me.NetDueDaysColumn = MyBase.Columns(Global.StringLookup.GetString(676486629))
            Me.NumOfPaidInvoicesColumn = MyBase.Columns(Global.StringLookup.GetString(676486550))
            Me.OpenPONumberColumn = MyBase.Columns(Global.StringLookup.GetString(676486590))
            Me.PaymentDefaultDataColumn = MyBase.Columns(Global.StringLookup.GetString(676486561))
            Me.PaymentMethodColumn = MyBase.Columns(Global.StringLookup.GetString(676541319))
            Me.PrepaidTermsColumn = MyBase.Columns(Global.StringLookup.GetString(676486730))
            Me.PricingLevelColumn = MyBase.Columns(Global.StringLookup.GetString(676486781))
            Me.ProspectColumn = MyBase.Columns(Global.StringLookup.GetString(676486752))
            Me.ResaleNumberColumn = MyBase.Columns(Global.StringLookup.GetString(676486687))
            Me.SalesRepIDColumn = MyBase.Columns(Global.StringLookup.GetString(676486658))
            Me.SalesRepEmployeeIndexColumn = MyBase.Columns(Global.StringLookup.GetString(676486707))
            Me.ShipViaColumn2 = MyBase.Columns(Global.StringLookup.GetString(676541885))
            Me.ShipViaCodeColumn = MyBase.Columns(Global.StringLookup.GetString(676486879))
            Me.Telephone1Column2 = MyBase.Columns(Global.StringLookup.GetString(676470995))
            Me.Telephone2Column2 = MyBase.Columns(Global.StringLookup.GetString(676470980))
            Me.Unknown2Column = MyBase.Columns(Global.StringLookup.GetString(676486849))
            Me.Unused1Column = MyBase.Columns(Global.StringLookup.GetString(676486896))
            Me.UseReceiptsWindowsSettingsNotColumn = MyBase.Columns(Global.StringLookup.GetString(676486894))
            Me.UseStandardTermsColumn2 = MyBase.Columns(Global.StringLookup.GetString(676486786))
            Me.WebSiteColumn = MyBase.Columns(Global.StringLookup.GetString(676478186))
            Me.CCMaskedNumberColumn = MyBase.Columns(Global.StringLookup.GetString(676486825))
            Me.CCStoredAcctRefColumn = MyBase.Columns(Global.StringLookup.GetString(676487006))
            Me.CreditStatusMsgColumn = MyBase.Columns(Global.StringLookup.GetString(676486980))
            Me.LastSavedAtColumn2 = MyBase.Columns(Global.StringLookup.GetString(676471112))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me.CustomerIndexColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676546012), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomerIndexColumn2)
            Me.BillPresentmentColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485769), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BillPresentmentColumn)
            Me.CCExpirationDateColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676544348), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CCExpirationDateColumn)
            Me.CCNumberColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485823), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CCNumberColumn)
            Me.ChargeFinanceChargesColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485806), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ChargeFinanceChargesColumn)
            Me.CODTermsColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CODTermsColumn)
            Me.ContactColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676477196), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ContactColumn)
            Me.CreditLimitColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486008), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreditLimitColumn)
            Me.CreditStatusColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485994), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreditStatusColumn)
            Me.CurrentBalanceColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485917), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CurrentBalanceColumn)
            Me.CustomerAccountNumberColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485890), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomerAccountNumberColumn)
            Me.CustomerIDColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676485934), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomerIDColumn)
            Me.CustomerSinceDateColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486111), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomerSinceDateColumn)
            Me.CustomerTypeColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486087), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomerTypeColumn)
            Me.CustomField1Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomField1Column2)
            Me.CustomField2Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486045), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomField2Column2)
            Me.CustomField3Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486016), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomField3Column2)
            Me.CustomField4Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486067), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomField4Column2)
            Me.CustomField5Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486054), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CustomField5Column2)
            Me.DaysToPayInvoicesColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486217), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DaysToPayInvoicesColumn)
            Me.DiscountDaysColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486257), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DiscountDaysColumn)
            Me.DiscountPercentColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486244), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DiscountPercentColumn)
            Me.DueAtEndOfMonthColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DueAtEndOfMonthColumn)
            Me.DueOnDayOfNextMonthColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486192), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DueOnDayOfNextMonthColumn)
            Me.EmailColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676477780), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EmailColumn2)
            Me.FaxColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676471029), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FaxColumn2)
            Me.FormOptionsBatchDeliveryMethodColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486362), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FormOptionsBatchDeliveryMethodColumn)
            Me.FormOptionsEmailSalesRepColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486399), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FormOptionsEmailSalesRepColumn)
            Me.FormOptionsReplaceItemIDWithColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486302), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FormOptionsReplaceItemIDWithColumn)
            Me.GLCashAccountIDColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486321), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GLCashAccountIDColumn)
            Me.GLCashAccountIndexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486311), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GLCashAccountIndexColumn)
            Me.GLSalesAccountIDColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486464), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GLSalesAccountIDColumn)
            Me.GLSalesAccountIndexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486519), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GLSalesAccountIndexColumn)
            Me.GUIDColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GUIDColumn2)
            Me.InactiveColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676462910), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.InactiveColumn2)
            Me.LastInvoiceDateColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486417), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastInvoiceDateColumn)
            Me.LastInvoiceAmountColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486407), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastInvoiceAmountColumn)
            Me.LastPaymentDateColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486447), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastPaymentDateColumn)
            Me.LastPaymentAmountColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486613), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastPaymentAmountColumn)
            Me.LastStatementDateColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486653), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastStatementDateColumn)
            Me.NetDueDaysColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486629), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.NetDueDaysColumn)
            Me.NumOfPaidInvoicesColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486550), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.NumOfPaidInvoicesColumn)
            Me.OpenPONumberColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486590), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OpenPONumberColumn)
            Me.PaymentDefaultDataColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486561), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PaymentDefaultDataColumn)
            Me.PaymentMethodColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541319), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PaymentMethodColumn)
            Me.PrepaidTermsColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486730), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PrepaidTermsColumn)
            Me.PricingLevelColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486781), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PricingLevelColumn)
            Me.ProspectColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486752), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ProspectColumn)
            Me.ResaleNumberColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486687), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ResaleNumberColumn)
            Me.SalesRepIDColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486658), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SalesRepIDColumn)
            Me.SalesRepEmployeeIndexColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486707), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SalesRepEmployeeIndexColumn)
            Me.ShipViaColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676541885), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ShipViaColumn2)
            Me.ShipViaCodeColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486879), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ShipViaCodeColumn)
            Me.Telephone1Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676470995), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Telephone1Column2)
            Me.Telephone2Column2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676470980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Telephone2Column2)
            Me.Unknown2Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486849), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Unknown2Column)
            Me.Unused1Column = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486896), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Unused1Column)
            Me.UseReceiptsWindowsSettingsNotColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486894), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UseReceiptsWindowsSettingsNotColumn)
            Me.UseStandardTermsColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486786), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UseStandardTermsColumn2)
            Me.WebSiteColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676478186), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WebSiteColumn)
            Me.CCMaskedNumberColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486825), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CCMaskedNumberColumn)
            Me.CCStoredAcctRefColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676487006), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CCStoredAcctRefColumn)
            Me.CreditStatusMsgColumn = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676486980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreditStatusMsgColumn)
            Me.LastSavedAtColumn2 = New Global.System.Data.DataColumn(Global.StringLookup.GetString(676471112), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LastSavedAtColumn2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me.CustomerIndexColumn2}, true))
            Me.CustomerIndexColumn2.AllowDBNull = false
            Me.CustomerIndexColumn2.Unique = true
            Me.CCNumberColumn.MaxLength = 30
            Me.ContactColumn.MaxLength = 20
            Me.CustomerAccountNumberColumn.MaxLength = 26
            Me.CustomerIDColumn.MaxLength = 20
            Me.CustomerTypeColumn.MaxLength = 18
            Me.CustomField1Column2.MaxLength = 40
            Me.CustomField2Column2.MaxLength = 40
            Me.CustomField3Column2.MaxLength = 40
            Me.CustomField4Column2.MaxLength = 40
            Me.CustomField5Column2.MaxLength = 40
            Me.EmailColumn2.MaxLength = 64
            Me.FaxColumn2.MaxLength = 20
            Me.GLCashAccountIDColumn.MaxLength = 16
            Me.GLSalesAccountIDColumn.MaxLength = 20
            Me.GUIDColumn2.MaxLength = 39
            Me.OpenPONumberColumn.MaxLength = 20
            Me.PaymentMethodColumn.MaxLength = 20
            Me.ResaleNumberColumn.MaxLength = 20
            Me.SalesRepIDColumn.MaxLength = 20
            Me.ShipViaColumn2.MaxLength = 20
            Me.Telephone1Column2.MaxLength = 20
            Me.Telephone2Column2.MaxLength = 20
            Me.Unknown2Column.MaxLength = 30
            Me.WebSiteColumn.MaxLength = 255
            Me.CCMaskedNumberColumn.MaxLength = 30
            Me.CCStoredAcctRefColumn.MaxLength = 16
            Me.CreditStatusMsgColumn.MaxLength = 250
            Me.LastSavedAtColumn2.MaxLength = 14
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCustomersRow() As CustomersRow
            Return CType(Me.NewRow,CustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomersRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomersRowChanged(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomersRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomersRowChanging(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomersRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomersRowDeleted(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomersRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomersRowDeleting(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCustomersRow(ByVal row As CustomersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MirroredDataDataSet = New MirroredDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.StringLookup.GetString(676561706)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.StringLookup.GetString(676561857)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.StringLookup.GetString(676561809)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.StringLookup.GetString(676561793)
            attribute2.FixedValue = Global.StringLookup.GetString(676487018)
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
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        Private _customersTable As CustomersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._customersTable = CType(Me.Table,CustomersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerIndex() As Integer
            Get
                Return CType(Me(Me._customersTable.CustomerIndexColumn),Integer)
            End Get
            Set
                Me(Me._customersTable.CustomerIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillPresentment() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.BillPresentmentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676486931), e)
                End Try
            End Get
            Set
                Me(Me._customersTable.BillPresentmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCExpirationDate() As Date
            Get
                Try 
                    Return CType(Me(Me._customersTable.CCExpirationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.StringLookup.GetString(676487104), e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CCExpirationDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
