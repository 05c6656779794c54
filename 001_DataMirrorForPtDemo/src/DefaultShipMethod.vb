''' <summary>
''' Exposes ten 21-character description entries in a record buffer, found by slot number.
''' Initialize stores the slot and reads its Version, then SetupArrays picks the start offset of the
''' entry array from that Version. Description turns a 1-based Index into the offset start + (Index
''' − 1) × 21, so Initialize must succeed before it is used. ClearRecord blanks the whole buffer and
''' returns 0.
''' </summary>
<ComClass("07521306-D741-402e-81EB-0D39EDA8E0EA", "E905FE29-0F60-4b04-A1A7-44EF650EA04E", "CE8090F4-1696-442d-A69E-6A5AB72147B3")> _
Public Class DefaultShipMethod
	''' <summary>
	''' Slot number passed to every buffer call; a negative value makes Initialize return False
	''' without reading a Version.
	''' </summary>
	Private mlDEFAULTShipMethodsCd As Short
	Private mDEFAULTShipMethodsCR As Double

#Region "***** Structure *****"
	Private miShipMethods As Short
#End Region


	'''-------------------------------------------------------------------------------
	''' <summary>Logic for the _DEFAULT Form (front-end for SY_DEF_ShipMethods)</summary>
	'''-------------------------------------------------------------------------------
	Public Function Initialize(pbNumber As Short) As Boolean
		mlDEFAULTShipMethodsCd = pbNumber
		If (mlDEFAULTShipMethodsCd < 0) Then
			Initialize = False
			Return Initialize
		End If


		'/****** VERSION CHECK ******/
		mDEFAULTShipMethodsCR = BtrieveSlots(mlDEFAULTShipMethodsCd).Version
		' Must follow the Version read, since SetupArrays branches only on that value.
		Call SetupArrays()

		Initialize = True
		Return Initialize

	End Function


	Public Function ClearRecord() As Short
		Call ClearFileBuffer(mlDEFAULTShipMethodsCd)
		ClearRecord = 0
		Return ClearRecord
	End Function


#Region "***** Properties *****"
	Public Property Description(Index As Short) As String
		Get
			Dim X As Short
			X = CheckRange(1, 10, Index) - 1
			' Worked offset: for Version 13 and Index 2, the text starts at 7305 + 1 × 21 = 7326
			' and spans 21 characters.
			Return GetBufferString(mlDEFAULTShipMethodsCd, miShipMethods + (X * 21), 21)
		End Get
		Set(value As String)
			Dim X As Short
			X = CheckRange(1, 10, Index) - 1
			SetBufferString(mlDEFAULTShipMethodsCd, miShipMethods + (X * 21), value, 21)
		End Set
	End Property
#End Region


	Private Sub SetupArrays()
		'--- Determine structure positions
		If (mDEFAULTShipMethodsCR >= 21) Then
			miShipMethods = 6579
		ElseIf (mDEFAULTShipMethodsCR >= 19) Then
			miShipMethods = 6324
		ElseIf (mDEFAULTShipMethodsCR >= 18) Then
			miShipMethods = 10346
		ElseIf (mDEFAULTShipMethodsCR >= 17) Then
			miShipMethods = 10433
		ElseIf (mDEFAULTShipMethodsCR >= 16) Then
			miShipMethods = 9413
		ElseIf (mDEFAULTShipMethodsCR >= 14) Then
			miShipMethods = 7325
		ElseIf (mDEFAULTShipMethodsCR >= 13) Then
			miShipMethods = 7305
		Else
			miShipMethods = 92
		End If

	End Sub

End Class
