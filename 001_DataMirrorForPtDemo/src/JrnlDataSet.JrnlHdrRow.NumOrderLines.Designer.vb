Option Strict Off
Option Explicit On

Partial Public Class JrnlDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlHdrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumOrderLines() As Short
            Get
                Try 
                    Return CType(Me(Me._headerTable.NumOrderLinesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552294), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.NumOrderLinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrderNumber() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.OrderNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552415), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.OrderNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.OtherIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552342), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.OtherIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherReceipt() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.OtherReceiptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552524), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.OtherReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaidOnInvoice() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PaidOnInvoiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552452), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PaidOnInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552701), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel1() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552628), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel2() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676548713), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel3() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676548654), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel4() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676548835), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel5() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676548952), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel6() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676548893), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel7() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549074), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel8() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549015), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel9() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549196), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel10() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549121), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel11() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549319), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel12() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549309), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel13() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549491), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel14() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549417), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel15() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549615), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel16() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549541), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel17() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549659), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel18() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549841), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel19() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549783), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayLevel20() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayLevel20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549965), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayLevel20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentMethod() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.PaymentMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676549891), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PaymentMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayMethod() As Short
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550140), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayPeriodEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.PayPeriodEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550065), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PayPeriodEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Period() As Short
            Get
                Try 
                    Return CType(Me(Me._headerTable.PeriodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550249), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Posted() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.PostedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550187), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PostedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prepayment() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.PrepaymentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550381), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PrepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintBeforeInvoiceReference() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.PrintBeforeInvoiceReferenceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550307), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PrintBeforeInvoiceReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.PrintCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550410), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PrintCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProposalAccepted() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.ProposalAcceptedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550592), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ProposalAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PurchaseOrderNumber() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.PurchaseOrderNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550588), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.PurchaseOrderNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuoteNumber() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.QuoteNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546667), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.QuoteNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.ReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546594), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ReceiptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceiptNum() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.ReceiptNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546713), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ReceiptNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecurrenceIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.RecurrenceIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546911), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.RecurrenceIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676546826), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ReferenceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
