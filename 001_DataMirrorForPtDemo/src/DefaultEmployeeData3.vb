' Exposes the fields of a fixed-layout record, held in a numbered record buffer, as typed
' properties whose byte positions depend on the file version. Initialize stores the buffer number
' and reads the version from BtrieveSlots. It then calls BuildDefaultEmployeeData, which sets
' every position field. Each property adds an index times a stride to those positions, then reads
' or writes through the Globals byte, boolean, short, integer, double, string and GUID accessors.
' Initialize must run before any property or ClearRecord is used. A negative position marks a
' field the current layout lacks; the properties that check for it return a default or skip the
' write.
Option Strict Off
Option Explicit On

''' <summary>
''' ComClass exposes the class and its public members to COM clients under the three fixed
''' identifiers. Clients bound to those identifiers would no longer find the class if they changed.
''' </summary>
<ComClass("F1C61C65-1951-4a57-B243-D205CF00CD76", "BBFF520F-CB12-41b0-8DB1-F1E14BFF6D54", "C3279663-C5AF-472a-BF6A-E9A8A1DE230D")> Public Class DefaultEmployeeData3

#Region "Class level Data Definitions"
	''' <summary>
	''' Each of the five custom field slots spans 18 bytes: a 17-character label at the slot start,
	''' then a flag byte at offset 17. Every layout puts mDefaultEELastNameFirstPO exactly 90 bytes
	''' (5 × 18) after mEECFPO.
	''' </summary>
	Private Const mCFLabelsSize As Short = 18
	''' <summary>
	''' Buffer number given to Initialize. It indexes BtrieveSlots and is the first argument to
	''' every Globals accessor in the class.
	''' </summary>
	Private mbNumber As Short
	''' <summary>
	''' Version read from BtrieveSlots. It is compared as a Double, so a value such as 16.5 follows
	''' the &gt;= 16 branches.
	''' </summary>
	Private mFileVersion As Double
	''' <summary>
	''' The record-level position fields hold absolute byte positions in the buffer and are assigned
	''' only in BuildDefaultEmployeeData. Until Initialize succeeds they keep the Short default of
	''' zero. Both -1 and -10000 are assigned to fields that a layout lacks.
	''' </summary>
	Private mEECFPO As Short
	Private mDefaultEELastNameFirstPO As Short
	Private mEEDataPO As Short
	Private mEmployeeStatusPO As Short
	Private mERDataPO As Short
	Private mFedFldsPO As Short
	Private mGUIDPO As Short
	Private mERHoursPO As Short
	Private CFRAPAGEROW_OFFSET As Short
	Private mLastUpdateCounterPO As Short
	Private mMultiCashPO As Short
	Private mDefaultNextCheckField As Short
	Private mDefaultPayrollCashAcctField As Short
	Private mPRDeductAddOrderPO As Short
	Private mPRHrPayTypesPO As Short
	Private mPRSalPayTypesPO As Short
	Private mPRWizBookmark As Short
	Private mPRWizHighBookmark As Short
	Private mERSelected As Short
	Private mReviewRatingPO As Short
	Private mSalaryDescriptionPO As Short
	Private mStateFldsPO As Short
	''' <summary>
	''' The mEE and mER position fields from here down are relative to the start of one entry, not
	''' to the record. Each property adds the block start (mEEDataPO or mERDataPO) plus the entry
	''' number times the stride.
	''' </summary>
	Private mEEDescriptionPO As Short
	Private mEEMemoPO As Short
	Private mEEGLAccountIndexPO As Short
	Private mEECalcPO As Short
	Private mEECalcNamePO As Short
	Private mEEAmountPO As Short
	Private mEEFrequencyPO As Short
	Private mEEAdjustPO As Short
	Private mEEEmployerPO As Short
	Private mEERunPO As Short
	Private mEEContraAccountIndexPO As Short
	Private mEECategoryPO As Short
	Private mEESubcategoryPO As Short
	Private mEESequencePO As Short
	Private mEEStatusPO As Short
	Private mEERelatedFieldPO As Short
	''' <summary>
	''' Stride between consecutive EE entries: 95, 60, 46 or 70 bytes, depending on the version
	''' chain.
	''' </summary>
	Private mEESizeOffset As Short
	Private mERDescriptionPO As Short
	Private mERMemoPO As Short
	Private mERLiabilityAccountIndexPO As Short
	Private mERCalcPO As Short
	Private mERCalcNamePO As Short
	Private mERAmountPO As Short
	Private mERFrequencyPO As Short
	Private mERAdjustPO As Short
	Private mEREmployerPO As Short
	Private mERRunPO As Short
	Private mERExpenseAccountIndexPO As Short
	Private mERCategoryPO As Short
	Private mERSubcategoryPO As Short
	Private mERSequencePO As Short
	Private mERStatusPO As Short
	Private mERRelatedFieldPO As Short
	''' <summary>
	''' Stride between ER entries; every layout gives it the same value as the EE stride.
	''' </summary>
	Private mERSizeOffset As Short
	''' <summary>
	''' Stride of one hours or salary entry. Each entry is a 16-character description followed by an
	''' integer at +16. The stride is 20 bytes from version 11 on and 32 bytes before that.
	''' </summary>
	Private mHrPayDescSize As Short
#End Region
	
#Region "Initialize the class with this Default Employee, Dependent, & Prior Emp data for the specified version"
	
	''' <summary>
	''' Returns False for a negative buffer number without reading BtrieveSlots or rebuilding
	''' positions, although mbNumber is still overwritten. Otherwise it records the version, fills
	''' every position field and returns True. Calling it again with another buffer rebuilds the
	''' positions for that buffer's version.
	''' </summary>
	Public Function Initialize(ByVal pbNumber As Short) As Boolean
		mbNumber = pbNumber
		If mbNumber < 0 Then
			'used for debugging only
			Initialize = False
			Exit Function
		End If
		' The version has to be stored before BuildDefaultEmployeeData runs, because every branch
		' there tests mFileVersion.
		mFileVersion = BtrieveSlots(mbNumber).Version
		
		BuildDefaultEmployeeData()
		
		Initialize = True
		Exit Function
		
	End Function
	
	''' <summary>
	''' Sets the positions through three independent version chains. Record-level positions split at
	''' 19, 16 (with a 17 split inside), 14, 13 and 11. Per-entry positions and strides split at 16,
	''' 13 and 11, and the hours and salary stride splits at 11. Because the chains split
	''' differently, version 15 takes the &gt;= 14 branch for record positions (mEEDataPO 1025) but
	''' the &gt;= 13 branch for entry layout (60-byte stride).
	''' </summary>
	Private Sub BuildDefaultEmployeeData()
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		'Add all the data fields to the Default Employee data object
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
		If mFileVersion >= 19 Then
			' From version 19 on there is no EE block, no federal or state bytes and no multi-cash
			' byte, so the remaining fields sit lower. For example, salary entries start at 1040,
			' which is 1019 + 21, right after the next-check string.
			CFRAPAGEROW_OFFSET = 0
			mGUIDPO = 2
			mLastUpdateCounterPO = 18
			mDefaultPayrollCashAcctField = 1015
			mDefaultNextCheckField = 1019
			mSalaryDescriptionPO = 1040
			mERHoursPO = 1440
			mEECFPO = 1840
			mDefaultEELastNameFirstPO = 1930
			mPRWizHighBookmark = 1934
			mPRWizBookmark = 1938
			mPRDeductAddOrderPO = 1942
			mPRHrPayTypesPO = 2104
			mPRSalPayTypesPO = 2144
			mERSelected = 2184
			mEmployeeStatusPO = 2185
			' The -1 positions make FederalFields, StateFields and every EE property return
			' defaults and drop writes for this version.
			mFedFldsPO = -1
			mStateFldsPO = -1
			mEEDataPO = -1
			mERDataPO = -10000
			mMultiCashPO = -1
			mReviewRatingPO = 2695
			
		ElseIf mFileVersion >= 16 Then
			' For versions 16 to 18 the blocks are contiguous. Federal bytes at 1015 + 6 = 1021
			' give the state bytes, and + 6 = 1027 gives the EE block. 31 EE entries of 95 bytes
			' end at 3972, where the 10 ER entries start, and 3972 + 950 = 4922 is the payroll
			' cash account.
			CFRAPAGEROW_OFFSET = 0
			mGUIDPO = 2
			mLastUpdateCounterPO = 18
			mFedFldsPO = 1015
			mStateFldsPO = 1021
			mEEDataPO = 1027
			mERDataPO = 3972
			mDefaultPayrollCashAcctField = 4922
			mDefaultNextCheckField = 4926
			' The next-check string holds 21 characters, so 4926 + 21 = 4947 is the one-byte
			' multi-cash flag, and salary entries follow at 4948.
			mMultiCashPO = 4947
			mSalaryDescriptionPO = 4948
			mERHoursPO = 5348
			mEECFPO = 5748
			mDefaultEELastNameFirstPO = 5838
			mPRWizHighBookmark = 5842
			mPRWizBookmark = 5846
			' 41 two-byte order values (indexes 0 to 40) run from 5850 to 5932. Then 20 hourly and
			' 20 salaried two-byte values reach 6012, the one-byte selection flag.
			mPRDeductAddOrderPO = 5850
			mPRHrPayTypesPO = 5932
			mPRSalPayTypesPO = 5972
			mERSelected = 6012
			' Version 17 adds ten 51-character status strings right after the selection flag (6012
			' + 1 = 6013). Review ratings follow at 6013 + 510 = 6523.
			If mFileVersion >= 17 Then
				mEmployeeStatusPO = 6013
				mReviewRatingPO = 6523
			Else
				' Before version 17 the status and rating positions are negative; ReviewRating and
				' the EmployeeStatus setter test for this.
				mEmployeeStatusPO = -1
				mReviewRatingPO = -10000
			End If
			
		ElseIf mFileVersion >= 14 Then
			' Versions 14 and 15 use the 60-byte entries of the second chain: 1025 + 31 × 60 =
			' 2885 starts the ER block, and 2885 + 10 × 60 = 3485 is the cash account. Wizard
			' bookmarks, order lists, the selection flag and the status and rating strings are
			' absent.
			CFRAPAGEROW_OFFSET = 0
			' The GUID and update counter exist from version 14 on, at fixed positions 2 and 18.
			mGUIDPO = 2
			mLastUpdateCounterPO = 18
			mFedFldsPO = 1013
			mStateFldsPO = 1019
			mEEDataPO = 1025
			mERDataPO = 2885
			mDefaultPayrollCashAcctField = 3485
			mDefaultNextCheckField = 3489
			mMultiCashPO = 3510
			mSalaryDescriptionPO = 3511
			mERHoursPO = 3911
			mEECFPO = 4311
			mDefaultEELastNameFirstPO = 4401
			mPRWizHighBookmark = -1
			mPRWizBookmark = -1
			mPRDeductAddOrderPO = -10000
			mPRHrPayTypesPO = -10000
			mPRSalPayTypesPO = -10000
			mERSelected = -1
			mEmployeeStatusPO = -1
			mReviewRatingPO = -10000
			
		ElseIf mFileVersion >= 13 Then
			' Version 13 has no GUID or counter, and each of its blocks sits exactly 20 bytes
			' lower than in version 14 (993 versus 1013, 2865 versus 2885).
			CFRAPAGEROW_OFFSET = 0
			mGUIDPO = -1
			mLastUpdateCounterPO = -1
			mFedFldsPO = 993
			mStateFldsPO = 999
			mEEDataPO = 1005
			mERDataPO = 2865
			mDefaultPayrollCashAcctField = 3465
			mDefaultNextCheckField = 3469
			mMultiCashPO = 3490
			mSalaryDescriptionPO = 3491
			mERHoursPO = 3891
			mEECFPO = 4291
			mDefaultEELastNameFirstPO = 4381
			mPRWizHighBookmark = -1
			mPRWizBookmark = -1
			mPRDeductAddOrderPO = -10000
			mPRHrPayTypesPO = -10000
			mPRSalPayTypesPO = -10000
			mERSelected = -1
			mEmployeeStatusPO = -1
			mReviewRatingPO = -10000
			
		ElseIf mFileVersion >= 11 Then 
			' Versions 11 and 12 use 46-byte entries: 14 + 31 × 46 = 1440 for the ER block and
			' 1440 + 10 × 46 = 1900 for the cash account.
			CFRAPAGEROW_OFFSET = 0
			mGUIDPO = -1
			mLastUpdateCounterPO = -1
			mFedFldsPO = 2
			mStateFldsPO = 8
			mEEDataPO = 14
			mERDataPO = 1440
			mDefaultPayrollCashAcctField = 1900
			mDefaultNextCheckField = 1904
			mMultiCashPO = 1925
			mSalaryDescriptionPO = 1926
			mERHoursPO = 2326
			mEECFPO = 2726
			mDefaultEELastNameFirstPO = 2816
			mPRWizHighBookmark = -1
			mPRWizBookmark = -1
			mPRDeductAddOrderPO = -10000
			mPRHrPayTypesPO = -10000
			mPRSalPayTypesPO = -10000
			mERSelected = -1
			mEmployeeStatusPO = -1
			mReviewRatingPO = -10000
			
		Else
			' Below version 11, entries are 70 bytes and hours or salary entries 32 bytes. So 14 +
			' 31 × 70 = 2184, 2184 + 700 = 2884, and 2922 + 20 × 32 = 3562 starts the hours
			' entries. The next-check field comes 16 bytes after the cash account here rather than
			' 4.
			CFRAPAGEROW_OFFSET = 0
			mGUIDPO = -1
			mLastUpdateCounterPO = -1
			mFedFldsPO = 2
			mStateFldsPO = 8
			mEEDataPO = 14
			mERDataPO = 2184
			mDefaultPayrollCashAcctField = 2884
			mDefaultNextCheckField = 2900
			mMultiCashPO = 2921
			mSalaryDescriptionPO = 2922
			mERHoursPO = 3562
			mEECFPO = 4202
			mDefaultEELastNameFirstPO = 4292
			mPRWizHighBookmark = -1
			mPRWizBookmark = -1
			mPRDeductAddOrderPO = -10000
			mPRHrPayTypesPO = -10000
			mPRSalPayTypesPO = -10000
			mERSelected = -1
			mEmployeeStatusPO = -1
			mReviewRatingPO = -10000
			
		End If
		' Entry layout shared by the EE and ER sides. From version 16 the calc name holds 31
		' characters (18 + 31 = 49, the amount); in versions 13 to 15 it holds 16 (18 + 16 = 34).
		If mFileVersion >= 16 Then
			mEEDescriptionPO = 0
			mEEMemoPO = 12
			mEEGLAccountIndexPO = 13
			mEECalcPO = 17
			mEECalcNamePO = 18
			mEEAmountPO = 49
			mEEFrequencyPO = 61
			mEEAdjustPO = 63
			mEEEmployerPO = 69
			mEERunPO = 70
			mEEContraAccountIndexPO = 71
			' Category, subcategory, sequence, status and related field take four bytes each from
			' 75 up to 95, the entry stride.
			mEECategoryPO = 75
			mEESubcategoryPO = 79
			mEESequencePO = 83
			mEEStatusPO = 87
			mEERelatedFieldPO = 91
			mEESizeOffset = 95
			mERDescriptionPO = 0
			mERMemoPO = 12
			mERLiabilityAccountIndexPO = 13
			mERCalcPO = 17
			mERCalcNamePO = 18
			mERAmountPO = 49
			mERFrequencyPO = 61
			mERAdjustPO = 63
			mEREmployerPO = 69
			mERRunPO = 70
			mERExpenseAccountIndexPO = 71
			mERCategoryPO = 75
			mERSubcategoryPO = 79
			mERSequencePO = 83
			mERStatusPO = 87
			mERRelatedFieldPO = 91
			mERSizeOffset = 95
		ElseIf mFileVersion >= 13 Then 
			mEEDescriptionPO = 0
			mEEMemoPO = 12
			mEEGLAccountIndexPO = 13
			mEECalcPO = 17
			mEECalcNamePO = 18
			mEEAmountPO = 34
			mEEFrequencyPO = 46
			mEEAdjustPO = 48
			mEEEmployerPO = 54
			mEERunPO = 55
			mEEContraAccountIndexPO = 56
			' Fields introduced in version 16 are -1 here; the EE setters for them return early on
			' a negative position.
			mEECategoryPO = -1
			mEESubcategoryPO = -1
			mEESequencePO = -1
			mEEStatusPO = -1
			mEERelatedFieldPO = -1
			mEESizeOffset = 60
			mERDescriptionPO = 0
			mERMemoPO = 12
			mERLiabilityAccountIndexPO = 13
			mERCalcPO = 17
			mERCalcNamePO = 18
			mERAmountPO = 34
			mERFrequencyPO = 46
			mERAdjustPO = 48
			mEREmployerPO = 54
			mERRunPO = 55
			mERExpenseAccountIndexPO = 56
			mERCategoryPO = -1
			mERSubcategoryPO = -1
			mERSequencePO = -1
			mERStatusPO = -1
			mERRelatedFieldPO = -1
			mERSizeOffset = 60
			
		ElseIf mFileVersion >= 11 Then 
			' Versions 11 and 12 have no amount or frequency, so the six adjust bytes move up to
			' 34, directly after the 16-character calc name.
			mEEDescriptionPO = 0
			mEEMemoPO = 12
			mEEGLAccountIndexPO = 13
			mEECalcPO = 17
			mEECalcNamePO = 18
			mEEAmountPO = -1
			mEEFrequencyPO = -1
			mEEAdjustPO = 34
			mEEEmployerPO = 40
			mEERunPO = 41
			mEEContraAccountIndexPO = 42
			mEECategoryPO = -1
			mEESubcategoryPO = -1
			mEESequencePO = -1
			mEEStatusPO = -1
			mEESizeOffset = 46
			mEERelatedFieldPO = -1
			mERDescriptionPO = 0
			mERMemoPO = 12
			mERLiabilityAccountIndexPO = 13
			mERCalcPO = 17
			mERCalcNamePO = 18
			mERAmountPO = -1
			mERFrequencyPO = -1
			mERAdjustPO = 34
			mEREmployerPO = 40
			mERRunPO = 41
			mERExpenseAccountIndexPO = 42
			mERCategoryPO = -1
			mERSubcategoryPO = -1
			mERSequencePO = -1
			mERStatusPO = -1
			mERRelatedFieldPO = -1
			mERSizeOffset = 46
			
		Else
			' Below version 11 the calc flag and name move to 29 and 30, and the 16-character name
			' ends at 46, where the adjust bytes begin. The EE side has no GL account position,
			' while the ER side keeps its liability account at 13.
			mEEDescriptionPO = 0
			mEEMemoPO = 12
			mEEGLAccountIndexPO = -1
			mEECalcPO = 29
			mEECalcNamePO = 30
			mEEAmountPO = -1
			mEEFrequencyPO = -1
			mEEAdjustPO = 46
			mEEEmployerPO = 52
			mEERunPO = 53
			mEEContraAccountIndexPO = 54
			mEECategoryPO = -1
			mEESubcategoryPO = -1
			mEESequencePO = -1
			mEEStatusPO = -1
			mEESizeOffset = 70
			mEERelatedFieldPO = -1
			mERDescriptionPO = 0
			mERMemoPO = 12
			mERLiabilityAccountIndexPO = 13
			mERCalcPO = 29
			mERCalcNamePO = 30
			mERAmountPO = -1
			mERFrequencyPO = -1
			mERAdjustPO = 46
			mEREmployerPO = 52
			mERRunPO = 53
			mERExpenseAccountIndexPO = 54
			mERCategoryPO = -1
			mERSubcategoryPO = -1
			mERSequencePO = -1
			mERStatusPO = -1
			mERRelatedFieldPO = -1
			mERSizeOffset = 70
			
		End If
		' Only the stride changes here; the description at +0 and the integer at +16 keep their
		' positions in both sizes.
		If mFileVersion >= 11 Then
			mHrPayDescSize = 20
		Else
			mHrPayDescSize = 32
		End If
		
	End Sub
#End Region
	
#Region "Set the Default Employee data to the values in the record buffer for the specified version"
	
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'This class can be used to clear the record buffer when MIP does not do it
	'This was a client request for starting all new reports with zero values
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Public Function ClearRecord() As Short
		' After Globals.vClear, writes 0 to each EE amount and each ER amount, at the same
		' positions that EEAmount and ERAmount compute.
		Globals.vClear(mbNumber)
		' EE entries are numbered from 0 here, as in EEAmount. For version 16 the last amount is
		' at 1027 + 49 + 30 × 95 = 3926.
		For idx1 As Short = 0 To 30
			Globals.vDbSet(mbNumber, mEEDataPO + mEEAmountPO + idx1 * mEESizeOffset, 0)
		Next idx1
		' ER entries run 0 to 9 here, matching ERAmount's (Index - 1) for Index 1 to 10. For
		' version 16 the first ER amount is at 3972 + 49 = 4021.
		For idx1 As Short = 0 To 9
			Globals.vDbSet(mbNumber, mERDataPO + mERAmountPO + idx1 * mERSizeOffset, 0)
		Next idx1
		
	End Function
	
#End Region
	
#Region "DefaultEmployeeData Property Get/Set Methods for each version"
	
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'Read write property of mCustFieldEnabled
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Property CustomFieldEnabled(ByVal Index As Short) As Boolean
		Get
			Dim idx As Short
			' Index goes through vFixIndex with bounds 1 and 5, and the flag is the last byte of
			' the 18-byte slot. Example: version 19, Index 3 gives 1840 + 2 × 18 + 17 = 1893.
			idx = Globals.vFixIndex(1, 5, Index)
			CustomFieldEnabled = Globals.vBoGet(mbNumber, mEECFPO + (idx - 1) * mCFLabelsSize + mCFLabelsSize - 1)
			
		End Get
		Set(ByVal Value As Boolean)
			Dim idx As Short
			idx = Globals.vFixIndex(1, 5, Index)
			Globals.vBoSet(mbNumber, mEECFPO + (idx - 1) * mCFLabelsSize + mCFLabelsSize - 1, Value)
			
		End Set
	End Property
	
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	'Read write property of mCFLabels
	''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Property CustomFieldLabel(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 5, Index)
			' The label occupies the first 17 bytes of the slot, ending just before the flag byte.
			' Example: version 16, Index 1 covers 5748 through 5764.
			CustomFieldLabel = Globals.vStrGet(mbNumber, mEECFPO + (idx - 1) * mCFLabelsSize, mCFLabelsSize - 1)
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 5, Index)
			' Passes the same 17-character length as the getter, so the label and the flag byte
			' share the slot boundaries.
			Globals.vStrSet(mbNumber, mEECFPO + (idx - 1) * mCFLabelsSize, Value, mCFLabelsSize - 1)
		End Set
	End Property
	
    ''''''''''''''''''Read write property of DisplayLastNameFirst''''''''''''''''''''''''''''''''
	Property DisplayLastNameFirst() As Boolean
		Get
			' Single flag byte directly after the five custom field slots, at mEECFPO + 90. There
			' is no check; it uses whatever position the version chain set.
			DisplayLastNameFirst = Globals.vBoGet(mbNumber, mDefaultEELastNameFirstPO)
		End Get
		Set(ByVal Value As Boolean)
			Globals.vBoSet(mbNumber, mDefaultEELastNameFirstPO, Value)
		End Set
	End Property
	''' <summary>
	''' Six adjust bytes per EE entry. Index1 selects the entry from 0 (bounds 0 to 30) and Index2
	''' selects the byte from 1 (bounds 1 to 6). Example: version 16, entry 2, byte 3 gives 1027 +
	''' 190 + 63 + 2 = 1282.
	''' </summary>
	Property EEAdjust(ByVal Index1 As Short, ByVal Index2 As Short) As Byte
		Get
			
			
			' Layouts without an EE block (version 19 on) answer 0 rather than reading the buffer.
			If mEEDataPO < 0 Then
				EEAdjust = 0
				Exit Property
			End If
			Dim idx1 As Short
			idx1 = Globals.vFixIndex(0, 30, Index1)
			Dim idx2 As Short
			idx2 = Globals.vFixIndex(1, 6, Index2)
			EEAdjust = Globals.vByGet(mbNumber, mEEDataPO + idx1 * mEESizeOffset + mEEAdjustPO + (idx2 - 1))
			
		End Get
		Set(ByVal Value As Byte)
			
			
			' When the layout has no EE block the write is dropped and the caller sees no error.
			If mEEDataPO < 0 Then Exit Property
			Dim idx1 As Short
			idx1 = Globals.vFixIndex(0, 30, Index1)
			Dim idx2 As Short
			idx2 = Globals.vFixIndex(1, 6, Index2)
			Globals.vByPut(mbNumber, mEEDataPO + idx1 * mEESizeOffset + mEEAdjustPO + (idx2 - 1), Value)
			
		End Set
	End Property
	''' <summary>
	''' Double at +49 in the version 16 layout and at +34 in versions 13 to 15. Example: version 14,
	''' Index 0 gives 1025 + 34 = 1059; version 16, Index 5 gives 1027 + 49 + 475 = 1551.
	''' </summary>
	Property EEAmount(ByVal Index As Short) As Double
		Get
			
			
			If mEEDataPO < 0 Then
				EEAmount = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EEAmount = Globals.vDbGet(mbNumber, mEEDataPO + mEEAmountPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Double)
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vDbSet(mbNumber, mEEDataPO + mEEAmountPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' One flag byte at +17 from version 11 on and at +29 below that.
	''' </summary>
	Property EECalc(ByVal Index As Short) As Boolean
		Get
			
			
			If mEEDataPO < 0 Then
				EECalc = False
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EECalc = Globals.vBoGet(mbNumber, mEEDataPO + mEECalcPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vBoSet(mbNumber, mEEDataPO + mEECalcPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	Property EECalcName(ByVal Index As Short) As String
		Get
			
			
			If mEEDataPO < 0 Then
				EECalcName = String.Empty.ToString
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			
			Dim lStringLength As Short
			' The length must match the entry layout: 31 characters from version 16 and 16
			' otherwise. Either way the name ends exactly where the amount, or in older layouts
			' the adjust bytes, begins.
			If mFileVersion >= 16 Then
				lStringLength = 31
			Else
				lStringLength = 16
			End If
			EECalcName = Globals.vStrGet(mbNumber, mEEDataPO + mEECalcNamePO + idx * mEESizeOffset, lStringLength)
		End Get
		Set(ByVal Value As String)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			
			Dim lStringLength As Short
			If mFileVersion >= 16 Then
				lStringLength = 31
			Else
				lStringLength = 16
			End If
			Globals.vStrSet(mbNumber, mEEDataPO + mEECalcNamePO + idx * mEESizeOffset, Value, lStringLength)
		End Set
	End Property
	Property EECategory(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EECategory = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EECategory = Globals.vIntGet(mbNumber, mEEDataPO + mEECategoryPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			' The setter also returns early when the category position is -1, which is every
			' layout before version 16.
			If mEEDataPO < 0 Or mEECategoryPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEECategoryPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Integer directly after the Run byte: +71, +56, +42 or +54, depending on the layout.
	''' </summary>
	Property EEContraAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EEContraAccountIndex = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EEContraAccountIndex = Globals.vIntGet(mbNumber, mEEDataPO + mEEContraAccountIndexPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEEContraAccountIndexPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	Property EEDescription(ByVal Index As Short) As String
		Get
			
			
			If mEEDataPO < 0 Then
				EEDescription = String.Empty.ToString
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			' A 12-character description at the start of the entry, ending at the memo byte at +12
			' in every layout.
			EEDescription = Globals.vStrGet(mbNumber, mEEDataPO + mEEDescriptionPO + idx * mEESizeOffset, 12)
			
		End Get
		Set(ByVal Value As String)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vStrSet(mbNumber, mEEDataPO + mEEDescriptionPO + idx * mEESizeOffset, Value, 12)
			
		End Set
	End Property
	''' <summary>
	''' Flag byte six bytes after the start of the adjust bytes, in every layout.
	''' </summary>
	Property EEEmployer(ByVal Index As Short) As Boolean
		Get
			If mEEDataPO < 0 Then
				EEEmployer = False
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EEEmployer = Globals.vBoGet(mbNumber, mEEDataPO + mEEEmployerPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Boolean)
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vBoSet(mbNumber, mEEDataPO + mEEEmployerPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Two-character code directly before the six adjust bytes: +61 from version 16 and +46 in
	''' versions 13 to 15.
	''' </summary>
	Property EEFrequency(ByVal Index As Short) As String
		Get
			
			
			If mEEDataPO < 0 Then
				EEFrequency = String.Empty.ToString
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EEFrequency = Globals.vStrGet(mbNumber, mEEDataPO + mEEFrequencyPO + idx * mEESizeOffset, 2)
			
		End Get
		Set(ByVal Value As String)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vStrSet(mbNumber, mEEDataPO + mEEFrequencyPO + idx * mEESizeOffset, Value, 2)
			
		End Set
	End Property
	Property EEGLAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EEGLAccountIndex = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			' Integer between the memo byte at +12 and the calc flag at +17.
			EEGLAccountIndex = Globals.vIntGet(mbNumber, mEEDataPO + mEEGLAccountIndexPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEEGLAccountIndexPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	Property EEMemo(ByVal Index As Short) As Boolean
		Get
			
			
			If mEEDataPO < 0 Then
				EEMemo = False
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			' Single byte after the 12-character description.
			EEMemo = Globals.vBoGet(mbNumber, mEEDataPO + mEEMemoPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vBoSet(mbNumber, mEEDataPO + mEEMemoPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Occupies the last four bytes (91 to 94) of the 95-byte entry; only the version 16 layout
	''' gives it a position.
	''' </summary>
	Property EERelatedField(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EERelatedField = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EERelatedField = Globals.vIntGet(mbNumber, mEEDataPO + mEERelatedFieldPO + idx * mEESizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Or mEERelatedFieldPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEERelatedFieldPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Flag byte immediately after the Employer byte.
	''' </summary>
	Property EERun(ByVal Index As Short) As Boolean
		Get
			
			
			If mEEDataPO < 0 Then
				EERun = False
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EERun = Globals.vBoGet(mbNumber, mEEDataPO + mEERunPO + idx * mEESizeOffset)
			
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			If mEEDataPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vBoSet(mbNumber, mEEDataPO + mEERunPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Integer at +83 in the version 16 layout, between subcategory and status.
	''' </summary>
	Property EESequence(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EESequence = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EESequence = Globals.vIntGet(mbNumber, mEEDataPO + mEESequencePO + idx * mEESizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Or mEESequencePO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEESequencePO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Integer at +87 in the version 16 layout.
	''' </summary>
	Property EEStatus(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EEStatus = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EEStatus = Globals.vIntGet(mbNumber, mEEDataPO + mEEStatusPO + idx * mEESizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Or mEEStatusPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEEStatusPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Integer at +79 in the version 16 layout.
	''' </summary>
	Property EESubcategory(ByVal Index As Short) As Integer
		Get
			
			
			If mEEDataPO < 0 Then
				EESubcategory = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			EESubcategory = Globals.vIntGet(mbNumber, mEEDataPO + mEESubcategoryPO + idx * mEESizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			If mEEDataPO < 0 Or mEESubcategoryPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(0, 30, Index)
			Globals.vIntSet(mbNumber, mEEDataPO + mEESubcategoryPO + idx * mEESizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Ten 51-character strings with Index bounds 1 to 10. Example: version 17, Index 10 gives 6013
	''' + 9 × 51 = 6472. Only the setter returns early on a negative position.
	''' </summary>
	Property EmployeeStatus(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			EmployeeStatus = Globals.vStrGet(mbNumber, mEmployeeStatusPO + (idx - 1) * 51, 51)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			If mEmployeeStatusPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vStrSet(mbNumber, mEmployeeStatusPO + (idx - 1) * 51, Value, 51)
			
		End Set
	End Property
	''' <summary>
	''' ER entries take a 1-based Index1 (1 to 10) and subtract 1 to get the entry position.
	''' Example: version 16, Index1 1, Index2 6 gives 3972 + 0 + 63 + 5 = 4040. None of the ER
	''' accessors test mERDataPO.
	''' </summary>
	Property ERAdjust(ByVal Index1 As Short, ByVal Index2 As Short) As Byte
		Get
			
			
			Dim idx1 As Short
			idx1 = Globals.vFixIndex(1, 10, Index1)
			Dim idx2 As Short
			idx2 = Globals.vFixIndex(1, 6, Index2)
			ERAdjust = Globals.vByGet(mbNumber, mERDataPO + (idx1 - 1) * mERSizeOffset + mERAdjustPO + (idx2 - 1))
			
			
		End Get
		Set(ByVal Value As Byte)
			
			
			Dim idx1 As Short
			idx1 = Globals.vFixIndex(1, 10, Index1)
			Dim idx2 As Short
			idx2 = Globals.vFixIndex(1, 6, Index2)
			Globals.vByPut(mbNumber, mERDataPO + (idx1 - 1) * mERSizeOffset + mERAdjustPO + (idx2 - 1), Value)
			
		End Set
	End Property
	''' <summary>
	''' Example: version 13, Index 10 gives 2865 + 34 + 9 × 60 = 3439.
	''' </summary>
	Property ERAmount(ByVal Index As Short) As Double
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			ERAmount = Globals.vDbGet(mbNumber, mERDataPO + mERAmountPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Double)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vDbSet(mbNumber, mERDataPO + mERAmountPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERCalc(ByVal Index As Short) As Boolean
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			ERCalc = Globals.vBoGet(mbNumber, mERDataPO + mERCalcPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vBoSet(mbNumber, mERDataPO + mERCalcPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERCalcName(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			
			Dim lStringLength As Short
			' Same length rule as EECalcName: 31 characters from version 16, otherwise 16.
			If mFileVersion >= 16 Then
				lStringLength = 31
			Else
				lStringLength = 16
			End If
			ERCalcName = Globals.vStrGet(mbNumber, mERDataPO + mERCalcNamePO + (idx - 1) * mERSizeOffset, lStringLength)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			
			Dim lStringLength As Short
			If mFileVersion >= 16 Then
				lStringLength = 31
			Else
				lStringLength = 16
			End If
			Globals.vStrSet(mbNumber, mERDataPO + mERCalcNamePO + (idx - 1) * mERSizeOffset, Value, lStringLength)
			
		End Set
	End Property
	Property ERCategory(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +75 in the version 16 entry layout.
			ERCategory = Globals.vIntGet(mbNumber, mERDataPO + mERCategoryPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERCategoryPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERDescription(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' A 12-character description at the start of each ER entry.
			ERDescription = Globals.vStrGet(mbNumber, mERDataPO + mERDescriptionPO + (idx - 1) * mERSizeOffset, 12)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vStrSet(mbNumber, mERDataPO + mERDescriptionPO + (idx - 1) * mERSizeOffset, Value, 12)
			
		End Set
	End Property
	Property EREmployer(ByVal Index As Short) As Boolean
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Flag byte at the same entry position as EEEmployer: +69, +54, +40 or +52.
			EREmployer = Globals.vBoGet(mbNumber, mERDataPO + mEREmployerPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vBoSet(mbNumber, mERDataPO + mEREmployerPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERExpenseAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at the position the EE side uses for its contra account: +71, +56, +42 or
			' +54.
			ERExpenseAccountIndex = Globals.vIntGet(mbNumber, mERDataPO + mERExpenseAccountIndexPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERExpenseAccountIndexPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERFrequency(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vStrGet(mbNumber, mERDataPO + mERFrequencyPO + (idx - 1) * mERSizeOffset, 2)
			' Two-character code at the same entry position as EEFrequency.
			ERFrequency = Globals.vStrGet(mbNumber, mERDataPO + mERFrequencyPO + (idx - 1) * mERSizeOffset, 2)
			
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vStrSet(mbNumber, mERDataPO + mERFrequencyPO + (idx - 1) * mERSizeOffset, Value, 2)
			
		End Set
	End Property
	Property ERLiabilityAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +13 in every layout, including below version 11, where the EE side has no
			' GL account position.
			ERLiabilityAccountIndex = Globals.vIntGet(mbNumber, mERDataPO + mERLiabilityAccountIndexPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERLiabilityAccountIndexPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERMemo(ByVal Index As Short) As Boolean
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Single byte after the 12-character ER description.
			ERMemo = Globals.vBoGet(mbNumber, mERDataPO + mERMemoPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vBoSet(mbNumber, mERDataPO + mERMemoPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERRelatedField(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +91, the last four bytes of the 95-byte entry.
			ERRelatedField = Globals.vIntGet(mbNumber, mERDataPO + mERRelatedFieldPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERRelatedFieldPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERRun(ByVal Index As Short) As Boolean
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Flag byte directly after the EREmployer byte.
			ERRun = Globals.vBoGet(mbNumber, mERDataPO + mERRunPO + (idx - 1) * mERSizeOffset)
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vBoSet(mbNumber, mERDataPO + mERRunPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERSequence(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +83 in the version 16 entry layout.
			ERSequence = Globals.vIntGet(mbNumber, mERDataPO + mERSequencePO + (idx - 1) * mERSizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERSequencePO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERStatus(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +87 in the version 16 entry layout.
			ERStatus = Globals.vIntGet(mbNumber, mERDataPO + mERStatusPO + (idx - 1) * mERSizeOffset)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERStatusPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	Property ERSubcategory(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			' Integer at +79 in the version 16 entry layout.
			ERSubcategory = Globals.vIntGet(mbNumber, mERDataPO + mERSubcategoryPO + (idx - 1) * mERSizeOffset)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vIntSet(mbNumber, mERDataPO + mERSubcategoryPO + (idx - 1) * mERSizeOffset, Value)
			
		End Set
	End Property
	''' <summary>
	''' Six bytes (Index 1 to 6) directly before the state bytes. The getter tests for exactly -1
	''' and the setter for any negative value. Both skip the same layouts, because -1 is the only
	''' negative value assigned here.
	''' </summary>
	Property FederalFields(ByVal Index As Short) As Byte
		Get
			
			
			If mFedFldsPO = -1 Then
				FederalFields = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(1, 6, Index)
			FederalFields = Globals.vByGet(mbNumber, mFedFldsPO + (idx - 1))
			
		End Get
		Set(ByVal Value As Byte)
			
			
			If mFedFldsPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(1, 6, Index)
			Globals.vByPut(mbNumber, mFedFldsPO + (idx - 1), Value)
			
		End Set
	End Property
	Property GUID_PR() As String
		Get
			
			
			' Read and written through vGuidGet and vGuidSet at mGUIDPO, which is position 2 from
			' version 14 on.
			GUID_PR = Globals.vGuidGet(mbNumber, mGUIDPO)
			
		End Get
		Set(ByVal Value As String)
			
			
			Globals.vGuidSet(mbNumber, mGUIDPO, Value)
		End Set
	End Property
	''' <summary>
	''' Twenty entries of mHrPayDescSize bytes each. Example: version 16, Index 20 gives 5348 + 19 ×
	''' 20 = 5728, and that entry ends at 5748, where the custom field slots start.
	''' </summary>
	Property HoursDescription(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			HoursDescription = Globals.vStrGet(mbNumber, mERHoursPO + (idx - 1) * mHrPayDescSize, 16)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			Globals.vStrSet(mbNumber, mERHoursPO + (idx - 1) * mHrPayDescSize, Value, 16)
			
		End Set
	End Property
	Property HoursGLAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			' The integer sits 16 bytes into the same entry, after the description. Below version
			' 11 the 32-byte stride leaves bytes after it that this class does not read.
			HoursGLAccountIndex = Globals.vIntGet(mbNumber, mERHoursPO + (idx - 1) * mHrPayDescSize + 16)
			
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			Globals.vIntSet(mbNumber, mERHoursPO + (idx - 1) * mHrPayDescSize + 16, Value)
			
		End Set
	End Property
	Property LastUpdateCounter_PR() As Integer
		Get
			
			
			' Integer at position 18, after the GUID that starts at 2.
			LastUpdateCounter_PR = Globals.vIntGet(mbNumber, mLastUpdateCounterPO)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Globals.vIntSet(mbNumber, mLastUpdateCounterPO, Value)
			
		End Set
	End Property
	Property MultiCash() As Boolean
		Get
			
			
			' One byte between the next-check string and the salary entries; version 19 sets its
			' position to -1.
			MultiCash = Globals.vBoGet(mbNumber, mMultiCashPO)
			
		End Get
		Set(ByVal Value As Boolean)
			
			
			Globals.vBoSet(mbNumber, mMultiCashPO, Value)
			
		End Set
	End Property
	Property NextCheck() As String
		Get
			
			
			' A 21-character field; every layout puts the following field exactly 21 bytes later.
			NextCheck = Globals.vStrGet(mbNumber, mDefaultNextCheckField, 21)
			
		End Get
		Set(ByVal Value As String)
			
			
			Globals.vStrSet(mbNumber, mDefaultNextCheckField, Value, 21)
		End Set
	End Property
	''' <summary>
	''' Counts, over the five slots, those whose first byte reads true through vBoGet. That byte
	''' starts the label text; it is not the flag byte at +17 that CustomFieldEnabled uses.
	''' </summary>
	ReadOnly Property NLabels() As Short
		Get
			
			
			Dim cnt As Short
			Dim i As Short
			cnt = 0
			For i = 1 To 5
				If Globals.vBoGet(mbNumber, mEECFPO + (i - 1) * mCFLabelsSize) Then
					cnt = cnt + 1
				End If
			Next i
			NLabels = cnt
			
		End Get
	End Property
	Property PayrollCashAccountIndex() As Integer
		Get
			
			
			' Integer at the end of the ER block (mERDataPO + 10 × stride) in every version before
			' 19.
			PayrollCashAccountIndex = Globals.vIntGet(mbNumber, mDefaultPayrollCashAcctField)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Globals.vIntSet(mbNumber, mDefaultPayrollCashAcctField, Value)
			
		End Set
	End Property
	''' <summary>
	''' 41 Short values at two-byte spacing, numbered from 0 (bounds 0 to 40). Example: version 16,
	''' Index 40 gives 5850 + 80 = 5930.
	''' </summary>
	Property PRDeductAddOrder(ByVal Index As Short) As Short
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 40, Index)
			PRDeductAddOrder = Globals.vShGet(mbNumber, mPRDeductAddOrderPO + idx * 2)
			
		End Get
		Set(ByVal Value As Short)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 40, Index)
			Globals.vShSet(mbNumber, mPRDeductAddOrderPO + idx * 2, Value)
			
		End Set
	End Property
	''' <summary>
	''' Twenty Short values (0 to 19) at two-byte spacing, from 5932 to 5972 in version 16.
	''' </summary>
	Property PRHrPayTypesOrder(ByVal Index As Short) As Short
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 19, Index)
			PRHrPayTypesOrder = Globals.vShGet(mbNumber, mPRHrPayTypesPO + idx * 2)
			
		End Get
		Set(ByVal Value As Short)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 19, Index)
			Globals.vShSet(mbNumber, mPRHrPayTypesPO + idx * 2, Value)
			
		End Set
	End Property
	''' <summary>
	''' Twenty Short values directly after the hourly order list, ending at the selection flag (5972
	''' + 40 = 6012 in version 16).
	''' </summary>
	Property PRSalPayTypesOrder(ByVal Index As Short) As Short
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 19, Index)
			PRSalPayTypesOrder = Globals.vShGet(mbNumber, mPRSalPayTypesPO + idx * 2)
			
		End Get
		Set(ByVal Value As Short)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(0, 19, Index)
			Globals.vShSet(mbNumber, mPRSalPayTypesPO + idx * 2, Value)
			
		End Set
	End Property

    ''' <summary>
    ''' Integer four bytes after the high bookmark; only versions 16 and later assign it a
    ''' non-negative position.
    ''' </summary>
    Property PRWizBookmark() As Integer
        Get
            PRWizBookmark = Globals.vIntGet(mbNumber, mPRWizBookmark)
        End Get
        Set(ByVal Value As Integer)
            Globals.vIntSet(mbNumber, mPRWizBookmark, Value)
        End Set
    End Property

    ''' <summary>
    ''' Integer directly after the last-name-first flag (mDefaultEELastNameFirstPO + 4).
    ''' </summary>
    Property PRWizHighBookmark() As Integer
        Get
            PRWizHighBookmark = Globals.vIntGet(mbNumber, mPRWizHighBookmark)
        End Get
        Set(ByVal Value As Integer)
            Globals.vIntSet(mbNumber, mPRWizHighBookmark, Value)
        End Set
    End Property
    ''' <summary>
    ''' Reads the one-byte mERSelected flag that follows the salaried order list.
    ''' </summary>
    Property ReclassificationReq() As Boolean
        Get
            ReclassificationReq = Globals.vBoGet(mbNumber, mERSelected)
        End Get
        Set(ByVal Value As Boolean)
            Globals.vBoSet(mbNumber, mERSelected, Value)
        End Set
    End Property
	''' <summary>
	''' Ten 51-character strings after the status block. Versions before 17 set -10000 here, so the
	''' getter returns an empty string and the setter does nothing.
	''' </summary>
	Property ReviewRating(ByVal Index As Short) As String
		Get
			
			
			If mReviewRatingPO < 0 Then
				ReviewRating = String.Empty
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			ReviewRating = Globals.vStrGet(mbNumber, mReviewRatingPO + (idx - 1) * 51, 51)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			If mReviewRatingPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(1, 10, Index)
			Globals.vStrSet(mbNumber, mReviewRatingPO + (idx - 1) * 51, Value, 51)
			
		End Set
	End Property
	
	
	''' <summary>
	''' Same entry shape as the hours entries. The 20 salary entries end exactly where the hours
	''' entries start, for example 4948 + 400 = 5348 in version 16.
	''' </summary>
	Property SalaryDescription(ByVal Index As Short) As String
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			SalaryDescription = Globals.vStrGet(mbNumber, mSalaryDescriptionPO + (idx - 1) * mHrPayDescSize, 16)
			
			
		End Get
		Set(ByVal Value As String)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			Globals.vStrSet(mbNumber, mSalaryDescriptionPO + (idx - 1) * mHrPayDescSize, Value, 16)
			
		End Set
	End Property
	Property SalaryGLAccountIndex(ByVal Index As Short) As Integer
		Get
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			' Example: version 19, Index 2 gives 1040 + 20 + 16 = 1076.
			SalaryGLAccountIndex = Globals.vIntGet(mbNumber, mSalaryDescriptionPO + (idx - 1) * mHrPayDescSize + 16)
			
		End Get
		Set(ByVal Value As Integer)
			
			
			Dim idx As Short
			idx = Globals.vFixIndex(1, 20, Index)
			Globals.vIntSet(mbNumber, mSalaryDescriptionPO + (idx - 1) * mHrPayDescSize + 16, Value)
			
		End Set
	End Property
	''' <summary>
	''' Six bytes directly after the federal bytes (mFedFldsPO + 6), with the same exact -1 test in
	''' the getter and negative test in the setter.
	''' </summary>
	Property StateFields(ByVal Index As Short) As Byte
		Get
			
			
			If mStateFldsPO = -1 Then
				StateFields = 0
				Exit Property
			End If
			Dim idx As Short
			idx = Globals.vFixIndex(1, 6, Index)
			StateFields = Globals.vByGet(mbNumber, mStateFldsPO + (idx - 1))
			
			
		End Get
		Set(ByVal Value As Byte)
			
			
			If mStateFldsPO < 0 Then Exit Property
			Dim idx As Short
			idx = Globals.vFixIndex(1, 6, Index)
			Globals.vByPut(mbNumber, mStateFldsPO + (idx - 1), Value)
			
		End Set
    End Property
#End Region
End Class
