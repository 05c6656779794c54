Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlHdrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal NRecord As Integer,  _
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
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(NRecord,Integer)
            If (JournalID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(JournalID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (MainAccountindex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MainAccountindex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SalesRepIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SalesRepIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RecurrenceRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RecurrenceRate.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IDNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IDNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AccountDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AccountDescription,String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Address2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Amount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AmountPaid.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (AppName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AppName,String)
            End If
            If (BeginningBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BeginningBalance.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CCAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CCAddress1,String)
            End If
            If (CCAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CCAddress2,String)
            End If
            If (CCAmountAuthorized.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CCAmountAuthorized.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CCAuthorization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CCAuthorization,String)
            End If
            If (CCAuthStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CCAuthStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CCCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CCCity,String)
            End If
            If (CCComment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CCComment,String)
            End If
            If (CCCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CCCountry,String)
            End If
            If (CCEncryptedCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CCEncryptedCard,String)
            End If
            If (CCExpirationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CCExpirationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CCName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CCName,String)
            End If
            If (CCState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CCState,String)
            End If
            If (CcStoredAcctRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CcStoredAcctRef,String)
            End If
            If (CCZipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CCZipcode,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(City,String)
            End If
            If (CloseOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CloseOrder.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Country,String)
            End If
            If (CreditCardMaskedNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CreditCardMaskedNbr,String)
            End If
            If (CustomerInvoiceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CustomerInvoiceNo,String)
            End If
            If (CustomerSONo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CustomerSONo,String)
            End If
            If (DateCleared.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DateCleared.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DateDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DateDue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DateSent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DateSent.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DepositDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DepositDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DepositTicketId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DepositTicketId,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Description,String)
            End If
            If (DirDepCmpnyAcctNumb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DirDepCmpnyAcctNumb,String)
            End If
            If (DirDepCmpnyRtngNumb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DirDepCmpnyRtngNumb,String)
            End If
            If (DirectDepositCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DirectDepositCheck.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DiscountAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DiscountAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiscountDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DiscountDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DropShip.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ECApprovalType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ECApprovalType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ECommerceSale.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ECommerceSale.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ElectronicID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ElectronicID,String)
            End If
            If (Electronicpayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Electronicpayment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FromRegister.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(FromRegister.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (GoodThruDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(GoodThruDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(GUID,String)
            End If
            If (HasPartner.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(HasPartner.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (InternalNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(InternalNote,String)
            End If
            If (IsManualPayrollCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(IsManualPayrollCheck.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (JournalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(JournalCode,String)
            End If
            If (JournalEx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(JournalEx.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (JrnlTypeEx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(JrnlTypeEx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Memo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Memo,String)
            End If
            If (MemorizedID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(MemorizedID,String)
            End If
            If (MemorizedRemitToIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(MemorizedRemitToIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (MemorizedShipToIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(MemorizedShipToIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Name,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Note,String)
            End If
            If (NotePrintsAfterItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(NotePrintsAfterItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (NumOrderLines.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(NumOrderLines.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OrderNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(OrderNumber,String)
            End If
            If (OtherIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(OtherIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (OtherReceipt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(OtherReceipt.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PaidOnInvoice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PaidOnInvoice.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PayLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PayLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PayLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PayLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PayLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PayLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PayLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(PayLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PayLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PayLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (PayLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(PayLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PayLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(PayLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PayLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PayLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PayLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PayLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PayLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PayLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PayLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PayLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PayLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(PayLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PayLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(PayLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PayLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(PayLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PayLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(PayLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PayLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PayLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PayLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(PayLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PayLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(PayLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PayLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(PayLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PayLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(PayLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PaymentMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PaymentMethod,String)
            End If
            If (PayMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(PayMethod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PayPeriodEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PayPeriodEnd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Period.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Period.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Posted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Posted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Prepayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Prepayment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (PrintBeforeInvoiceReference.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PrintBeforeInvoiceReference.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PrintCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PrintCheck.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (ProposalAccepted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(ProposalAccepted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (PurchaseOrderNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(PurchaseOrderNumber,String)
            End If
            If (QuoteNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(QuoteNumber,String)
            End If
            If (ReceiptDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ReceiptDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (ReceiptNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(ReceiptNum,String)
            End If
            If (RecurrenceIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(RecurrenceIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Reference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Reference,String)
            End If
            If (ReturnAuthorization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(ReturnAuthorization,String)
            End If
            If (Reversed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Reversed.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (SalesTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(SalesTaxCode,String)
            End If
            If (ShipByDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(ShipByDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (ShipDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(ShipDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ShipIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(ShipIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ShipToAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(ShipToAddress1,String)
            End If
            If (ShipToAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(ShipToAddress2,String)
            End If
            If (ShipToCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(ShipToCity,String)
            End If
            If (ShipToCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(ShipToCountry,String)
            End If
            If (ShipToName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(ShipToName,String)
            End If
            If (ShipToState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(ShipToState,String)
            End If
            If (ShipToZipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(ShipToZipcode,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(ShipVia,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(State,String)
            End If
            If (StatementNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(StatementNote,String)
            End If
            If (Subindex1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Subindex1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Subindex2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Subindex2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (SuperRecordNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(SuperRecordNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (TC_AccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(TC_AccountNumber,String)
            End If
            If (TC_BankRoutingNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(TC_BankRoutingNbr,String)
            End If
            If (TC_CheckNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(TC_CheckNbr,String)
            End If
            If (TC_CheckType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(TC_CheckType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (TC_DLNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(TC_DLNumber,String)
            End If
            If (TC_DLState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(TC_DLState,String)
            End If
            If (TC_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(TC_Email,String)
            End If
            If (TC_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(TC_Phone,String)
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Terms,String)
            End If
            If (Timestamp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Timestamp,String)
            End If
            If (Timestamp_AT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Timestamp_AT,String)
            End If
            If (TrxDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(TrxDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (TrxIsReadOnly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(TrxIsReadOnly.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (TrxNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(TrxNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (TrxVoidedBy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(TrxVoidedBy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (UPSShipmentrecNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(UPSShipmentrecNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (WaitingOnBill.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(WaitingOnBill.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (WeeksInPayPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(WeeksInPayPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Zipcode,String)
            End If
            If (PayMethodRecNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(PayMethodRecNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (CCRelatedTrx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(CCRelatedTrx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (CC_VANReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(CC_VANReference,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_NRecord,Integer)
            If (Original_JournalID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_JournalID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_MainAccountindex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_MainAccountindex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_SalesRepIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SalesRepIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_RecurrenceRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_RecurrenceRate.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_IDNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_IDNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_AccountDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_AccountDescription,String)
            End If
            If (Original_Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Address1,String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Address2,String)
            End If
            If (Original_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Amount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_AmountPaid.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_AppName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_AppName,String)
            End If
            If (Original_BeginningBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_BeginningBalance.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_CCAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_CCAddress1,String)
            End If
            If (Original_CCAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_CCAddress2,String)
            End If
            If (Original_CCAmountAuthorized.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_CCAmountAuthorized.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_CCAuthorization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_CCAuthorization,String)
            End If
            If (Original_CCAuthStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_CCAuthStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_CCCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_CCCity,String)
            End If
            If (Original_CCComment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_CCComment,String)
            End If
            If (Original_CCCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_CCCountry,String)
            End If
            If (Original_CCEncryptedCard Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_CCEncryptedCard,String)
            End If
            If (Original_CCExpirationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_CCExpirationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_CCName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_CCName,String)
            End If
            If (Original_CCState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_CCState,String)
            End If
            If (Original_CcStoredAcctRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_CcStoredAcctRef,String)
            End If
            If (Original_CCZipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_CCZipcode,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_City,String)
            End If
            If (Original_CloseOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_CloseOrder.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Country,String)
            End If
            If (Original_CreditCardMaskedNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_CreditCardMaskedNbr,String)
            End If
            If (Original_CustomerInvoiceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_CustomerInvoiceNo,String)
            End If
            If (Original_CustomerSONo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_CustomerSONo,String)
            End If
            If (Original_DateCleared.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_DateCleared.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_DateDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_DateDue.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_DateSent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_DateSent.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_DepositDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositTicketId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_DepositTicketId,String)
            End If
            If (Original_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Description,String)
            End If
            If (Original_DirDepCmpnyAcctNumb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_DirDepCmpnyAcctNumb,String)
            End If
            If (Original_DirDepCmpnyRtngNumb Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_DirDepCmpnyRtngNumb,String)
            End If
            If (Original_DirectDepositCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_DirectDepositCheck.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_DiscountAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_DiscountDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_DropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_DropShip.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_ECApprovalType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_ECApprovalType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_ECommerceSale.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_ECommerceSale.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_ElectronicID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_ElectronicID,String)
            End If
            If (Original_Electronicpayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Electronicpayment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_FromRegister.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_FromRegister.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_GoodThruDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_GoodThruDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_GUID,String)
            End If
            If (Original_HasPartner.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_HasPartner.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_InternalNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_InternalNote,String)
            End If
            If (Original_IsManualPayrollCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_IsManualPayrollCheck.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_JournalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_JournalCode,String)
            End If
            If (Original_JournalEx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_JournalEx.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_JrnlTypeEx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_JrnlTypeEx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_Memo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_Memo,String)
            End If
            If (Original_MemorizedID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_MemorizedID,String)
            End If
            If (Original_MemorizedRemitToIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_MemorizedRemitToIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_MemorizedShipToIdx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_MemorizedShipToIdx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_Name,String)
            End If
            If (Original_Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_Note,String)
            End If
            If (Original_NotePrintsAfterItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_NotePrintsAfterItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_NumOrderLines.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_NumOrderLines.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_OrderNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_OrderNumber,String)
            End If
            If (Original_OtherIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_OtherIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherReceipt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_OtherReceipt.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_PaidOnInvoice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_PaidOnInvoice.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_PaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_PaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_PayLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_PayLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_PayLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_PayLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_PayLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_PayLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_PayLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_PayLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_PayLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_PayLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_PayLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_PayLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_PayLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_PayLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_PayLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_PayLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_PayLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_PayLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_PayLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_PayLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_PaymentMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_PaymentMethod,String)
            End If
            If (Original_PayMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_PayMethod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_PayPeriodEnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_PayPeriodEnd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_Period.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_Period.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_Posted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_Posted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_Prepayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_Prepayment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_PrintBeforeInvoiceReference.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_PrintBeforeInvoiceReference.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_PrintCheck.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_PrintCheck.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_ProposalAccepted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_ProposalAccepted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_PurchaseOrderNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_PurchaseOrderNumber,String)
            End If
            If (Original_QuoteNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_QuoteNumber,String)
            End If
            If (Original_ReceiptDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_ReceiptDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_ReceiptNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_ReceiptNum,String)
            End If
            If (Original_RecurrenceIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_RecurrenceIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_Reference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_Reference,String)
            End If
            If (Original_ReturnAuthorization Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_ReturnAuthorization,String)
            End If
            If (Original_Reversed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_Reversed.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_SalesTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_SalesTaxCode,String)
            End If
            If (Original_ShipByDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_ShipByDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_ShipDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_ShipDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_ShipIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_ShipIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_ShipToAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_ShipToAddress1,String)
            End If
            If (Original_ShipToAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_ShipToAddress2,String)
            End If
            If (Original_ShipToCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_ShipToCity,String)
            End If
            If (Original_ShipToCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_ShipToCountry,String)
            End If
            If (Original_ShipToName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_ShipToName,String)
            End If
            If (Original_ShipToState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_ShipToState,String)
            End If
            If (Original_ShipToZipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_ShipToZipcode,String)
            End If
            If (Original_ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_ShipVia,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_State,String)
            End If
            If (Original_StatementNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_StatementNote,String)
            End If
            If (Original_Subindex1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_Subindex1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            End If
            If (Original_Subindex2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_Subindex2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = Global.System.DBNull.Value
            End If
            If (Original_SuperRecordNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_SuperRecordNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            End If
            If (Original_TC_AccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_TC_AccountNumber,String)
            End If
            If (Original_TC_BankRoutingNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_TC_BankRoutingNbr,String)
            End If
            If (Original_TC_CheckNbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_TC_CheckNbr,String)
            End If
            If (Original_TC_CheckType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_TC_CheckType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = Global.System.DBNull.Value
            End If
            If (Original_TC_DLNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_TC_DLNumber,String)
            End If
            If (Original_TC_DLState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_TC_DLState,String)
            End If
            If (Original_TC_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_TC_Email,String)
            End If
            If (Original_TC_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_TC_Phone,String)
            End If
            If (Original_Terms Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_Terms,String)
            End If
            If (Original_Timestamp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_Timestamp,String)
            End If
            If (Original_Timestamp_AT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_Timestamp_AT,String)
            End If
            If (Original_TrxDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_TrxDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = Global.System.DBNull.Value
            End If
            If (Original_TrxIsReadOnly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(Original_TrxIsReadOnly.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = Global.System.DBNull.Value
            End If
            If (Original_TrxNumber.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(Original_TrxNumber.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = Global.System.DBNull.Value
            End If
            If (Original_TrxVoidedBy.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(Original_TrxVoidedBy.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = Global.System.DBNull.Value
            End If
            If (Original_UPSShipmentrecNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(Original_UPSShipmentrecNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = Global.System.DBNull.Value
            End If
            If (Original_WaitingOnBill.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(Original_WaitingOnBill.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = Global.System.DBNull.Value
            End If
            If (Original_WeeksInPayPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(Original_WeeksInPayPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = Global.System.DBNull.Value
            End If
            If (Original_Zipcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(Original_Zipcode,String)
            End If
            If (Original_PayMethodRecNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(Original_PayMethodRecNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = Global.System.DBNull.Value
            End If
            If (Original_CCRelatedTrx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(Original_CCRelatedTrx.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = Global.System.DBNull.Value
            End If
            If (Original_CC_VANReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(Original_CC_VANReference,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
