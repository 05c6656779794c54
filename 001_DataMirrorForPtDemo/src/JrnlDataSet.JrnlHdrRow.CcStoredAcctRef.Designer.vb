Partial Public Class JrnlDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JrnlHdrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CcStoredAcctRef() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CcStoredAcctRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537064), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CcStoredAcctRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCZipcode() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CCZipcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536995), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CCZipcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537112), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CloseOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.CloseOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537304), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CloseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537246), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditCardMaskedNbr() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CreditCardMaskedNbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537425), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CreditCardMaskedNbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CustomerInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537344), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CustomerInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerSONo() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.CustomerSONoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537597), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.CustomerSONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateCleared() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.DateClearedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537525), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DateClearedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateDue() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.DateDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537708), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DateDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateSent() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.DateSentColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537647), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DateSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepositDate() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.DepositDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537827), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DepositDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DepositTicketId() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.DepositTicketIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537946), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DepositTicketIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676537877), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirDepCmpnyAcctNumb() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.DirDepCmpnyAcctNumbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538060), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DirDepCmpnyAcctNumbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirDepCmpnyRtngNumb() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.DirDepCmpnyRtngNumbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538043), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DirDepCmpnyRtngNumbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DirectDepositCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.DirectDepositCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538218), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DirectDepositCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._headerTable.DiscountAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538328), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountDate() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.DiscountDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538258), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DiscountDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DropShip() As Byte
            Get
                Try 
                    Return CType(Me(Me._headerTable.DropShipColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550730), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.DropShipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ECApprovalType() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.ECApprovalTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550670), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ECApprovalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ECommerceSale() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.ECommerceSaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550904), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ECommerceSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElectronicID() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.ElectronicIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550833), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ElectronicIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Electronicpayment() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.ElectronicpaymentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551017), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.ElectronicpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FromRegister() As Byte
            Get
                Try 
                    Return CType(Me(Me._headerTable.FromRegisterColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676550950), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.FromRegisterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GoodThruDate() As Date
            Get
                Try 
                    Return CType(Me(Me._headerTable.GoodThruDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551070), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.GoodThruDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551254), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HasPartner() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.HasPartnerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551190), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.HasPartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InternalNote() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.InternalNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551372), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.InternalNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsManualPayrollCheck() As Byte
            Get
                Try 
                    Return CType(Me(Me._headerTable.IsManualPayrollCheckColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551300), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.IsManualPayrollCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JournalCode() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.JournalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551540), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.JournalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JournalEx() As Short
            Get
                Try 
                    Return CType(Me(Me._headerTable.JournalExColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551467), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.JournalExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JrnlTypeEx() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.JrnlTypeExColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551648), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.JrnlTypeExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.LastUpdateCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551590), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.LastUpdateCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551699), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemorizedID() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.MemorizedIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551891), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.MemorizedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemorizedRemitToIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.MemorizedRemitToIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551818), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.MemorizedRemitToIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemorizedShipToIdx() As Integer
            Get
                Try 
                    Return CType(Me(Me._headerTable.MemorizedShipToIdxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552057), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.MemorizedShipToIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676551991), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me._headerTable.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552183), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotePrintsAfterItem() As Boolean
            Get
                Try 
                    Return CType(Me(Me._headerTable.NotePrintsAfterItemColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676552119), e)
                End Try
            End Get
            Set
                Me(Me._headerTable.NotePrintsAfterItemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
