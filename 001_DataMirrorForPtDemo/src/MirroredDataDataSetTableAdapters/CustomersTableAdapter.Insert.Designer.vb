Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal CustomerIndex As Integer,  _
                    ByVal BillPresentment As Global.System.Nullable(Of Boolean),  _
                    ByVal CCExpirationDate As Global.System.Nullable(Of Date),  _
                    ByVal CCMaskedNumber As String,  _
                    ByVal CCNumber As String,  _
                    ByVal CCStoredAcctRef As String,  _
                    ByVal ChargeFinanceCharges As Global.System.Nullable(Of Boolean),  _
                    ByVal CODTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal Contact As String,  _
                    ByVal CreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal CreditStatus As Global.System.Nullable(Of Integer),  _
                    ByVal CreditStatusMsg As String,  _
                    ByVal CurrentBalance As Global.System.Nullable(Of Double),  _
                    ByVal CustomerAccountNumber As String,  _
                    ByVal CustomerID As String,  _
                    ByVal CustomerSinceDate As Global.System.Nullable(Of Date),  _
                    ByVal CustomerType As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal DaysToPayInvoices As Global.System.Nullable(Of Integer),  _
                    ByVal DiscountDays As Global.System.Nullable(Of Integer),  _
                    ByVal DiscountPercent As Global.System.Nullable(Of Double),  _
                    ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal Email As String,  _
                    ByVal Fax As String,  _
                    ByVal FormOptionsBatchDeliveryMethod As Global.System.Nullable(Of Integer),  _
                    ByVal FormOptionsEmailSalesRep As Global.System.Nullable(Of Boolean),  _
                    ByVal FormOptionsReplaceItemIDWith As Global.System.Nullable(Of Integer),  _
                    ByVal GLCashAccountID As String,  _
                    ByVal GLCashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GLSalesAccountID As String,  _
                    ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GUID As String,  _
                    ByVal Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal LastInvoiceDate As Global.System.Nullable(Of Date),  _
                    ByVal LastInvoiceAmount As Global.System.Nullable(Of Double),  _
                    ByVal LastPaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal LastPaymentAmount As Global.System.Nullable(Of Double),  _
                    ByVal LastSavedAt As String,  _
                    ByVal LastStatementDate As Global.System.Nullable(Of Date),  _
                    ByVal NetDueDays As Global.System.Nullable(Of Short),  _
                    ByVal NumOfPaidInvoices As Global.System.Nullable(Of Integer),  _
                    ByVal OpenPONumber As String,  _
                    ByVal PaymentDefaultData As Global.System.Nullable(Of Integer),  _
                    ByVal PaymentMethod As String,  _
                    ByVal PrepaidTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal PricingLevel As Global.System.Nullable(Of Short),  _
                    ByVal Prospect As Global.System.Nullable(Of Boolean),  _
                    ByVal ResaleNumber As String,  _
                    ByVal SalesRepID As String,  _
                    ByVal SalesRepEmployeeIndex As Global.System.Nullable(Of Integer),  _
                    ByVal ShipVia As String,  _
                    ByVal ShipViaCode As Global.System.Nullable(Of Short),  _
                    ByVal Telephone1 As String,  _
                    ByVal Telephone2 As String,  _
                    ByVal Unknown2 As String,  _
                    ByVal Unused1 As Global.System.Nullable(Of Byte),  _
                    ByVal UseReceiptsWindowsSettingsNot As Global.System.Nullable(Of Integer),  _
                    ByVal UseStandardTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal WebSite As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CustomerIndex, Integer)
            If (BillPresentment.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(BillPresentment.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CCExpirationDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CCExpirationDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (CCMaskedNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CCMaskedNumber, String)
            End If
            If (CCNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CCNumber, String)
            End If
            If (CCStoredAcctRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CCStoredAcctRef, String)
            End If
            If (ChargeFinanceCharges.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ChargeFinanceCharges.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CODTerms.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CODTerms.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Contact, String)
            End If
            If (CreditLimit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CreditLimit.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CreditStatus.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreditStatus.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CreditStatusMsg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CreditStatusMsg, String)
            End If
            If (CurrentBalance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CurrentBalance.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CustomerAccountNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CustomerAccountNumber, String)
            End If
            If (CustomerID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CustomerID, String)
            End If
            If (CustomerSinceDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CustomerSinceDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CustomerType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CustomerType, String)
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CustomField1, String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CustomField2, String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CustomField3, String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CustomField4, String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CustomField5, String)
            End If
            If (DaysToPayInvoices.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DaysToPayInvoices.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DiscountDays.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiscountPercent.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndOfMonth.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DueAtEndOfMonth.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DueOnDayOfNextMonth.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Email, String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Fax, String)
            End If
            If (FormOptionsBatchDeliveryMethod.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FormOptionsBatchDeliveryMethod.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FormOptionsEmailSalesRep.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FormOptionsEmailSalesRep.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FormOptionsReplaceItemIDWith.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FormOptionsReplaceItemIDWith.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (GLCashAccountID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(GLCashAccountID, String)
            End If
            If (GLCashAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(GLCashAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (GLSalesAccountID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(GLSalesAccountID, String)
            End If
            If (GLSalesAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(GLSalesAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(GUID, String)
            End If
            If (Inactive.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Inactive.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LastInvoiceDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LastInvoiceAmount.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LastPaymentDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LastPaymentAmount.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LastSavedAt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(LastSavedAt, String)
            End If
            If (LastStatementDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(LastStatementDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(NetDueDays.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (NumOfPaidInvoices.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(NumOfPaidInvoices.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (OpenPONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(OpenPONumber, String)
            End If
            If (PaymentDefaultData.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PaymentDefaultData.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PaymentMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PaymentMethod, String)
            End If
            If (PrepaidTerms.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PrepaidTerms.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PricingLevel.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PricingLevel.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Prospect.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Prospect.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ResaleNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ResaleNumber, String)
            End If
            If (SalesRepID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(SalesRepID, String)
            End If
            If (SalesRepEmployeeIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(SalesRepEmployeeIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ShipVia, String)
            End If
            If (ShipViaCode.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(ShipViaCode.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Telephone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Telephone1, String)
            End If
            If (Telephone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Telephone2, String)
            End If
            If (Unknown2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Unknown2, String)
            End If
            If (Unused1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Unused1.Value, Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (UseReceiptsWindowsSettingsNot.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(UseReceiptsWindowsSettingsNot.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (UseStandardTerms.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(UseStandardTerms.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (WebSite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(WebSite, String)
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
