Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCNumber() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CCNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CCNumber-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CCNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargeFinanceCharges() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.ChargeFinanceChargesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im ChargeFinanceCharges-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ChargeFinanceChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODTerms() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.CODTermsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CODTerms-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CODTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im Contact-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditLimit() As Double
            Get
                Try 
                    Return CType(Me(Me._customersTable.CreditLimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CreditLimit-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.CreditStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CreditStatus-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CreditStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentBalance() As Double
            Get
                Try 
                    Return CType(Me(Me._customersTable.CurrentBalanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CurrentBalance-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CurrentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomerAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomerAccountNumber-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomerAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomerID-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerSinceDate() As Date
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomerSinceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomerSinceDate-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomerSinceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerType() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomerType-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField1() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomField1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomField1-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomField1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField2() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomField2-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField3() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomField3-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomField3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField4() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomField4-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomField5() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CustomField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im CustomField5-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CustomField5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DaysToPayInvoices() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.DaysToPayInvoicesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im DaysToPayInvoices-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.DaysToPayInvoicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountDays() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.DiscountDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im DiscountDays-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.DiscountDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountPercent() As Double
            Get
                Try 
                    Return CType(Me(Me._customersTable.DiscountPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im DiscountPercent-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.DiscountPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DueAtEndOfMonth() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.DueAtEndOfMonthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im DueAtEndOfMonth-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.DueAtEndOfMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DueOnDayOfNextMonth() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.DueOnDayOfNextMonthColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im DueOnDayOfNextMonth-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.DueOnDayOfNextMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im Email-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im Fax-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormOptionsBatchDeliveryMethod() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.FormOptionsBatchDeliveryMethodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im FormOptionsBatchDeliveryMethod-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.FormOptionsBatchDeliveryMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormOptionsEmailSalesRep() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.FormOptionsEmailSalesRepColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im FormOptionsEmailSalesRep-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.FormOptionsEmailSalesRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormOptionsReplaceItemIDWith() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.FormOptionsReplaceItemIDWithColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im FormOptionsReplaceItemIDWith-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.FormOptionsReplaceItemIDWithColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLCashAccountID() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.GLCashAccountIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im GLCashAccountID-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.GLCashAccountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLCashAccountIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.GLCashAccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im GLCashAccountIndex-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.GLCashAccountIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLSalesAccountID() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.GLSalesAccountIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im GLSalesAccountID-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.GLSalesAccountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLSalesAccountIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.GLSalesAccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im GLSalesAccountIndex-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.GLSalesAccountIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im GUID-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inactive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.InactiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im Inactive-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastInvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastInvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im LastInvoiceDate-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastInvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastInvoiceAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastInvoiceAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im LastInvoiceAmount-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastInvoiceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastPaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastPaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im LastPaymentDate-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastPaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastPaymentAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastPaymentAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im LastPaymentAmount-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastStatementDate() As Date
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastStatementDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im LastStatementDate-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastStatementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetDueDays() As Short
            Get
                Try 
                    Return CType(Me(Me._customersTable.NetDueDaysColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im NetDueDays-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.NetDueDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumOfPaidInvoices() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.NumOfPaidInvoicesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im NumOfPaidInvoices-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.NumOfPaidInvoicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpenPONumber() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.OpenPONumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im OpenPONumber-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.OpenPONumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentDefaultData() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.PaymentDefaultDataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Daten im PaymentDefaultData-Feld sind NULL.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.PaymentDefaultDataColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
