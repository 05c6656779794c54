Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal BillPresentment As Global.System.Nullable(Of Boolean), ByVal CCExpirationDate As Global.System.Nullable(Of Date), ByVal CCMaskedNumber As String, ByVal CCNumber As String, ByVal CCStoredAcctRef As String, ByVal ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal CODTerms As Global.System.Nullable(Of Boolean), ByVal Contact As String, ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CreditStatus As Global.System.Nullable(Of Integer), ByVal CreditStatusMsg As String, ByVal CurrentBalance As Global.System.Nullable(Of Double), ByVal CustomerAccountNumber As String, ByVal CustomerID As String, ByVal CustomerSinceDate As Global.System.Nullable(Of Date), ByVal CustomerType As String, ByVal CustomField1 As String, ByVal CustomField2 As String, ByVal CustomField3 As String, ByVal CustomField4 As String, ByVal CustomField5 As String, ByVal DaysToPayInvoices As Global.System.Nullable(Of Integer), ByVal DiscountDays As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Email As String, ByVal Fax As String, ByVal FormOptionsBatchDeliveryMethod As Global.System.Nullable(Of Integer), ByVal FormOptionsEmailSalesRep As Global.System.Nullable(Of Boolean), ByVal FormOptionsReplaceItemIDWith As Global.System.Nullable(Of Integer), ByVal GLCashAccountID As String, ByVal GLCashAccountIndex As Global.System.Nullable(Of Integer), ByVal GLSalesAccountID As String, ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal Inactive As Global.System.Nullable(Of Boolean), ByVal LastInvoiceDate As Global.System.Nullable(Of Date), ByVal LastInvoiceAmount As Global.System.Nullable(Of Double), ByVal LastPaymentDate As Global.System.Nullable(Of Date), ByVal LastPaymentAmount As Global.System.Nullable(Of Double), ByVal LastSavedAt As String, ByVal LastStatementDate As Global.System.Nullable(Of Date), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NumOfPaidInvoices As Global.System.Nullable(Of Integer), ByVal OpenPONumber As String, ByVal PaymentDefaultData As Global.System.Nullable(Of Integer), ByVal PaymentMethod As String, ByVal PrepaidTerms As Global.System.Nullable(Of Boolean), ByVal PricingLevel As Global.System.Nullable(Of Short), ByVal Prospect As Global.System.Nullable(Of Boolean), ByVal ResaleNumber As String, ByVal SalesRepID As String, ByVal SalesRepEmployeeIndex As Global.System.Nullable(Of Integer), ByVal ShipVia As String, ByVal ShipViaCode As Global.System.Nullable(Of Short), ByVal Telephone1 As String, ByVal Telephone2 As String, ByVal Unknown2 As String, ByVal Unused1 As Global.System.Nullable(Of Byte), ByVal UseReceiptsWindowsSettingsNot As Global.System.Nullable(Of Integer), ByVal UseStandardTerms As Global.System.Nullable(Of Boolean), ByVal WebSite As String, ByVal Original_CustomerIndex As Integer, ByVal Original_BillPresentment As Global.System.Nullable(Of Boolean), ByVal Original_CCExpirationDate As Global.System.Nullable(Of Date), ByVal Original_CCMaskedNumber As String, ByVal Original_CCNumber As String, ByVal Original_CCStoredAcctRef As String, ByVal Original_ChargeFinanceCharges As Global.System.Nullable(Of Boolean), ByVal Original_CODTerms As Global.System.Nullable(Of Boolean), ByVal Original_Contact As String, ByVal Original_CreditLimit As Global.System.Nullable(Of Double), ByVal Original_CreditStatus As Global.System.Nullable(Of Integer), ByVal Original_CreditStatusMsg As String, ByVal Original_CurrentBalance As Global.System.Nullable(Of Double), ByVal Original_CustomerAccountNumber As String, ByVal Original_CustomerID As String, ByVal Original_CustomerSinceDate As Global.System.Nullable(Of Date), ByVal Original_CustomerType As String, ByVal Original_CustomField1 As String, ByVal Original_CustomField2 As String, ByVal Original_CustomField3 As String, ByVal Original_CustomField4 As String, ByVal Original_CustomField5 As String, ByVal Original_DaysToPayInvoices As Global.System.Nullable(Of Integer), ByVal Original_DiscountDays As Global.System.Nullable(Of Integer), ByVal Original_DiscountPercent As Global.System.Nullable(Of Double), ByVal Original_DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Original_Email As String, ByVal Original_Fax As String, ByVal Original_FormOptionsBatchDeliveryMethod As Global.System.Nullable(Of Integer), ByVal Original_FormOptionsEmailSalesRep As Global.System.Nullable(Of Boolean), ByVal Original_FormOptionsReplaceItemIDWith As Global.System.Nullable(Of Integer), ByVal Original_GLCashAccountID As String, ByVal Original_GLCashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GLSalesAccountID As String, ByVal Original_GLSalesAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_Inactive As Global.System.Nullable(Of Boolean), ByVal Original_LastInvoiceDate As Global.System.Nullable(Of Date), ByVal Original_LastInvoiceAmount As Global.System.Nullable(Of Double), ByVal Original_LastPaymentDate As Global.System.Nullable(Of Date), ByVal Original_LastPaymentAmount As Global.System.Nullable(Of Double), ByVal Original_LastSavedAt As String, ByVal Original_LastStatementDate As Global.System.Nullable(Of Date), ByVal Original_NetDueDays As Global.System.Nullable(Of Short), ByVal Original_NumOfPaidInvoices As Global.System.Nullable(Of Integer), ByVal Original_OpenPONumber As String, ByVal Original_PaymentDefaultData As Global.System.Nullable(Of Integer), ByVal Original_PaymentMethod As String, ByVal Original_PrepaidTerms As Global.System.Nullable(Of Boolean), ByVal Original_PricingLevel As Global.System.Nullable(Of Short), ByVal Original_Prospect As Global.System.Nullable(Of Boolean), ByVal Original_ResaleNumber As String, ByVal Original_SalesRepID As String, ByVal Original_SalesRepEmployeeIndex As Global.System.Nullable(Of Integer), ByVal Original_ShipVia As String, ByVal Original_ShipViaCode As Global.System.Nullable(Of Short), ByVal Original_Telephone1 As String, ByVal Original_Telephone2 As String, ByVal Original_Unknown2 As String, ByVal Original_Unused1 As Global.System.Nullable(Of Byte), ByVal Original_UseReceiptsWindowsSettingsNot As Global.System.Nullable(Of Integer), ByVal Original_UseStandardTerms As Global.System.Nullable(Of Boolean), ByVal Original_WebSite As String) As Integer
            Return Me.Update(Original_CustomerIndex, BillPresentment, CCExpirationDate, CCMaskedNumber, CCNumber, CCStoredAcctRef, ChargeFinanceCharges, CODTerms, Contact, CreditLimit, CreditStatus, CreditStatusMsg, CurrentBalance, CustomerAccountNumber, CustomerID, CustomerSinceDate, CustomerType, CustomField1, CustomField2, CustomField3, CustomField4, CustomField5, DaysToPayInvoices, DiscountDays, DiscountPercent, DueAtEndOfMonth, DueOnDayOfNextMonth, Email, Fax, FormOptionsBatchDeliveryMethod, FormOptionsEmailSalesRep, FormOptionsReplaceItemIDWith, GLCashAccountID, GLCashAccountIndex, GLSalesAccountID, GLSalesAccountIndex, GUID, Inactive, LastInvoiceDate, LastInvoiceAmount, LastPaymentDate, LastPaymentAmount, LastSavedAt, LastStatementDate, NetDueDays, NumOfPaidInvoices, OpenPONumber, PaymentDefaultData, PaymentMethod, PrepaidTerms, PricingLevel, Prospect, ResaleNumber, SalesRepID, SalesRepEmployeeIndex, ShipVia, ShipViaCode, Telephone1, Telephone2, Unknown2, Unused1, UseReceiptsWindowsSettingsNot, UseStandardTerms, WebSite, Original_CustomerIndex, Original_BillPresentment, Original_CCExpirationDate, Original_CCMaskedNumber, Original_CCNumber, Original_CCStoredAcctRef, Original_ChargeFinanceCharges, Original_CODTerms, Original_Contact, Original_CreditLimit, Original_CreditStatus, Original_CreditStatusMsg, Original_CurrentBalance, Original_CustomerAccountNumber, Original_CustomerID, Original_CustomerSinceDate, Original_CustomerType, Original_CustomField1, Original_CustomField2, Original_CustomField3, Original_CustomField4, Original_CustomField5, Original_DaysToPayInvoices, Original_DiscountDays, Original_DiscountPercent, Original_DueAtEndOfMonth, Original_DueOnDayOfNextMonth, Original_Email, Original_Fax, Original_FormOptionsBatchDeliveryMethod, Original_FormOptionsEmailSalesRep, Original_FormOptionsReplaceItemIDWith, Original_GLCashAccountID, Original_GLCashAccountIndex, Original_GLSalesAccountID, Original_GLSalesAccountIndex, Original_GUID, Original_Inactive, Original_LastInvoiceDate, Original_LastInvoiceAmount, Original_LastPaymentDate, Original_LastPaymentAmount, Original_LastSavedAt, Original_LastStatementDate, Original_NetDueDays, Original_NumOfPaidInvoices, Original_OpenPONumber, Original_PaymentDefaultData, Original_PaymentMethod, Original_PrepaidTerms, Original_PricingLevel, Original_Prospect, Original_ResaleNumber, Original_SalesRepID, Original_SalesRepEmployeeIndex, Original_ShipVia, Original_ShipViaCode, Original_Telephone1, Original_Telephone2, Original_Unknown2, Original_Unused1, Original_UseReceiptsWindowsSettingsNot, Original_UseStandardTerms, Original_WebSite)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearCustomers() As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteCustomerByID(ByVal CustomerID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (CustomerID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CustomerID,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetIndexForCustomerID(ByVal CustomerID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (CustomerID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CustomerID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
