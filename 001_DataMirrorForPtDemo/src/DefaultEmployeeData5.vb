<ComClass("F4864EED-4A72-4b7f-B78E-9C6AE2BC414F", "AECDDE7B-A3A7-4f74-BFC4-B293CBF2D2C1", "056A75B8-38C2-4125-B9C6-7ACDC295F019")> _
Public Class DefaultEmployeeData5
#Region "Default Employee Data Field Variables:"
	''' <summary>
	''' Slot number passed as the first argument of every helper call and of gClearEmpListRecord;
	''' Initialize rejects negative values before using it as an index into BtrieveSlots.
	''' </summary>
	Dim mRecordNumber As Short 'structure index
	''' <summary>
	''' Read from the slot in Initialize; SetFieldOffsets compares it with 19, 17, 16, 14 and 13,
	''' and the properties compare it with 16 and 19, to choose which byte positions are used.
	''' </summary>
	Dim mVersion As Double 'structure version
	''' <summary>
	''' Start of the packed 2-byte Box 12 codes; code n begins at this offset plus 2n, so the
	''' version 19 layout puts code 0 at 3651 and code 1 at 3653.
	''' </summary>
	Dim mBox12CodeOffset As Short 'offset
	''' <summary>
	''' Start of the 13-byte Box 14 name blocks; block n begins at this offset plus 13n.
	''' </summary>
	Dim mBox14NameOffset As Short 'offset
	''' <summary>
	''' From version 16 on, SetFieldOffsets sets this and the other per-field tax offsets to -1, and
	''' the matching properties read at mW2BoxOffset plus a constant instead.
	''' </summary>
	Dim mEEDisabilityOffset As Short 'offset
	Dim mEEStateUnemploymentOffset As Short 'offset
	Dim mEETrainingTaxOffset As Short 'offset
	Dim mFutaErOffset As Short 'offset
	Dim mGuidW2Offset As Short 'offset
	''' <summary>
	''' Zero in every layout, so the employee index is always the first two bytes of the record.
	''' </summary>
	Dim mIndexOffset As Short 'offset
	Dim mLastUpdateCounterW2Offset As Short 'offset
	Dim mLocalityOffset As Short 'offset
	Dim mOriginalStateOffset As Short 'offset
	Dim mOriginalLocalityOffset As Short 'offset
	Dim mSdiOffset As Short 'offset
	Dim mStateOffset As Short 'offset
	Dim mStateSpecialAOffset As Short 'offset
	Dim mStateSpecialBOffset As Short 'offset
	Dim mStateTrainingTaxOffset As Short 'offset
	Dim mSuiEmployerOffset As Short 'offset
	''' <summary>
	''' Base of the W2Box array of 2-byte shorts; from version 16 on it is also the base for the
	''' scalar W-2 and tax properties, which sit at fixed byte distances from it.
	''' </summary>
	Dim mW2BoxOffset As Short 'offset
	Dim mW2Field2Offset As Short 'offset
	Dim mW2Field4Offset As Short 'offset
	Dim mW2Field6Offset As Short 'offset
	Dim mW2Field7Offset As Short 'offset
	Dim mW2Field8Offset As Short 'offset
	Dim mW2Field9Offset As Short 'offset
	Dim mW2Field10Offset As Short 'offset
	Dim mW2Field11Offset As Short 'offset
	Dim mW2Field12Offset As Short 'offset
	Dim mW2Field13C1Offset As Short 'offset
	Dim mW2Field13C2Offset As Short 'offset
	Dim mW2Field13C3Offset As Short 'offset
	Dim mW2Field13C4Offset As Short 'offset
	Dim mW2Field13F1Offset As Short 'offset
	Dim mW2Field13F2Offset As Short 'offset
	Dim mW2Field13F3Offset As Short 'offset
	Dim mW2Field13F4Offset As Short 'offset
	Dim mW2Field14Offset As Short 'offset
	Dim mW2Field14BOffset As Short 'offset
	Dim mW2Field18Offset As Short 'offset
	Dim mW2Field21Offset As Short 'offset
	Dim mW2TextOffset As Short 'offset
	Dim mW2Text2Offset As Short 'offset

#End Region

#Region "Default Employee Data Setup Procedures:"

	''' <summary>
	''' Must be called before any property or ClearRecord, because the offsets are only filled here;
	''' returns False without touching the slot table when the number is negative.
	''' </summary>
	Public Function Initialize(ByVal pbNumber As Short) As Boolean
		'initialize employee record
		mRecordNumber = pbNumber
		' A rejected call has already stored the negative number in mRecordNumber, and it does not
		' reset the version or offsets, so an instance that never initialized successfully keeps
		' them at zero.
		If mRecordNumber < 0 Then
			Initialize = False
			Exit Function
		End If

		' The version must be read before SetFieldOffsets runs, since every branch there depends
		' on it.
		mVersion = BtrieveSlots(mRecordNumber).Version

		'establish offset values for fields based on version number
		SetFieldOffsets()

		Initialize = True
	End Function

	''' <summary>
	''' Clearing is left entirely to gClearEmpListRecord for this slot; the result is 0 whatever
	''' that call does.
	''' </summary>
	Public Function ClearRecord() As Short
		gClearEmpListRecord(mRecordNumber)
		Return 0
	End Function

#End Region

#Region "Default Employee Data Properties:"

	''' <summary>
	''' Indexed access to the 2-byte Box 12 codes; the index is passed to gConvIndex with bounds 0
	''' and 79 for version 19 and later, and 0 and 39 otherwise, matching 80 codes or 40 codes in
	''' the layout.
	''' </summary>
	Public Property Box12Code(ByVal Index As Short) As String
		Get
			Dim j As Short

			' In the version 19 layout, 80 codes of 2 bytes fill 3651 up to 3811, which is exactly
			' where mBox14NameOffset begins; in the version 17 layout, 40 codes fill 7321 up to
			' 7401.
			If mVersion >= 19.0# Then
				' 2020 ver
				j = 79
			Else
				' 2017 version
				j = 39
			End If

			'get array index
			Dim k As Short = gConvIndex(0, j, Index)

			'get array
			Return gUseEmpInfoString(mRecordNumber, mBox12CodeOffset + (k * 2), 2)
		End Get
		Set(ByVal Value As String)
			Dim j As Short

			' Uses the same bounds as the getter, so a read and a write with the same Index reach
			' the same two bytes.
			If mVersion >= 19.0# Then
				' 2020 ver
				j = 79
			Else
				' 2017 version
				j = 39
			End If

			'get array index
			Dim k As Short = gConvIndex(0, j, Index)

			'get array
			gSetEmpInfoString(mRecordNumber, mBox12CodeOffset + (k * 2), Value, 2)
		End Set
	End Property

	''' <summary>
	''' Indexed access to 13-byte Box 14 name blocks with bounds 0 and 39 in every version; a
	''' converted index of 2 in the version 19 layout gives 3811 + 2 * 13 = 3837.
	''' </summary>
	Public Property Box14Name(ByVal Index As Short) As String
		Get
			'get array index
			Dim i As Short = gConvIndex(0, 39, Index)

			'get array
			Return gUseEmpInfoString(mRecordNumber, mBox14NameOffset + (i * 13), 13)
		End Get
		Set(ByVal Value As String)
			'get array index
			Dim i As Short = gConvIndex(0, 39, Index)

			'get array
			gSetEmpInfoString(mRecordNumber, mBox14NameOffset + (i * 13), Value, 13)
		End Set
	End Property

	''' <summary>
	''' From version 16 on, this is the W2Box short at byte distance 82, i.e. element 41, so
	''' W2Box(41) reaches the same bytes; in the version 17 layout that is 7033 + 82 = 7115.
	''' </summary>
	Public Property EEDisability() As Short
		Get
			' Every scalar property below uses this same 16 threshold, so versions 16, 17 and 19
			' all take the array branch and only the bases from SetFieldOffsets differ.
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 82)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mEEDisabilityOffset)
			End If
		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 82, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mEEDisabilityOffset, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 42 (byte distance 84); earlier layouts use its
	''' own offset, 4735 in the version 14 layout.
	''' </summary>
	Public Property EEStateUnemployment() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 84)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mEEStateUnemploymentOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 84, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mEEStateUnemploymentOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 44 (byte distance 88); earlier layouts use its
	''' own offset.
	''' </summary>
	Public Property EETrainingTax() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 88)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mEETrainingTaxOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 88, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mEETrainingTaxOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 35 (byte distance 70); in the version 19 layout
	''' that is 3205 + 70 = 3275.
	''' </summary>
	Public Property FUTA_ER() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 70)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mFutaErOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 70, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mFutaErOffset, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' The GUID helpers work at mGuidW2Offset, which is 2 in layouts from version 14 and -1 in the
	''' two older ones.
	''' </summary>
	Public Property GUID_W2() As String
		Get
			Return gUseEmpInfoGuid(mRecordNumber, mGuidW2Offset)
		End Get
		Set(ByVal Value As String)
			gSetEmpInfoGuid(mRecordNumber, mGuidW2Offset, Value)
		End Set
	End Property

	''' <summary>
	''' Always the first two bytes of the record, because mIndexOffset is 0 in every layout.
	''' </summary>
	Public Property Index() As Short
		Get
			Return gUseEmpInfoShort(mRecordNumber, mIndexOffset)

		End Get
		Set(ByVal Value As Short)
			gSetEmpInfoShort(mRecordNumber, mIndexOffset, Value)

		End Set
	End Property

	''' <summary>
	''' 4-byte integer at 18 in layouts from version 14; the 16 bytes between the GUID offset 2 and
	''' this one match a GUID's binary size.
	''' </summary>
	Public Property LastUpdateCounter_W2() As Integer
		Get
			Return gUseEmpInfoInt(mRecordNumber, mLastUpdateCounterW2Offset)
		End Get
		Set(ByVal Value As Integer)
			gSetEmpInfoInt(mRecordNumber, mLastUpdateCounterW2Offset, Value)
		End Set
	End Property

	''' <summary>
	''' 9-byte string; in the version 19 layout State (3 bytes at 3627), Locality (3630),
	''' OriginalState (3639) and OriginalLocality (3642) follow each other with no gaps, ending at
	''' 3651 where the Box 12 codes start.
	''' </summary>
	Public Property Locality() As String
		Get
			Return gUseEmpInfoString(mRecordNumber, mLocalityOffset, 9)
		End Get
		Set(ByVal Value As String)
			gSetEmpInfoString(mRecordNumber, mLocalityOffset, Value, 9)
		End Set
	End Property

	''' <summary>
	''' Only layouts from version 16 give this a position; older ones set the offset to -1.
	''' </summary>
	Public Property OriginalLocality() As String
		Get
			Return gUseEmpInfoString(mRecordNumber, mOriginalLocalityOffset, 9)
		End Get
		Set(ByVal Value As String)
			gSetEmpInfoString(mRecordNumber, mOriginalLocalityOffset, Value, 9)
		End Set
	End Property

	''' <summary>
	''' 3-byte string that, like OriginalLocality, has a position only from version 16 on.
	''' </summary>
	Public Property OriginalState() As String
		Get
			Return gUseEmpInfoString(mRecordNumber, mOriginalStateOffset, 3)
		End Get
		Set(ByVal Value As String)
			gSetEmpInfoString(mRecordNumber, mOriginalStateOffset, Value, 3)
		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 37 (byte distance 74).
	''' </summary>
	Public Property SDI() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 74)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mSdiOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 74, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mSdiOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' 3-byte string with its own offset in every layout, right before Locality.
	''' </summary>
	Public Property State() As String
		Get
			Return gUseEmpInfoString(mRecordNumber, mStateOffset, 3)
		End Get
		Set(ByVal Value As String)
			gSetEmpInfoString(mRecordNumber, mStateOffset, Value, 3)
		End Set
	End Property

	''' <summary>
	''' Unlike the tax fields around it, this has no version branch and always uses
	''' mStateSpecialAOffset as set by SetFieldOffsets.
	''' </summary>
	Public Property StateSpecialA() As Short
		Get
			Return gUseEmpInfoShort(mRecordNumber, mStateSpecialAOffset)
		End Get
		Set(ByVal Value As Short)
			gSetEmpInfoShort(mRecordNumber, mStateSpecialAOffset, Value)
		End Set
	End Property

	''' <summary>
	''' Like StateSpecialA, read and written only at its own offset in every version.
	''' </summary>
	Public Property StateSpecialB() As Short
		Get
			Return gUseEmpInfoShort(mRecordNumber, mStateSpecialBOffset)
		End Get
		Set(ByVal Value As Short)
			gSetEmpInfoShort(mRecordNumber, mStateSpecialBOffset, Value)
		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 38 (byte distance 76).
	''' </summary>
	Public Property StateTrainingTax() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 76)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mStateTrainingTaxOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 76, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mStateTrainingTaxOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 36 (byte distance 72).
	''' </summary>
	Public Property SuiEmployer() As Short
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 72)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mSuiEmployerOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 72, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mSuiEmployerOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' Indexed 2-byte shorts at mW2BoxOffset plus twice the converted index; the bounds are 0 and
	''' 210 for version 19 and later, and 0 and 130 for everything below, including the version 17
	''' layout.
	''' </summary>
	Public Property W2Box(ByVal Index As Short) As Short
		Get
			' get array index
			Dim k As Short

			' The bounds follow the array size in the layout: in version 19, 211 shorts from 3205
			' end at 3205 + 422 = 3627, where State begins; in versions 16 and 17, 131 shorts from
			' 6013 or 7033 end at 6275 or 7295, again where State begins.
			If mVersion >= 19.0# Then
				' 2020 ver
				k = 210
			Else
				' 2017 ver
				k = 130
			End If

			' The named scalar properties reach the same memory, so W2Box(7) and W2Field8 read the
			' same bytes from version 16 on.
			Dim j As Short = gConvIndex(0, k, Index)

			' get array
			Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + (j * 2))
		End Get
		Set(ByVal Value As Short)
			' set array index
			Dim k As Short

			If mVersion >= 19.0# Then
				' 2020 ver
				k = 210
			Else
				' 2017 ver
				k = 130
			End If

			Dim j As Short = gConvIndex(0, k, Index)

			' set the array
			gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + (j * 2), Value)
		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 9 (byte distance 18).
	''' </summary>
	Public Property W2Field2() As Short
		'fit
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 18)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field2Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 18, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field2Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 11 (byte distance 22).
	''' </summary>
	Public Property W2Field4() As Short
		'fica ss
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 22)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field4Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 22, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field4Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 15 (byte distance 30).
	''' </summary>
	Public Property W2Field6() As Short
		'fica mcr
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 30)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field6Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 30, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field6Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 13 (byte distance 26).
	''' </summary>
	Public Property W2Field7() As Short
		'adv eic payments
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 26)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field7Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 26, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field7Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 7 (byte distance 14); in the version 16 layout
	''' that is 6013 + 14 = 6027.
	''' </summary>
	Public Property W2Field8() As Short
		'ss wages
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 14)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field8Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 14, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field8Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 8 (byte distance 16).
	''' </summary>
	Public Property W2Field9() As Short
		'ss tips
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 16)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field9Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 16, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field9Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 22 (byte distance 44).
	''' </summary>
	Public Property W2Field10() As Short
		'dep care ben
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 44)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field10Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 44, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field10Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 16 (byte distance 32).
	''' </summary>
	Public Property W2Field11() As Short
		'nonqual 457 plans
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 32)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field11Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 32, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field11Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, the number is derived from the first character of the first Box 12 code
	''' instead of a stored short; earlier layouts keep a plain short.
	''' </summary>
	Public Property W2Field12() As Short
		Get
			'only parses first code
			If (mVersion >= 16.0#) Then
				' The code is read as a 2-byte string starting at the first Box 12 slot, the same
				' bytes W2Field13C1 uses.
				Dim Code As String = gUseEmpInfoString(mRecordNumber, mBox12CodeOffset, 2)
				Dim i As Short = 0

				' The length check keeps Asc from being called on an empty string, which would
				' raise an error; i stays 0 in that case.
				If (Len(Code)) > 0 Then i = Asc(Left(gUseEmpInfoString(mRecordNumber, mBox12CodeOffset, 2), 1))

				' Empty code or a first character of code 0 reports -1; otherwise the character
				' code minus 48, so "3" (code 51) gives 3.
				If (i = 0) Then
					Return -1
				Else
					Return (i - 48)
				End If
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field12Offset)
			End If
		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				Dim Code As String

				' Any negative value clears the first Box 12 code by writing an empty string, the
				' reverse of the -1 returned by the getter.
				If (Value < 0) Then
					Code = ""
				Else
					' Adds 48 to turn the number into a character, so 5 becomes "5"; values above
					' 9 give non-digit characters, for example 10 becomes ":" (code 58), which the
					' getter turns back into 10.
					Code = Chr(Value + 48)
				End If

				' Only the first 2-byte Box 12 code is written, so codes 1 to 3 are left as they
				' were.
				gSetEmpInfoString(mRecordNumber, mBox12CodeOffset, Code, 2)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field12Offset, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' From version 16 on, the same bytes as Box 12 code 0; earlier layouts store it in its own
	''' 2-byte field.
	''' </summary>
	Public Property W2Field13C1() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox12CodeOffset, 2)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2Field13C1Offset, 2)
			End If

		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox12CodeOffset, Value, 2)
			Else
				gSetEmpInfoString(mRecordNumber, mW2Field13C1Offset, Value, 2)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, the same bytes as Box 12 code 1 (base plus 2); in the version 14 layout
	''' it has its own field at 4794.
	''' </summary>
	Public Property W2Field13C2() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox12CodeOffset + 2, 2)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2Field13C2Offset, 2)
			End If

		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox12CodeOffset + 2, Value, 2)
			Else
				gSetEmpInfoString(mRecordNumber, mW2Field13C2Offset, Value, 2)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, the same bytes as Box 12 code 2 (base plus 4).
	''' </summary>
	Public Property W2Field13C3() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox12CodeOffset + 4, 2)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2Field13C3Offset, 2)
			End If

		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox12CodeOffset + 4, Value, 2)
			Else
				gSetEmpInfoString(mRecordNumber, mW2Field13C3Offset, Value, 2)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, the same bytes as Box 12 code 3 (base plus 6); in older layouts the four
	''' code fields sit back to back, for example 4792 to 4799 in the version 14 layout.
	''' </summary>
	Public Property W2Field13C4() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox12CodeOffset + 6, 2)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2Field13C4Offset, 2)
			End If

		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox12CodeOffset + 6, Value, 2)
			Else
				gSetEmpInfoString(mRecordNumber, mW2Field13C4Offset, Value, 2)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 50 (byte distance 100).
	''' </summary>
	Public Property W2Field13F1() As Short
		'fed 125 cafeteria
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 100)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field13F1Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 100, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field13F1Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 51 (byte distance 102).
	''' </summary>
	Public Property W2Field13F2() As Short
		'dp fsa
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 102)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field13F2Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 102, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field13F2Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 52 (byte distance 104).
	''' </summary>
	Public Property W2Field13F3() As Short
		' 401k adption
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 104)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field13F3Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 104, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field13F3Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 53 (byte distance 106).
	''' </summary>
	Public Property W2Field13F4() As Short
		' 3121q fringe benefit
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 106)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field13F4Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 106, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field13F4Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 90 (byte distance 180), still within the 0 to
	''' 130 bound W2Box uses for versions below 19.
	''' </summary>
	Public Property W2Field14() As Short
		'earned income credit advance
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 180)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field14Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 180, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field14Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 91 (byte distance 182).
	''' </summary>
	Public Property W2Field14B() As Short
		'employer provided vehicle
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 182)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field14BOffset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 182, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field14BOffset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 24 (byte distance 48).
	''' </summary>
	Public Property W2Field18() As Short
		'state wages tips etc
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 48)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field18Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 48, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field18Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, stored as W2Box element 27 (byte distance 54).
	''' </summary>
	Public Property W2Field21() As Short
		'local tax
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoShort(mRecordNumber, mW2BoxOffset + 54)
			Else
				Return gUseEmpInfoShort(mRecordNumber, mW2Field21Offset)
			End If

		End Get
		Set(ByVal Value As Short)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoShort(mRecordNumber, mW2BoxOffset + 54, Value)
			Else
				gSetEmpInfoShort(mRecordNumber, mW2Field21Offset, Value)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, the same 13 bytes as Box14Name block 0; in older layouts it has its own
	''' field directly before the four 2-byte code fields, for example 4779 to 4791 in the version
	''' 14 layout.
	''' </summary>
	Public Property W2Text() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox14NameOffset, 13)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2TextOffset, 13)
			End If

		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox14NameOffset, Value, 13)
			Else
				gSetEmpInfoString(mRecordNumber, mW2TextOffset, Value, 13)
			End If

		End Set
	End Property

	''' <summary>
	''' From version 16 on, Box14Name block 1 (base plus 13); in older layouts it follows the fourth
	''' code field, at 4800 in the version 14 layout.
	''' </summary>
	Public Property W2Text2() As String
		Get
			If (mVersion >= 16.0#) Then
				Return gUseEmpInfoString(mRecordNumber, mBox14NameOffset + 13, 13)
			Else
				Return gUseEmpInfoString(mRecordNumber, mW2Text2Offset, 13)
			End If


		End Get
		Set(ByVal Value As String)
			If (mVersion >= 16.0#) Then
				gSetEmpInfoString(mRecordNumber, mBox14NameOffset + 13, Value, 13)
			Else
				gSetEmpInfoString(mRecordNumber, mW2Text2Offset, Value, 13)
			End If

		End Set
	End Property

#End Region

#Region "Default Employee Data Work Functions:"

	''' <summary>
	''' Chooses one of six layouts by comparing the version from the highest threshold down, so 18.5
	''' gets the version 17 layout and anything below 13, including an unset 0, gets the last one.
	''' </summary>
	Private Sub SetFieldOffsets()
		'establish offset values for fields based on version number

        If mVersion >= 19.0# Then
            ' 2020 ver
            '+++ GENERAL +++
            '2 byte short for Index number of employee
            mIndexOffset = 0
            '2 byte short for record number of GUID_W2
            mGuidW2Offset = 2
            '4 byte integer for LastUpdateCounter_W2
            mLastUpdateCounterW2Offset = 18
            '+++ 2020 VER (SSS begin) +++
            mW2Field8Offset = -1
            mW2Field9Offset = -1
            mW2Field2Offset = -1
            mW2Field4Offset = -1
            mW2Field7Offset = -1
            mW2Field6Offset = -1
            mW2Field11Offset = -1
            mW2Field13F1Offset = -1
            mW2Field14Offset = -1
            mW2Field14BOffset = -1
            mW2Field10Offset = -1
            mW2Field12Offset = -1
            mW2Field18Offset = -1
            mW2Field21Offset = -1
            ' 211 shorts from here fill 3205 to 3626, matching the 0 to 210 bound in W2Box.
            mW2BoxOffset = 3205
            ' 2018
            mFutaErOffset = -1
            mSuiEmployerOffset = -1
            mSdiOffset = -1
            mStateTrainingTaxOffset = -1
            mStateSpecialAOffset = -1
            mStateSpecialBOffset = -1
            mEEDisabilityOffset = -1
            mEEStateUnemploymentOffset = -1
            mEETrainingTaxOffset = -1
            mW2Field13F2Offset = -1
            mW2Field13F3Offset = -1
            mW2Field13F4Offset = -1
            ' State begins right after the W2Box array, at 3205 + 211 * 2 = 3627.
            mStateOffset = 3627
            mLocalityOffset = 3630
            mOriginalStateOffset = 3639
            mOriginalLocalityOffset = 3642
            mW2TextOffset = -1
            mW2Field13C1Offset = -1
            mW2Field13C2Offset = -1
            mW2Field13C3Offset = -1
            mW2Field13C4Offset = -1
            mW2Text2Offset = -1
            ' Follows OriginalLocality's 9 bytes at 3642, so the strings and code pairs form one
            ' unbroken run.
            mBox12CodeOffset = 3651
            ' 80 two-byte codes from 3651 end at 3811, which is where the name blocks start.
            mBox14NameOffset = 3811
        ElseIf mVersion >= 17.0# Then
            ' 2018 ver
            mIndexOffset = 0
            mGuidW2Offset = 2
            mLastUpdateCounterW2Offset = 18
            mW2Field8Offset = -1
            mW2Field9Offset = -1
            mW2Field2Offset = -1
            mW2Field4Offset = -1
            mW2Field7Offset = -1
            mW2Field6Offset = -1
            mW2Field11Offset = -1
            mW2Field13F1Offset = -1
            mW2Field14Offset = -1
            mW2Field14BOffset = -1
            mW2Field10Offset = -1
            mW2Field12Offset = -1
            mW2Field18Offset = -1
            mW2Field21Offset = -1
            ' 131 shorts from 7033 end at 7295, where State begins, matching the 0 to 130 bound
            ' used below version 19.
            mW2BoxOffset = 7033
            ' 2018
            mFutaErOffset = -1
            mSuiEmployerOffset = -1
            mSdiOffset = -1
            mStateTrainingTaxOffset = -1
            mStateSpecialAOffset = -1
            mStateSpecialBOffset = -1
            mEEDisabilityOffset = -1
            mEEStateUnemploymentOffset = -1
            mEETrainingTaxOffset = -1
            mW2Field13F2Offset = -1
            mW2Field13F3Offset = -1
            mW2Field13F4Offset = -1
            ' The four state and locality strings take 3, 9, 3 and 9 bytes from 7295, ending at
            ' 7319.
            mStateOffset = 7295
            mLocalityOffset = 7298
            mOriginalStateOffset = 7307
            mOriginalLocalityOffset = 7310
            mW2TextOffset = -1
            mW2Field13C1Offset = -1
            mW2Field13C2Offset = -1
            mW2Field13C3Offset = -1
            mW2Field13C4Offset = -1
            mW2Text2Offset = -1
            ' 40 two-byte codes from 7321 end at 7401, matching the 0 to 39 bound Box12Code uses
            ' below version 19.
            mBox12CodeOffset = 7321
            mBox14NameOffset = 7401
        ElseIf mVersion >= 16.0# Then
            ' 2017 ver
			'2 byte short for Index number of employee
			mIndexOffset = 0
			'2 byte short for record number of GUID_W2
			mGuidW2Offset = 2
			'4 bytes for record number of LastUpdateCounter_W2
			mLastUpdateCounterW2Offset = 18
            mW2Field8Offset = -1
            mW2Field9Offset = -1
            mW2Field2Offset = -1
            mW2Field4Offset = -1
            mW2Field7Offset = -1
            mW2Field6Offset = -1
            mW2Field11Offset = -1
            mW2Field13F1Offset = -1
            mW2Field14Offset = -1
            mW2Field14BOffset = -1
            mW2Field10Offset = -1
            mW2Field12Offset = -1
            mW2Field18Offset = -1
            mW2Field21Offset = -1
            ' Same array size as the version 17 layout: 131 shorts from 6013 end at 6275, where
            ' State begins.
            mW2BoxOffset = 6013
            ' 2018
            mFutaErOffset = -1
            mSuiEmployerOffset = -1
            mSdiOffset = -1
            mStateTrainingTaxOffset = -1
            mStateSpecialAOffset = -1
            mStateSpecialBOffset = -1
            mEEDisabilityOffset = -1
            mEEStateUnemploymentOffset = -1
            mEETrainingTaxOffset = -1
            mW2Field13F2Offset = -1
            mW2Field13F3Offset = -1
            mW2Field13F4Offset = -1
            mStateOffset = 6275
            mLocalityOffset = 6278
            mOriginalStateOffset = 6287
            mOriginalLocalityOffset = 6290
            mW2TextOffset = -1
            mW2Field13C1Offset = -1
            mW2Field13C2Offset = -1
            mW2Field13C3Offset = -1
            mW2Field13C4Offset = -1
            mW2Text2Offset = -1
            ' 40 codes from 6301 end at 6381, where the name blocks begin.
            mBox12CodeOffset = 6301
            mBox14NameOffset = 6381
		ElseIf mVersion >= 14.0# Then
			'7 numbers
			' 2016 version
			'2 byte short for Index number of employee
			mIndexOffset = 0
			'2 byte short for record number of GUID_W2
			mGuidW2Offset = 2
			'4 bytes for record number of LastUpdateCounter_W2
			mLastUpdateCounterW2Offset = 18
			'Employee's W-2 table info
			mW2Field8Offset = 4665
			' Before version 16, each W-2 value has its own position instead of a W2Box slot.
			mW2Field9Offset = 4667
			mW2Field2Offset = 4669
			mW2Field4Offset = 4673
			mW2Field7Offset = 4677
			mW2Field6Offset = 4681
			mW2Field11Offset = 4683
			mW2Field13F1Offset = 4685
			mW2Field14Offset = 4687
			mW2Field14BOffset = 4689
			mW2Field10Offset = 4695
			mW2Field12Offset = 4697
			mW2Field18Offset = 4699
			mW2Field21Offset = 4705
			'2018 version
			mW2BoxOffset = -10000
			' The per-field tax offsets run every 2 bytes from 4721 to 4737.
			mFutaErOffset = 4721
			mSuiEmployerOffset = 4723
			mSdiOffset = 4725
			mStateTrainingTaxOffset = 4727
			mStateSpecialAOffset = 4729
			mStateSpecialBOffset = 4731
			mEEDisabilityOffset = 4733
			mEEStateUnemploymentOffset = 4735
			mEETrainingTaxOffset = 4737
			mW2Field13F2Offset = 4745
			mW2Field13F3Offset = 4747
			mW2Field13F4Offset = 4749
			mStateOffset = 4753
			mLocalityOffset = 4756
			' This layout and the two older ones have no original state or locality, so those
			' properties read at -1.
			mOriginalStateOffset = -1
			mOriginalLocalityOffset = -1
			' W2Text's 13 bytes (4779 to 4791) are followed directly by the four 2-byte code
			' fields at 4792 to 4799 and then W2Text2 at 4800.
			mW2TextOffset = 4779
			mW2Field13C1Offset = 4792
			mW2Field13C2Offset = 4794
			mW2Field13C3Offset = 4796
			mW2Field13C4Offset = 4798
			mW2Text2Offset = 4800
			' The Box 12 and Box 14 array bases are -10000 in all three layouts below version 16,
			' where the named properties use their own offsets instead.
			mBox12CodeOffset = -10000
			mBox14NameOffset = -10000
        ElseIf mVersion >= 13.0# Then
            '7 numbers
            ' Pre-release 2017 version
            '2 byte short for Index number of employee
            mIndexOffset = 0
            ' The two layouts below version 14 have no GUID or update counter position, so both
            ' offsets are -1.
            mGuidW2Offset = -1
            mLastUpdateCounterW2Offset = -1
            'Employee's W-2 table info
            mW2Field8Offset = 4645
            ' Every offset in this layout is exactly 20 less than in the version 14 layout, for
            ' example 4647 against 4667 and 4759 against 4779.
            mW2Field9Offset = 4647
            mW2Field2Offset = 4649
            mW2Field4Offset = 4653
            mW2Field7Offset = 4657
            mW2Field6Offset = 4661
            mW2Field11Offset = 4663
            mW2Field13F1Offset = 4665
            mW2Field14Offset = 4667
            mW2Field14BOffset = 4669
            mW2Field10Offset = 4675
            mW2Field12Offset = 4677
            mW2Field18Offset = 4679
            mW2Field21Offset = 4685
            '2018 version
            mW2BoxOffset = -10000
            mFutaErOffset = 4701
            mSuiEmployerOffset = 4703
            mSdiOffset = 4705
            mStateTrainingTaxOffset = 4707
            mStateSpecialAOffset = 4709
            mStateSpecialBOffset = 4711
            mEEDisabilityOffset = 4713
            mEEStateUnemploymentOffset = 4715
            mEETrainingTaxOffset = 4717
            mW2Field13F2Offset = 4725
            mW2Field13F3Offset = 4727
            mW2Field13F4Offset = 4729
            mStateOffset = 4733
            mLocalityOffset = 4736
            mOriginalStateOffset = -1
            mOriginalLocalityOffset = -1
            mW2TextOffset = 4759
            mW2Field13C1Offset = 4772
            mW2Field13C2Offset = 4774
            mW2Field13C3Offset = 4776
            mW2Field13C4Offset = 4778
            mW2Text2Offset = 4780
            mBox12CodeOffset = -10000
            mBox14NameOffset = -10000
		Else
			'example 6 numbers
			'Pre-release 2017 version
			'2 byte short for Index number of employee
			mIndexOffset = 0
			' Also without GUID and update counter positions, like the version 13 layout.
			mGuidW2Offset = -1
			mLastUpdateCounterW2Offset = -1
			'Employee's W-2 table info
			mW2Field8Offset = 16
			' Every offset here is 4629 less than in the version 13 layout, for example 18 against
			' 4647 and 72 against 4701.
			mW2Field9Offset = 18
			mW2Field2Offset = 20
			mW2Field4Offset = 24
			mW2Field7Offset = 28
			mW2Field6Offset = 32
			mW2Field11Offset = 34
			mW2Field13F1Offset = 36
			mW2Field14Offset = 38
			mW2Field14BOffset = 40
			mW2Field10Offset = 46
			mW2Field12Offset = 48
			mW2Field18Offset = 50
			mW2Field21Offset = 56
			' Set to -10000 as in the version 13 and 14 layouts, since the named properties below
			' version 16 do not use the W2Box base.
			mW2BoxOffset = -10000
			'2018 version
			mFutaErOffset = 72
			mSuiEmployerOffset = 74
			mSdiOffset = 76
			mStateTrainingTaxOffset = 78
			mStateSpecialAOffset = 80
			mStateSpecialBOffset = 82
			mEEDisabilityOffset = 84
			mEEStateUnemploymentOffset = 86
			mEETrainingTaxOffset = 88
			mW2Field13F2Offset = 96
			mW2Field13F3Offset = 98
			mW2Field13F4Offset = 100
			mStateOffset = 104
			mLocalityOffset = 107
			mOriginalStateOffset = -1
			mOriginalLocalityOffset = -1
			' Same packing as the newer pre-16 layouts: 13 bytes from 130 end at 142, so the first
			' code field follows at 143 and W2Text2 at 151.
			mW2TextOffset = 130
			mW2Field13C1Offset = 143
			mW2Field13C2Offset = 145
			mW2Field13C3Offset = 147
			mW2Field13C4Offset = 149
			mW2Text2Offset = 151
			mBox12CodeOffset = -10000
			mBox14NameOffset = -10000
		End If
	End Sub
#End Region
End Class
