''' <summary>
''' One Customers record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that Routines_for_Customers
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class Customers
    ''' <summary>
    ''' Key numbers of the customer file: the customer ID and the customer index.
    ''' </summary>
    Public Enum CustomerKeys As Short
        Customers_CustomerID = 0
        Customers_Index = 1
    End Enum

    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _CustomerID As Short
    Private _Index As Short
    Private _BillPresentment As Short
    Private _CCExpirationDate As Short
    Private _CCNumber As Short
    Private _ChargeFinanceCharges As Short
    Private _CODTerms As Short
    Private _Contact As Short
    Private _CreditLimit As Short
    Private _CreditStatus As Short
    Private _CurrentBalance As Short
    Private _CustomerAccountNumber As Short
    Private _CustomerSinceDate As Short
    Private _CustomerType As Short
    Private _CustomField As Short
    Private _DaysToPayInvoices As Short
    Private _DiscountDays As Short
    Private _DiscountPercent As Short
    Private _DueAtEndOfMonth As Short
    Private _DueOnDayOfNextMonth As Short
    Private _EMail As Short
    Private _Fax As Short
    Private _FormOptionsBatchDeliveryMethod As Short
    Private _FormOptionsEmailSalesRep As Short
    Private _FormOptionsReplaceItemIDWith As Short
    Private _GLCashAccountID As Short
    Private _GLCashAccountIndex As Short
    Private _GLSalesAccountID As Short
    Private _GLSalesAccountIndex As Short
    Private _GUID As Short
    Private _Inactive As Short
    Private _LastInvoiceDate As Short
    Private _LastInvoiceAmount As Short
    Private _LastPaymentDate As Short
    Private _LastPaymentAmount As Short
    Private _LastStatementDate As Short
    Private _NetDueDays As Short
    Private _NumOfPaidInvoices As Short
    Private _OpenPONumber As Short
    Private _PaymentDefaultData As Short
    Private _PaymentMethod As Short
    Private _PrepaidTerms As Short
    Private _PricingLevel As Short
    Private _Prospect As Short
    Private _ResaleNumber As Short
    Private _SalesRepID As Short
    Private _SalesRepEmployeeIndex As Short
    Private _ShipVia As Short
    Private _ShipViaCode As Short
    Private _Telephone1 As Short
    Private _Telephone2 As Short
    Private _Unknown2 As Short
    Private _Unused1 As Short
    Private _UseReceiptWindowsSettingNot As Short
    Private _UseStandardTerms As Short
    Private _WebSite As Short
    Private _LastSavedAt As Short
    Private _CreditStatusMsg As Short
    Private _Sales As Short
    Private _Receipts As Short

    ''' <summary>
    ''' Must run before any property is used. A negative slot returns False with every offset 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then Return False
        version = BtrieveSlots(Me.pbNumber).Version
        SetFieldOffsets()
        Return True
    End Function

    Private Sub SetFieldOffsets()
        If version >= 19 Then
            moneyWidth = 20
        ElseIf version >= 13 Then
            moneyWidth = 12
        Else
            moneyWidth = 8
        End If
        _CustomerID = 0
        _Index = _CustomerID + 21S
        _BillPresentment = _Index + 4S
        _CCExpirationDate = _BillPresentment + 1S
        _CCNumber = _CCExpirationDate + 4S
        _ChargeFinanceCharges = _CCNumber + 21S
        _CODTerms = _ChargeFinanceCharges + 1S
        _Contact = _CODTerms + 1S
        _CreditLimit = _Contact + 31S
        _CreditStatus = _CreditLimit + moneyWidth
        _CurrentBalance = _CreditStatus + 4S
        _CustomerAccountNumber = _CurrentBalance + moneyWidth
        _CustomerSinceDate = _CustomerAccountNumber + 33S
        _CustomerType = _CustomerSinceDate + 4S
        _CustomField = _CustomerType + 9S
        _DaysToPayInvoices = _CustomField + 5S * 41S
        _DiscountDays = _DaysToPayInvoices + 4S
        _DiscountPercent = _DiscountDays + 4S
        _DueAtEndOfMonth = _DiscountPercent + moneyWidth
        _DueOnDayOfNextMonth = _DueAtEndOfMonth + 1S
        _EMail = _DueOnDayOfNextMonth + 1S
        _Fax = _EMail + 65S
        _FormOptionsBatchDeliveryMethod = _Fax + 21S
        _FormOptionsEmailSalesRep = _FormOptionsBatchDeliveryMethod + 4S
        _FormOptionsReplaceItemIDWith = _FormOptionsEmailSalesRep + 1S
        _GLCashAccountID = _FormOptionsReplaceItemIDWith + 4S
        _GLCashAccountIndex = _GLCashAccountID + 16S
        _GLSalesAccountID = _GLCashAccountIndex + 4S
        _GLSalesAccountIndex = _GLSalesAccountID + 16S
        _GUID = _GLSalesAccountIndex + 4S
        _Inactive = _GUID + 16S
        _LastInvoiceDate = _Inactive + 1S
        _LastInvoiceAmount = _LastInvoiceDate + 4S
        _LastPaymentDate = _LastInvoiceAmount + moneyWidth
        _LastPaymentAmount = _LastPaymentDate + 4S
        _LastStatementDate = _LastPaymentAmount + moneyWidth
        _NetDueDays = _LastStatementDate + 4S
        _NumOfPaidInvoices = _NetDueDays + 2S
        _OpenPONumber = _NumOfPaidInvoices + 4S
        _PaymentDefaultData = _OpenPONumber + 21S
        _PaymentMethod = _PaymentDefaultData + 4S
        _PrepaidTerms = _PaymentMethod + 21S
        _PricingLevel = _PrepaidTerms + 1S
        _Prospect = _PricingLevel + 2S
        _ResaleNumber = _Prospect + 1S
        _SalesRepID = _ResaleNumber + 21S
        _SalesRepEmployeeIndex = _SalesRepID + 21S
        _ShipVia = _SalesRepEmployeeIndex + 4S
        _ShipViaCode = _ShipVia + 21S
        _Telephone1 = _ShipViaCode + 2S
        _Telephone2 = _Telephone1 + 21S
        _Unknown2 = _Telephone2 + 21S
        _Unused1 = _Unknown2 + 7S * 1S
        _UseReceiptWindowsSettingNot = _Unused1 + 1S
        _UseStandardTerms = _UseReceiptWindowsSettingNot + 4S
        _WebSite = _UseStandardTerms + 1S
        _LastSavedAt = _WebSite + 65S
        _CreditStatusMsg = _LastSavedAt + 8S
        _Sales = _CreditStatusMsg + 256S
        _Receipts = _Sales + 42S * moneyWidth
    End Sub

    Public ReadOnly Property CustomerID() As String
        Get
            Return Globals.ReadString(pbNumber, _CustomerID, 21)
        End Get
    End Property

    Public ReadOnly Property Index() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Index)
        End Get
    End Property

    Public ReadOnly Property BillPresentment() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _BillPresentment)
        End Get
    End Property

    Public ReadOnly Property CCExpirationDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _CCExpirationDate)
        End Get
    End Property

    Public ReadOnly Property CCNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _CCNumber, 21)
        End Get
    End Property

    Public ReadOnly Property ChargeFinanceCharges() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ChargeFinanceCharges)
        End Get
    End Property

    Public ReadOnly Property CODTerms() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _CODTerms)
        End Get
    End Property

    Public ReadOnly Property Contact() As String
        Get
            Return Globals.ReadString(pbNumber, _Contact, 31)
        End Get
    End Property

    Public ReadOnly Property CreditLimit() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _CreditLimit)
        End Get
    End Property

    Public ReadOnly Property CreditStatus() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CreditStatus)
        End Get
    End Property

    Public ReadOnly Property CurrentBalance() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _CurrentBalance)
        End Get
    End Property

    Public ReadOnly Property CustomerAccountNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _CustomerAccountNumber, 33)
        End Get
    End Property

    Public ReadOnly Property CustomerSinceDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _CustomerSinceDate)
        End Get
    End Property

    Public ReadOnly Property CustomerType() As String
        Get
            Return Globals.ReadString(pbNumber, _CustomerType, 9)
        End Get
    End Property

    Public ReadOnly Property CustomField(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _CustomField + (Index - 1S) * 41S, 41)
        End Get
    End Property

    Public ReadOnly Property DaysToPayInvoices() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _DaysToPayInvoices)
        End Get
    End Property

    Public ReadOnly Property DiscountDays() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _DiscountDays)
        End Get
    End Property

    Public ReadOnly Property DiscountPercent() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _DiscountPercent)
        End Get
    End Property

    Public ReadOnly Property DueAtEndOfMonth() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DueAtEndOfMonth)
        End Get
    End Property

    Public ReadOnly Property DueOnDayOfNextMonth() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DueOnDayOfNextMonth)
        End Get
    End Property

    Public ReadOnly Property EMail() As String
        Get
            Return Globals.ReadString(pbNumber, _EMail, 65)
        End Get
    End Property

    Public ReadOnly Property Fax() As String
        Get
            Return Globals.ReadString(pbNumber, _Fax, 21)
        End Get
    End Property

    Public ReadOnly Property FormOptionsBatchDeliveryMethod() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _FormOptionsBatchDeliveryMethod)
        End Get
    End Property

    Public ReadOnly Property FormOptionsEmailSalesRep() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _FormOptionsEmailSalesRep)
        End Get
    End Property

    Public ReadOnly Property FormOptionsReplaceItemIDWith() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _FormOptionsReplaceItemIDWith)
        End Get
    End Property

    Public ReadOnly Property GLCashAccountID() As String
        Get
            Return Globals.ReadString(pbNumber, _GLCashAccountID, 16)
        End Get
    End Property

    Public ReadOnly Property GLCashAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _GLCashAccountIndex)
        End Get
    End Property

    Public ReadOnly Property GLSalesAccountID() As String
        Get
            Return Globals.ReadString(pbNumber, _GLSalesAccountID, 16)
        End Get
    End Property

    Public ReadOnly Property GLSalesAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _GLSalesAccountIndex)
        End Get
    End Property

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property Inactive() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Inactive)
        End Get
    End Property

    Public ReadOnly Property LastInvoiceDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _LastInvoiceDate)
        End Get
    End Property

    Public ReadOnly Property LastInvoiceAmount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _LastInvoiceAmount)
        End Get
    End Property

    Public ReadOnly Property LastPaymentDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _LastPaymentDate)
        End Get
    End Property

    Public ReadOnly Property LastPaymentAmount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _LastPaymentAmount)
        End Get
    End Property

    Public ReadOnly Property LastStatementDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _LastStatementDate)
        End Get
    End Property

    Public ReadOnly Property NetDueDays() As Short
        Get
            Return Globals.ReadShort(pbNumber, _NetDueDays)
        End Get
    End Property

    Public ReadOnly Property NumOfPaidInvoices() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NumOfPaidInvoices)
        End Get
    End Property

    Public ReadOnly Property OpenPONumber() As String
        Get
            Return Globals.ReadString(pbNumber, _OpenPONumber, 21)
        End Get
    End Property

    Public ReadOnly Property PaymentDefaultData() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _PaymentDefaultData)
        End Get
    End Property

    Public ReadOnly Property PaymentMethod() As String
        Get
            Return Globals.ReadString(pbNumber, _PaymentMethod, 21)
        End Get
    End Property

    Public ReadOnly Property PrepaidTerms() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _PrepaidTerms)
        End Get
    End Property

    Public ReadOnly Property PricingLevel() As Short
        Get
            Return Globals.ReadShort(pbNumber, _PricingLevel)
        End Get
    End Property

    Public ReadOnly Property Prospect() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Prospect)
        End Get
    End Property

    Public ReadOnly Property ResaleNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _ResaleNumber, 21)
        End Get
    End Property

    Public ReadOnly Property SalesRepID() As String
        Get
            Return Globals.ReadString(pbNumber, _SalesRepID, 21)
        End Get
    End Property

    Public ReadOnly Property SalesRepEmployeeIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _SalesRepEmployeeIndex)
        End Get
    End Property

    Public ReadOnly Property ShipVia() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipVia, 21)
        End Get
    End Property

    Public ReadOnly Property ShipViaCode() As Short
        Get
            Return Globals.ReadShort(pbNumber, _ShipViaCode)
        End Get
    End Property

    Public ReadOnly Property Telephone1() As String
        Get
            Return Globals.ReadString(pbNumber, _Telephone1, 21)
        End Get
    End Property

    Public ReadOnly Property Telephone2() As String
        Get
            Return Globals.ReadString(pbNumber, _Telephone2, 21)
        End Get
    End Property

    Public ReadOnly Property Unknown2(ByVal Index As Short) As Byte
        Get
            Return Globals.ReadByte(pbNumber, _Unknown2 + (Index - 1S) * 1S)
        End Get
    End Property

    Public ReadOnly Property Unused1() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _Unused1)
        End Get
    End Property

    Public ReadOnly Property UseReceiptWindowsSettingNot() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _UseReceiptWindowsSettingNot)
        End Get
    End Property

    Public ReadOnly Property UseStandardTerms() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _UseStandardTerms)
        End Get
    End Property

    Public ReadOnly Property WebSite() As String
        Get
            Return Globals.ReadString(pbNumber, _WebSite, 65)
        End Get
    End Property

    Public ReadOnly Property LastSavedAt() As String
        Get
            Return FileNumberToTimestamp(Globals.GetLongField(pbNumber, _LastSavedAt))
        End Get
    End Property

    Public ReadOnly Property CreditStatusMsg() As String
        Get
            Return Globals.ReadString(pbNumber, _CreditStatusMsg, 256)
        End Get
    End Property

    Public ReadOnly Property Sales(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Sales + Index * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property Receipts(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Receipts + Index * moneyWidth)
        End Get
    End Property
End Class
