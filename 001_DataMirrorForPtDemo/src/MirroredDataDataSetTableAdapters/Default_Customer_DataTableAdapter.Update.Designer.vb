Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class Default_Customer_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Index As Integer, ByVal Account_Nbr As String, ByVal AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal AgingDays1 As Global.System.Nullable(Of Short), ByVal AgingDays2 As Global.System.Nullable(Of Short), ByVal AgingDays3 As Global.System.Nullable(Of Short), ByVal AgingDays4 As Global.System.Nullable(Of Short), ByVal AgingHeading1 As String, ByVal AgingHeading2 As String, ByVal AgingHeading3 As String, ByVal AgingHeading4 As String, ByVal ARAccountIndex As Global.System.Nullable(Of Integer), ByVal AssignDepositTicketIDs As Global.System.Nullable(Of Boolean), ByVal CashAccountIndex As Global.System.Nullable(Of Integer), ByVal ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal COD As Global.System.Nullable(Of Boolean), ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CreditStatus As Global.System.Nullable(Of Integer), ByVal CreditStatusMsg As String, ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal DefaultPayMethod As String, ByVal DefPrtStatementType As Global.System.Nullable(Of Integer), ByVal DepositDateOptions As Global.System.Nullable(Of Integer), ByVal DiscountDays As Global.System.Nullable(Of Short), ByVal DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndofMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal FCAnnualInterestRate As Global.System.Nullable(Of Double), ByVal FCAppearsAs As String, ByVal FCChargeInterest As Global.System.Nullable(Of Boolean), ByVal FCDays As Global.System.Nullable(Of Short), ByVal FCGLAccountIndex As Global.System.Nullable(Of Integer), ByVal FCInterestAbove As Global.System.Nullable(Of Double), ByVal FCMinimum As Global.System.Nullable(Of Double), ByVal FCOverdueLimit As Global.System.Nullable(Of Double), ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal LastAccountUsed As Global.System.Nullable(Of Integer), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Merchant_ID As String, ByVal Merchant_TID As String, ByVal MerchantId As String, ByVal MerchantIdLength As Global.System.Nullable(Of Byte), ByVal MerchantKey As String, ByVal MerchantKeyLength As Global.System.Nullable(Of Byte), ByVal MerchantKmsKeyId As Global.System.Nullable(Of Integer), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NextCCM As String, ByVal NextEmailCCM As String, ByVal NextEmailQuote As String, ByVal NextEmailInvoice As String, ByVal NextInvoiceNumber As String, ByVal NextProposal As String, ByVal NextQuoteNumber As String, ByVal NextSONumber As String, ByVal NLabels As Global.System.Nullable(Of Short), ByVal Prepaid As Global.System.Nullable(Of Boolean), ByVal TaxAccountIndex As Global.System.Nullable(Of Integer), ByVal UserIdToMerchant As String, ByVal UserPswToMerchant As String, ByVal Original_Index As Integer, ByVal Original_Account_Nbr As String, ByVal Original_AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal Original_AgingDays1 As Global.System.Nullable(Of Short), ByVal Original_AgingDays2 As Global.System.Nullable(Of Short), ByVal Original_AgingDays3 As Global.System.Nullable(Of Short), ByVal Original_AgingDays4 As Global.System.Nullable(Of Short), ByVal Original_AgingHeading1 As String, ByVal Original_AgingHeading2 As String, ByVal Original_AgingHeading3 As String, ByVal Original_AgingHeading4 As String, ByVal Original_ARAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_AssignDepositTicketIDs As Global.System.Nullable(Of Boolean), ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal Original_COD As Global.System.Nullable(Of Boolean), ByVal Original_CreditLimit As Global.System.Nullable(Of Double), ByVal Original_CreditStatus As Global.System.Nullable(Of Integer), ByVal Original_CreditStatusMsg As String, ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_DefaultPayMethod As String, ByVal Original_DefPrtStatementType As Global.System.Nullable(Of Integer), ByVal Original_DepositDateOptions As Global.System.Nullable(Of Integer), ByVal Original_DiscountDays As Global.System.Nullable(Of Short), ByVal Original_DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_DiscountPercent As Global.System.Nullable(Of Double), ByVal Original_DueAtEndofMonth As Global.System.Nullable(Of Boolean), ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Original_FCAnnualInterestRate As Global.System.Nullable(Of Double), ByVal Original_FCAppearsAs As String, ByVal Original_FCChargeInterest As Global.System.Nullable(Of Boolean), ByVal Original_FCDays As Global.System.Nullable(Of Short), ByVal Original_FCGLAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_FCInterestAbove As Global.System.Nullable(Of Double), ByVal Original_FCMinimum As Global.System.Nullable(Of Double), ByVal Original_FCOverdueLimit As Global.System.Nullable(Of Double), ByVal Original_GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_LastAccountUsed As Global.System.Nullable(Of Integer), ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_Merchant_ID As String, ByVal Original_Merchant_TID As String, ByVal Original_MerchantId As String, ByVal Original_MerchantIdLength As Global.System.Nullable(Of Byte), ByVal Original_MerchantKey As String, ByVal Original_MerchantKeyLength As Global.System.Nullable(Of Byte), ByVal Original_MerchantKmsKeyId As Global.System.Nullable(Of Integer), ByVal Original_NetDueDays As Global.System.Nullable(Of Short), ByVal Original_NextCCM As String, ByVal Original_NextEmailCCM As String, ByVal Original_NextEmailQuote As String, ByVal Original_NextEmailInvoice As String, ByVal Original_NextInvoiceNumber As String, ByVal Original_NextProposal As String, ByVal Original_NextQuoteNumber As String, ByVal Original_NextSONumber As String, ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_Prepaid As Global.System.Nullable(Of Boolean), ByVal Original_TaxAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_UserIdToMerchant As String, ByVal Original_UserPswToMerchant As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index,Integer)
            If (Not (Account_Nbr) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Account_Nbr,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AgeByDueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AgeByDueDate.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AgingDays1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AgingDays1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AgingDays2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AgingDays2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (AgingDays3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AgingDays3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AgingDays4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AgingDays4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Not (AgingHeading1) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AgingHeading1,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Not (AgingHeading2) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AgingHeading2,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Not (AgingHeading3) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AgingHeading3,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Not (AgingHeading4) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AgingHeading4,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ARAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ARAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AssignDepositTicketIDs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AssignDepositTicketIDs.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ChargeFinanceCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ChargeFinanceCharges.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (COD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(COD.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreditStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CreditStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Not (CreditStatusMsg) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CreditStatusMsg,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Not (CustomFieldLabel1) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CustomFieldLabel1,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Not (CustomFieldLabel2) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CustomFieldLabel2,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Not (CustomFieldLabel3) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CustomFieldLabel3,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Not (CustomFieldLabel4) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CustomFieldLabel4,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Not (CustomFieldLabel5) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CustomFieldLabel5,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Not (DefaultPayMethod) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(DefaultPayMethod,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DefPrtStatementType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(DefPrtStatementType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DepositDateOptions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(DepositDateOptions.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DiscountDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiscountGLAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DiscountGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiscountPercent.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndofMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DueAtEndofMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FCAnnualInterestRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(FCAnnualInterestRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Not (FCAppearsAs) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(FCAppearsAs,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FCChargeInterest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(FCChargeInterest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FCDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(FCDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FCGLAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(FCGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FCInterestAbove.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(FCInterestAbove.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FCMinimum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(FCMinimum.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FCOverdueLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(FCOverdueLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Not (GUID) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(GUID,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (LastAccountUsed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(LastAccountUsed.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Not (Merchant_ID) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Merchant_ID,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Not (Merchant_TID) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Merchant_TID,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Not (MerchantId) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(MerchantId,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (MerchantIdLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(MerchantIdLength.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Not (MerchantKey) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(MerchantKey,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MerchantKeyLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(MerchantKeyLength.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MerchantKmsKeyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(MerchantKmsKeyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(NetDueDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Not (NextCCM) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(NextCCM,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Not (NextEmailCCM) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(NextEmailCCM,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Not (NextEmailQuote) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(NextEmailQuote,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Not (NextEmailInvoice) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(NextEmailInvoice,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Not (NextInvoiceNumber) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(NextInvoiceNumber,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Not (NextProposal) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(NextProposal,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Not (NextQuoteNumber) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(NextQuoteNumber,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Not (NextSONumber) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(NextSONumber,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Prepaid.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TaxAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(TaxAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Not (UserIdToMerchant) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(UserIdToMerchant,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Not (UserPswToMerchant) Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(UserPswToMerchant,String)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Index,Integer)
            If (Original_Account_Nbr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Account_Nbr,String)
            End If
            If (Original_AgeByDueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_AgeByDueDate.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_AgingDays1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_AgingDays2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_AgingDays3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_AgingDays4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingHeading1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_AgingHeading1,String)
            End If
            If (Original_AgingHeading2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_AgingHeading2,String)
            End If
            If (Original_AgingHeading3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_AgingHeading3,String)
            End If
            If (Original_AgingHeading4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_AgingHeading4,String)
            End If
            If (Original_ARAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_ARAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_AssignDepositTicketIDs.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_AssignDepositTicketIDs.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_CashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_ChargeFinanceCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ChargeFinanceCharges.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_COD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_COD.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_CreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_CreditStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditStatusMsg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_CreditStatusMsg,String)
            End If
            If (Original_CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_CustomFieldLabel1,String)
            End If
            If (Original_CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_CustomFieldLabel2,String)
            End If
            If (Original_CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_CustomFieldLabel3,String)
            End If
            If (Original_CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_CustomFieldLabel4,String)
            End If
            If (Original_CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_CustomFieldLabel5,String)
            End If
            If (Original_CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_DefaultPayMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_DefaultPayMethod,String)
            End If
            If (Original_DefPrtStatementType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DefPrtStatementType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositDateOptions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_DepositDateOptions.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_DiscountDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountGLAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_DiscountGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_DiscountPercent.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_DueAtEndofMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_DueAtEndofMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_FCAnnualInterestRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_FCAnnualInterestRate.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_FCAppearsAs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_FCAppearsAs,String)
            End If
            If (Original_FCChargeInterest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_FCChargeInterest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_FCDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_FCDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_FCGLAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_FCGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_FCInterestAbove.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_FCInterestAbove.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_FCMinimum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_FCMinimum.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_FCOverdueLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_FCOverdueLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_GUID,String)
            End If
            If (Original_LastAccountUsed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_LastAccountUsed.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_Merchant_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_Merchant_ID,String)
            End If
            If (Original_Merchant_TID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_Merchant_TID,String)
            End If
            If (Original_MerchantId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_MerchantId,String)
            End If
            If (Original_MerchantIdLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_MerchantIdLength.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_MerchantKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_MerchantKey,String)
            End If
            If (Original_MerchantKeyLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_MerchantKeyLength.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_MerchantKmsKeyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_MerchantKmsKeyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_NetDueDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_NetDueDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_NextCCM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_NextCCM,String)
            End If
            If (Original_NextEmailCCM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_NextEmailCCM,String)
            End If
            If (Original_NextEmailQuote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_NextEmailQuote,String)
            End If
            If (Original_NextEmailInvoice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_NextEmailInvoice,String)
            End If
            If (Original_NextInvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_NextInvoiceNumber,String)
            End If
            If (Original_NextProposal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_NextProposal,String)
            End If
            If (Original_NextQuoteNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_NextQuoteNumber,String)
            End If
            If (Original_NextSONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_NextSONumber,String)
            End If
            If (Original_NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_Prepaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Prepaid.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_TaxAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_UserIdToMerchant Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_UserIdToMerchant,String)
            End If
            If (Original_UserPswToMerchant Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_UserPswToMerchant,String)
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
