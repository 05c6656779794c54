Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class Default_Customer_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Index As Integer, ByVal Account_Nbr As String, ByVal AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal AgingDays1 As Global.System.Nullable(Of Short), ByVal AgingDays2 As Global.System.Nullable(Of Short), ByVal AgingDays3 As Global.System.Nullable(Of Short), ByVal AgingDays4 As Global.System.Nullable(Of Short), ByVal AgingHeading1 As String, ByVal AgingHeading2 As String, ByVal AgingHeading3 As String, ByVal AgingHeading4 As String, ByVal ARAccountIndex As Global.System.Nullable(Of Integer), ByVal AssignDepositTicketIDs As Global.System.Nullable(Of Boolean), ByVal CashAccountIndex As Global.System.Nullable(Of Integer), ByVal ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal COD As Global.System.Nullable(Of Boolean), ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CreditStatus As Global.System.Nullable(Of Integer), ByVal CreditStatusMsg As String, ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal DefaultPayMethod As String, ByVal DefPrtStatementType As Global.System.Nullable(Of Integer), ByVal DepositDateOptions As Global.System.Nullable(Of Integer), ByVal DiscountDays As Global.System.Nullable(Of Short), ByVal DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndofMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal FCAnnualInterestRate As Global.System.Nullable(Of Double), ByVal FCAppearsAs As String, ByVal FCChargeInterest As Global.System.Nullable(Of Boolean), ByVal FCDays As Global.System.Nullable(Of Short), ByVal FCGLAccountIndex As Global.System.Nullable(Of Integer), ByVal FCInterestAbove As Global.System.Nullable(Of Double), ByVal FCMinimum As Global.System.Nullable(Of Double), ByVal FCOverdueLimit As Global.System.Nullable(Of Double), ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal LastAccountUsed As Global.System.Nullable(Of Integer), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Merchant_ID As String, ByVal Merchant_TID As String, ByVal MerchantId As String, ByVal MerchantIdLength As Global.System.Nullable(Of Byte), ByVal MerchantKey As String, ByVal MerchantKeyLength As Global.System.Nullable(Of Byte), ByVal MerchantKmsKeyId As Global.System.Nullable(Of Integer), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NextCCM As String, ByVal NextEmailCCM As String, ByVal NextEmailQuote As String, ByVal NextEmailInvoice As String, ByVal NextInvoiceNumber As String, ByVal NextProposal As String, ByVal NextQuoteNumber As String, ByVal NextSONumber As String, ByVal NLabels As Global.System.Nullable(Of Short), ByVal Prepaid As Global.System.Nullable(Of Boolean), ByVal TaxAccountIndex As Global.System.Nullable(Of Integer), ByVal UserIdToMerchant As String, ByVal UserPswToMerchant As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index,Integer)
            If (Account_Nbr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Account_Nbr,String)
            End If
            If (AgeByDueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AgeByDueDate.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AgingDays1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AgingDays1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AgingDays2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AgingDays2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (AgingDays3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AgingDays3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AgingDays4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AgingDays4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AgingHeading1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AgingHeading1,String)
            End If
            If (AgingHeading2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AgingHeading2,String)
            End If
            If (AgingHeading3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AgingHeading3,String)
            End If
            If (AgingHeading4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(AgingHeading4,String)
            End If
            If (ARAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ARAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AssignDepositTicketIDs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AssignDepositTicketIDs.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ChargeFinanceCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ChargeFinanceCharges.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (COD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(COD.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CreditLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CreditLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreditStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CreditStatus.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (CreditStatusMsg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CreditStatusMsg,String)
            End If
            If (CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CustomFieldLabel1,String)
            End If
            If (CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CustomFieldLabel2,String)
            End If
            If (CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CustomFieldLabel3,String)
            End If
            If (CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CustomFieldLabel4,String)
            End If
            If (CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CustomFieldLabel5,String)
            End If
            If (CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DefaultPayMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DefaultPayMethod,String)
            End If
            If (DefPrtStatementType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DefPrtStatementType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DepositDateOptions.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DepositDateOptions.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DiscountDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DiscountGLAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DiscountGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiscountPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndofMonth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DueAtEndofMonth.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FCAnnualInterestRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FCAnnualInterestRate.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FCAppearsAs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FCAppearsAs,String)
            End If
            If (FCChargeInterest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(FCChargeInterest.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FCDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FCDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FCGLAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FCGLAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FCInterestAbove.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FCInterestAbove.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FCMinimum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FCMinimum.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FCOverdueLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FCOverdueLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(GUID,String)
            End If
            If (LastAccountUsed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(LastAccountUsed.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Merchant_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Merchant_ID,String)
            End If
            If (Merchant_TID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Merchant_TID,String)
            End If
            If (MerchantId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MerchantId,String)
            End If
            If (MerchantIdLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(MerchantIdLength.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MerchantKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MerchantKey,String)
            End If
            If (MerchantKeyLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MerchantKeyLength.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MerchantKmsKeyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(MerchantKmsKeyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(NetDueDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (NextCCM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(NextCCM,String)
            End If
            If (NextEmailCCM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(NextEmailCCM,String)
            End If
            If (NextEmailQuote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(NextEmailQuote,String)
            End If
            If (NextEmailInvoice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(NextEmailInvoice,String)
            End If
            If (NextInvoiceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(NextInvoiceNumber,String)
            End If
            If (NextProposal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(NextProposal,String)
            End If
            If (NextQuoteNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(NextQuoteNumber,String)
            End If
            If (NextSONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(NextSONumber,String)
            End If
            If (NLabels.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Prepaid.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TaxAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(TaxAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (UserIdToMerchant Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(UserIdToMerchant,String)
            End If
            If (UserPswToMerchant Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(UserPswToMerchant,String)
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
