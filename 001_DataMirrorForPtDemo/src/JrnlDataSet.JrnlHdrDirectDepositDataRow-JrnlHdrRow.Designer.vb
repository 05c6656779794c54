Partial Public Class JrnlDataSet
	Inherits Global.System.Data.DataSet
	
	Partial Public Class JrnlHdrDirectDepositDataRow
		Inherits Global.System.Data.DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property AmtPctToDistribute() As Double
			Get
				Try 
					Return CType(Me(Me._directDepositTable.AmtPctToDistributeColumn),Double)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538768),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.AmtPctToDistributeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property GUID() As String
			Get
				Try 
					Return CType(Me(Me._directDepositTable.GUIDColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539007),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.GUIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property IsLocked() As Boolean
			Get
				Try 
					Return CType(Me(Me._directDepositTable.IsLockedColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676538912),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.IsLockedColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property RoutingNumber() As String
			Get
				Try 
					Return CType(Me(Me._directDepositTable.RoutingNumberColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539029),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.RoutingNumberColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property TransactionCode() As Short
			Get
				Try 
					Return CType(Me(Me._directDepositTable.TransactionCodeColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539263),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.TransactionCodeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property DepositCheck() As Boolean
			Get
				Try 
					Return CType(Me(Me._directDepositTable.DepositCheckColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539355),e)
				End Try
			End Get
			Set
				Me(Me._directDepositTable.DepositCheckColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property JrnlHdrRow() As JrnlHdrRow
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringLookup.GetString(676539268))),JrnlHdrRow)
			End Get
			Set
				Me.SetParentRow(value, Me.Table.ParentRelations(StringLookup.GetString(676539268)))
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsAccountNumberNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.AccountNumberColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetAccountNumberNull()
			Me(Me._directDepositTable.AccountNumberColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsAllocationMethodNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.AllocationMethodColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetAllocationMethodNull()
			Me(Me._directDepositTable.AllocationMethodColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsAmountNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.AmountColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetAmountNull()
			Me(Me._directDepositTable.AmountColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsAmtPctToDistributeNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.AmtPctToDistributeColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetAmtPctToDistributeNull()
			Me(Me._directDepositTable.AmtPctToDistributeColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsGUIDNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.GUIDColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetGUIDNull()
			Me(Me._directDepositTable.GUIDColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsIsLockedNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.IsLockedColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetIsLockedNull()
			Me(Me._directDepositTable.IsLockedColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsRoutingNumberNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.RoutingNumberColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetRoutingNumberNull()
			Me(Me._directDepositTable.RoutingNumberColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsTransactionCodeNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.TransactionCodeColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetTransactionCodeNull()
			Me(Me._directDepositTable.TransactionCodeColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsDepositCheckNull() As Boolean
			Return Me.IsNull(Me._directDepositTable.DepositCheckColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetDepositCheckNull()
			Me(Me._directDepositTable.DepositCheckColumn) = Global.System.Convert.DBNull
		End Sub
		
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Class JrnlHdrDirectDepositDataRowChangeEvent
		Inherits Global.System.EventArgs
		
		Private _changedRow As JrnlHdrDirectDepositDataRow
		
		Private _changeAction As Global.System.Data.DataRowAction
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New(ByVal row As JrnlHdrDirectDepositDataRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New
			Me._changedRow = row
			Me._changeAction = action
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Row() As JrnlHdrDirectDepositDataRow
			Get
				Return Me._changedRow
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me._changeAction
			End Get
		End Property
		
	End Class
	
	Partial Public Class JrnlHdrRow
		Inherits Global.System.Data.DataRow
		
		Private _headerTable As JrnlHdrDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me._headerTable = CType(Me.Table,JrnlHdrDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NRecord() As Integer
			Get
				Return CType(Me(Me._headerTable.NRecordColumn),Integer)
			End Get
			Set
				Me(Me._headerTable.NRecordColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property JournalID() As Short
			Get
				Try 
					Return CType(Me(Me._headerTable.JournalIDColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539486),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.JournalIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property MainAccountindex() As Integer
			Get
				Try 
					Return CType(Me(Me._headerTable.MainAccountindexColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539411),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.MainAccountindexColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property SalesRepIndex() As Integer
			Get
				Try 
					Return CType(Me(Me._headerTable.SalesRepIndexColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539599),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.SalesRepIndexColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property RecurrenceRate() As Short
			Get
				Try 
					Return CType(Me(Me._headerTable.RecurrenceRateColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539576),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.RecurrenceRateColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property IDNumber() As Integer
			Get
				Try 
					Return CType(Me(Me._headerTable.IDNumberColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539762),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.IDNumberColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property AccountDescription() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.AccountDescriptionColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539702),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.AccountDescriptionColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property Address1() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.Address1Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539876),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.Address1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property Address2() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.Address2Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539992),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.Address2Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property Amount() As Double
			Get
				Try 
					Return CType(Me(Me._headerTable.AmountColumn),Double)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676539932),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.AmountColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property AmountPaid() As Double
			Get
				Try 
					Return CType(Me(Me._headerTable.AmountPaidColumn),Double)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540126),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.AmountPaidColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property AppName() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.AppNameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540052),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.AppNameColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property BeginningBalance() As Boolean
			Get
				Try 
					Return CType(Me(Me._headerTable.BeginningBalanceColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540247),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.BeginningBalanceColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCAddress1() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCAddress1Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540163),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCAddress1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCAddress2() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCAddress2Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540409),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCAddress2Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCAmountAuthorized() As Double
			Get
				Try 
					Return CType(Me(Me._headerTable.CCAmountAuthorizedColumn),Double)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676540351),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCAmountAuthorizedColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCAuthorization() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCAuthorizationColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536429),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCAuthorizationColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCAuthStatus() As Short
			Get
				Try 
					Return CType(Me(Me._headerTable.CCAuthStatusColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536536),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCAuthStatusColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCCity() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCCityColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536464),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCCityColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCComment() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCCommentColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536658),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCCommentColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCCountry() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCCountryColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536599),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCCountryColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCEncryptedCard() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCEncryptedCardColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536780),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCEncryptedCardColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCExpirationDate() As Date
			Get
				Try 
					Return CType(Me(Me._headerTable.CCExpirationDateColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536711),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCExpirationDateColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCName() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCNameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536947),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCNameColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property CCState() As String
			Get
				Try 
					Return CType(Me(Me._headerTable.CCStateColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676536885),e)
				End Try
			End Get
			Set
				Me(Me._headerTable.CCStateColumn) = value
			End Set
		End Property
		
	End Class
	
End Class
