''' <summary>
''' Exposes ten fixed-layout price level entries held in a record buffer, found by slot number, and
''' reads and writes each field at a computed byte offset. Initialize stores the slot, takes that
''' slot's Version and runs SetupArrays. SetupArrays picks the array start, the field offsets and
''' the entry size for that Version. Every property and ClearRecord depends on these offsets, so
''' Initialize must succeed first. Each indexed property turns a 1-based Index into a 0-based entry
''' and uses start + entry × size + field offset.
''' </summary>
<ComClass("98D31BBC-268C-4874-B39F-D57E801B1EDC", "8BCA5850-180C-4bb6-BE0B-B0B7CB8E7FB5", "DA4D7BA3-A3CC-4c85-A07B-FBB16DAFDBCC")> _
Public Class DefaultPriceLevels
	''' <summary>
	''' Slot number given to Initialize and passed to every buffer call; a negative value makes
	''' Initialize fail.
	''' </summary>
	Private mlDEFAULTPriceLevelsCd As Short

	''' <summary>
	''' Version of the slot's data, read once in Initialize; SetupArrays uses it to choose which
	''' layout's offsets apply.
	''' </summary>
	Private mDEFAULTPriceLevelsCR As Double

#Region "***** Structure *****"
	''' <summary>
	''' Field offsets within one entry, all set by SetupArrays and zero until it runs.
	''' </summary>
	Private miPcCompanyNameOf As Short
	Private miPcLevelOf As Short
	Private miPcMethodOf As Short
	Private miPcNameOf As Short
	Private miPcRoundingOf As Short
	Private miPcAmountOf As Short
	Private miPcRoundByOf As Short
	Private miPcUnitPriceOf As Short
	Private miPcUseOf As Short
	Private miPcCalculationBaseOf As Short
	''' <summary>
	''' Byte offset of the first of the ten entries in the buffer.
	''' </summary>
	Private miPriceLevels As Short
	''' <summary>
	''' Byte stride from one entry to the next; it is the offset of the last field plus 4.
	''' </summary>
	Private miPriceLevelsSize As Short
#End Region


	'''-------------------------------------------------------------------------------
	''' <summary>Logic for the _DEFAULT Form (front-end for SY_DEF_PriceLevels)</summary>
	'''-------------------------------------------------------------------------------
	Public Function Initialize(pbNumber As Short) As Boolean


		mlDEFAULTPriceLevelsCd = pbNumber
		' A negative slot returns False before the Version lookup, so SetupArrays does not run and
		' the offsets keep their earlier values.
		If (mlDEFAULTPriceLevelsCd < 0) Then
			Initialize = False
			Return Initialize
		End If


		'/****** VERSION CHECK ******/
		mDEFAULTPriceLevelsCR = BtrieveSlots(mlDEFAULTPriceLevelsCd).Version
		' Must run after the Version is stored, because every branch in SetupArrays tests that
		' value.
		Call SetupArrays()

		Initialize = True

		Return Initialize
	End Function


	Public Function ClearRecord() As Short
		Dim X As Short

		Call ClearFileBuffer(mlDEFAULTPriceLevelsCd)
		' After the whole buffer is cleared, Amount, RoundBy, UnitPrice and CalculationBase of all
		' ten entries are written as real zero through SetBufferReal.
		For X = 0 To 9
			' Worked offset: for Version 19 and X = 2, Amount sits at 6754 + 2 × 107 + 23 = 6991.
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcAmountOf, 0)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcRoundByOf, 0)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcUnitPriceOf, 0)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcCalculationBaseOf, 0)
		Next X
		' ClearRecord has no failure path here and returns 0 on every call.
		ClearRecord = 0
		Return ClearRecord
	End Function


#Region "***** Properties *****"


	Public Property Amount(Index As Short) As Double
		Get
			' Index 1 to 10 becomes X 0 to 9, so Index 3 selects the third entry (X = 2).
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcAmountOf))
		End Get
		Set(value As Double)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcAmountOf, value)
		End Set
	End Property

	Public Property CalculationBase(Index As Short) As Double
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcCalculationBaseOf))
		End Get
		Set(value As Double)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcCalculationBaseOf, value)
		End Set
	End Property

	Public Property Enabled(Index As Short) As Short
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			' Enabled is a short read at miPcNameOf, the last field of each entry (offset 103 of
			' 107 in the Version 19+ layout).
			Return (GetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcNameOf))
		End Get
		Set(value As Short)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcNameOf, value)
		End Set
	End Property

	Public Property Level(Index As Short) As Short
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcLevelOf))
		End Get
		Set(value As Short)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcLevelOf, value)
		End Set
	End Property

	Public Property Method(Index As Short) As Short
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcMethodOf))
		End Get
		Set(value As Short)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcMethodOf, value)
		End Set
	End Property

	Public Property Name(Index As Short) As String
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			' Name is the 15-character string at offset 0 of each entry; Level begins right after
			' it at offset 15.
			Return (GetBufferString(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcCompanyNameOf, 15))
		End Get
		Set(value As String)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferString(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcCompanyNameOf, value, 15)
		End Set
	End Property

	Public Property RoundBy(Index As Short) As Double
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcRoundByOf))
		End Get
		Set(value As Double)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcRoundByOf, value)
		End Set
	End Property

	Public Property Rounding(Index As Short) As Short
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcRoundingOf))
		End Get
		Set(value As Short)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcRoundingOf, value)
		End Set
	End Property

	Public Property UnitPrice(Index As Short) As Double
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcUnitPriceOf))
		End Get
		Set(value As Double)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferReal(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcUnitPriceOf, value)
		End Set
	End Property

	Public Property Use(Index As Short) As Short
		Get
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			Return (GetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcUseOf))
		End Get
		Set(value As Short)
			Dim X As Short = (CheckRange(1, 10, Index) - 1)
			SetBufferInteger(mlDEFAULTPriceLevelsCd, miPriceLevels + (X * miPriceLevelsSize) + miPcUseOf, value)
		End Set
	End Property
#End Region


	Private Sub SetupArrays()
		'--- Determine structure positions
		If (mDEFAULTPriceLevelsCR >= 21) Then
			miPriceLevels = 7009
		ElseIf (mDEFAULTPriceLevelsCR >= 19) Then
			miPriceLevels = 6754
		ElseIf (mDEFAULTPriceLevelsCR >= 18) Then
			miPriceLevels = 10776
		ElseIf (mDEFAULTPriceLevelsCR >= 17) Then
			miPriceLevels = 10863
		ElseIf (mDEFAULTPriceLevelsCR >= 16) Then
			miPriceLevels = 9843
		ElseIf (mDEFAULTPriceLevelsCR >= 14) Then
			miPriceLevels = 7755
		ElseIf (mDEFAULTPriceLevelsCR >= 13) Then
			miPriceLevels = 7735
		ElseIf (mDEFAULTPriceLevelsCR >= 12) Then
			miPriceLevels = 522
		ElseIf (mDEFAULTPriceLevelsCR >= 11) Then
			miPriceLevels = 466
		ElseIf (mDEFAULTPriceLevelsCR >= 10) Then
			miPriceLevels = 838
		Else
			miPriceLevels = 734
		End If

		' All three layouts share the same first five fields, and only the width of each real
		' field changes. Those fields take 8 bytes below Version 13, 12 from 13 and 20 from 19.
		' For Version 13, RoundBy is at 23 + 12 = 35 and the entry size is 71 + 4 = 75.
		If (mDEFAULTPriceLevelsCR >= 19) Then
			miPcCompanyNameOf = 0
			miPcLevelOf = 15
			miPcUseOf = 17
			miPcMethodOf = 19
			miPcRoundingOf = 21
			miPcAmountOf = 23
			miPcRoundByOf = 43
			miPcUnitPriceOf = 63
			miPcCalculationBaseOf = 83
			miPcNameOf = 103
			miPriceLevelsSize = 107
		ElseIf (mDEFAULTPriceLevelsCR >= 13) Then
			miPcCompanyNameOf = 0
			miPcLevelOf = 15
			miPcUseOf = 17
			miPcMethodOf = 19
			miPcRoundingOf = 21
			miPcAmountOf = 23
			miPcRoundByOf = 35
			miPcUnitPriceOf = 47
			miPcCalculationBaseOf = 59
			miPcNameOf = 71
			miPriceLevelsSize = 75
		Else
			miPcCompanyNameOf = 0
			miPcLevelOf = 15
			miPcUseOf = 17
			miPcMethodOf = 19
			miPcRoundingOf = 21
			miPcAmountOf = 23
			miPcRoundByOf = 31
			miPcUnitPriceOf = 39
			miPcCalculationBaseOf = 47
			miPcNameOf = 55
			miPriceLevelsSize = 59
		End If

	End Sub

End Class
