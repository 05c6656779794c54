Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CustomerIndex As Integer, ByVal BillPresentment As Global.System.Nullable(Of Boolean), ByVal CCExpirationDate As Global.System.Nullable(Of Date), ByVal CCMaskedNumber As String, ByVal CCNumber As String, ByVal CCStoredAcctRef As String, ByVal ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal CODTerms As Global.System.Nullable(Of Boolean), ByVal Contact As String, ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CreditStatus As Global.System.Nullable(Of Integer), ByVal CreditStatusMsg As String, ByVal CurrentBalance As Global.System.Nullable(Of Double), ByVal CustomerAccountNumber As String, ByVal CustomerID As String, ByVal CustomerSinceDate As Global.System.Nullable(Of Date), ByVal CustomerType As String, ByVal CustomField1 As String, ByVal CustomField2 As String, ByVal CustomField3 As String, ByVal CustomField4 As String, ByVal CustomField5 As String, ByVal DaysToPayInvoices As Global.System.Nullable(Of Integer), ByVal DiscountDays As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Email As String, ByVal Fax As String, ByVal FormOptionsBatchDeliveryMethod As Global.System.Nullable(Of Integer), ByVal FormOptionsEmailSalesRep As Global.System.Nullable(Of Boolean), ByVal FormOptionsReplaceItemIDWith As Global.System.Nullable(Of Integer), ByVal GLCashAccountID As String, ByVal GLCashAccountIndex As Global.System.Nullable(Of Integer), ByVal GLSalesAccountID As String, ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal Inactive As Global.System.Nullable(Of Boolean), ByVal LastInvoiceDate As Global.System.Nullable(Of Date), ByVal LastInvoiceAmount As Global.System.Nullable(Of Double), ByVal LastPaymentDate As Global.System.Nullable(Of Date), ByVal LastPaymentAmount As Global.System.Nullable(Of Double), ByVal LastSavedAt As String, ByVal LastStatementDate As Global.System.Nullable(Of Date), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NumOfPaidInvoices As Global.System.Nullable(Of Integer), ByVal OpenPONumber As String, ByVal PaymentDefaultData As Global.System.Nullable(Of Integer), ByVal PaymentMethod As String, ByVal PrepaidTerms As Global.System.Nullable(Of Boolean), ByVal PricingLevel As Global.System.Nullable(Of Short), ByVal Prospect As Global.System.Nullable(Of Boolean), ByVal ResaleNumber As String, ByVal SalesRepID As String, ByVal SalesRepEmployeeIndex As Global.System.Nullable(Of Integer), ByVal ShipVia As String, ByVal ShipViaCode As Global.System.Nullable(Of Short), ByVal Telephone1 As String, ByVal Telephone2 As String, ByVal Unknown2 As String, ByVal Unused1 As Global.System.Nullable(Of Byte), ByVal UseReceiptsWindowsSettingsNot As Global.System.Nullable(Of Integer), ByVal UseStandardTerms As Global.System.Nullable(Of Boolean), ByVal WebSite As String, ByVal Original_CustomerIndex As Integer, ByVal Original_BillPresentment As Global.System.Nullable(Of Boolean), ByVal Original_CCExpirationDate As Global.System.Nullable(Of Date), ByVal Original_CCMaskedNumber As String, ByVal Original_CCNumber As String, ByVal Original_CCStoredAcctRef As String, ByVal Original_ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal Original_CODTerms As Global.System.Nullable(Of Boolean), ByVal Original_Contact As String, ByVal Original_CreditLimit As Global.System.Nullable(Of Double), ByVal Original_CreditStatus As Global.System.Nullable(Of Integer), ByVal Original_CreditStatusMsg As String, ByVal Original_CurrentBalance As Global.System.Nullable(Of Double), ByVal Original_CustomerAccountNumber As String, ByVal Original_CustomerID As String, ByVal Original_CustomerSinceDate As Global.System.Nullable(Of Date), ByVal Original_CustomerType As String, ByVal Original_CustomField1 As String, ByVal Original_CustomField2 As String, ByVal Original_CustomField3 As String, ByVal Original_CustomField4 As String, ByVal Original_CustomField5 As String, ByVal Original_DaysToPayInvoices As Global.System.Nullable(Of Integer), ByVal Original_DiscountDays As Global.System.Nullable(Of Integer), ByVal Original_DiscountPercent As Global.System.Nullable(Of Double), ByVal Original_DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Original_Email As String, ByVal Original_Fax As String, ByVal Original_FormOptionsBatchDeliveryMethod As Global.System.Nullable(Of Integer), ByVal Original_FormOptionsEmailSalesRep As Global.System.Nullable(Of Boolean), ByVal Original_FormOptionsReplaceItemIDWith As Global.System.Nullable(Of Integer), ByVal Original_GLCashAccountID As String, ByVal Original_GLCashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GLSalesAccountID As String, ByVal Original_GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_Inactive As Global.System.Nullable(Of Boolean), ByVal Original_LastInvoiceDate As Global.System.Nullable(Of Date), ByVal Original_LastInvoiceAmount As Global.System.Nullable(Of Double), ByVal Original_LastPaymentDate As Global.System.Nullable(Of Date), ByVal Original_LastPaymentAmount As Global.System.Nullable(Of Double), ByVal Original_LastSavedAt As String, ByVal Original_LastStatementDate As Global.System.Nullable(Of Date), ByVal Original_NetDueDays As Global.System.Nullable(Of Short), ByVal Original_NumOfPaidInvoices As Global.System.Nullable(Of Integer), ByVal Original_OpenPONumber As String, ByVal Original_PaymentDefaultData As Global.System.Nullable(Of Integer), ByVal Original_PaymentMethod As String, ByVal Original_PrepaidTerms As Global.System.Nullable(Of Boolean), ByVal Original_PricingLevel As Global.System.Nullable(Of Short), ByVal Original_Prospect As Global.System.Nullable(Of Boolean), ByVal Original_ResaleNumber As String, ByVal Original_SalesRepID As String, ByVal Original_SalesRepEmployeeIndex As Global.System.Nullable(Of Integer), ByVal Original_ShipVia As String, ByVal Original_ShipViaCode As Global.System.Nullable(Of Short), ByVal Original_Telephone1 As String, ByVal Original_Telephone2 As String, ByVal Original_Unknown2 As String, ByVal Original_Unused1 As Global.System.Nullable(Of Byte), ByVal Original_UseReceiptsWindowsSettingsNot As Global.System.Nullable(Of Integer), ByVal Original_UseStandardTerms As Global.System.Nullable(Of Boolean), ByVal Original_WebSite As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CustomerIndex,Integer)
            If (BillPresentment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BillPresentment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CCExpirationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CCExpirationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CCMaskedNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CCMaskedNumber,String)
            End If
            If (CCNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CCNumber,String)
            End If
            If (CCStoredAcctRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CCStoredAcctRef,String)
            End If
            If (ChargeFinanceCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ChargeFinanceCharges.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CODTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CODTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Contact,String)
            End If
            If (CreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CreditStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreditStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CreditStatusMsg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CreditStatusMsg,String)
            End If
            If (CurrentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CurrentBalance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CustomerAccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CustomerAccountNumber,String)
            End If
            If (CustomerID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CustomerID,String)
            End If
            If (CustomerSinceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CustomerSinceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CustomerType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CustomerType,String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CustomField5,String)
            End If
            If (DaysToPayInvoices.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DaysToPayInvoices.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DiscountDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiscountPercent.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndOfMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DueAtEndOfMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Email,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Fax,String)
            End If
            If (FormOptionsBatchDeliveryMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FormOptionsBatchDeliveryMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FormOptionsEmailSalesRep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(FormOptionsEmailSalesRep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FormOptionsReplaceItemIDWith.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FormOptionsReplaceItemIDWith.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (GLCashAccountID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(GLCashAccountID,String)
            End If
            If (GLCashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(GLCashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (GLSalesAccountID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(GLSalesAccountID,String)
            End If
            If (GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(GUID,String)
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(LastInvoiceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(LastInvoiceAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(LastPaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(LastPaymentAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LastSavedAt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(LastSavedAt,String)
            End If
            If (LastStatementDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(LastStatementDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(NetDueDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (NumOfPaidInvoices.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(NumOfPaidInvoices.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OpenPONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(OpenPONumber,String)
            End If
            If (PaymentDefaultData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PaymentDefaultData.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PaymentMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PaymentMethod,String)
            End If
            If (PrepaidTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PrepaidTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PricingLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PricingLevel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Prospect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Prospect.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ResaleNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ResaleNumber,String)
            End If
            If (SalesRepID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(SalesRepID,String)
            End If
            If (SalesRepEmployeeIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(SalesRepEmployeeIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ShipVia,String)
            End If
            If (ShipViaCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ShipViaCode.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Telephone1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Telephone1,String)
            End If
            If (Telephone2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Telephone2,String)
            End If
            If (Unknown2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Unknown2,String)
            End If
            If (Unused1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Unused1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (UseReceiptsWindowsSettingsNot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(UseReceiptsWindowsSettingsNot.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (UseStandardTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(UseStandardTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (WebSite Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(WebSite,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CustomerIndex,Integer)
            If (Original_BillPresentment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_BillPresentment.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_CCExpirationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CCExpirationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_CCMaskedNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CCMaskedNumber,String)
            End If
            If (Original_CCNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CCNumber,String)
            End If
            If (Original_CCStoredAcctRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CCStoredAcctRef,String)
            End If
            If (Original_ChargeFinanceCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_ChargeFinanceCharges.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_CODTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CODTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Contact Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Contact,String)
            End If
            If (Original_CreditLimit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_CreditLimit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_CreditStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditStatusMsg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CreditStatusMsg,String)
            End If
            If (Original_CurrentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_CurrentBalance.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerAccountNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_CustomerAccountNumber,String)
            End If
            If (Original_CustomerID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CustomerID,String)
            End If
            If (Original_CustomerSinceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_CustomerSinceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CustomerType,String)
            End If
            If (Original_CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_CustomField1,String)
            End If
            If (Original_CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CustomField2,String)
            End If
            If (Original_CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_CustomField3,String)
            End If
            If (Original_CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_CustomField4,String)
            End If
            If (Original_CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_CustomField5,String)
            End If
            If (Original_DaysToPayInvoices.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DaysToPayInvoices.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DiscountDays.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_DiscountPercent.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_DueAtEndOfMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_DueAtEndOfMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Email,String)
            End If
            If (Original_Fax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Fax,String)
            End If
            If (Original_FormOptionsBatchDeliveryMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_FormOptionsBatchDeliveryMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_FormOptionsEmailSalesRep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_FormOptionsEmailSalesRep.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_FormOptionsReplaceItemIDWith.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_FormOptionsReplaceItemIDWith.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_GLCashAccountID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_GLCashAccountID,String)
            End If
            If (Original_GLCashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_GLCashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_GLSalesAccountID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_GLSalesAccountID,String)
            End If
            If (Original_GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_GUID,String)
            End If
            If (Original_Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_LastInvoiceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_LastInvoiceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_LastInvoiceAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_LastInvoiceAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_LastPaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_LastPaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_LastPaymentAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_LastPaymentAmount.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_LastSavedAt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_LastSavedAt,String)
            End If
            If (Original_LastStatementDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_LastStatementDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_NetDueDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_NetDueDays.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_NumOfPaidInvoices.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_NumOfPaidInvoices.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_OpenPONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_OpenPONumber,String)
            End If
            If (Original_PaymentDefaultData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PaymentDefaultData.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_PaymentMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_PaymentMethod,String)
            End If
            If (Original_PrepaidTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_PrepaidTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_PricingLevel.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_PricingLevel.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_Prospect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_Prospect.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_ResaleNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_ResaleNumber,String)
            End If
            If (Original_SalesRepID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_SalesRepID,String)
            End If
            If (Original_SalesRepEmployeeIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_SalesRepEmployeeIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_ShipVia,String)
            End If
            If (Original_ShipViaCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_ShipViaCode.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_Telephone1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_Telephone1,String)
            End If
            If (Original_Telephone2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Telephone2,String)
            End If
            If (Original_Unknown2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Unknown2,String)
            End If
            If (Original_Unused1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_Unused1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_UseReceiptsWindowsSettingsNot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_UseReceiptsWindowsSettingsNot.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_UseStandardTerms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_UseStandardTerms.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_WebSite Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_WebSite,String)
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
