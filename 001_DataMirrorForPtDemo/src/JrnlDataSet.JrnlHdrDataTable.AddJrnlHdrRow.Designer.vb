Partial Public Class JrnlDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlHdrDataTable
        Inherits Global.System.Data.TypedTableBase(Of JrnlHdrRow)
        
        Private _nRecordColumn As Global.System.Data.DataColumn
        
        Private _journalIdColumn As Global.System.Data.DataColumn
        
        Private _mainAccountIndexColumn As Global.System.Data.DataColumn
        
        Private _salesRepIndexColumn As Global.System.Data.DataColumn
        
        Private _recurrenceRateColumn As Global.System.Data.DataColumn
        
        Private _idNumberColumn As Global.System.Data.DataColumn
        
        Private _accountDescriptionColumn As Global.System.Data.DataColumn
        
        Private _address1Column As Global.System.Data.DataColumn
        
        Private _address2Column As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _amountPaidColumn As Global.System.Data.DataColumn
        
        Private _appNameColumn As Global.System.Data.DataColumn
        
        Private _beginningBalanceColumn As Global.System.Data.DataColumn
        
        Private _ccAddress1Column As Global.System.Data.DataColumn
        
        Private _ccAddress2Column As Global.System.Data.DataColumn
        
        Private _ccAmountAuthorizedColumn As Global.System.Data.DataColumn
        
        Private _ccAuthorizationColumn As Global.System.Data.DataColumn
        
        Private _ccAuthStatusColumn As Global.System.Data.DataColumn
        
        Private _ccCityColumn As Global.System.Data.DataColumn
        
        Private _ccCommentColumn As Global.System.Data.DataColumn
        
        Private _ccCountryColumn As Global.System.Data.DataColumn
        
        Private _ccEncryptedCardColumn As Global.System.Data.DataColumn
        
        Private _ccExpirationDateColumn As Global.System.Data.DataColumn
        
        Private _ccNameColumn As Global.System.Data.DataColumn
        
        Private _ccStateColumn As Global.System.Data.DataColumn
        
        Private _ccStoredAcctRefColumn As Global.System.Data.DataColumn
        
        Private _ccZipcodeColumn As Global.System.Data.DataColumn
        
        Private _cityColumn As Global.System.Data.DataColumn
        
        Private _closeOrderColumn As Global.System.Data.DataColumn
        
        Private _countryColumn As Global.System.Data.DataColumn
        
        Private _creditCardMaskedNbrColumn As Global.System.Data.DataColumn
        
        Private _customerInvoiceNoColumn As Global.System.Data.DataColumn
        
        Private _customerSoNoColumn As Global.System.Data.DataColumn
        
        Private _dateClearedColumn As Global.System.Data.DataColumn
        
        Private _dateDueColumn As Global.System.Data.DataColumn
        
        Private _dateSentColumn As Global.System.Data.DataColumn
        
        Private _depositDateColumn As Global.System.Data.DataColumn
        
        Private _depositTicketIdColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _dirDepCmpnyAcctNumbColumn As Global.System.Data.DataColumn
        
        Private _dirDepCmpnyRtngNumbColumn As Global.System.Data.DataColumn
        
        Private _directDepositCheckColumn As Global.System.Data.DataColumn
        
        Private _discountAmountColumn As Global.System.Data.DataColumn
        
        Private _discountDateColumn As Global.System.Data.DataColumn
        
        Private _dropShipColumn As Global.System.Data.DataColumn
        
        Private _ecApprovalTypeColumn As Global.System.Data.DataColumn
        
        Private _eCommerceSaleColumn As Global.System.Data.DataColumn
        
        Private _electronicIdColumn As Global.System.Data.DataColumn
        
        Private _electronicPaymentColumn As Global.System.Data.DataColumn
        
        Private _fromRegisterColumn As Global.System.Data.DataColumn
        
        Private _goodThruDateColumn As Global.System.Data.DataColumn
        
        Private _guidColumn As Global.System.Data.DataColumn
        
        Private _hasPartnerColumn As Global.System.Data.DataColumn
        
        Private _internalNoteColumn As Global.System.Data.DataColumn
        
        Private _isManualPayrollCheckColumn As Global.System.Data.DataColumn
        
        Private _journalCodeColumn As Global.System.Data.DataColumn
        
        Private _journalExColumn As Global.System.Data.DataColumn
        
        Private _jrnlTypeExColumn As Global.System.Data.DataColumn
        
        Private _lastUpdateCounterColumn As Global.System.Data.DataColumn
        
        Private _memoColumn As Global.System.Data.DataColumn
        
        Private _memorizedIdColumn As Global.System.Data.DataColumn
        
        Private _memorizedRemitToIdxColumn As Global.System.Data.DataColumn
        
        Private _memorizedShipToIdxColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _noteColumn As Global.System.Data.DataColumn
        
        Private _notePrintsAfterItemColumn As Global.System.Data.DataColumn
        
        Private _numOrderLinesColumn As Global.System.Data.DataColumn
        
        Private _orderNumberColumn As Global.System.Data.DataColumn
        
        Private _otherIndexColumn As Global.System.Data.DataColumn
        
        Private _otherReceiptColumn As Global.System.Data.DataColumn
        
        Private _paidOnInvoiceColumn As Global.System.Data.DataColumn
        
        Private _paymentDateColumn As Global.System.Data.DataColumn
        
        Private _payLevel1Column As Global.System.Data.DataColumn
        
        Private _payLevel2Column As Global.System.Data.DataColumn
        
        Private _payLevel3Column As Global.System.Data.DataColumn
        
        Private _payLevel4Column As Global.System.Data.DataColumn
        
        Private _payLevel5Column As Global.System.Data.DataColumn
        
        Private _payLevel6Column As Global.System.Data.DataColumn
        
        Private _payLevel7Column As Global.System.Data.DataColumn
        
        Private _payLevel8Column As Global.System.Data.DataColumn
        
        Private _payLevel9Column As Global.System.Data.DataColumn
        
        Private _payLevel10Column As Global.System.Data.DataColumn
        
        Private _payLevel11Column As Global.System.Data.DataColumn
        
        Private _payLevel12Column As Global.System.Data.DataColumn
        
        Private _payLevel13Column As Global.System.Data.DataColumn
        
        Private _payLevel14Column As Global.System.Data.DataColumn
        
        Private _payLevel15Column As Global.System.Data.DataColumn
        
        Private _payLevel16Column As Global.System.Data.DataColumn
        
        Private _payLevel17Column As Global.System.Data.DataColumn
        
        Private _payLevel18Column As Global.System.Data.DataColumn
        
        Private _payLevel19Column As Global.System.Data.DataColumn
        
        Private _payLevel20Column As Global.System.Data.DataColumn
        
        Private _paymentMethodColumn As Global.System.Data.DataColumn
        
        Private _payMethodColumn As Global.System.Data.DataColumn
        
        Private _payPeriodEndColumn As Global.System.Data.DataColumn
        
        Private _periodColumn As Global.System.Data.DataColumn
        
        Private _postedColumn As Global.System.Data.DataColumn
        
        Private _prepaymentColumn As Global.System.Data.DataColumn
        
        Private _printBeforeInvoiceReferenceColumn As Global.System.Data.DataColumn
        
        Private _printCheckColumn As Global.System.Data.DataColumn
        
        Private _proposalAcceptedColumn As Global.System.Data.DataColumn
        
        Private _purchaseOrderNumberColumn As Global.System.Data.DataColumn
        
        Private _quoteNumberColumn As Global.System.Data.DataColumn
        
        Private _receiptDateColumn As Global.System.Data.DataColumn
        
        Private _receiptNumColumn As Global.System.Data.DataColumn
        
        Private _recurrenceIndexColumn As Global.System.Data.DataColumn
        
        Private _referenceColumn As Global.System.Data.DataColumn
        
        Private _returnAuthorizationColumn As Global.System.Data.DataColumn
        
        Private _reversedColumn As Global.System.Data.DataColumn
        
        Private _salesTaxCodeColumn As Global.System.Data.DataColumn
        
        Private _shipByDateColumn As Global.System.Data.DataColumn
        
        Private _shipDateColumn As Global.System.Data.DataColumn
        
        Private _shipIndexColumn As Global.System.Data.DataColumn
        
        Private _shipToAddress1Column As Global.System.Data.DataColumn
        
        Private _shipToAddress2Column As Global.System.Data.DataColumn
        
        Private _shipToCityColumn As Global.System.Data.DataColumn
        
        Private _shipToCountryColumn As Global.System.Data.DataColumn
        
        Private _shipToNameColumn As Global.System.Data.DataColumn
        
        Private _shipToStateColumn As Global.System.Data.DataColumn
        
        Private _shipToZipcodeColumn As Global.System.Data.DataColumn
        
        Private _shipViaColumn As Global.System.Data.DataColumn
        
        Private _stateColumn As Global.System.Data.DataColumn
        
        Private _statementNoteColumn As Global.System.Data.DataColumn
        
        Private _subindex1Column As Global.System.Data.DataColumn
        
        Private _subindex2Column As Global.System.Data.DataColumn
        
        Private _superRecordNumberColumn As Global.System.Data.DataColumn
        
        Private _tcAccountNumberColumn As Global.System.Data.DataColumn
        
        Private _tcBankRoutingNbrColumn As Global.System.Data.DataColumn
        
        Private _tcCheckNbrColumn As Global.System.Data.DataColumn
        
        Private _tcCheckTypeColumn As Global.System.Data.DataColumn
        
        Private _tcDlNumberColumn As Global.System.Data.DataColumn
        
        Private _tcDlStateColumn As Global.System.Data.DataColumn
        
        Private _tcEmailColumn As Global.System.Data.DataColumn
        
        Private _tcPhoneColumn As Global.System.Data.DataColumn
        
        Private _termsColumn As Global.System.Data.DataColumn
        
        Private _timestampColumn As Global.System.Data.DataColumn
        
        Private _timestampAtColumn As Global.System.Data.DataColumn
        
        Private _trxDateColumn As Global.System.Data.DataColumn
        
        Private _trxIsReadOnlyColumn As Global.System.Data.DataColumn
        
        Private _trxNumberColumn As Global.System.Data.DataColumn
        
        Private _trxVoidedByColumn As Global.System.Data.DataColumn
        
        Private _upsShipmentRecNumColumn As Global.System.Data.DataColumn
        
        Private _waitingOnBillColumn As Global.System.Data.DataColumn
        
        Private _weeksInPayPeriodColumn As Global.System.Data.DataColumn
        
        Private _zipcodeColumn As Global.System.Data.DataColumn
        
        Private _payMethodRecNumColumn As Global.System.Data.DataColumn
        
        Private _ccRelatedTrxColumn As Global.System.Data.DataColumn
        
        Private _ccVanReferenceColumn As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JrnlHdrRowDeleted As JrnlHdrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJrnlHdrRow(ByVal row As JrnlHdrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJrnlHdrRow( _
                    ByVal NRecord As Integer,  _
                    ByVal JournalID As Short,  _
                    ByVal MainAccountindex As Integer,  _
                    ByVal SalesRepIndex As Integer,  _
                    ByVal RecurrenceRate As Short,  _
                    ByVal IDNumber As Integer,  _
                    ByVal AccountDescription As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Amount As Double,  _
                    ByVal AmountPaid As Double,  _
                    ByVal AppName As String,  _
                    ByVal BeginningBalance As Boolean,  _
                    ByVal CCAddress1 As String,  _
                    ByVal CCAddress2 As String,  _
                    ByVal CCAmountAuthorized As Double,  _
                    ByVal CCAuthorization As String,  _
                    ByVal CCAuthStatus As Short,  _
                    ByVal CCCity As String,  _
                    ByVal CCComment As String,  _
                    ByVal CCCountry As String,  _
                    ByVal CCEncryptedCard As String,  _
                    ByVal CCExpirationDate As Date,  _
                    ByVal CCName As String,  _
                    ByVal CCState As String,  _
                    ByVal CcStoredAcctRef As String,  _
                    ByVal CCZipcode As String,  _
                    ByVal City As String,  _
                    ByVal CloseOrder As Boolean,  _
                    ByVal Country As String,  _
                    ByVal CreditCardMaskedNbr As String,  _
                    ByVal CustomerInvoiceNo As String,  _
                    ByVal CustomerSONo As String,  _
                    ByVal DateCleared As Date,  _
                    ByVal DateDue As Date,  _
                    ByVal DateSent As Date,  _
                    ByVal DepositDate As Date,  _
                    ByVal DepositTicketId As String,  _
                    ByVal Description As String,  _
                    ByVal DirDepCmpnyAcctNumb As String,  _
                    ByVal DirDepCmpnyRtngNumb As String,  _
                    ByVal DirectDepositCheck As Boolean,  _
                    ByVal DiscountAmount As Double,  _
                    ByVal DiscountDate As Date,  _
                    ByVal DropShip As Byte,  _
                    ByVal ECApprovalType As Integer,  _
                    ByVal ECommerceSale As Integer,  _
                    ByVal ElectronicID As String,  _
                    ByVal Electronicpayment As Boolean,  _
                    ByVal FromRegister As Byte,  _
                    ByVal GoodThruDate As Date,  _
                    ByVal GUID As String,  _
                    ByVal HasPartner As Boolean,  _
                    ByVal InternalNote As String,  _
                    ByVal IsManualPayrollCheck As Byte,  _
                    ByVal JournalCode As String,  _
                    ByVal JournalEx As Short,  _
                    ByVal JrnlTypeEx As Integer,  _
                    ByVal LastUpdateCounter As Integer,  _
                    ByVal Memo As String,  _
                    ByVal MemorizedID As String,  _
                    ByVal MemorizedRemitToIdx As Integer,  _
                    ByVal MemorizedShipToIdx As Integer,  _
                    ByVal Name As String,  _
                    ByVal Note As String,  _
                    ByVal NotePrintsAfterItem As Boolean,  _
                    ByVal NumOrderLines As Short,  _
                    ByVal OrderNumber As String,  _
                    ByVal OtherIndex As Integer,  _
                    ByVal OtherReceipt As Boolean,  _
                    ByVal PaidOnInvoice As Double,  _
                    ByVal PaymentDate As Date,  _
                    ByVal PayLevel1 As Double,  _
                    ByVal PayLevel2 As Double,  _
                    ByVal PayLevel3 As Double,  _
                    ByVal PayLevel4 As Double,  _
                    ByVal PayLevel5 As Double,  _
                    ByVal PayLevel6 As Double,  _
                    ByVal PayLevel7 As Double,  _
                    ByVal PayLevel8 As Double,  _
                    ByVal PayLevel9 As Double,  _
                    ByVal PayLevel10 As Double,  _
                    ByVal PayLevel11 As Double,  _
                    ByVal PayLevel12 As Double,  _
                    ByVal PayLevel13 As Double,  _
                    ByVal PayLevel14 As Double,  _
                    ByVal PayLevel15 As Double,  _
                    ByVal PayLevel16 As Double,  _
                    ByVal PayLevel17 As Double,  _
                    ByVal PayLevel18 As Double,  _
                    ByVal PayLevel19 As Double,  _
                    ByVal PayLevel20 As Double,  _
                    ByVal PaymentMethod As String,  _
                    ByVal PayMethod As Short,  _
                    ByVal PayPeriodEnd As Date,  _
                    ByVal Period As Short,  _
                    ByVal Posted As Boolean,  _
                    ByVal Prepayment As Boolean,  _
                    ByVal PrintBeforeInvoiceReference As Boolean,  _
                    ByVal PrintCheck As Boolean,  _
                    ByVal ProposalAccepted As Boolean,  _
                    ByVal PurchaseOrderNumber As String,  _
                    ByVal QuoteNumber As String,  _
                    ByVal ReceiptDate As Date,  _
                    ByVal ReceiptNum As String,  _
                    ByVal RecurrenceIndex As Integer,  _
                    ByVal Reference As String,  _
                    ByVal ReturnAuthorization As String,  _
                    ByVal Reversed As Boolean,  _
                    ByVal SalesTaxCode As String,  _
                    ByVal ShipByDate As Date,  _
                    ByVal ShipDate As Date,  _
                    ByVal ShipIndex As Integer,  _
                    ByVal ShipToAddress1 As String,  _
                    ByVal ShipToAddress2 As String,  _
                    ByVal ShipToCity As String,  _
                    ByVal ShipToCountry As String,  _
                    ByVal ShipToName As String,  _
                    ByVal ShipToState As String,  _
                    ByVal ShipToZipcode As String,  _
                    ByVal ShipVia As String,  _
                    ByVal State As String,  _
                    ByVal StatementNote As String,  _
                    ByVal Subindex1 As Byte,  _
                    ByVal Subindex2 As Byte,  _
                    ByVal SuperRecordNumber As Integer,  _
                    ByVal TC_AccountNumber As String,  _
                    ByVal TC_BankRoutingNbr As String,  _
                    ByVal TC_CheckNbr As String,  _
                    ByVal TC_CheckType As Integer,  _
                    ByVal TC_DLNumber As String,  _
                    ByVal TC_DLState As String,  _
                    ByVal TC_Email As String,  _
                    ByVal TC_Phone As String,  _
                    ByVal Terms As String,  _
                    ByVal Timestamp As String,  _
                    ByVal Timestamp_AT As String,  _
                    ByVal TrxDate As Date,  _
                    ByVal TrxIsReadOnly As Short,  _
                    ByVal TrxNumber As Integer,  _
                    ByVal TrxVoidedBy As Integer,  _
                    ByVal UPSShipmentrecNum As Integer,  _
                    ByVal WaitingOnBill As Boolean,  _
                    ByVal WeeksInPayPeriod As Short,  _
                    ByVal Zipcode As String,  _
                    ByVal PayMethodRecNum As Integer,  _
                    ByVal CCRelatedTrx As Integer,  _
                    ByVal CC_VANReference As String) As JrnlHdrRow
            Dim rowJrnlHdrRow As JrnlHdrRow = CType(Me.NewRow,JrnlHdrRow)
            Dim columnValuesArray() As Object = New Object() {NRecord, JournalID, MainAccountindex, SalesRepIndex, RecurrenceRate, IDNumber, AccountDescription, Address1, Address2, Amount, AmountPaid, AppName, BeginningBalance, CCAddress1, CCAddress2, CCAmountAuthorized, CCAuthorization, CCAuthStatus, CCCity, CCComment, CCCountry, CCEncryptedCard, CCExpirationDate, CCName, CCState, CcStoredAcctRef, CCZipcode, City, CloseOrder, Country, CreditCardMaskedNbr, CustomerInvoiceNo, CustomerSONo, DateCleared, DateDue, DateSent, DepositDate, DepositTicketId, Description, DirDepCmpnyAcctNumb, DirDepCmpnyRtngNumb, DirectDepositCheck, DiscountAmount, DiscountDate, DropShip, ECApprovalType, ECommerceSale, ElectronicID, Electronicpayment, FromRegister, GoodThruDate, GUID, HasPartner, InternalNote, IsManualPayrollCheck, JournalCode, JournalEx, JrnlTypeEx, LastUpdateCounter, Memo, MemorizedID, MemorizedRemitToIdx, MemorizedShipToIdx, Name, Note, NotePrintsAfterItem, NumOrderLines, OrderNumber, OtherIndex, OtherReceipt, PaidOnInvoice, PaymentDate, PayLevel1, PayLevel2, PayLevel3, PayLevel4, PayLevel5, PayLevel6, PayLevel7, PayLevel8, PayLevel9, PayLevel10, PayLevel11, PayLevel12, PayLevel13, PayLevel14, PayLevel15, PayLevel16, PayLevel17, PayLevel18, PayLevel19, PayLevel20, PaymentMethod, PayMethod, PayPeriodEnd, Period, Posted, Prepayment, PrintBeforeInvoiceReference, PrintCheck, ProposalAccepted, PurchaseOrderNumber, QuoteNumber, ReceiptDate, ReceiptNum, RecurrenceIndex, Reference, ReturnAuthorization, Reversed, SalesTaxCode, ShipByDate, ShipDate, ShipIndex, ShipToAddress1, ShipToAddress2, ShipToCity, ShipToCountry, ShipToName, ShipToState, ShipToZipcode, ShipVia, State, StatementNote, Subindex1, Subindex2, SuperRecordNumber, TC_AccountNumber, TC_BankRoutingNbr, TC_CheckNbr, TC_CheckType, TC_DLNumber, TC_DLState, TC_Email, TC_Phone, Terms, Timestamp, Timestamp_AT, TrxDate, TrxIsReadOnly, TrxNumber, TrxVoidedBy, UPSShipmentrecNum, WaitingOnBill, WeeksInPayPeriod, Zipcode, PayMethodRecNum, CCRelatedTrx, CC_VANReference}
            rowJrnlHdrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJrnlHdrRow)
            Return rowJrnlHdrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNRecord(ByVal NRecord As Integer) As JrnlHdrRow
            Return CType(Me.Rows.Find(New Object() {NRecord}),JrnlHdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JrnlHdrDataTable = CType(MyBase.Clone,JrnlHdrDataTable)
            cln.ApplyColumnBindings
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JrnlHdrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub ApplyColumnBindings()
            Me._nRecordColumn = MyBase.Columns(StringLookup.GetString(676543947))
            Me._journalIdColumn = MyBase.Columns(StringLookup.GetString(676533916))
            Me._mainAccountIndexColumn = MyBase.Columns(StringLookup.GetString(676543993))
            Me._salesRepIndexColumn = MyBase.Columns(StringLookup.GetString(676543968))
            Me._recurrenceRateColumn = MyBase.Columns(StringLookup.GetString(676543892))
            Me._idNumberColumn = MyBase.Columns(StringLookup.GetString(676543929))
            Me._accountDescriptionColumn = MyBase.Columns(StringLookup.GetString(676543912))
            Me._address1Column = MyBase.Columns(StringLookup.GetString(676544081))
            Me._address2Column = MyBase.Columns(StringLookup.GetString(676544064))
            Me._amountColumn = MyBase.Columns(StringLookup.GetString(676580774))
            Me._amountPaidColumn = MyBase.Columns(StringLookup.GetString(676544127))
            Me._appNameColumn = MyBase.Columns(StringLookup.GetString(676544096))
            Me._beginningBalanceColumn = MyBase.Columns(StringLookup.GetString(676544030))
            Me._ccAddress1Column = MyBase.Columns(StringLookup.GetString(676544005))
            Me._ccAddress2Column = MyBase.Columns(StringLookup.GetString(676544054))
            Me._ccAmountAuthorizedColumn = MyBase.Columns(StringLookup.GetString(676544039))
            Me._ccAuthorizationColumn = MyBase.Columns(StringLookup.GetString(676544192))
            Me._ccAuthStatusColumn = MyBase.Columns(StringLookup.GetString(676544246))
            Me._ccCityColumn = MyBase.Columns(StringLookup.GetString(676544153))
            Me._ccCommentColumn = MyBase.Columns(StringLookup.GetString(676544150))
            Me._ccCountryColumn = MyBase.Columns(StringLookup.GetString(676544134))
            Me._ccEncryptedCardColumn = MyBase.Columns(StringLookup.GetString(676544182))
            Me._ccExpirationDateColumn = MyBase.Columns(StringLookup.GetString(676544348))
            Me._ccNameColumn = MyBase.Columns(StringLookup.GetString(676544323))
            Me._ccStateColumn = MyBase.Columns(StringLookup.GetString(676544368))
            Me._ccStoredAcctRefColumn = MyBase.Columns(StringLookup.GetString(676544366))
            Me._ccZipcodeColumn = MyBase.Columns(StringLookup.GetString(676544276))
            Me._cityColumn = MyBase.Columns(StringLookup.GetString(676544260))
            Me._closeOrderColumn = MyBase.Columns(StringLookup.GetString(676544319))
            Me._countryColumn = MyBase.Columns(StringLookup.GetString(676544288))
            Me._creditCardMaskedNbrColumn = MyBase.Columns(StringLookup.GetString(676544478))
            Me._customerInvoiceNoColumn = MyBase.Columns(StringLookup.GetString(676544504))
            Me._customerSoNoColumn = MyBase.Columns(StringLookup.GetString(676544480))
            Me._dateClearedColumn = MyBase.Columns(StringLookup.GetString(676544403))
            Me._dateDueColumn = MyBase.Columns(StringLookup.GetString(676544389))
            Me._dateSentColumn = MyBase.Columns(StringLookup.GetString(676544435))
            Me._depositDateColumn = MyBase.Columns(StringLookup.GetString(676544418))
            Me._depositTicketIdColumn = MyBase.Columns(StringLookup.GetString(676540500))
            Me._descriptionColumn = MyBase.Columns(StringLookup.GetString(676540538))
            Me._dirDepCmpnyAcctNumbColumn = MyBase.Columns(StringLookup.GetString(676540524))
            Me._dirDepCmpnyRtngNumbColumn = MyBase.Columns(StringLookup.GetString(676540438))
            Me._directDepositCheckColumn = MyBase.Columns(StringLookup.GetString(676540464))
            Me._discountAmountColumn = MyBase.Columns(StringLookup.GetString(676540633))
            Me._discountDateColumn = MyBase.Columns(StringLookup.GetString(676540622))
            Me._dropShipColumn = MyBase.Columns(StringLookup.GetString(676540657))
            Me._ecApprovalTypeColumn = MyBase.Columns(StringLookup.GetString(676540640))
            Me._eCommerceSaleColumn = MyBase.Columns(StringLookup.GetString(676540565))
            Me._electronicIdColumn = MyBase.Columns(StringLookup.GetString(676540601))
            Me._electronicPaymentColumn = MyBase.Columns(StringLookup.GetString(676540588))
            Me._fromRegisterColumn = MyBase.Columns(StringLookup.GetString(676540756))
            Me._goodThruDateColumn = MyBase.Columns(StringLookup.GetString(676540743))
            Me._guidColumn = MyBase.Columns(StringLookup.GetString(676561584))
            Me._hasPartnerColumn = MyBase.Columns(StringLookup.GetString(676540778))
            Me._internalNoteColumn = MyBase.Columns(StringLookup.GetString(676540699))
            Me._isManualPayrollCheckColumn = MyBase.Columns(StringLookup.GetString(676540686))
            Me._journalCodeColumn = MyBase.Columns(StringLookup.GetString(676540713))
            Me._journalExColumn = MyBase.Columns(StringLookup.GetString(676540891))
            Me._jrnlTypeExColumn = MyBase.Columns(StringLookup.GetString(676540875))
            Me._lastUpdateCounterColumn = MyBase.Columns(StringLookup.GetString(676561737))
            Me._memoColumn = MyBase.Columns(StringLookup.GetString(676540924))
            Me._memorizedIdColumn = MyBase.Columns(StringLookup.GetString(676540919))
            Me._memorizedRemitToIdxColumn = MyBase.Columns(StringLookup.GetString(676540825))
            Me._memorizedShipToIdxColumn = MyBase.Columns(StringLookup.GetString(676540803))
            Me._nameColumn = MyBase.Columns(StringLookup.GetString(676540844))
            Me._noteColumn = MyBase.Columns(StringLookup.GetString(676540839))
            Me._notePrintsAfterItemColumn = MyBase.Columns(StringLookup.GetString(676541010))
            Me._numOrderLinesColumn = MyBase.Columns(StringLookup.GetString(676541052))
            Me._orderNumberColumn = MyBase.Columns(StringLookup.GetString(676541024))
            Me._otherIndexColumn = MyBase.Columns(StringLookup.GetString(676540946))
            Me._otherReceiptColumn = MyBase.Columns(StringLookup.GetString(676540931))
            Me._paidOnInvoiceColumn = MyBase.Columns(StringLookup.GetString(676540982))
            Me._paymentDateColumn = MyBase.Columns(StringLookup.GetString(676541146))
            Me._payLevel1Column = MyBase.Columns(StringLookup.GetString(676541132))
            Me._payLevel2Column = MyBase.Columns(StringLookup.GetString(676541180))
            Me._payLevel3Column = MyBase.Columns(StringLookup.GetString(676541164))
            Me._payLevel4Column = MyBase.Columns(StringLookup.GetString(676541084))
            Me._payLevel5Column = MyBase.Columns(StringLookup.GetString(676541068))
            Me._payLevel6Column = MyBase.Columns(StringLookup.GetString(676541116))
            Me._payLevel7Column = MyBase.Columns(StringLookup.GetString(676541100))
            Me._payLevel8Column = MyBase.Columns(StringLookup.GetString(676541276))
            Me._payLevel9Column = MyBase.Columns(StringLookup.GetString(676541260))
            Me._payLevel10Column = MyBase.Columns(StringLookup.GetString(676541308))
            Me._payLevel11Column = MyBase.Columns(StringLookup.GetString(676541293))
            Me._payLevel12Column = MyBase.Columns(StringLookup.GetString(676541214))
            Me._payLevel13Column = MyBase.Columns(StringLookup.GetString(676541199))
            Me._payLevel14Column = MyBase.Columns(StringLookup.GetString(676541232))
            Me._payLevel15Column = MyBase.Columns(StringLookup.GetString(676541217))
            Me._payLevel16Column = MyBase.Columns(StringLookup.GetString(676541394))
            Me._payLevel17Column = MyBase.Columns(StringLookup.GetString(676541379))
            Me._payLevel18Column = MyBase.Columns(StringLookup.GetString(676541428))
            Me._payLevel19Column = MyBase.Columns(StringLookup.GetString(676541413))
            Me._payLevel20Column = MyBase.Columns(StringLookup.GetString(676541334))
            Me._paymentMethodColumn = MyBase.Columns(StringLookup.GetString(676541319))
            Me._payMethodColumn = MyBase.Columns(StringLookup.GetString(676541355))
            Me._payPeriodEndColumn = MyBase.Columns(StringLookup.GetString(676541531))
            Me._periodColumn = MyBase.Columns(StringLookup.GetString(676580777))
            Me._postedColumn = MyBase.Columns(StringLookup.GetString(676541518))
            Me._prepaymentColumn = MyBase.Columns(StringLookup.GetString(676541563))
            Me._printBeforeInvoiceReferenceColumn = MyBase.Columns(StringLookup.GetString(676541548))
            Me._printCheckColumn = MyBase.Columns(StringLookup.GetString(676541454))
            Me._proposalAcceptedColumn = MyBase.Columns(StringLookup.GetString(676541503))
            Me._purchaseOrderNumberColumn = MyBase.Columns(StringLookup.GetString(676541478))
            Me._quoteNumberColumn = MyBase.Columns(StringLookup.GetString(676541632))
            Me._receiptDateColumn = MyBase.Columns(StringLookup.GetString(676541682))
            Me._receiptNumColumn = MyBase.Columns(StringLookup.GetString(676541668))
            Me._recurrenceIndexColumn = MyBase.Columns(StringLookup.GetString(676541589))
            Me._referenceColumn = MyBase.Columns(StringLookup.GetString(676541627))
            Me._returnAuthorizationColumn = MyBase.Columns(StringLookup.GetString(676541611))
            Me._reversedColumn = MyBase.Columns(StringLookup.GetString(676541781))
            Me._salesTaxCodeColumn = MyBase.Columns(StringLookup.GetString(676541764))
            Me._shipByDateColumn = MyBase.Columns(StringLookup.GetString(676541815))
            Me._shipDateColumn = MyBase.Columns(StringLookup.GetString(676541720))
            Me._shipIndexColumn = MyBase.Columns(StringLookup.GetString(676541719))
            Me._shipToAddress1Column = MyBase.Columns(StringLookup.GetString(676541703))
            Me._shipToAddress2Column = MyBase.Columns(StringLookup.GetString(676541740))
            Me._shipToCityColumn = MyBase.Columns(StringLookup.GetString(676541905))
            Me._shipToCountryColumn = MyBase.Columns(StringLookup.GetString(676541890))
            Me._shipToNameColumn = MyBase.Columns(StringLookup.GetString(676541942))
            Me._shipToStateColumn = MyBase.Columns(StringLookup.GetString(676541927))
            Me._shipToZipcodeColumn = MyBase.Columns(StringLookup.GetString(676541833))
            Me._shipViaColumn = MyBase.Columns(StringLookup.GetString(676541885))
            Me._stateColumn = MyBase.Columns(StringLookup.GetString(676541867))
            Me._statementNoteColumn = MyBase.Columns(StringLookup.GetString(676541863))
            Me._subindex1Column = MyBase.Columns(StringLookup.GetString(676542027))
            Me._subindex2Column = MyBase.Columns(StringLookup.GetString(676542075))
            Me._superRecordNumberColumn = MyBase.Columns(StringLookup.GetString(676542059))
            Me._tcAccountNumberColumn = MyBase.Columns(StringLookup.GetString(676541971))
            Me._tcBankRoutingNbrColumn = MyBase.Columns(StringLookup.GetString(676542010))
            Me._tcCheckNbrColumn = MyBase.Columns(StringLookup.GetString(676541986))
            Me._tcCheckTypeColumn = MyBase.Columns(StringLookup.GetString(676542164))
            Me._tcDlNumberColumn = MyBase.Columns(StringLookup.GetString(676542151))
            Me._tcDlStateColumn = MyBase.Columns(StringLookup.GetString(676542185))
            Me._tcEmailColumn = MyBase.Columns(StringLookup.GetString(676542106))
            Me._tcPhoneColumn = MyBase.Columns(StringLookup.GetString(676542089))
            Me._termsColumn = MyBase.Columns(StringLookup.GetString(676542136))
            Me._timestampColumn = MyBase.Columns(StringLookup.GetString(676542132))
            Me._timestampAtColumn = MyBase.Columns(StringLookup.GetString(676542116))
            Me._trxDateColumn = MyBase.Columns(StringLookup.GetString(676542295))
            Me._trxIsReadOnlyColumn = MyBase.Columns(StringLookup.GetString(676542277))
            Me._trxNumberColumn = MyBase.Columns(StringLookup.GetString(676542313))
            Me._trxVoidedByColumn = MyBase.Columns(StringLookup.GetString(676542233))
            Me._upsShipmentRecNumColumn = MyBase.Columns(StringLookup.GetString(676542219))
            Me._waitingOnBillColumn = MyBase.Columns(StringLookup.GetString(676542259))
            Me._weeksInPayPeriodColumn = MyBase.Columns(StringLookup.GetString(676542247))
            Me._zipcodeColumn = MyBase.Columns(StringLookup.GetString(676542414))
            Me._payMethodRecNumColumn = MyBase.Columns(StringLookup.GetString(676542460))
            Me._ccRelatedTrxColumn = MyBase.Columns(StringLookup.GetString(676542434))
            Me._ccVanReferenceColumn = MyBase.Columns(StringLookup.GetString(676542357))
        End Sub
        
    End Class
    
End Class
