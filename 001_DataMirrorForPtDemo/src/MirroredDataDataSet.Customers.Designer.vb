Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustomersDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomersRow)
        
        Private CustomerIndexColumn2 As Global.System.Data.DataColumn
        
        Friend BillPresentmentColumn As Global.System.Data.DataColumn
        
        Friend CCExpirationDateColumn As Global.System.Data.DataColumn
        
        Friend CCNumberColumn As Global.System.Data.DataColumn
        
        Friend ChargeFinanceChargesColumn As Global.System.Data.DataColumn
        
        Friend CODTermsColumn As Global.System.Data.DataColumn
        
        Friend ContactColumn As Global.System.Data.DataColumn
        
        Friend CreditLimitColumn As Global.System.Data.DataColumn
        
        Friend CreditStatusColumn As Global.System.Data.DataColumn
        
        Friend CurrentBalanceColumn As Global.System.Data.DataColumn
        
        Friend CustomerAccountNumberColumn As Global.System.Data.DataColumn
        
        Friend CustomerIDColumn As Global.System.Data.DataColumn
        
        Friend CustomerSinceDateColumn As Global.System.Data.DataColumn
        
        Friend CustomerTypeColumn As Global.System.Data.DataColumn
        
        Private CustomField1Column2 As Global.System.Data.DataColumn
        
        Private CustomField2Column2 As Global.System.Data.DataColumn
        
        Private CustomField3Column2 As Global.System.Data.DataColumn
        
        Private CustomField4Column2 As Global.System.Data.DataColumn
        
        Private CustomField5Column2 As Global.System.Data.DataColumn
        
        Friend DaysToPayInvoicesColumn As Global.System.Data.DataColumn
        
        Friend DiscountDaysColumn As Global.System.Data.DataColumn
        
        Friend DiscountPercentColumn As Global.System.Data.DataColumn
        
        Friend DueAtEndOfMonthColumn As Global.System.Data.DataColumn
        
        Friend DueOnDayOfNextMonthColumn As Global.System.Data.DataColumn
        
        Private EmailColumn2 As Global.System.Data.DataColumn
        
        Private FaxColumn2 As Global.System.Data.DataColumn
        
        Friend FormOptionsBatchDeliveryMethodColumn As Global.System.Data.DataColumn
        
        Friend FormOptionsEmailSalesRepColumn As Global.System.Data.DataColumn
        
        Friend FormOptionsReplaceItemIDWithColumn As Global.System.Data.DataColumn
        
        Friend GLCashAccountIDColumn As Global.System.Data.DataColumn
        
        Friend GLCashAccountIndexColumn As Global.System.Data.DataColumn
        
        Friend GLSalesAccountIDColumn As Global.System.Data.DataColumn
        
        Friend GLSalesAccountIndexColumn As Global.System.Data.DataColumn
        
        Private GUIDColumn2 As Global.System.Data.DataColumn
        
        Private InactiveColumn2 As Global.System.Data.DataColumn
        
        Friend LastInvoiceDateColumn As Global.System.Data.DataColumn
        
        Friend LastInvoiceAmountColumn As Global.System.Data.DataColumn
        
        Friend LastPaymentDateColumn As Global.System.Data.DataColumn
        
        Friend LastPaymentAmountColumn As Global.System.Data.DataColumn
        
        Friend LastStatementDateColumn As Global.System.Data.DataColumn
        
        Friend NetDueDaysColumn As Global.System.Data.DataColumn
        
        Friend NumOfPaidInvoicesColumn As Global.System.Data.DataColumn
        
        Friend OpenPONumberColumn As Global.System.Data.DataColumn
        
        Friend PaymentDefaultDataColumn As Global.System.Data.DataColumn
        
        Friend PaymentMethodColumn As Global.System.Data.DataColumn
        
        Friend PrepaidTermsColumn As Global.System.Data.DataColumn
        
        Friend PricingLevelColumn As Global.System.Data.DataColumn
        
        Friend ProspectColumn As Global.System.Data.DataColumn
        
        Friend ResaleNumberColumn As Global.System.Data.DataColumn
        
        Friend SalesRepIDColumn As Global.System.Data.DataColumn
        
        Friend SalesRepEmployeeIndexColumn As Global.System.Data.DataColumn
        
        Private ShipViaColumn2 As Global.System.Data.DataColumn
        
        Friend ShipViaCodeColumn As Global.System.Data.DataColumn
        
        Private Telephone1Column2 As Global.System.Data.DataColumn
        
        Private Telephone2Column2 As Global.System.Data.DataColumn
        
        Friend Unknown2Column As Global.System.Data.DataColumn
        
        Friend Unused1Column As Global.System.Data.DataColumn
        
        Friend UseReceiptsWindowsSettingsNotColumn As Global.System.Data.DataColumn
        
        Private UseStandardTermsColumn2 As Global.System.Data.DataColumn
        
        Friend WebSiteColumn As Global.System.Data.DataColumn
        
        Friend CCMaskedNumberColumn As Global.System.Data.DataColumn
        
        Friend CCStoredAcctRefColumn As Global.System.Data.DataColumn
        
        Friend CreditStatusMsgColumn As Global.System.Data.DataColumn
        
        Private LastSavedAtColumn2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676568695)
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.BindColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CustomerIndexColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.CustomField1Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.CustomField2Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField3Column() As Global.System.Data.DataColumn
            Get
                Return Me.CustomField3Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField4Column() As Global.System.Data.DataColumn
            Get
                Return Me.CustomField4Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomField5Column() As Global.System.Data.DataColumn
            Get
                Return Me.CustomField5Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.EmailColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FaxColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.GUIDColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.InactiveColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShipViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ShipViaColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telephone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Telephone1Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telephone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Telephone2Column2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseStandardTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.UseStandardTermsColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastSavedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.LastSavedAtColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustomersRowChanging As CustomersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustomersRowChanged As CustomersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustomersRowDeleting As CustomersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CustomersRowDeleted As CustomersRowChangeEventHandler
    End Class
    
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentMethod() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.PaymentMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PaymentMethod in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.PaymentMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrepaidTerms() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.PrepaidTermsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PrepaidTerms in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.PrepaidTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PricingLevel() As Short
            Get
                Try 
                    Return CType(Me(Me._customersTable.PricingLevelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PricingLevel in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.PricingLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prospect() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.ProspectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Prospect in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ProspectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResaleNumber() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.ResaleNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ResaleNumber in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ResaleNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesRepID() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.SalesRepIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SalesRepID in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.SalesRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesRepEmployeeIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.SalesRepEmployeeIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column SalesRepEmployeeIndex in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.SalesRepEmployeeIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipVia() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.ShipViaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ShipVia in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ShipViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipViaCode() As Short
            Get
                Try 
                    Return CType(Me(Me._customersTable.ShipViaCodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ShipViaCode in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.ShipViaCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telephone1() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.Telephone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Telephone1 in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.Telephone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telephone2() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.Telephone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Telephone2 in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.Telephone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unknown2() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.Unknown2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Unknown2 in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.Unknown2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unused1() As Byte
            Get
                Try 
                    Return CType(Me(Me._customersTable.Unused1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Unused1 in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.Unused1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseReceiptsWindowsSettingsNot() As Integer
            Get
                Try 
                    Return CType(Me(Me._customersTable.UseReceiptsWindowsSettingsNotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UseReceiptsWindowsSettingsNot in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.UseReceiptsWindowsSettingsNotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseStandardTerms() As Boolean
            Get
                Try 
                    Return CType(Me(Me._customersTable.UseStandardTermsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UseStandardTerms in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.UseStandardTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WebSite() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.WebSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column WebSite in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.WebSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditStatusMsg() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.CreditStatusMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CreditStatusMsg in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.CreditStatusMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastSavedAt() As String
            Get
                Try 
                    Return CType(Me(Me._customersTable.LastSavedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastSavedAt in table Customers is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._customersTable.LastSavedAtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CustomersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As CustomersRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CustomersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
    End Class
End Class
