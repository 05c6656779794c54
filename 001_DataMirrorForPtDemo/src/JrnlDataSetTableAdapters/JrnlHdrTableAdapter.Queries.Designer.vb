Option Strict Off
Option Explicit On

Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlHdrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal JournalID As Global.System.Nullable(Of Short),  _
                    ByVal MainAccountindex As Global.System.Nullable(Of Integer),  _
                    ByVal SalesRepIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RecurrenceRate As Global.System.Nullable(Of Short),  _
                    ByVal IDNumber As Global.System.Nullable(Of Integer),  _
                    ByVal AccountDescription As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Double),  _
                    ByVal AmountPaid As Global.System.Nullable(Of Double),  _
                    ByVal AppName As String,  _
                    ByVal BeginningBalance As Global.System.Nullable(Of Boolean),  _
                    ByVal CCAddress1 As String,  _
                    ByVal CCAddress2 As String,  _
                    ByVal CCAmountAuthorized As Global.System.Nullable(Of Double),  _
                    ByVal CCAuthorization As String,  _
                    ByVal CCAuthStatus As Global.System.Nullable(Of Short),  _
                    ByVal CCCity As String,  _
                    ByVal CCComment As String,  _
                    ByVal CCCountry As String,  _
                    ByVal CCEncryptedCard As String,  _
                    ByVal CCExpirationDate As Global.System.Nullable(Of Date),  _
                    ByVal CCName As String,  _
                    ByVal CCState As String,  _
                    ByVal CcStoredAcctRef As String,  _
                    ByVal CCZipcode As String,  _
                    ByVal City As String,  _
                    ByVal CloseOrder As Global.System.Nullable(Of Boolean),  _
                    ByVal Country As String,  _
                    ByVal CreditCardMaskedNbr As String,  _
                    ByVal CustomerInvoiceNo As String,  _
                    ByVal CustomerSONo As String,  _
                    ByVal DateCleared As Global.System.Nullable(Of Date),  _
                    ByVal DateDue As Global.System.Nullable(Of Date),  _
                    ByVal DateSent As Global.System.Nullable(Of Date),  _
                    ByVal DepositDate As Global.System.Nullable(Of Date),  _
                    ByVal DepositTicketId As String,  _
                    ByVal Description As String,  _
                    ByVal DirDepCmpnyAcctNumb As String,  _
                    ByVal DirDepCmpnyRtngNumb As String,  _
                    ByVal DirectDepositCheck As Global.System.Nullable(Of Boolean),  _
                    ByVal DiscountAmount As Global.System.Nullable(Of Double),  _
                    ByVal DiscountDate As Global.System.Nullable(Of Date),  _
                    ByVal DropShip As Global.System.Nullable(Of Byte),  _
                    ByVal ECApprovalType As Global.System.Nullable(Of Integer),  _
                    ByVal ECommerceSale As Global.System.Nullable(Of Integer),  _
                    ByVal ElectronicID As String,  _
                    ByVal Electronicpayment As Global.System.Nullable(Of Boolean),  _
                    ByVal FromRegister As Global.System.Nullable(Of Byte),  _
                    ByVal GoodThruDate As Global.System.Nullable(Of Date),  _
                    ByVal GUID As String,  _
                    ByVal HasPartner As Global.System.Nullable(Of Boolean),  _
                    ByVal InternalNote As String,  _
                    ByVal IsManualPayrollCheck As Global.System.Nullable(Of Byte),  _
                    ByVal JournalCode As String,  _
                    ByVal JournalEx As Global.System.Nullable(Of Short),  _
                    ByVal JrnlTypeEx As Global.System.Nullable(Of Integer),  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Memo As String,  _
                    ByVal MemorizedID As String,  _
                    ByVal MemorizedRemitToIdx As Global.System.Nullable(Of Integer),  _
                    ByVal MemorizedShipToIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Name As String,  _
                    ByVal Note As String,  _
                    ByVal NotePrintsAfterItem As Global.System.Nullable(Of Boolean),  _
                    ByVal NumOrderLines As Global.System.Nullable(Of Short),  _
                    ByVal OrderNumber As String,  _
                    ByVal OtherIndex As Global.System.Nullable(Of Integer),  _
                    ByVal OtherReceipt As Global.System.Nullable(Of Boolean),  _
                    ByVal PaidOnInvoice As Global.System.Nullable(Of Double),  _
                    ByVal PaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal PayLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal PaymentMethod As String,  _
                    ByVal PayMethod As Global.System.Nullable(Of Short),  _
                    ByVal PayPeriodEnd As Global.System.Nullable(Of Date),  _
                    ByVal Period As Global.System.Nullable(Of Short),  _
                    ByVal Posted As Global.System.Nullable(Of Boolean),  _
                    ByVal Prepayment As Global.System.Nullable(Of Boolean),  _
                    ByVal PrintBeforeInvoiceReference As Global.System.Nullable(Of Boolean),  _
                    ByVal PrintCheck As Global.System.Nullable(Of Boolean),  _
                    ByVal ProposalAccepted As Global.System.Nullable(Of Boolean),  _
                    ByVal PurchaseOrderNumber As String,  _
                    ByVal QuoteNumber As String,  _
                    ByVal ReceiptDate As Global.System.Nullable(Of Date),  _
                    ByVal ReceiptNum As String,  _
                    ByVal RecurrenceIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Reference As String,  _
                    ByVal ReturnAuthorization As String,  _
                    ByVal Reversed As Global.System.Nullable(Of Boolean),  _
                    ByVal SalesTaxCode As String,  _
                    ByVal ShipByDate As Global.System.Nullable(Of Date),  _
                    ByVal ShipDate As Global.System.Nullable(Of Date),  _
                    ByVal ShipIndex As Global.System.Nullable(Of Integer),  _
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
                    ByVal Subindex1 As Global.System.Nullable(Of Byte),  _
                    ByVal Subindex2 As Global.System.Nullable(Of Byte),  _
                    ByVal SuperRecordNumber As Global.System.Nullable(Of Integer),  _
                    ByVal TC_AccountNumber As String,  _
                    ByVal TC_BankRoutingNbr As String,  _
                    ByVal TC_CheckNbr As String,  _
                    ByVal TC_CheckType As Global.System.Nullable(Of Integer),  _
                    ByVal TC_DLNumber As String,  _
                    ByVal TC_DLState As String,  _
                    ByVal TC_Email As String,  _
                    ByVal TC_Phone As String,  _
                    ByVal Terms As String,  _
                    ByVal Timestamp As String,  _
                    ByVal Timestamp_AT As String,  _
                    ByVal TrxDate As Global.System.Nullable(Of Date),  _
                    ByVal TrxIsReadOnly As Global.System.Nullable(Of Short),  _
                    ByVal TrxNumber As Global.System.Nullable(Of Integer),  _
                    ByVal TrxVoidedBy As Global.System.Nullable(Of Integer),  _
                    ByVal UPSShipmentrecNum As Global.System.Nullable(Of Integer),  _
                    ByVal WaitingOnBill As Global.System.Nullable(Of Boolean),  _
                    ByVal WeeksInPayPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Zipcode As String,  _
                    ByVal PayMethodRecNum As Global.System.Nullable(Of Integer),  _
                    ByVal CCRelatedTrx As Global.System.Nullable(Of Integer),  _
                    ByVal CC_VANReference As String,  _
                    ByVal Original_NRecord As Integer,  _
                    ByVal Original_JournalID As Global.System.Nullable(Of Short),  _
                    ByVal Original_MainAccountindex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SalesRepIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RecurrenceRate As Global.System.Nullable(Of Short),  _
                    ByVal Original_IDNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AccountDescription As String,  _
                    ByVal Original_Address1 As String,  _
                    ByVal Original_Address2 As String,  _
                    ByVal Original_Amount As Global.System.Nullable(Of Double),  _
                    ByVal Original_AmountPaid As Global.System.Nullable(Of Double),  _
                    ByVal Original_AppName As String,  _
                    ByVal Original_BeginningBalance As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CCAddress1 As String,  _
                    ByVal Original_CCAddress2 As String,  _
                    ByVal Original_CCAmountAuthorized As Global.System.Nullable(Of Double),  _
                    ByVal Original_CCAuthorization As String,  _
                    ByVal Original_CCAuthStatus As Global.System.Nullable(Of Short),  _
                    ByVal Original_CCCity As String,  _
                    ByVal Original_CCComment As String,  _
                    ByVal Original_CCCountry As String,  _
                    ByVal Original_CCEncryptedCard As String,  _
                    ByVal Original_CCExpirationDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_CCName As String,  _
                    ByVal Original_CCState As String,  _
                    ByVal Original_CcStoredAcctRef As String,  _
                    ByVal Original_CCZipcode As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_CloseOrder As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Country As String,  _
                    ByVal Original_CreditCardMaskedNbr As String,  _
                    ByVal Original_CustomerInvoiceNo As String,  _
                    ByVal Original_CustomerSONo As String,  _
                    ByVal Original_DateCleared As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateDue As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateSent As Global.System.Nullable(Of Date),  _
                    ByVal Original_DepositDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DepositTicketId As String,  _
                    ByVal Original_Description As String,  _
                    ByVal Original_DirDepCmpnyAcctNumb As String,  _
                    ByVal Original_DirDepCmpnyRtngNumb As String,  _
                    ByVal Original_DirectDepositCheck As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DiscountAmount As Global.System.Nullable(Of Double),  _
                    ByVal Original_DiscountDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DropShip As Global.System.Nullable(Of Byte),  _
                    ByVal Original_ECApprovalType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ECommerceSale As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ElectronicID As String,  _
                    ByVal Original_Electronicpayment As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FromRegister As Global.System.Nullable(Of Byte),  _
                    ByVal Original_GoodThruDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_HasPartner As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_InternalNote As String,  _
                    ByVal Original_IsManualPayrollCheck As Global.System.Nullable(Of Byte),  _
                    ByVal Original_JournalCode As String,  _
                    ByVal Original_JournalEx As Global.System.Nullable(Of Short),  _
                    ByVal Original_JrnlTypeEx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Memo As String,  _
                    ByVal Original_MemorizedID As String,  _
                    ByVal Original_MemorizedRemitToIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MemorizedShipToIdx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Note As String,  _
                    ByVal Original_NotePrintsAfterItem As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_NumOrderLines As Global.System.Nullable(Of Short),  _
                    ByVal Original_OrderNumber As String,  _
                    ByVal Original_OtherIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OtherReceipt As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PaidOnInvoice As Global.System.Nullable(Of Double),  _
                    ByVal Original_PaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PayLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PaymentMethod As String,  _
                    ByVal Original_PayMethod As Global.System.Nullable(Of Short),  _
                    ByVal Original_PayPeriodEnd As Global.System.Nullable(Of Date),  _
                    ByVal Original_Period As Global.System.Nullable(Of Short),  _
                    ByVal Original_Posted As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Prepayment As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PrintBeforeInvoiceReference As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PrintCheck As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ProposalAccepted As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PurchaseOrderNumber As String,  _
                    ByVal Original_QuoteNumber As String,  _
                    ByVal Original_ReceiptDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ReceiptNum As String,  _
                    ByVal Original_RecurrenceIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Reference As String,  _
                    ByVal Original_ReturnAuthorization As String,  _
                    ByVal Original_Reversed As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SalesTaxCode As String,  _
                    ByVal Original_ShipByDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ShipDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ShipIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ShipToAddress1 As String,  _
                    ByVal Original_ShipToAddress2 As String,  _
                    ByVal Original_ShipToCity As String,  _
                    ByVal Original_ShipToCountry As String,  _
                    ByVal Original_ShipToName As String,  _
                    ByVal Original_ShipToState As String,  _
                    ByVal Original_ShipToZipcode As String,  _
                    ByVal Original_ShipVia As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_StatementNote As String,  _
                    ByVal Original_Subindex1 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Subindex2 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_SuperRecordNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TC_AccountNumber As String,  _
                    ByVal Original_TC_BankRoutingNbr As String,  _
                    ByVal Original_TC_CheckNbr As String,  _
                    ByVal Original_TC_CheckType As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TC_DLNumber As String,  _
                    ByVal Original_TC_DLState As String,  _
                    ByVal Original_TC_Email As String,  _
                    ByVal Original_TC_Phone As String,  _
                    ByVal Original_Terms As String,  _
                    ByVal Original_Timestamp As String,  _
                    ByVal Original_Timestamp_AT As String,  _
                    ByVal Original_TrxDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_TrxIsReadOnly As Global.System.Nullable(Of Short),  _
                    ByVal Original_TrxNumber As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TrxVoidedBy As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UPSShipmentrecNum As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WaitingOnBill As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_WeeksInPayPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_Zipcode As String,  _
                    ByVal Original_PayMethodRecNum As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CCRelatedTrx As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CC_VANReference As String) As Integer
            Return Me.Update(Original_NRecord, JournalID, MainAccountindex, SalesRepIndex, RecurrenceRate, IDNumber, AccountDescription, Address1, Address2, Amount, AmountPaid, AppName, BeginningBalance, CCAddress1, CCAddress2, CCAmountAuthorized, CCAuthorization, CCAuthStatus, CCCity, CCComment, CCCountry, CCEncryptedCard, CCExpirationDate, CCName, CCState, CcStoredAcctRef, CCZipcode, City, CloseOrder, Country, CreditCardMaskedNbr, CustomerInvoiceNo, CustomerSONo, DateCleared, DateDue, DateSent, DepositDate, DepositTicketId, Description, DirDepCmpnyAcctNumb, DirDepCmpnyRtngNumb, DirectDepositCheck, DiscountAmount, DiscountDate, DropShip, ECApprovalType, ECommerceSale, ElectronicID, Electronicpayment, FromRegister, GoodThruDate, GUID, HasPartner, InternalNote, IsManualPayrollCheck, JournalCode, JournalEx, JrnlTypeEx, LastUpdateCounter, Memo, MemorizedID, MemorizedRemitToIdx, MemorizedShipToIdx, Name, Note, NotePrintsAfterItem, NumOrderLines, OrderNumber, OtherIndex, OtherReceipt, PaidOnInvoice, PaymentDate, PayLevel1, PayLevel2, PayLevel3, PayLevel4, PayLevel5, PayLevel6, PayLevel7, PayLevel8, PayLevel9, PayLevel10, PayLevel11, PayLevel12, PayLevel13, PayLevel14, PayLevel15, PayLevel16, PayLevel17, PayLevel18, PayLevel19, PayLevel20, PaymentMethod, PayMethod, PayPeriodEnd, Period, Posted, Prepayment, PrintBeforeInvoiceReference, PrintCheck, ProposalAccepted, PurchaseOrderNumber, QuoteNumber, ReceiptDate, ReceiptNum, RecurrenceIndex, Reference, ReturnAuthorization, Reversed, SalesTaxCode, ShipByDate, ShipDate, ShipIndex, ShipToAddress1, ShipToAddress2, ShipToCity, ShipToCountry, ShipToName, ShipToState, ShipToZipcode, ShipVia, State, StatementNote, Subindex1, Subindex2, SuperRecordNumber, TC_AccountNumber, TC_BankRoutingNbr, TC_CheckNbr, TC_CheckType, TC_DLNumber, TC_DLState, TC_Email, TC_Phone, Terms, Timestamp, Timestamp_AT, TrxDate, TrxIsReadOnly, TrxNumber, TrxVoidedBy, UPSShipmentrecNum, WaitingOnBill, WeeksInPayPeriod, Zipcode, PayMethodRecNum, CCRelatedTrx, CC_VANReference, Original_NRecord, Original_JournalID, Original_MainAccountindex, Original_SalesRepIndex, Original_RecurrenceRate, Original_IDNumber, Original_AccountDescription, Original_Address1, Original_Address2, Original_Amount, Original_AmountPaid, Original_AppName, Original_BeginningBalance, Original_CCAddress1, Original_CCAddress2, Original_CCAmountAuthorized, Original_CCAuthorization, Original_CCAuthStatus, Original_CCCity, Original_CCComment, Original_CCCountry, Original_CCEncryptedCard, Original_CCExpirationDate, Original_CCName, Original_CCState, Original_CcStoredAcctRef, Original_CCZipcode, Original_City, Original_CloseOrder, Original_Country, Original_CreditCardMaskedNbr, Original_CustomerInvoiceNo, Original_CustomerSONo, Original_DateCleared, Original_DateDue, Original_DateSent, Original_DepositDate, Original_DepositTicketId, Original_Description, Original_DirDepCmpnyAcctNumb, Original_DirDepCmpnyRtngNumb, Original_DirectDepositCheck, Original_DiscountAmount, Original_DiscountDate, Original_DropShip, Original_ECApprovalType, Original_ECommerceSale, Original_ElectronicID, Original_Electronicpayment, Original_FromRegister, Original_GoodThruDate, Original_GUID, Original_HasPartner, Original_InternalNote, Original_IsManualPayrollCheck, Original_JournalCode, Original_JournalEx, Original_JrnlTypeEx, Original_LastUpdateCounter, Original_Memo, Original_MemorizedID, Original_MemorizedRemitToIdx, Original_MemorizedShipToIdx, Original_Name, Original_Note, Original_NotePrintsAfterItem, Original_NumOrderLines, Original_OrderNumber, Original_OtherIndex, Original_OtherReceipt, Original_PaidOnInvoice, Original_PaymentDate, Original_PayLevel1, Original_PayLevel2, Original_PayLevel3, Original_PayLevel4, Original_PayLevel5, Original_PayLevel6, Original_PayLevel7, Original_PayLevel8, Original_PayLevel9, Original_PayLevel10, Original_PayLevel11, Original_PayLevel12, Original_PayLevel13, Original_PayLevel14, Original_PayLevel15, Original_PayLevel16, Original_PayLevel17, Original_PayLevel18, Original_PayLevel19, Original_PayLevel20, Original_PaymentMethod, Original_PayMethod, Original_PayPeriodEnd, Original_Period, Original_Posted, Original_Prepayment, Original_PrintBeforeInvoiceReference, Original_PrintCheck, Original_ProposalAccepted, Original_PurchaseOrderNumber, Original_QuoteNumber, Original_ReceiptDate, Original_ReceiptNum, Original_RecurrenceIndex, Original_Reference, Original_ReturnAuthorization, Original_Reversed, Original_SalesTaxCode, Original_ShipByDate, Original_ShipDate, Original_ShipIndex, Original_ShipToAddress1, Original_ShipToAddress2, Original_ShipToCity, Original_ShipToCountry, Original_ShipToName, Original_ShipToState, Original_ShipToZipcode, Original_ShipVia, Original_State, Original_StatementNote, Original_Subindex1, Original_Subindex2, Original_SuperRecordNumber, Original_TC_AccountNumber, Original_TC_BankRoutingNbr, Original_TC_CheckNbr, Original_TC_CheckType, Original_TC_DLNumber, Original_TC_DLState, Original_TC_Email, Original_TC_Phone, Original_Terms, Original_Timestamp, Original_Timestamp_AT, Original_TrxDate, Original_TrxIsReadOnly, Original_TrxNumber, Original_TrxVoidedBy, Original_UPSShipmentrecNum, Original_WaitingOnBill, Original_WeeksInPayPeriod, Original_Zipcode, Original_PayMethodRecNum, Original_CCRelatedTrx, Original_CC_VANReference)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ClearJrnlHdr() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteJrnlHdrByNRecord(ByVal NRecord As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (NRecord.HasValue = true) Then
                command.Parameters(1).Value = CType(NRecord.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SetLastAT_TS4NRecs() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
