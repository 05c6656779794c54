Option Strict Off
Option Explicit On

Partial Public Class JrnlDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlHdrDataTable
        Inherits Global.System.Data.TypedTableBase(Of JrnlHdrRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nRecordColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543947), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nRecordColumn)
            Me._journalIdColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676533916), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._journalIdColumn)
            Me._mainAccountIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543993), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mainAccountIndexColumn)
            Me._salesRepIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543968), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._salesRepIndexColumn)
            Me._recurrenceRateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543892), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recurrenceRateColumn)
            Me._idNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543929), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idNumberColumn)
            Me._accountDescriptionColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676543912), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountDescriptionColumn)
            Me._address1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544081), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._address1Column)
            Me._address2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._address2Column)
            Me._amountColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676580774), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn)
            Me._amountPaidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544127), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountPaidColumn)
            Me._appNameColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544096), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._appNameColumn)
            Me._beginningBalanceColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544030), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._beginningBalanceColumn)
            Me._ccAddress1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544005), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccAddress1Column)
            Me._ccAddress2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676544054), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccAddress2Column)
            Me._ccAmountAuthorizedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544039), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccAmountAuthorizedColumn)
            Me._ccAuthorizationColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544192), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccAuthorizationColumn)
            Me._ccAuthStatusColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544246), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccAuthStatusColumn)
            Me._ccCityColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544153), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccCityColumn)
            Me._ccCommentColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544150), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccCommentColumn)
            Me._ccCountryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544134), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccCountryColumn)
            Me._ccEncryptedCardColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544182), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccEncryptedCardColumn)
            Me._ccExpirationDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544348), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccExpirationDateColumn)
            Me._ccNameColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544323), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccNameColumn)
            Me._ccStateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccStateColumn)
            Me._ccStoredAcctRefColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544366), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccStoredAcctRefColumn)
            Me._ccZipcodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544276), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccZipcodeColumn)
            Me._cityColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544260), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cityColumn)
            Me._closeOrderColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544319), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._closeOrderColumn)
            Me._countryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544288), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._countryColumn)
            Me._creditCardMaskedNbrColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544478), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditCardMaskedNbrColumn)
            Me._customerInvoiceNoColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544504), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerInvoiceNoColumn)
            Me._customerSoNoColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544480), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerSoNoColumn)
            Me._dateClearedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544403), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateClearedColumn)
            Me._dateDueColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544389), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateDueColumn)
            Me._dateSentColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544435), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateSentColumn)
            Me._depositDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676544418), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._depositDateColumn)
            Me._depositTicketIdColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540500), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._depositTicketIdColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._dirDepCmpnyAcctNumbColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540524), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dirDepCmpnyAcctNumbColumn)
            Me._dirDepCmpnyRtngNumbColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540438), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dirDepCmpnyRtngNumbColumn)
            Me._directDepositCheckColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540464), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._directDepositCheckColumn)
            Me._discountAmountColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540633), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._discountAmountColumn)
            Me._discountDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540622), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._discountDateColumn)
            Me._dropShipColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540657), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dropShipColumn)
            Me._ecApprovalTypeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540640), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ecApprovalTypeColumn)
            Me._eCommerceSaleColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540565), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._eCommerceSaleColumn)
            Me._electronicIdColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540601), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._electronicIdColumn)
            Me._electronicPaymentColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540588), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._electronicPaymentColumn)
            Me._fromRegisterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540756), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fromRegisterColumn)
            Me._goodThruDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540743), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._goodThruDateColumn)
            Me._guidColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561584), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._guidColumn)
            Me._hasPartnerColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540778), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hasPartnerColumn)
            Me._internalNoteColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540699), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._internalNoteColumn)
            Me._isManualPayrollCheckColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540686), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isManualPayrollCheckColumn)
            Me._journalCodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540713), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._journalCodeColumn)
            Me._journalExColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540891), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._journalExColumn)
            Me._jrnlTypeExColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540875), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jrnlTypeExColumn)
            Me._lastUpdateCounterColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676561737), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lastUpdateCounterColumn)
            Me._memoColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540924), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._memoColumn)
            Me._memorizedIdColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540919), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._memorizedIdColumn)
            Me._memorizedRemitToIdxColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540825), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._memorizedRemitToIdxColumn)
            Me._memorizedShipToIdxColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540803), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._memorizedShipToIdxColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540844), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._noteColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540839), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteColumn)
            Me._notePrintsAfterItemColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541010), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notePrintsAfterItemColumn)
            Me._numOrderLinesColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541052), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numOrderLinesColumn)
            Me._orderNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541024), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._orderNumberColumn)
            Me._otherIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540946), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._otherIndexColumn)
            Me._otherReceiptColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540931), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._otherReceiptColumn)
            Me._paidOnInvoiceColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676540982), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._paidOnInvoiceColumn)
            Me._paymentDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541146), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._paymentDateColumn)
            Me._payLevel1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541132), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel1Column)
            Me._payLevel2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541180), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel2Column)
            Me._payLevel3Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541164), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel3Column)
            Me._payLevel4Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541084), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel4Column)
            Me._payLevel5Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541068), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel5Column)
            Me._payLevel6Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541116), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel6Column)
            Me._payLevel7Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541100), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel7Column)
            Me._payLevel8Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541276), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel8Column)
            Me._payLevel9Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541260), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel9Column)
            Me._payLevel10Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541308), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel10Column)
            Me._payLevel11Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541293), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel11Column)
            Me._payLevel12Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541214), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel12Column)
            Me._payLevel13Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541199), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel13Column)
            Me._payLevel14Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541232), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel14Column)
            Me._payLevel15Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541217), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel15Column)
            Me._payLevel16Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541394), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel16Column)
            Me._payLevel17Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541379), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel17Column)
            Me._payLevel18Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541428), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel18Column)
            Me._payLevel19Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541413), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel19Column)
            Me._payLevel20Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541334), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payLevel20Column)
            Me._paymentMethodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541319), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._paymentMethodColumn)
            Me._payMethodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541355), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payMethodColumn)
            Me._payPeriodEndColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541531), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payPeriodEndColumn)
            Me._periodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676580777), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._periodColumn)
            Me._postedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541518), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._postedColumn)
            Me._prepaymentColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541563), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._prepaymentColumn)
            Me._printBeforeInvoiceReferenceColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541548), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._printBeforeInvoiceReferenceColumn)
            Me._printCheckColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541454), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._printCheckColumn)
            Me._proposalAcceptedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541503), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._proposalAcceptedColumn)
            Me._purchaseOrderNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541478), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._purchaseOrderNumberColumn)
            Me._quoteNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541632), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quoteNumberColumn)
            Me._receiptDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541682), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._receiptDateColumn)
            Me._receiptNumColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541668), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._receiptNumColumn)
            Me._recurrenceIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541589), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recurrenceIndexColumn)
            Me._referenceColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541627), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._referenceColumn)
            Me._returnAuthorizationColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541611), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._returnAuthorizationColumn)
            Me._reversedColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541781), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reversedColumn)
            Me._salesTaxCodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541764), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._salesTaxCodeColumn)
            Me._shipByDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541815), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipByDateColumn)
            Me._shipDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541720), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipDateColumn)
            Me._shipIndexColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541719), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipIndexColumn)
            Me._shipToAddress1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541703), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToAddress1Column)
            Me._shipToAddress2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676541740), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToAddress2Column)
            Me._shipToCityColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541905), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToCityColumn)
            Me._shipToCountryColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541890), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToCountryColumn)
            Me._shipToNameColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541942), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToNameColumn)
            Me._shipToStateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541927), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToStateColumn)
            Me._shipToZipcodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541833), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipToZipcodeColumn)
            Me._shipViaColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541885), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shipViaColumn)
            Me._stateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541867), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stateColumn)
            Me._statementNoteColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541863), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statementNoteColumn)
            Me._subindex1Column = New Global.System.Data.DataColumn(StringLookup.GetString(676542027), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._subindex1Column)
            Me._subindex2Column = New Global.System.Data.DataColumn(StringLookup.GetString(676542075), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._subindex2Column)
            Me._superRecordNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542059), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._superRecordNumberColumn)
            Me._tcAccountNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541971), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcAccountNumberColumn)
            Me._tcBankRoutingNbrColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcBankRoutingNbrColumn)
            Me._tcCheckNbrColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676541986), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcCheckNbrColumn)
            Me._tcCheckTypeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542164), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcCheckTypeColumn)
            Me._tcDlNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542151), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcDlNumberColumn)
            Me._tcDlStateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542185), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcDlStateColumn)
            Me._tcEmailColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542106), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcEmailColumn)
            Me._tcPhoneColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542089), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tcPhoneColumn)
            Me._termsColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542136), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._termsColumn)
            Me._timestampColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542132), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._timestampColumn)
            Me._timestampAtColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542116), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._timestampAtColumn)
            Me._trxDateColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542295), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._trxDateColumn)
            Me._trxIsReadOnlyColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542277), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._trxIsReadOnlyColumn)
            Me._trxNumberColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542313), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._trxNumberColumn)
            Me._trxVoidedByColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542233), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._trxVoidedByColumn)
            Me._upsShipmentRecNumColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542219), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._upsShipmentRecNumColumn)
            Me._waitingOnBillColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542259), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waitingOnBillColumn)
            Me._weeksInPayPeriodColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542247), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._weeksInPayPeriodColumn)
            Me._zipcodeColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542414), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._zipcodeColumn)
            Me._payMethodRecNumColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542460), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payMethodRecNumColumn)
            Me._ccRelatedTrxColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542434), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccRelatedTrxColumn)
            Me._ccVanReferenceColumn = New Global.System.Data.DataColumn(StringLookup.GetString(676542357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ccVanReferenceColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringLookup.GetString(676561720), New Global.System.Data.DataColumn() {Me._nRecordColumn}, true))
            Me._nRecordColumn.AllowDBNull = false
            Me._nRecordColumn.Unique = true
            Me._accountDescriptionColumn.MaxLength = 21
            Me._address1Column.MaxLength = 50
            Me._address2Column.MaxLength = 50
            Me._appNameColumn.MaxLength = 14
            Me._ccAddress1Column.MaxLength = 50
            Me._ccAddress2Column.MaxLength = 50
            Me._ccAuthorizationColumn.MaxLength = 6
            Me._ccCityColumn.MaxLength = 20
            Me._ccCommentColumn.MaxLength = 128
            Me._ccCountryColumn.MaxLength = 15
            Me._ccEncryptedCardColumn.MaxLength = 31
            Me._ccNameColumn.MaxLength = 39
            Me._ccStateColumn.MaxLength = 2
            Me._ccStoredAcctRefColumn.MaxLength = 15
            Me._ccZipcodeColumn.MaxLength = 12
            Me._cityColumn.MaxLength = 20
            Me._countryColumn.MaxLength = 15
            Me._creditCardMaskedNbrColumn.MaxLength = 31
            Me._customerInvoiceNoColumn.MaxLength = 20
            Me._customerSoNoColumn.MaxLength = 20
            Me._depositTicketIdColumn.MaxLength = 20
            Me._descriptionColumn.MaxLength = 30
            Me._dirDepCmpnyAcctNumbColumn.MaxLength = 48
            Me._dirDepCmpnyRtngNumbColumn.MaxLength = 24
            Me._electronicIdColumn.MaxLength = 10
            Me._guidColumn.MaxLength = 39
            Me._internalNoteColumn.MaxLength = 2000
            Me._journalCodeColumn.MaxLength = 1
            Me._memoColumn.MaxLength = 30
            Me._memorizedIdColumn.MaxLength = 200
            Me._nameColumn.MaxLength = 39
            Me._noteColumn.MaxLength = 2000
            Me._orderNumberColumn.MaxLength = 20
            Me._paymentMethodColumn.MaxLength = 20
            Me._purchaseOrderNumberColumn.MaxLength = 20
            Me._quoteNumberColumn.MaxLength = 20
            Me._receiptNumColumn.MaxLength = 20
            Me._referenceColumn.MaxLength = 20
            Me._returnAuthorizationColumn.MaxLength = 20
            Me._salesTaxCodeColumn.MaxLength = 8
            Me._shipToAddress1Column.MaxLength = 50
            Me._shipToAddress2Column.MaxLength = 50
            Me._shipToCityColumn.MaxLength = 20
            Me._shipToCountryColumn.MaxLength = 15
            Me._shipToNameColumn.MaxLength = 39
            Me._shipToStateColumn.MaxLength = 2
            Me._shipToZipcodeColumn.MaxLength = 12
            Me._shipViaColumn.MaxLength = 20
            Me._stateColumn.MaxLength = 2
            Me._statementNoteColumn.MaxLength = 160
            Me._tcAccountNumberColumn.MaxLength = 30
            Me._tcBankRoutingNbrColumn.MaxLength = 9
            Me._tcCheckNbrColumn.MaxLength = 21
            Me._tcDlNumberColumn.MaxLength = 33
            Me._tcDlStateColumn.MaxLength = 2
            Me._tcEmailColumn.MaxLength = 64
            Me._tcPhoneColumn.MaxLength = 20
            Me._termsColumn.MaxLength = 39
            Me._timestampColumn.MaxLength = 30
            Me._timestampAtColumn.MaxLength = 50
            Me._zipcodeColumn.MaxLength = 12
            Me._ccVanReferenceColumn.MaxLength = 17
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJrnlHdrRow() As JrnlHdrRow
            Return CType(Me.NewRow,JrnlHdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JrnlHdrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JrnlHdrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JrnlHdrRowChanged(Me, New JrnlHdrRowChangeEvent(CType(e.Row,JrnlHdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JrnlHdrRowChanging(Me, New JrnlHdrRowChangeEvent(CType(e.Row,JrnlHdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JrnlHdrRowDeleted(Me, New JrnlHdrRowChangeEvent(CType(e.Row,JrnlHdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JrnlHdrRowDeleting(Me, New JrnlHdrRowChangeEvent(CType(e.Row,JrnlHdrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJrnlHdrRow(ByVal row As JrnlHdrRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
