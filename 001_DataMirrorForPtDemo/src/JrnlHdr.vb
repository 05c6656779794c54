''' <summary>
''' One JrnlHdr record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that Routines_for_JrnlHdr
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class JrnlHdr
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _NRecord As Short
    Private _JournalID As Short
    Private _Period As Short
    Private _TrxDate As Short
    Private _JournalEx As Short
    Private _JrnlTypeEx As Short
    Private _Reference As Short
    Private _Description As Short
    Private _Amount As Short
    Private _AmountPaid As Short
    Private _MainAccountIndex As Short
    Private _AccountDescription As Short
    Private _OtherIndex As Short
    Private _Name As Short
    Private _Address1 As Short
    Private _Address2 As Short
    Private _City As Short
    Private _State As Short
    Private _Zipcode As Short
    Private _Country As Short
    Private _ShipToName As Short
    Private _ShipToAddress1 As Short
    Private _ShipToAddress2 As Short
    Private _ShipToCity As Short
    Private _ShipToState As Short
    Private _ShipToZipcode As Short
    Private _ShipToCountry As Short
    Private _ShipVia As Short
    Private _ShipIndex As Short
    Private _ShipDate As Short
    Private _ShipByDate As Short
    Private _DateDue As Short
    Private _DateSent As Short
    Private _DateCleared As Short
    Private _DepositDate As Short
    Private _DepositTicketID As Short
    Private _DiscountDate As Short
    Private _DiscountAmount As Short
    Private _PaidOnInvoice As Short
    Private _GoodThruDate As Short
    Private _PaymentDate As Short
    Private _PaymentMethod As Short
    Private _PayMethod As Short
    Private _PayMethodRecNum As Short
    Private _ReceiptDate As Short
    Private _ReceiptNum As Short
    Private _OrderNumber As Short
    Private _PurchaseOrderNumber As Short
    Private _QuoteNumber As Short
    Private _CustomerInvoiceNo As Short
    Private _CustomerSONo As Short
    Private _ReturnAuthorization As Short
    Private _SalesRepIndex As Short
    Private _SalesTaxCode As Short
    Private _Terms As Short
    Private _Note As Short
    Private _StatementNote As Short
    Private _InternalNote As Short
    Private _NotePrintsAfterItems As Short
    Private _PrintBeforeInvoiceReference As Short
    Private _AppName As Short
    Private _BeginningBalance As Short
    Private _CloseOrder As Short
    Private _DropShip As Short
    Private _Memo As Short
    Private _Posted As Short
    Private _Prepayment As Short
    Private _PrintCheck As Short
    Private _ProposalAccepted As Short
    Private _Reversed As Short
    Private _WaitingOnBill As Short
    Private _OtherReceipt As Short
    Private _HasPartner As Short
    Private _ElectronicPayment As Short
    Private _ElectronicID As Short
    Private _DirectDepositCheck As Short
    Private _IsManualPayrollCheck As Short
    Private _ECApprovalType As Short
    Private _ECommerceSale As Short
    Private _FromRegister As Short
    Private _IDNumber As Short
    Private _JournalCode As Short
    Private _MemorizedID As Short
    Private _MemorizedRemitToIdx As Short
    Private _MemorizedShipToIdx As Short
    Private _NumOrderLines As Short
    Private _RecurrenceIndex As Short
    Private _RecurrenceRate As Short
    Private _Subindex1 As Short
    Private _Subindex2 As Short
    Private _SuperRecordNumber As Short
    Private _TrxIsReadOnly As Short
    Private _TrxNumber As Short
    Private _TrxVoidedBy As Short
    Private _UPSShipmentRecNum As Short
    Private _WeeksInPayPeriod As Short
    Private _PayPeriodEnd As Short
    Private _PayLevel As Short
    Private _CCName As Short
    Private _CCAddress1 As Short
    Private _CCAddress2 As Short
    Private _CCCity As Short
    Private _CCState As Short
    Private _CCZipcode As Short
    Private _CCCountry As Short
    Private _CCExpirationDate As Short
    Private _CCAuthorization As Short
    Private _CCAuthStatus As Short
    Private _CCAmountAuthorized As Short
    Private _CCComment As Short
    Private _CCEncryptedCard As Short
    Private _CcStoredAcctRef As Short
    Private _CreditCardMaskedNbr As Short
    Private _CCRelatedTrx As Short
    Private _CC_VANReference As Short
    Private _TC_AccountNbr As Short
    Private _TC_BankRoutingNbr As Short
    Private _TC_CheckNbr As Short
    Private _TC_CheckType As Short
    Private _TC_DLNumber As Short
    Private _TC_DLState As Short
    Private _TC_Email As Short
    Private _TC_Phone As Short
    Private _DirDepCmpnyAcctNumb As Short
    Private _DirDepCmpnyRtngNumb As Short
    Private _DirDepAccountNumber As Short
    Private _DirDepRoutingNumber As Short
    Private _DirDepAllocationMethod As Short
    Private _DirDepAmount As Short
    Private _DirDepAmtPctToDistribute As Short
    Private _DirDepGUID As Short
    Private _DirDepIsLocked As Short
    Private _DirDepTransactionCode As Short
    Private _Timestamp As Short
    Private _GUID As Short
    Private _LastUpdateCounter As Short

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
        _NRecord = 0
        _JournalID = _NRecord + 4S
        _Period = _JournalID + 2S
        _TrxDate = _Period + 2S
        _JournalEx = _TrxDate + 4S
        _JrnlTypeEx = _JournalEx + 2S
        _Reference = _JrnlTypeEx + 4S
        _Description = _Reference + 21S
        _Amount = _Description + 31S
        _AmountPaid = _Amount + moneyWidth
        _MainAccountIndex = _AmountPaid + moneyWidth
        _AccountDescription = _MainAccountIndex + 4S
        _OtherIndex = _AccountDescription + 31S
        _Name = _OtherIndex + 4S
        _Address1 = _Name + 40S
        _Address2 = _Address1 + 31S
        _City = _Address2 + 31S
        _State = _City + 21S
        _Zipcode = _State + 3S
        _Country = _Zipcode + 13S
        _ShipToName = _Country + 16S
        _ShipToAddress1 = _ShipToName + 40S
        _ShipToAddress2 = _ShipToAddress1 + 31S
        _ShipToCity = _ShipToAddress2 + 31S
        _ShipToState = _ShipToCity + 21S
        _ShipToZipcode = _ShipToState + 3S
        _ShipToCountry = _ShipToZipcode + 13S
        _ShipVia = _ShipToCountry + 16S
        _ShipIndex = _ShipVia + 21S
        _ShipDate = _ShipIndex + 4S
        _ShipByDate = _ShipDate + 4S
        _DateDue = _ShipByDate + 4S
        _DateSent = _DateDue + 4S
        _DateCleared = _DateSent + 4S
        _DepositDate = _DateCleared + 4S
        _DepositTicketID = _DepositDate + 4S
        _DiscountDate = _DepositTicketID + 21S
        _DiscountAmount = _DiscountDate + 4S
        _PaidOnInvoice = _DiscountAmount + moneyWidth
        _GoodThruDate = _PaidOnInvoice + moneyWidth
        _PaymentDate = _GoodThruDate + 4S
        _PaymentMethod = _PaymentDate + 4S
        _PayMethod = _PaymentMethod + 21S
        _PayMethodRecNum = _PayMethod + 2S
        _ReceiptDate = _PayMethodRecNum + 4S
        _ReceiptNum = _ReceiptDate + 4S
        _OrderNumber = _ReceiptNum + 21S
        _PurchaseOrderNumber = _OrderNumber + 21S
        _QuoteNumber = _PurchaseOrderNumber + 21S
        _CustomerInvoiceNo = _QuoteNumber + 21S
        _CustomerSONo = _CustomerInvoiceNo + 21S
        _ReturnAuthorization = _CustomerSONo + 21S
        _SalesRepIndex = _ReturnAuthorization + 21S
        _SalesTaxCode = _SalesRepIndex + 4S
        _Terms = _SalesTaxCode + 9S
        _Note = _Terms + 31S
        _StatementNote = _Note + 256S
        _InternalNote = _StatementNote + 256S
        _NotePrintsAfterItems = _InternalNote + 256S
        _PrintBeforeInvoiceReference = _NotePrintsAfterItems + 1S
        _AppName = _PrintBeforeInvoiceReference + 1S
        _BeginningBalance = _AppName + 31S
        _CloseOrder = _BeginningBalance + 1S
        _DropShip = _CloseOrder + 1S
        _Memo = _DropShip + 1S
        _Posted = _Memo + 31S
        _Prepayment = _Posted + 1S
        _PrintCheck = _Prepayment + 1S
        _ProposalAccepted = _PrintCheck + 1S
        _Reversed = _ProposalAccepted + 1S
        _WaitingOnBill = _Reversed + 1S
        _OtherReceipt = _WaitingOnBill + 1S
        _HasPartner = _OtherReceipt + 1S
        _ElectronicPayment = _HasPartner + 1S
        _ElectronicID = _ElectronicPayment + 1S
        _DirectDepositCheck = _ElectronicID + 21S
        _IsManualPayrollCheck = _DirectDepositCheck + 1S
        _ECApprovalType = _IsManualPayrollCheck + 1S
        _ECommerceSale = _ECApprovalType + 4S
        _FromRegister = _ECommerceSale + 4S
        _IDNumber = _FromRegister + 1S
        _JournalCode = _IDNumber + 4S
        _MemorizedID = _JournalCode + 3S
        _MemorizedRemitToIdx = _MemorizedID + 21S
        _MemorizedShipToIdx = _MemorizedRemitToIdx + 4S
        _NumOrderLines = _MemorizedShipToIdx + 4S
        _RecurrenceIndex = _NumOrderLines + 2S
        _RecurrenceRate = _RecurrenceIndex + 4S
        _Subindex1 = _RecurrenceRate + 2S
        _Subindex2 = _Subindex1 + 1S
        _SuperRecordNumber = _Subindex2 + 1S
        _TrxIsReadOnly = _SuperRecordNumber + 4S
        _TrxNumber = _TrxIsReadOnly + 2S
        _TrxVoidedBy = _TrxNumber + 4S
        _UPSShipmentRecNum = _TrxVoidedBy + 4S
        _WeeksInPayPeriod = _UPSShipmentRecNum + 4S
        _PayPeriodEnd = _WeeksInPayPeriod + 2S
        _PayLevel = _PayPeriodEnd + 4S
        _CCName = _PayLevel + 20S * moneyWidth
        _CCAddress1 = _CCName + 40S
        _CCAddress2 = _CCAddress1 + 31S
        _CCCity = _CCAddress2 + 31S
        _CCState = _CCCity + 21S
        _CCZipcode = _CCState + 3S
        _CCCountry = _CCZipcode + 13S
        _CCExpirationDate = _CCCountry + 16S
        _CCAuthorization = _CCExpirationDate + 4S
        _CCAuthStatus = _CCAuthorization + 21S
        _CCAmountAuthorized = _CCAuthStatus + 2S
        _CCComment = _CCAmountAuthorized + moneyWidth
        _CCEncryptedCard = _CCComment + 256S
        _CcStoredAcctRef = _CCEncryptedCard + 256S
        _CreditCardMaskedNbr = _CcStoredAcctRef + 65S
        _CCRelatedTrx = _CreditCardMaskedNbr + 21S
        _CC_VANReference = _CCRelatedTrx + 4S
        _TC_AccountNbr = _CC_VANReference + 65S
        _TC_BankRoutingNbr = _TC_AccountNbr + 21S
        _TC_CheckNbr = _TC_BankRoutingNbr + 10S
        _TC_CheckType = _TC_CheckNbr + 21S
        _TC_DLNumber = _TC_CheckType + 4S
        _TC_DLState = _TC_DLNumber + 21S
        _TC_Email = _TC_DLState + 3S
        _TC_Phone = _TC_Email + 65S
        _DirDepCmpnyAcctNumb = _TC_Phone + 21S
        _DirDepCmpnyRtngNumb = _DirDepCmpnyAcctNumb + 18S
        _DirDepAccountNumber = _DirDepCmpnyRtngNumb + 10S
        _DirDepRoutingNumber = _DirDepAccountNumber + 4S * 18S
        _DirDepAllocationMethod = _DirDepRoutingNumber + 4S * 10S
        _DirDepAmount = _DirDepAllocationMethod + 4S * 4S
        _DirDepAmtPctToDistribute = _DirDepAmount + 4S * moneyWidth
        _DirDepGUID = _DirDepAmtPctToDistribute + 4S * moneyWidth
        _DirDepIsLocked = _DirDepGUID + 4S * 16S
        _DirDepTransactionCode = _DirDepIsLocked + 4S * 1S
        _Timestamp = _DirDepTransactionCode + 4S * 2S
        _GUID = _Timestamp + 8S
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property NRecord() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NRecord)
        End Get
    End Property

    Public ReadOnly Property JournalID() As Short
        Get
            Return Globals.ReadShort(pbNumber, _JournalID)
        End Get
    End Property

    Public ReadOnly Property Period() As Short
        Get
            Return Globals.ReadShort(pbNumber, _Period)
        End Get
    End Property

    Public ReadOnly Property TrxDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _TrxDate)
        End Get
    End Property

    Public ReadOnly Property JournalEx() As Short
        Get
            Return Globals.ReadShort(pbNumber, _JournalEx)
        End Get
    End Property

    Public ReadOnly Property JrnlTypeEx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _JrnlTypeEx)
        End Get
    End Property

    Public ReadOnly Property Reference() As String
        Get
            Return Globals.ReadString(pbNumber, _Reference, 21)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return Globals.ReadString(pbNumber, _Description, 31)
        End Get
    End Property

    Public ReadOnly Property Amount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Amount)
        End Get
    End Property

    Public ReadOnly Property AmountPaid() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _AmountPaid)
        End Get
    End Property

    Public ReadOnly Property MainAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _MainAccountIndex)
        End Get
    End Property

    Public ReadOnly Property AccountDescription() As String
        Get
            Return Globals.ReadString(pbNumber, _AccountDescription, 31)
        End Get
    End Property

    Public ReadOnly Property OtherIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _OtherIndex)
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return Globals.ReadString(pbNumber, _Name, 40)
        End Get
    End Property

    Public ReadOnly Property Address1() As String
        Get
            Return Globals.ReadString(pbNumber, _Address1, 31)
        End Get
    End Property

    Public ReadOnly Property Address2() As String
        Get
            Return Globals.ReadString(pbNumber, _Address2, 31)
        End Get
    End Property

    Public ReadOnly Property City() As String
        Get
            Return Globals.ReadString(pbNumber, _City, 21)
        End Get
    End Property

    Public ReadOnly Property State() As String
        Get
            Return Globals.ReadString(pbNumber, _State, 3)
        End Get
    End Property

    Public ReadOnly Property Zipcode() As String
        Get
            Return Globals.ReadString(pbNumber, _Zipcode, 13)
        End Get
    End Property

    Public ReadOnly Property Country() As String
        Get
            Return Globals.ReadString(pbNumber, _Country, 16)
        End Get
    End Property

    Public ReadOnly Property ShipToName() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToName, 40)
        End Get
    End Property

    Public ReadOnly Property ShipToAddress1() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToAddress1, 31)
        End Get
    End Property

    Public ReadOnly Property ShipToAddress2() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToAddress2, 31)
        End Get
    End Property

    Public ReadOnly Property ShipToCity() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToCity, 21)
        End Get
    End Property

    Public ReadOnly Property ShipToState() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToState, 3)
        End Get
    End Property

    Public ReadOnly Property ShipToZipcode() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToZipcode, 13)
        End Get
    End Property

    Public ReadOnly Property ShipToCountry() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipToCountry, 16)
        End Get
    End Property

    Public ReadOnly Property ShipVia() As String
        Get
            Return Globals.ReadString(pbNumber, _ShipVia, 21)
        End Get
    End Property

    Public ReadOnly Property ShipIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ShipIndex)
        End Get
    End Property

    Public ReadOnly Property ShipDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ShipDate)
        End Get
    End Property

    Public ReadOnly Property ShipByDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ShipByDate)
        End Get
    End Property

    Public ReadOnly Property DateDue() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DateDue)
        End Get
    End Property

    Public ReadOnly Property DateSent() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DateSent)
        End Get
    End Property

    Public ReadOnly Property DateCleared() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DateCleared)
        End Get
    End Property

    Public ReadOnly Property DepositDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DepositDate)
        End Get
    End Property

    Public ReadOnly Property DepositTicketID() As String
        Get
            Return Globals.ReadString(pbNumber, _DepositTicketID, 21)
        End Get
    End Property

    Public ReadOnly Property DiscountDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DiscountDate)
        End Get
    End Property

    Public ReadOnly Property DiscountAmount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _DiscountAmount)
        End Get
    End Property

    Public ReadOnly Property PaidOnInvoice() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PaidOnInvoice)
        End Get
    End Property

    Public ReadOnly Property GoodThruDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _GoodThruDate)
        End Get
    End Property

    Public ReadOnly Property PaymentDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _PaymentDate)
        End Get
    End Property

    Public ReadOnly Property PaymentMethod() As String
        Get
            Return Globals.ReadString(pbNumber, _PaymentMethod, 21)
        End Get
    End Property

    Public ReadOnly Property PayMethod() As Short
        Get
            Return Globals.ReadShort(pbNumber, _PayMethod)
        End Get
    End Property

    Public ReadOnly Property PayMethodRecNum() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _PayMethodRecNum)
        End Get
    End Property

    Public ReadOnly Property ReceiptDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ReceiptDate)
        End Get
    End Property

    Public ReadOnly Property ReceiptNum() As String
        Get
            Return Globals.ReadString(pbNumber, _ReceiptNum, 21)
        End Get
    End Property

    Public ReadOnly Property OrderNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _OrderNumber, 21)
        End Get
    End Property

    Public ReadOnly Property PurchaseOrderNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _PurchaseOrderNumber, 21)
        End Get
    End Property

    Public ReadOnly Property QuoteNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _QuoteNumber, 21)
        End Get
    End Property

    Public ReadOnly Property CustomerInvoiceNo() As String
        Get
            Return Globals.ReadString(pbNumber, _CustomerInvoiceNo, 21)
        End Get
    End Property

    Public ReadOnly Property CustomerSONo() As String
        Get
            Return Globals.ReadString(pbNumber, _CustomerSONo, 21)
        End Get
    End Property

    Public ReadOnly Property ReturnAuthorization() As String
        Get
            Return Globals.ReadString(pbNumber, _ReturnAuthorization, 21)
        End Get
    End Property

    Public ReadOnly Property SalesRepIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _SalesRepIndex)
        End Get
    End Property

    Public ReadOnly Property SalesTaxCode() As String
        Get
            Return Globals.ReadString(pbNumber, _SalesTaxCode, 9)
        End Get
    End Property

    Public ReadOnly Property Terms() As String
        Get
            Return Globals.ReadString(pbNumber, _Terms, 31)
        End Get
    End Property

    Public ReadOnly Property Note() As String
        Get
            Return Globals.ReadString(pbNumber, _Note, 256)
        End Get
    End Property

    Public ReadOnly Property StatementNote() As String
        Get
            Return Globals.ReadString(pbNumber, _StatementNote, 256)
        End Get
    End Property

    Public ReadOnly Property InternalNote() As String
        Get
            Return Globals.ReadString(pbNumber, _InternalNote, 256)
        End Get
    End Property

    Public ReadOnly Property NotePrintsAfterItems() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _NotePrintsAfterItems)
        End Get
    End Property

    Public ReadOnly Property PrintBeforeInvoiceReference() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _PrintBeforeInvoiceReference)
        End Get
    End Property

    Public ReadOnly Property AppName() As String
        Get
            Return Globals.ReadString(pbNumber, _AppName, 31)
        End Get
    End Property

    Public ReadOnly Property BeginningBalance() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _BeginningBalance)
        End Get
    End Property

    Public ReadOnly Property CloseOrder() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _CloseOrder)
        End Get
    End Property

    Public ReadOnly Property DropShip() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DropShip)
        End Get
    End Property

    Public ReadOnly Property Memo() As String
        Get
            Return Globals.ReadString(pbNumber, _Memo, 31)
        End Get
    End Property

    Public ReadOnly Property Posted() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Posted)
        End Get
    End Property

    Public ReadOnly Property Prepayment() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Prepayment)
        End Get
    End Property

    Public ReadOnly Property PrintCheck() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _PrintCheck)
        End Get
    End Property

    Public ReadOnly Property ProposalAccepted() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ProposalAccepted)
        End Get
    End Property

    Public ReadOnly Property Reversed() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Reversed)
        End Get
    End Property

    Public ReadOnly Property WaitingOnBill() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _WaitingOnBill)
        End Get
    End Property

    Public ReadOnly Property OtherReceipt() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _OtherReceipt)
        End Get
    End Property

    Public ReadOnly Property HasPartner() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _HasPartner)
        End Get
    End Property

    Public ReadOnly Property ElectronicPayment() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ElectronicPayment)
        End Get
    End Property

    Public ReadOnly Property ElectronicID() As String
        Get
            Return Globals.ReadString(pbNumber, _ElectronicID, 21)
        End Get
    End Property

    Public ReadOnly Property DirectDepositCheck() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DirectDepositCheck)
        End Get
    End Property

    Public ReadOnly Property IsManualPayrollCheck() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _IsManualPayrollCheck)
        End Get
    End Property

    Public ReadOnly Property ECApprovalType() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ECApprovalType)
        End Get
    End Property

    Public ReadOnly Property ECommerceSale() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ECommerceSale)
        End Get
    End Property

    Public ReadOnly Property FromRegister() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _FromRegister)
        End Get
    End Property

    Public ReadOnly Property IDNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _IDNumber)
        End Get
    End Property

    Public ReadOnly Property JournalCode() As String
        Get
            Return Globals.ReadString(pbNumber, _JournalCode, 3)
        End Get
    End Property

    Public ReadOnly Property MemorizedID() As String
        Get
            Return Globals.ReadString(pbNumber, _MemorizedID, 21)
        End Get
    End Property

    Public ReadOnly Property MemorizedRemitToIdx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _MemorizedRemitToIdx)
        End Get
    End Property

    Public ReadOnly Property MemorizedShipToIdx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _MemorizedShipToIdx)
        End Get
    End Property

    Public ReadOnly Property NumOrderLines() As Short
        Get
            Return Globals.ReadShort(pbNumber, _NumOrderLines)
        End Get
    End Property

    Public ReadOnly Property RecurrenceIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _RecurrenceIndex)
        End Get
    End Property

    Public ReadOnly Property RecurrenceRate() As Short
        Get
            Return Globals.ReadShort(pbNumber, _RecurrenceRate)
        End Get
    End Property

    Public ReadOnly Property Subindex1() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _Subindex1)
        End Get
    End Property

    Public ReadOnly Property Subindex2() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _Subindex2)
        End Get
    End Property

    Public ReadOnly Property SuperRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _SuperRecordNumber)
        End Get
    End Property

    Public ReadOnly Property TrxIsReadOnly() As Short
        Get
            Return Globals.ReadShort(pbNumber, _TrxIsReadOnly)
        End Get
    End Property

    Public ReadOnly Property TrxNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _TrxNumber)
        End Get
    End Property

    Public ReadOnly Property TrxVoidedBy() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _TrxVoidedBy)
        End Get
    End Property

    Public ReadOnly Property UPSShipmentRecNum() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _UPSShipmentRecNum)
        End Get
    End Property

    Public ReadOnly Property WeeksInPayPeriod() As Short
        Get
            Return Globals.ReadShort(pbNumber, _WeeksInPayPeriod)
        End Get
    End Property

    Public ReadOnly Property PayPeriodEnd() As Date
        Get
            Return Globals.ReadDate(pbNumber, _PayPeriodEnd)
        End Get
    End Property

    Public ReadOnly Property PayLevel(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PayLevel + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property CCName() As String
        Get
            Return Globals.ReadString(pbNumber, _CCName, 40)
        End Get
    End Property

    Public ReadOnly Property CCAddress1() As String
        Get
            Return Globals.ReadString(pbNumber, _CCAddress1, 31)
        End Get
    End Property

    Public ReadOnly Property CCAddress2() As String
        Get
            Return Globals.ReadString(pbNumber, _CCAddress2, 31)
        End Get
    End Property

    Public ReadOnly Property CCCity() As String
        Get
            Return Globals.ReadString(pbNumber, _CCCity, 21)
        End Get
    End Property

    Public ReadOnly Property CCState() As String
        Get
            Return Globals.ReadString(pbNumber, _CCState, 3)
        End Get
    End Property

    Public ReadOnly Property CCZipcode() As String
        Get
            Return Globals.ReadString(pbNumber, _CCZipcode, 13)
        End Get
    End Property

    Public ReadOnly Property CCCountry() As String
        Get
            Return Globals.ReadString(pbNumber, _CCCountry, 16)
        End Get
    End Property

    Public ReadOnly Property CCExpirationDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _CCExpirationDate)
        End Get
    End Property

    Public ReadOnly Property CCAuthorization() As String
        Get
            Return Globals.ReadString(pbNumber, _CCAuthorization, 21)
        End Get
    End Property

    Public ReadOnly Property CCAuthStatus() As Short
        Get
            Return Globals.ReadShort(pbNumber, _CCAuthStatus)
        End Get
    End Property

    Public ReadOnly Property CCAmountAuthorized() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _CCAmountAuthorized)
        End Get
    End Property

    Public ReadOnly Property CCComment() As String
        Get
            Return Globals.ReadString(pbNumber, _CCComment, 256)
        End Get
    End Property

    Public ReadOnly Property CCEncryptedCard() As String
        Get
            Return Globals.ReadString(pbNumber, _CCEncryptedCard, 256)
        End Get
    End Property

    Public ReadOnly Property CcStoredAcctRef() As String
        Get
            Return Globals.ReadString(pbNumber, _CcStoredAcctRef, 65)
        End Get
    End Property

    Public ReadOnly Property CreditCardMaskedNbr() As String
        Get
            Return Globals.ReadString(pbNumber, _CreditCardMaskedNbr, 21)
        End Get
    End Property

    Public ReadOnly Property CCRelatedTrx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CCRelatedTrx)
        End Get
    End Property

    Public ReadOnly Property CC_VANReference() As String
        Get
            Return Globals.ReadString(pbNumber, _CC_VANReference, 65)
        End Get
    End Property

    Public ReadOnly Property TC_AccountNbr() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_AccountNbr, 21)
        End Get
    End Property

    Public ReadOnly Property TC_BankRoutingNbr() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_BankRoutingNbr, 10)
        End Get
    End Property

    Public ReadOnly Property TC_CheckNbr() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_CheckNbr, 21)
        End Get
    End Property

    Public ReadOnly Property TC_CheckType() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _TC_CheckType)
        End Get
    End Property

    Public ReadOnly Property TC_DLNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_DLNumber, 21)
        End Get
    End Property

    Public ReadOnly Property TC_DLState() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_DLState, 3)
        End Get
    End Property

    Public ReadOnly Property TC_Email() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_Email, 65)
        End Get
    End Property

    Public ReadOnly Property TC_Phone() As String
        Get
            Return Globals.ReadString(pbNumber, _TC_Phone, 21)
        End Get
    End Property

    Public ReadOnly Property DirDepCmpnyAcctNumb() As String
        Get
            Return Globals.ReadString(pbNumber, _DirDepCmpnyAcctNumb, 18)
        End Get
    End Property

    Public ReadOnly Property DirDepCmpnyRtngNumb() As String
        Get
            Return Globals.ReadString(pbNumber, _DirDepCmpnyRtngNumb, 10)
        End Get
    End Property

    Public ReadOnly Property DirDepAccountNumber(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _DirDepAccountNumber + (Index - 1S) * 18S, 18)
        End Get
    End Property

    Public ReadOnly Property DirDepRoutingNumber(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _DirDepRoutingNumber + (Index - 1S) * 10S, 10)
        End Get
    End Property

    Public ReadOnly Property DirDepAllocationMethod(ByVal Index As Short) As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _DirDepAllocationMethod + (Index - 1S) * 4S)
        End Get
    End Property

    Public ReadOnly Property DirDepAmount(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _DirDepAmount + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property DirDepAmtPctToDistribute(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _DirDepAmtPctToDistribute + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property DirDepGUID(ByVal Index As Short) As String
        Get
            Return Globals.ReadGUID(pbNumber, _DirDepGUID + (Index - 1S) * 16S)
        End Get
    End Property

    Public ReadOnly Property DirDepIsLocked(ByVal Index As Short) As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DirDepIsLocked + (Index - 1S) * 1S)
        End Get
    End Property

    Public ReadOnly Property DirDepTransactionCode(ByVal Index As Short) As Short
        Get
            Return Globals.ReadShort(pbNumber, _DirDepTransactionCode + (Index - 1S) * 2S)
        End Get
    End Property

    Public ReadOnly Property Timestamp() As String
        Get
            Return FileNumberToTimestamp(Globals.GetLongField(pbNumber, _Timestamp))
        End Get
    End Property

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property
End Class
