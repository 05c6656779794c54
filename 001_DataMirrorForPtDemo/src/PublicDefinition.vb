''' <summary>
''' Gives COM-visible names to two kinds of fixed values. The first is numeric codes: JournalType as
''' an enum, and BtrieveStatus as read-only Short properties that each return a literal. The second
''' is PeachtreeTableNames, read-only String properties that each return the result of
''' StringLookup.GetString for one fixed integer key. None of the types holds fields or state, so
''' every instance reports the same values and no setup call is needed before reading a property.
''' The two classes are instance types rather than constants so that a COM client can create one
''' object and read names through its interface.
''' </summary>
Public Module PublicDefinitions
	''' <summary>
	''' ComVisible(True) plus a fixed Guid gives the enum the same type identity in every build, so
	''' COM clients that bound to it keep resolving it. Editing this Guid makes the enum a different
	''' type to those clients.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(True)> _
	<System.Runtime.InteropServices.Guid("D4F3AEB8-A475-4b17-B50B-27F0F88DA227")> _
	Public Enum JournalType
		''' <summary>
		''' Zero is the default of any JournalType variable or field, so one that is never assigned
		''' reads as GeneralJournal rather than failing or reading as "no journal".
		''' </summary>
		GeneralJournal = 0
		CashReceiptJournal = 1
		CashDisbursementJournal = 2
		SalesJournal = 3
		PurchaseJournal = 4
		PayrollJournal = 5
		''' <summary>
		''' Numbering skips 6 here and 9 below. CType(6, JournalType) still compiles and runs,
		''' yielding an unnamed value whose ToString() is "6" and for which Enum.IsDefined returns
		''' False. Code that maps numbers to journals should check that rather than assume every
		''' integer in range has a member.
		''' </summary>
		InventoryAdjustmentJournal = 7
		AssemblyAdjustmentJournal = 8
		''' <summary>
		''' Values are compared by number, not by position, so inserting a member or renumbering one
		''' changes which name an existing integer reads as. For example, a caller holding 10 would
		''' no longer see PurchaseOrderJournal. Add new members with unused numbers instead.
		''' </summary>
		PurchaseOrderJournal = 10
		SalesOrderJournal = 11
		QuoteJournal = 12
	End Enum


''' <summary>
''' The ComClass GUIDs are, in order, the class ID, the class interface ID and the events interface
''' ID that the compiler publishes for COM. Keeping them fixed keeps registered clients bound to
''' this class. Public instance properties go into the generated interface, so a client creates one
''' BtrieveStatus object and compares a returned status against its properties, e.g. status =
''' obj.EndOfFile is True when status is 9.
''' </summary>
<ComClass("217D9528-EE99-490a-8833-82FC0082A500", "9BF52B1C-6E33-455d-A921-A714471D1FBE", "90349397-AD98-4157-96B5-F4BB8CC784D6")> Public Class BtrieveStatus
	'
	' Status codes.
	'
	Public ReadOnly Property OK() As Short
		Get
			' Zero is the success value, so a check such as "If status <> st.OK" treats every
			' other number, including ones with no property below, as a failure.
			Return 0
		End Get
	End Property
	''' <summary>
	''' There is no property returning 1; that value simply has no name in this class.
	''' </summary>
	Public ReadOnly Property IOError() As Short
		Get
			' Each getter returns a literal and touches no state, so reading a property is cheap
			' and gives the same Short on every call and every instance.
			Return 2
		End Get
	End Property
	Public ReadOnly Property FileNotOpened() As Short
		Get
			Return 3
		End Get
	End Property
	Public ReadOnly Property KeyValueNotFound() As Short
		Get
			Return 4
		End Get
	End Property
	Public ReadOnly Property DuplicateKeyValue() As Short
		Get
			Return 5
		End Get
	End Property
	Public ReadOnly Property InvalidKeyNumber() As Short
		Get
			Return 6
		End Get
	End Property
	Public ReadOnly Property DifferentKeyNumber() As Short
		Get
			Return 7
		End Get
	End Property
	Public ReadOnly Property InvalidPositioning() As Short
		Get
			Return 8
		End Get
	End Property
	''' <summary>
	''' EndOfFile (9) is a distinct value from KeyValueNotFound (4), so a loop that reads records
	''' until the end must compare against this property specifically.
	''' </summary>
	Public ReadOnly Property EndOfFile() As Short
		Get
			Return 9
		End Get
	End Property
	Public ReadOnly Property ModifiableKeyValueError() As Short
		Get
			Return 10
		End Get
	End Property
	Public ReadOnly Property InvalidFileName() As Short
		Get
			Return 11
		End Get
	End Property
	Public ReadOnly Property FileNotFound() As Short
		Get
			Return 12
		End Get
	End Property
	Public ReadOnly Property ExtendedFileError() As Short
		Get
			Return 13
		End Get
	End Property
	Public ReadOnly Property PreImageOpenError() As Short
		Get
			Return 14
		End Get
	End Property
	Public ReadOnly Property PreImageIOError() As Short
		Get
			Return 15
		End Get
	End Property
	Public ReadOnly Property ExpansionError() As Short
		Get
			Return 16
		End Get
	End Property
	Public ReadOnly Property CloseError() As Short
		Get
			Return 17
		End Get
	End Property
	Public ReadOnly Property DiskFull() As Short
		Get
			Return 18
		End Get
	End Property
	Public ReadOnly Property UnrecoverableError() As Short
		Get
			Return 19
		End Get
	End Property
	Public ReadOnly Property RecordManagerInactive() As Short
		Get
			Return 20
		End Get
	End Property
	Public ReadOnly Property KeyBufferTooShort() As Short
		Get
			Return 21
		End Get
	End Property
	Public ReadOnly Property DataBufferLength() As Short
		Get
			Return 22
		End Get
	End Property
	''' <summary>
	''' The returned type is Short, so a caller comparing with an Integer status widens implicitly.
	''' For example, an Integer 23 equals PositionBlockLength without a cast.
	''' </summary>
	Public ReadOnly Property PositionBlockLength() As Short
		Get
			Return 23
		End Get
	End Property
	Public ReadOnly Property PageSizeError() As Short
		Get
			Return 24
		End Get
	End Property
	Public ReadOnly Property CreateIOError() As Short
		Get
			Return 25
		End Get
	End Property
	Public ReadOnly Property NumberOfKeys() As Short
		Get
			Return 26
		End Get
	End Property
	Public ReadOnly Property InvalidKeyPosition() As Short
		Get
			Return 27
		End Get
	End Property
	Public ReadOnly Property InvalidRecordLength() As Short
		Get
			Return 28
		End Get
	End Property
	Public ReadOnly Property InvalidKeyLength() As Short
		Get
			Return 29
		End Get
	End Property
	Public ReadOnly Property NotABtrieveFile() As Short
		Get
			Return 30
		End Get
	End Property
	Public ReadOnly Property FileAlreadyExtended() As Short
		Get
			Return 31
		End Get
	End Property
	Public ReadOnly Property ExtendIOError() As Short
		Get
			Return 32
		End Get
	End Property
	''' <summary>
	''' The sequence jumps from 32 to 34 with no property for 33. A status of 33 therefore matches
	''' none of these names, and a lookup that walks the properties looking for a match finds
	''' nothing.
	''' </summary>
	Public ReadOnly Property InvalidExtensionName() As Short
		Get
			Return 34
		End Get
	End Property
	Public ReadOnly Property DirectoryError() As Short
		Get
			Return 35
		End Get
	End Property
	Public ReadOnly Property TransactionError() As Short
		Get
			Return 36
		End Get
	End Property
	Public ReadOnly Property TransactionIsActive() As Short
		Get
			Return 37
		End Get
	End Property
	Public ReadOnly Property TransactionControlFileIOError() As Short
		Get
			Return 38
		End Get
	End Property
	Public ReadOnly Property EndAbortTransactionError() As Short
		Get
			Return 39
		End Get
	End Property
	Public ReadOnly Property MaximumNumberOfTransactionFilesExceeded() As Short
		Get
			Return 40
		End Get
	End Property
	Public ReadOnly Property OperationNotAllowed() As Short
		Get
			Return 41
		End Get
	End Property
	''' <summary>
	''' Names are matched only by number. Two properties never share a value here, so a reverse
	''' lookup from a number to a property name gives at most one result.
	''' </summary>
	Public ReadOnly Property IncompleteAcceleratedAccess() As Short
		Get
			Return 42
		End Get
	End Property
	Public ReadOnly Property InvalidRecordAddress() As Short
		Get
			Return 43
		End Get
	End Property
	Public ReadOnly Property NullKeyPath() As Short
		Get
			Return 44
		End Get
	End Property
	Public ReadOnly Property InconsistentKeyFlags() As Short
		Get
			Return 45
		End Get
	End Property
	Public ReadOnly Property AccessToFileDenied() As Short
		Get
			Return 46
		End Get
	End Property
	Public ReadOnly Property MaximumOpenFiles() As Short
		Get
			Return 47
		End Get
	End Property
	Public ReadOnly Property InvalidAlternateSequenceDefinition() As Short
		Get
			Return 48
		End Get
	End Property
	Public ReadOnly Property KeyTypeError() As Short
		Get
			Return 49
		End Get
	End Property
	Public ReadOnly Property OwnerAlreadySet() As Short
		Get
			Return 50
		End Get
	End Property
	Public ReadOnly Property InvalidOwner() As Short
		Get
			Return 51
		End Get
	End Property
	Public ReadOnly Property ErrorWritingCache() As Short
		Get
			Return 52
		End Get
	End Property
	Public ReadOnly Property InvalidInterface() As Short
		Get
			Return 53
		End Get
	End Property
	Public ReadOnly Property VariablePageError() As Short
		Get
			Return 54
		End Get
	End Property
	Public ReadOnly Property AutoincrementError() As Short
		Get
			Return 55
		End Get
	End Property
	Public ReadOnly Property IncompleteIndex() As Short
		Get
			Return 56
		End Get
	End Property
	Public ReadOnly Property ExpandedMemoryError() As Short
		Get
			Return 57
		End Get
	End Property
	Public ReadOnly Property CompressionBufferTooShort() As Short
		Get
			Return 58
		End Get
	End Property
	Public ReadOnly Property FileAlreadyExists() As Short
		Get
			Return 59
		End Get
	End Property
	Public ReadOnly Property RejectCountReached() As Short
		Get
			Return 60
		End Get
	End Property
	Public ReadOnly Property WorkSpaceTooSmall() As Short
		Get
			Return 61
		End Get
	End Property
	Public ReadOnly Property IncorrectDescription() As Short
		Get
			Return 62
		End Get
	End Property
	Public ReadOnly Property InvalidExtendedInsertBuffer() As Short
		Get
			Return 63
		End Get
	End Property
	Public ReadOnly Property FilterLimitReached() As Short
		Get
			Return 64
		End Get
	End Property
	Public ReadOnly Property IncorrectFieldOffset() As Short
		Get
			Return 65
		End Get
	End Property
	Public ReadOnly Property MaximumNumberOfOpenDatabaseExceeded() As Short
		Get
			Return 66
		End Get
	End Property
	Public ReadOnly Property CannotOpenSqlDataDictionary() As Short
		Get
			Return 67
		End Get
	End Property
	Public ReadOnly Property RIDeleteCascadeOperation() As Short
		Get
			Return 68
		End Get
	End Property
	Public ReadOnly Property DamagedRecordEncounteredOnCascade() As Short
		Get
			Return 69
		End Get
	End Property
	''' <summary>
	''' The sequence skips 70 between DamagedRecordEncounteredOnCascade (69) and this property (71),
	''' so 70 has no name in this class.
	''' </summary>
	Public ReadOnly Property RIDefinitionViolation() As Short
		Get
			Return 71
		End Get
	End Property
	Public ReadOnly Property CannotOpenReferencedFile() As Short
		Get
			Return 72
		End Get
	End Property
	Public ReadOnly Property RIDefinitionNotSynchronized() As Short
		Get
			Return 73
		End Get
	End Property
	Public ReadOnly Property AutomaticTransactionAbort() As Short
		Get
			Return 74
		End Get
	End Property
	''' <summary>
	''' 75 is skipped between AutomaticTransactionAbort (74) and this property (76).
	''' </summary>
	Public ReadOnly Property ConflictOnReferencedFile() As Short
		Get
			Return 76
		End Get
	End Property
	Public ReadOnly Property WaitErrorEncountered() As Short
		Get
			Return 77
		End Get
	End Property
	Public ReadOnly Property DeadlockDetected() As Short
		Get
			Return 78
		End Get
	End Property
	Public ReadOnly Property ProgrammingError() As Short
		Get
			Return 79
		End Get
	End Property
	Public ReadOnly Property RecordConflict() As Short
		Get
			Return 80
		End Get
	End Property
	Public ReadOnly Property LockError() As Short
		Get
			Return 81
		End Get
	End Property
	Public ReadOnly Property LostPosition() As Short
		Get
			Return 82
		End Get
	End Property
	Public ReadOnly Property ReadOutsideTransaction() As Short
		Get
			Return 83
		End Get
	End Property
	Public ReadOnly Property RecordLocked() As Short
		Get
			Return 84
		End Get
	End Property
	Public ReadOnly Property FileLocked() As Short
		Get
			Return 85
		End Get
	End Property
	Public ReadOnly Property FileTableFull() As Short
		Get
			Return 86
		End Get
	End Property
	Public ReadOnly Property HandleTableFull() As Short
		Get
			Return 87
		End Get
	End Property
	Public ReadOnly Property IncompatibleModeError() As Short
		Get
			Return 88
		End Get
	End Property
	''' <summary>
	''' 89 is skipped between IncompatibleModeError (88) and this property (90).
	''' </summary>
	Public ReadOnly Property RedirectionDeviceTableFull() As Short
		Get
			Return 90
		End Get
	End Property
	Public ReadOnly Property ServerError() As Short
		Get
			Return 91
		End Get
	End Property
	Public ReadOnly Property TransactionTableFull() As Short
		Get
			Return 92
		End Get
	End Property
	Public ReadOnly Property IncompatibleLockType() As Short
		Get
			Return 93
		End Get
	End Property
	Public ReadOnly Property PermissionError() As Short
		Get
			Return 94
		End Get
	End Property
	Public ReadOnly Property SessionNoLongerValid() As Short
		Get
			Return 95
		End Get
	End Property
	Public ReadOnly Property CommunicationsEnvironmentError() As Short
		Get
			Return 96
		End Get
	End Property
	Public ReadOnly Property DataMessageTooSmall() As Short
		Get
			Return 97
		End Get
	End Property
	Public ReadOnly Property InternalTransactionError() As Short
		Get
			Return 98
		End Get
	End Property
	Public ReadOnly Property CannotAccessNetWareRuntime() As Short
		Get
			Return 99
		End Get
	End Property
	''' <summary>
	''' Values from 100 upward are still well inside the Short range, which tops out at 32767, so no
	''' property here is near overflow.
	''' </summary>
	Public ReadOnly Property NoCacheBuffersAvailable() As Short
		Get
			Return 100
		End Get
	End Property
	Public ReadOnly Property InsufficientOperatingSystemMemory() As Short
		Get
			Return 101
		End Get
	End Property
	Public ReadOnly Property InsufficientStackSpace() As Short
		Get
			Return 102
		End Get
	End Property
	Public ReadOnly Property ChunkOffsetTooBig() As Short
		Get
			Return 103
		End Get
	End Property
	''' <summary>
	''' 104 is skipped between ChunkOffsetTooBig (103) and this property (105). The highest code
	''' exposed is 107, and any larger status has no name here.
	''' </summary>
	Public ReadOnly Property VariableTailAllocationNotSpecified() As Short
		Get
			Return 105
		End Get
	End Property
	Public ReadOnly Property CannotGetNextChunk() As Short
		Get
			Return 106
		End Get
	End Property
	Public ReadOnly Property ChunkOperationCannotBePerformed() As Short
		Get
			' Because the values are literals compiled into getters, adding a code means adding a
			' property. Existing properties' numbers must stay as they are, since callers compare
			' against them directly.
			Return 107
		End Get
	End Property
End Class
''' <summary>
''' Exposed to COM with its own three fixed GUIDs, in the same class, interface and events order as
''' above. The class keeps no fields. Each property calls StringLookup.GetString with one integer
''' key on every read and returns whatever that call gives, so no table-name text appears in this
''' file. Any exception thrown by GetString reaches the caller; through COM interop it arrives as a
''' failed call.
''' </summary>
<ComClass("A94507F2-B561-49d9-BAB7-233F4FDE4D10", "E01E0E1D-911A-433a-A5F0-6EFA83B734FA", "63B23643-8B14-4809-8FB5-7376A5D6CFAA")> Public Class PeachtreeTableNames
    Public ReadOnly Property Address() As String
        Get
            ' The key is passed unchanged as an Integer literal. Changing it changes which string
            ' this property returns, while the property name stays the same.
            Return StringLookup.GetString(676670193)
        End Get
    End Property
    Public ReadOnly Property Aflocat() As String
        Get
            ' Keys do not follow the alphabetical order of the properties: Aflocat's key 676670179
            ' is smaller than Address's 676670193. A key for a new property cannot be inferred
            ' from its neighbours.
            Return StringLookup.GetString(676670179)
        End Get
    End Property
    Public ReadOnly Property Alarm() As String
        Get
            Return StringLookup.GetString(676670101)
        End Get
    End Property
    Public ReadOnly Property Alert() As String
        Get
            Return StringLookup.GetString(676670085)
        End Get
    End Property
    Public ReadOnly Property ArchivedBudgetSummary() As String
        Get
            Return StringLookup.GetString(676670133)
        End Get
    End Property
    Public ReadOnly Property ArchivedChartSummary() As String
        Get
            ' Nothing here caches the result, so each read repeats the GetString call. A caller
            ' reading the same name many times can hold it in a local variable.
            Return StringLookup.GetString(676670296)
        End Get
    End Property
    Public ReadOnly Property ArchivedPeriodData() As String
        Get
            Return StringLookup.GetString(676670282)
        End Get
    End Property
    Public ReadOnly Property Attachment() As String
        Get
            Return StringLookup.GetString(676670333)
        End Get
    End Property
    Public ReadOnly Property AttachmentBundle() As String
        Get
            Return StringLookup.GetString(676670304)
        End Get
    End Property
    Public ReadOnly Property AuditTrail() As String
        Get
            Return StringLookup.GetString(676670227)
        End Get
    End Property
    Public ReadOnly Property AverageDayToPay() As String
        Get
            Return StringLookup.GetString(676670213)
        End Get
    End Property
    Public ReadOnly Property BankAcntIDMap() As String
        Get
            Return StringLookup.GetString(676670248)
        End Get
    End Property
    Public ReadOnly Property BankReconciliation() As String
        Get
            Return StringLookup.GetString(676670427)
        End Get
    End Property
    Public ReadOnly Property BOMHistory() As String
        Get
            ' Keys are not all close together. BOMHistory uses 676588453 while Budget below uses
            ' 676670413, so range or ordering checks on these keys would not hold.
            Return StringLookup.GetString(676588453)
        End Get
    End Property
    Public ReadOnly Property BOMItems() As String
        Get
            Return StringLookup.GetString(676588631)
        End Get
    End Property
    Public ReadOnly Property Budget() As String
        Get
            Return StringLookup.GetString(676670413)
        End Get
    End Property
    Public ReadOnly Property BudgetDetail() As String
        Get
            Return StringLookup.GetString(676670462)
        End Get
    End Property
    Public ReadOnly Property CashFlow() As String
        Get
            Return StringLookup.GetString(676670433)
        End Get
    End Property
    Public ReadOnly Property CashFlowAccount() As String
        Get
            Return StringLookup.GetString(676670356)
        End Get
    End Property
    Public ReadOnly Property CashFlowTransaction() As String
        Get
            Return StringLookup.GetString(676670341)
        End Get
    End Property
    Public ReadOnly Property ChangeOrder() As String
        Get
            Return StringLookup.GetString(676561081)
        End Get
    End Property
    Public ReadOnly Property ChangeOrderDetail() As String
        Get
            Return StringLookup.GetString(676561219)
        End Get
    End Property
    Public ReadOnly Property Chart() As String
        Get
            ' Every property passes a different key, so no two table-name properties share a
            ' lookup. Whether two keys could still give equal strings depends only on
            ' StringLookup.
            Return StringLookup.GetString(676593162)
        End Get
    End Property
    Public ReadOnly Property CompanyInformation() As String
        Get
            Return StringLookup.GetString(676589662)
        End Get
    End Property
    Public ReadOnly Property Contact() As String
        Get
            Return StringLookup.GetString(676670391)
        End Get
    End Property
    Public ReadOnly Property CostCode() As String
        Get
            Return StringLookup.GetString(676590689)
        End Get
    End Property
    Public ReadOnly Property Customer() As String
        Get
            Return StringLookup.GetString(676593358)
        End Get
    End Property
    Public ReadOnly Property DefaultPayrollFields() As String
        Get
            Return StringLookup.GetString(676670554)
        End Get
    End Property
    Public ReadOnly Property EarningSummary() As String
        Get
            Return StringLookup.GetString(676670541)
        End Get
    End Property
    Public ReadOnly Property EarningSummaryPRFields() As String
        Get
            Return StringLookup.GetString(676670576)
        End Get
    End Property
    Public ReadOnly Property EarningSummaryWage() As String
        Get
            Return StringLookup.GetString(676670562)
        End Get
    End Property
    Public ReadOnly Property Employee() As String
        Get
            Return StringLookup.GetString(676593334)
        End Get
    End Property
    Public ReadOnly Property EmployeePayInfo() As String
        Get
            Return StringLookup.GetString(676670483)
        End Get
    End Property
    Public ReadOnly Property EmployeePayrollFields() As String
        Get
            Return StringLookup.GetString(676670470)
        End Get
    End Property
    Public ReadOnly Property EmployeeReview() As String
        Get
            Return StringLookup.GetString(676670505)
        End Get
    End Property
    Public ReadOnly Property EventLog() As String
        Get
            Return StringLookup.GetString(676670682)
        End Get
    End Property
    Public ReadOnly Property General() As String
        Get
            Return StringLookup.GetString(676561270)
        End Get
    End Property
    Public ReadOnly Property GroupData() As String
        Get
            Return StringLookup.GetString(676670669)
        End Get
    End Property
    Public ReadOnly Property InventoryChain() As String
        Get
            Return StringLookup.GetString(676670719)
        End Get
    End Property
    Public ReadOnly Property InventoryComponent() As String
        Get
            Return StringLookup.GetString(676670690)
        End Get
    End Property
    Public ReadOnly Property InventoryCost() As String
        Get
            Return StringLookup.GetString(676670612)
        End Get
    End Property
    Public ReadOnly Property Job() As String
        Get
            Return StringLookup.GetString(676590083)
        End Get
    End Property
    Public ReadOnly Property JobEstimate() As String
        Get
            Return StringLookup.GetString(676561137)
        End Get
    End Property
    Public ReadOnly Property JrnlHdr() As String
        Get
            ' JrnlHdr and JrnlRow are separate lookups (676588197 and 676670598), so a caller that
            ' needs both reads two properties. Neither name is derived from the other.
            Return StringLookup.GetString(676588197)
        End Get
    End Property
    Public ReadOnly Property JrnlRow() As String
        Get
            Return StringLookup.GetString(676670598)
        End Get
    End Property
    Public ReadOnly Property JrnlSerialNumber() As String
        Get
            Return StringLookup.GetString(676670632)
        End Get
    End Property
    Public ReadOnly Property LineItem() As String
        Get
            Return StringLookup.GetString(676589864)
        End Get
    End Property
    Public ReadOnly Property MemorizedJrnlHdr() As String
        Get
            Return StringLookup.GetString(676670810)
        End Get
    End Property
    Public ReadOnly Property MemorizedJrnlRow() As String
        Get
            Return StringLookup.GetString(676670795)
        End Get
    End Property
    Public ReadOnly Property PhaseCode() As String
        Get
            Return StringLookup.GetString(676590538)
        End Get
    End Property
    Public ReadOnly Property QuantityDiscount() As String
        Get
            Return StringLookup.GetString(676670844)
        End Get
    End Property
    Public ReadOnly Property RaiseHistory() As String
        Get
            Return StringLookup.GetString(676670830)
        End Get
    End Property
    Public ReadOnly Property ReceiptTag() As String
        Get
            Return StringLookup.GetString(676670737)
        End Get
    End Property
    Public ReadOnly Property RecurringTransaction() As String
        Get
            Return StringLookup.GetString(676670724)
        End Get
    End Property
    Public ReadOnly Property Roles() As String
        Get
            Return StringLookup.GetString(676670774)
        End Get
    End Property
    Public ReadOnly Property SageOneAcntIDMap() As String
        Get
            ' The name is used exactly as written; the property only forwards key 676670758 and
            ' adds nothing to the returned string.
            Return StringLookup.GetString(676670758)
        End Get
    End Property
    Public ReadOnly Property SageOneTaxIDMap() As String
        Get
            Return StringLookup.GetString(676670921)
        End Get
    End Property
    Public ReadOnly Property SalesTaxCode() As String
        Get
            Return StringLookup.GetString(676670972)
        End Get
    End Property
    Public ReadOnly Property StatusCode() As String
        Get
            Return StringLookup.GetString(676670958)
        End Get
    End Property
    Public ReadOnly Property StatusHistory() As String
        Get
            Return StringLookup.GetString(676670865)
        End Get
    End Property
    Public ReadOnly Property StatusNote() As String
        Get
            Return StringLookup.GetString(676670852)
        End Get
    End Property
    Public ReadOnly Property SystemPreferences() As String
        Get
            Return StringLookup.GetString(676670903)
        End Get
    End Property
    Public ReadOnly Property TaxAuthority() As String
        Get
            Return StringLookup.GetString(676671065)
        End Get
    End Property
    Public ReadOnly Property TaxTable() As String
        Get
            Return StringLookup.GetString(676591045)
        End Get
    End Property
    Public ReadOnly Property Ticket() As String
        Get
            Return StringLookup.GetString(676591223)
        End Get
    End Property
    Public ReadOnly Property UnitMeasure() As String
        Get
            Return StringLookup.GetString(676671051)
        End Get
    End Property
    Public ReadOnly Property UPSInfo() As String
        Get
            Return StringLookup.GetString(676671102)
        End Get
    End Property
    Public ReadOnly Property UPSShipment() As String
        Get
            Return StringLookup.GetString(676671072)
        End Get
    End Property
    Public ReadOnly Property User() As String
        Get
            ' Like every other getter in this class, this one takes no arguments and depends only
            ' on its literal key. Two instances therefore return equal results for the same
            ' property.
            Return StringLookup.GetString(676670994)
        End Get
    End Property
    Public ReadOnly Property UserRole() As String
        Get
            Return StringLookup.GetString(676670980)
        End Get
    End Property
    Public ReadOnly Property Vendor() As String
        Get
            Return StringLookup.GetString(676593434)
        End Get
    End Property
    Public ReadOnly Property VendorInsurance() As String
        Get
            Return StringLookup.GetString(676671031)
        End Get
    End Property
    Public ReadOnly Property WorkTicket() As String
        Get
            Return StringLookup.GetString(676591300)
        End Get
    End Property

    ''' <summary>
    ''' These last two properties sit after a blank line and outside the alphabetical order used
    ''' above. They are looked up the same way, with keys 676561176 and 676671193.
    ''' </summary>
    Public ReadOnly Property PaymentMethods() As String
        Get
            Return StringLookup.GetString(676561176)
        End Get
    End Property
    Public ReadOnly Property PaymentTypes() As String
        Get
            ' PaymentTypes is the final entry. A new table name is added by giving it its own
            ' getter with its own integer key passed to StringLookup.GetString.
            Return StringLookup.GetString(676671193)
        End Get
    End Property
End Class


End Module
