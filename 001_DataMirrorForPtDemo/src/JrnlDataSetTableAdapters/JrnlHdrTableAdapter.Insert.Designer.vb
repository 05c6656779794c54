Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlHdrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NRecord As Integer, ByVal JournalID As Global.System.Nullable(Of Short), ByVal MainAccountindex As Global.System.Nullable(Of Integer), ByVal SalesRepIndex As Global.System.Nullable(Of Integer), ByVal RecurrenceRate As Global.System.Nullable(Of Short), ByVal IDNumber As Global.System.Nullable(Of Integer), ByVal AccountDescription As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Amount As Global.System.Nullable(Of Double), ByVal AmountPaid As Global.System.Nullable(Of Double), ByVal AppName As String, ByVal BeginningBalance As Global.System.Nullable(Of Boolean), ByVal CCAddress1 As String, ByVal CCAddress2 As String, ByVal CCAmountAuthorized As Global.System.Nullable(Of Double), ByVal CCAuthorization As String, ByVal CCAuthStatus As Global.System.Nullable(Of Short), ByVal CCCity As String, ByVal CCComment As String, ByVal CCCountry As String, ByVal CCEncryptedCard As String, ByVal CCExpirationDate As Global.System.Nullable(Of Date), ByVal CCName As String, ByVal CCState As String, ByVal CcStoredAcctRef As String, ByVal CCZipcode As String, ByVal City As String, ByVal CloseOrder As Global.System.Nullable(Of Boolean), ByVal Country As String, ByVal CreditCardMaskedNbr As String, ByVal CustomerInvoiceNo As String, ByVal CustomerSONo As String, ByVal DateCleared As Global.System.Nullable(Of Date), ByVal DateDue As Global.System.Nullable(Of Date), ByVal DateSent As Global.System.Nullable(Of Date), ByVal DepositDate As Global.System.Nullable(Of Date), ByVal DepositTicketId As String, ByVal Description As String, ByVal DirDepCmpnyAcctNumb As String, ByVal DirDepCmpnyRtngNumb As String, ByVal DirectDepositCheck As Global.System.Nullable(Of Boolean), ByVal DiscountAmount As Global.System.Nullable(Of Double), ByVal DiscountDate As Global.System.Nullable(Of Date), ByVal DropShip As Global.System.Nullable(Of Byte), ByVal ECApprovalType As Global.System.Nullable(Of Integer), ByVal ECommerceSale As Global.System.Nullable(Of Integer), ByVal ElectronicID As String, ByVal Electronicpayment As Global.System.Nullable(Of Boolean), ByVal FromRegister As Global.System.Nullable(Of Byte), ByVal GoodThruDate As Global.System.Nullable(Of Date), ByVal GUID As String, ByVal HasPartner As Global.System.Nullable(Of Boolean), ByVal InternalNote As String, ByVal IsManualPayrollCheck As Global.System.Nullable(Of Byte), ByVal JournalCode As String, ByVal JournalEx As Global.System.Nullable(Of Short), ByVal JrnlTypeEx As Global.System.Nullable(Of Integer), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Memo As String, ByVal MemorizedID As String, ByVal MemorizedRemitToIdx As Global.System.Nullable(Of Integer), ByVal MemorizedShipToIdx As Global.System.Nullable(Of Integer), ByVal Name As String, ByVal Note As String, ByVal NotePrintsAfterItem As Global.System.Nullable(Of Boolean), ByVal NumOrderLines As Global.System.Nullable(Of Short), ByVal OrderNumber As String, ByVal OtherIndex As Global.System.Nullable(Of Integer), ByVal OtherReceipt As Global.System.Nullable(Of Boolean), ByVal PaidOnInvoice As Global.System.Nullable(Of Double), ByVal PaymentDate As Global.System.Nullable(Of Date), ByVal PayLevel1 As Global.System.Nullable(Of Double), ByVal PayLevel2 As Global.System.Nullable(Of Double), ByVal PayLevel3 As Global.System.Nullable(Of Double), ByVal PayLevel4 As Global.System.Nullable(Of Double), ByVal PayLevel5 As Global.System.Nullable(Of Double), ByVal PayLevel6 As Global.System.Nullable(Of Double), ByVal PayLevel7 As Global.System.Nullable(Of Double), ByVal PayLevel8 As Global.System.Nullable(Of Double), ByVal PayLevel9 As Global.System.Nullable(Of Double), ByVal PayLevel10 As Global.System.Nullable(Of Double), ByVal PayLevel11 As Global.System.Nullable(Of Double), ByVal PayLevel12 As Global.System.Nullable(Of Double), ByVal PayLevel13 As Global.System.Nullable(Of Double), ByVal PayLevel14 As Global.System.Nullable(Of Double), ByVal PayLevel15 As Global.System.Nullable(Of Double), ByVal PayLevel16 As Global.System.Nullable(Of Double), ByVal PayLevel17 As Global.System.Nullable(Of Double), ByVal PayLevel18 As Global.System.Nullable(Of Double), ByVal PayLevel19 As Global.System.Nullable(Of Double), ByVal PayLevel20 As Global.System.Nullable(Of Double), ByVal PaymentMethod As String, ByVal PayMethod As Global.System.Nullable(Of Short), ByVal PayPeriodEnd As Global.System.Nullable(Of Date), ByVal Period As Global.System.Nullable(Of Short), ByVal Posted As Global.System.Nullable(Of Boolean), ByVal Prepayment As Global.System.Nullable(Of Boolean), ByVal PrintBeforeInvoiceReference As Global.System.Nullable(Of Boolean), ByVal PrintCheck As Global.System.Nullable(Of Boolean), ByVal ProposalAccepted As Global.System.Nullable(Of Boolean), ByVal PurchaseOrderNumber As String, ByVal QuoteNumber As String, ByVal ReceiptDate As Global.System.Nullable(Of Date), ByVal ReceiptNum As String, ByVal RecurrenceIndex As Global.System.Nullable(Of Integer), ByVal Reference As String, ByVal ReturnAuthorization As String, ByVal Reversed As Global.System.Nullable(Of Boolean), ByVal SalesTaxCode As String, ByVal ShipByDate As Global.System.Nullable(Of Date), ByVal ShipDate As Global.System.Nullable(Of Date), ByVal ShipIndex As Global.System.Nullable(Of Integer), ByVal ShipToAddress1 As String, ByVal ShipToAddress2 As String, ByVal ShipToCity As String, ByVal ShipToCountry As String, ByVal ShipToName As String, ByVal ShipToState As String, ByVal ShipToZipcode As String, ByVal ShipVia As String, ByVal State As String, ByVal StatementNote As String, ByVal Subindex1 As Global.System.Nullable(Of Byte), ByVal Subindex2 As Global.System.Nullable(Of Byte), ByVal SuperRecordNumber As Global.System.Nullable(Of Integer), ByVal TC_AccountNumber As String, ByVal TC_BankRoutingNbr As String, ByVal TC_CheckNbr As String, ByVal TC_CheckType As Global.System.Nullable(Of Integer), ByVal TC_DLNumber As String, ByVal TC_DLState As String, ByVal TC_Email As String, ByVal TC_Phone As String, ByVal Terms As String, ByVal Timestamp As String, ByVal Timestamp_AT As String, ByVal TrxDate As Global.System.Nullable(Of Date), ByVal TrxIsReadOnly As Global.System.Nullable(Of Short), ByVal TrxNumber As Global.System.Nullable(Of Integer), ByVal TrxVoidedBy As Global.System.Nullable(Of Integer), ByVal UPSShipmentrecNum As Global.System.Nullable(Of Integer), ByVal WaitingOnBill As Global.System.Nullable(Of Boolean), ByVal WeeksInPayPeriod As Global.System.Nullable(Of Short), ByVal Zipcode As String, ByVal PayMethodRecNum As Global.System.Nullable(Of Integer), ByVal CCRelatedTrx As Global.System.Nullable(Of Integer), ByVal CC_VANReference As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(NRecord,Integer)
            If (JournalID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(JournalID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (MainAccountindex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MainAccountindex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SalesRepIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SalesRepIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RecurrenceRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RecurrenceRate.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IDNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IDNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AccountDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AccountDescription,String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Address2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Amount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AmountPaid.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (AppName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(AppName,String)
            End If
            If (BeginningBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BeginningBalance.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CCAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CCAddress1,String)
            End If
            If (CCAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CCAddress2,String)
            End If
            If (CCAmountAuthorized.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CCAmountAuthorized.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CCAuthorization Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CCAuthorization,String)
            End If
            If (CCAuthStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CCAuthStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CCCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CCCity,String)
            End If
            If (CCComment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CCComment,String)
            End If
            If (CCCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CCCountry,String)
            End If
            If (CCEncryptedCard Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CCEncryptedCard,String)
            End If
            If (CCExpirationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CCExpirationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CCName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CCName,String)
            End If
            If (CCState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CCState,String)
            End If
            If (CcStoredAcctRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CcStoredAcctRef,String)
            End If
            If (CCZipcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CCZipcode,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(City,String)
            End If
            If (CloseOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CloseOrder.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Country,String)
            End If
            If (CreditCardMaskedNbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CreditCardMaskedNbr,String)
            End If
            If (CustomerInvoiceNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CustomerInvoiceNo,String)
            End If
            If (CustomerSONo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CustomerSONo,String)
            End If
            If (DateCleared.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DateCleared.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DateDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DateDue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DateSent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DateSent.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DepositDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DepositDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DepositTicketId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DepositTicketId,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Description,String)
            End If
            If (DirDepCmpnyAcctNumb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DirDepCmpnyAcctNumb,String)
            End If
            If (DirDepCmpnyRtngNumb Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DirDepCmpnyRtngNumb,String)
            End If
            If (DirectDepositCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DirectDepositCheck.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DiscountAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DiscountAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DiscountDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DiscountDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DropShip.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DropShip.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ECApprovalType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ECApprovalType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ECommerceSale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ECommerceSale.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ElectronicID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ElectronicID,String)
            End If
            If (Electronicpayment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Electronicpayment.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FromRegister.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FromRegister.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (GoodThruDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(GoodThruDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(GUID,String)
            End If
            If (HasPartner.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(HasPartner.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (InternalNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(InternalNote,String)
            End If
            If (IsManualPayrollCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(IsManualPayrollCheck.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (JournalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(JournalCode,String)
            End If
            If (JournalEx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(JournalEx.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (JrnlTypeEx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(JrnlTypeEx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Memo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Memo,String)
            End If
            If (MemorizedID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(MemorizedID,String)
            End If
            If (MemorizedRemitToIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MemorizedRemitToIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (MemorizedShipToIdx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(MemorizedShipToIdx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Name,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Note,String)
            End If
            If (NotePrintsAfterItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(NotePrintsAfterItem.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (NumOrderLines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(NumOrderLines.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OrderNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OrderNumber,String)
            End If
            If (OtherIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(OtherIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (OtherReceipt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(OtherReceipt.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PaidOnInvoice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PaidOnInvoice.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PaymentDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(PaymentDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PayLevel1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PayLevel1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PayLevel2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PayLevel2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PayLevel3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PayLevel3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PayLevel4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(PayLevel4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PayLevel5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PayLevel5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (PayLevel6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(PayLevel6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PayLevel7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(PayLevel7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PayLevel8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PayLevel8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PayLevel9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PayLevel9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PayLevel10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PayLevel10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PayLevel11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PayLevel11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PayLevel12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(PayLevel12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PayLevel13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(PayLevel13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PayLevel14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(PayLevel14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PayLevel15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(PayLevel15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PayLevel16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(PayLevel16.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PayLevel17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(PayLevel17.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PayLevel18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(PayLevel18.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PayLevel19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(PayLevel19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PayLevel20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(PayLevel20.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PaymentMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PaymentMethod,String)
            End If
            If (PayMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(PayMethod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PayPeriodEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PayPeriodEnd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Period.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Period.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Posted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Posted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Prepayment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Prepayment.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (PrintBeforeInvoiceReference.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(PrintBeforeInvoiceReference.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PrintCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PrintCheck.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (ProposalAccepted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(ProposalAccepted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (PurchaseOrderNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(PurchaseOrderNumber,String)
            End If
            If (QuoteNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(QuoteNumber,String)
            End If
            If (ReceiptDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(ReceiptDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (ReceiptNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(ReceiptNum,String)
            End If
            If (RecurrenceIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(RecurrenceIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Reference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(Reference,String)
            End If
            If (ReturnAuthorization Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(ReturnAuthorization,String)
            End If
            If (Reversed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(Reversed.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (SalesTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(SalesTaxCode,String)
            End If
            If (ShipByDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(ShipByDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (ShipDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(ShipDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (ShipIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(ShipIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (ShipToAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(ShipToAddress1,String)
            End If
            If (ShipToAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(ShipToAddress2,String)
            End If
            If (ShipToCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(ShipToCity,String)
            End If
            If (ShipToCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(ShipToCountry,String)
            End If
            If (ShipToName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(ShipToName,String)
            End If
            If (ShipToState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(ShipToState,String)
            End If
            If (ShipToZipcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(ShipToZipcode,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(ShipVia,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(State,String)
            End If
            If (StatementNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(StatementNote,String)
            End If
            If (Subindex1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(Subindex1.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Subindex2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(Subindex2.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (SuperRecordNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(SuperRecordNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (TC_AccountNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(TC_AccountNumber,String)
            End If
            If (TC_BankRoutingNbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(TC_BankRoutingNbr,String)
            End If
            If (TC_CheckNbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(TC_CheckNbr,String)
            End If
            If (TC_CheckType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(TC_CheckType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (TC_DLNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(TC_DLNumber,String)
            End If
            If (TC_DLState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(TC_DLState,String)
            End If
            If (TC_Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(TC_Email,String)
            End If
            If (TC_Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(TC_Phone,String)
            End If
            If (Terms Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(Terms,String)
            End If
            If (Timestamp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(Timestamp,String)
            End If
            If (Timestamp_AT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(Timestamp_AT,String)
            End If
            If (TrxDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(TrxDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (TrxIsReadOnly.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(TrxIsReadOnly.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (TrxNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(TrxNumber.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (TrxVoidedBy.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(TrxVoidedBy.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (UPSShipmentrecNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(UPSShipmentrecNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (WaitingOnBill.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(WaitingOnBill.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (WeeksInPayPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(WeeksInPayPeriod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Zipcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(Zipcode,String)
            End If
            If (PayMethodRecNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(PayMethodRecNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (CCRelatedTrx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(CCRelatedTrx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (CC_VANReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(CC_VANReference,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
