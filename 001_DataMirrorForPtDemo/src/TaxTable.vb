' Maps one tax-table record, held in a numbered slot of BtrieveSlots, onto named properties whose
' byte offsets depend on the record's format version. Initialize stores the slot number, reads
' that slot's Version and calls SetDataLocations, which fills every offset and length field. Each
' property then reads or writes through the shared Get/Set helpers using those offsets. Three
' amount arrays (GrossMoreThan, Withhold, Plus) each hold 15 entries packed back to back at a
' version-dependent stride. Initialize must run before any other member, because until then every
' offset and length is zero.
Option Strict Off
Option Explicit On

<ComClass("1B92EBC6-397D-4f05-8D3D-9271A1F4E8BC", "14D280C8-4518-4d56-8DBC-58577BDF9D6D", "985AD078-278D-4c82-A65B-22402C2BBE63")> Public Class TaxTable
	
	''' <summary>
	''' Number of entries in each of the three amount arrays, used as the upper bound for DataIndex
	''' and as the loop count in ClearRecord.
	''' </summary>
	Const cmrSubTableCount As Short = 15

	''' <summary>
	''' Number of V9Flag bytes at the start of the record, used as the upper bound for DataIndex in
	''' V9Flag.
	''' </summary>
	Const cmrBB1 As Short = 2
	
	'**'**'**'**'**'**'**'**'**'**'**'**  Class Globals  '**'**'**'**'**'**'**'**'**'**'**'**

	Private mTableNumber As Short

	'-- Local Copies of header information, for convenience
	Private mSpecifier As Double

	' Column Number definitions
	Private mAppearsLoc As Short
	Private mCodeIdLoc As Short
	Private mDescriptionLoc As Short
	Private mFilingStatusLoc As Short
	Private mFormulaLoc As Short
	Private mFormulaClassLoc As Short
	Private mGovernmentLoc As Short
	Private mGrossMoreThanLoc As Short
	Private mGuidLoc As Short
	Private mCounterLoc As Short
	Private mLocalNameLoc As Short
	Private mPlusLoc As Short
	Private mStateNameLoc As Short
	Private mReservedLoc As Short
	Private mV9FlagLoc As Short
	Private mWithholdLoc As Short
	''' <summary>
	''' Byte distance between consecutive entries of one amount array; the three arrays are separate
	''' blocks, each 15 times this long.
	''' </summary>
	Private mSubTableLength As Short
	Private mFormulaLength As Short
	Private mLocalNameLength As Short

    ''' <summary>
    ''' Binds this object to a slot and builds the field layout; a negative slot number returns
    ''' False and leaves every offset at zero.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean

    	mTableNumber = pbNumber

    	'---if invalid table number requested,  return zero
    	If mTableNumber < 0 Then
    		Initialize = False
    		Exit Function
    	End If

    	' The slot's Version selects which layout SetDataLocations applies, so it must be read
    	' before that call.
    	mSpecifier = BtrieveSlots(mTableNumber).Version

    	'set up data report offsets, lengths & parameters based on table specifier
        Call SetDataLocations()

        Initialize = True

    End Function

    ''' <summary>
    ''' Resets the header through the shared helper, then zeroes all 45 amount entries; it always
    ''' returns 0.
    ''' </summary>
    Public Function ClearRecord() As Short

        Dim lblSub As Short

        ' Clear the header  (Note that some header fields are reserved instead)
        Call Globals.ClearRecord(mTableNumber)

        ' Clear the subrecords
        For lblSub = 0 To cmrSubTableCount - 1
            ' The loop index is 0-based, unlike the 1-based Index of the properties; for Version
            ' 19 or later, entry 14 sits at 63 + 14 * 20 = 343, and that last GrossMoreThan entry
            ' ends at 363, where Withhold begins.
            Call SetData(mTableNumber, mGrossMoreThanLoc + lblSub * mSubTableLength, 0.0)
            Call SetData(mTableNumber, mPlusLoc + lblSub * mSubTableLength, 0.0)
            Call SetData(mTableNumber, mWithholdLoc + lblSub * mSubTableLength, 0.0)
        Next

        ClearRecord = 0

    End Function


    '- Classwide Properties ----------

    Public Property Appears() As Boolean
        Get
            ' Appears is a single byte, so Description (31) + GUID (16) + Government (2) +
            ' FilingStatus (2) lead to 63 in the newest layout, where the amount arrays start.
            Appears = GetFlagData(mTableNumber, mAppearsLoc)
        End Get
        Set(ByVal Value As Boolean)
            Call SetFlagData(mTableNumber, mAppearsLoc, Value)
        End Set
    End Property

    Public Property CodeID() As String
        Get
            ' CodeID is fixed at 9 characters, so Description starts 9 bytes later (2 + 9 = 11 in
            ' layouts that carry V9Flag).
            CodeID = GetTextData(mTableNumber, mCodeIdLoc, 9)
        End Get
        Set(ByVal Value As String)
            Call SetTextData(mTableNumber, mCodeIdLoc, Value, 9)
        End Set
    End Property

    Public Property Description() As String
        Get
            ' Description is fixed at 31 characters, so the next field starts at 11 + 31 = 42.
            Description = GetTextData(mTableNumber, mDescriptionLoc, 31)
        End Get
        Set(ByVal Value As String)
            Call SetTextData(mTableNumber, mDescriptionLoc, Value, 31)
        End Set
    End Property

    Public Property FilingStatus() As Short
        Get
            FilingStatus = GetIntegerData(mTableNumber, mFilingStatusLoc)
        End Get
        Set(ByVal Value As Short)
            Call SetIntegerData(mTableNumber, mFilingStatusLoc, Value)
        End Set
    End Property

    Public Property Formula() As String
        Get
            ' Formula's width varies by version: 2001 characters from Version 16, otherwise 1000.
            Formula = GetTextData(mTableNumber, mFormulaLoc, mFormulaLength)
        End Get
        Set(ByVal Value As String)
            Call SetTextData(mTableNumber, mFormulaLoc, Value, mFormulaLength)
        End Set
    End Property

    Public Property FormulaClass() As Integer
        Get
            ' Only layouts from Version 16 onward give FormulaClass a real offset; earlier ones
            ' set its location to -1.
            FormulaClass = GetLongData(mTableNumber, mFormulaClassLoc)
        End Get
        Set(ByVal Value As Integer)
            Call SetLongData(mTableNumber, mFormulaClassLoc, Value)
        End Set
    End Property

    Public Property Government() As Short
        Get
            Government = GetIntegerData(mTableNumber, mGovernmentLoc)
        End Get
        Set(ByVal Value As Short)
            Call SetIntegerData(mTableNumber, mGovernmentLoc, Value)
        End Set
    End Property

    ''' <summary>
    ''' The Government parameter shadows the Government property, so this describes the code passed
    ''' in, not the record's stored value.
    ''' </summary>
    Public ReadOnly Property GovernmentDescription(ByVal Government As Short) As String
        Get
            Dim lblTemp As String

            Select Case Government
                Case 0 : lblTemp = cpmCityTaxOrCounty
                Case 1 : lblTemp = cpmStateTax
                Case 2 : lblTemp = caCaptionFederalTax
                ' Any code other than 0, 1 or 2 yields an empty string.
                Case Else : lblTemp = ""
            End Select

            GovernmentDescription = lblTemp
        End Get
    End Property

    Public Property GrossMoreThan(ByVal Index As Short) As Double
        Get
            Dim lblSub As Short
            ' The index from DataIndex is treated as 1-based; for Version 19 or later, Index 3
            ' gives 63 + (3 - 1) * 20 = 103.
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            GrossMoreThan = GetCurrencyData(mTableNumber, mGrossMoreThanLoc + (lblSub - 1) * mSubTableLength)
        End Get
        Set(ByVal Value As Double)
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            Call SetData(mTableNumber, mGrossMoreThanLoc + (lblSub - 1) * mSubTableLength, Value)
        End Set
    End Property

    Public Property GUID() As String
        Get
            ' A GUID field occupies 16 bytes from 42 to 58 in layouts from Version 14; earlier
            ' layouts set its location to -1.
            GUID = GetGuid(mTableNumber, mGuidLoc)
        End Get
        Set(ByVal Value As String)
            Call SetGuid(mTableNumber, mGuidLoc, Value)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer
        Get
            ' A 4-byte long, so in the newest layout it runs from 2977 to 2981, where FormulaClass
            ' begins.
            LastUpdateCounter = GetLongData(mTableNumber, mCounterLoc)
        End Get
        Set(ByVal Value As Integer)
            Call SetLongData(mTableNumber, mCounterLoc, Value)
        End Set
    End Property

    Public Property LocalName() As String
        Get
            ' LocalName's width depends on version: 9, 10 or 11 characters, as set at the end of
            ' SetDataLocations.
            LocalName = GetTextData(mTableNumber, mLocalNameLoc, mLocalNameLength)
        End Get
        Set(ByVal Value As String)
            Call SetTextData(mTableNumber, mLocalNameLoc, Value, mLocalNameLength)
        End Set
    End Property

    Public Property Plus(ByVal Index As Short) As Double
        Get
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            Plus = GetCurrencyData(mTableNumber, mPlusLoc + (lblSub - 1) * mSubTableLength)
        End Get
        Set(ByVal Value As Double)
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            Call SetData(mTableNumber, mPlusLoc + (lblSub - 1) * mSubTableLength, Value)
        End Set
    End Property

    Public Property StateName() As String
        Get
            ' StateName is 3 characters, which is why LocalName always starts 3 bytes after it.
            StateName = GetTextData(mTableNumber, mStateNameLoc, 3)
        End Get
        Set(ByVal Value As String)
            Call SetTextData(mTableNumber, mStateNameLoc, Value, 3)
        End Set
    End Property

    Public Property V9Flag(ByVal Index As Short) As Byte
        Get
            Dim lblSub As Short
            ' V9Flag addresses single bytes, so its stride is 1 rather than mSubTableLength.
            lblSub = DataIndex(1, cmrBB1, Index)
            V9Flag = GetByteData(mTableNumber, mV9FlagLoc + lblSub - 1)
        End Get
        Set(ByVal Value As Byte)
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrBB1, Index)
            Call SetByteData(mTableNumber, mV9FlagLoc + lblSub - 1, Value)
        End Set
    End Property


    Public Property Withhold(ByVal Index As Short) As Double
        Get
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            ' Same addressing as GrossMoreThan and Plus, but from the Withhold block's own start.
            Withhold = GetCurrencyData(mTableNumber, mWithholdLoc + (lblSub - 1) * mSubTableLength)
        End Get
        Set(ByVal Value As Double)
            Dim lblSub As Short
            lblSub = DataIndex(1, cmrSubTableCount, Index)
            Call SetData(mTableNumber, mWithholdLoc + (lblSub - 1) * mSubTableLength, Value)
        End Set
    End Property

    '.................................................
    '   Set Locations and Lengths for Data

    Private Sub SetDataLocations()

        ' Thresholds are tested from highest to lowest, so the first match wins; for example,
        ' Version 17 takes the 16 branch and Version 12 takes the 9 branch.
        If mSpecifier >= 19 Then

            ' set data length and starting locations for fields

            mV9FlagLoc = 0
            mCodeIdLoc = 2
            mDescriptionLoc = 11
            mGuidLoc = 42
            mGovernmentLoc = 58
            mFilingStatusLoc = 60
            mAppearsLoc = 62
            mGrossMoreThanLoc = 63
            ' Each block is 15 entries at stride 20: 63 + 300 = 363, then 663 for Plus and 963 for
            ' Formula.
            mWithholdLoc = 363
            mPlusLoc = 663
            mFormulaLoc = 963
            ' Formula is 2001 bytes here, so 963 + 2001 = 2964.
            mStateNameLoc = 2964
            mLocalNameLoc = 2967
            mReservedLoc = 2976
            mCounterLoc = 2977
            mFormulaClassLoc = 2981

        ElseIf mSpecifier >= 16 Then

            ' set data length and starting locations for fields

            mV9FlagLoc = 0
            mCodeIdLoc = 2
            mDescriptionLoc = 11
            mGuidLoc = 42
            mGovernmentLoc = 58
            mFilingStatusLoc = 60
            mAppearsLoc = 62
            mGrossMoreThanLoc = 63
            ' Stride 12 for this range: 63 + 15 * 12 = 243.
            mWithholdLoc = 243
            mPlusLoc = 423
            mFormulaLoc = 603
            mStateNameLoc = 2604
            mLocalNameLoc = 2607
            mReservedLoc = 2616
            mCounterLoc = 2617
            mFormulaClassLoc = 2621

        ElseIf mSpecifier >= 14 Then

            ' set data length and starting locations for fields

            mV9FlagLoc = 0
            mCodeIdLoc = 2
            mDescriptionLoc = 11
            mGuidLoc = 42
            mGovernmentLoc = 58
            mFilingStatusLoc = 60
            mAppearsLoc = 62
            mGrossMoreThanLoc = 63
            mWithholdLoc = 243
            mPlusLoc = 423
            mFormulaLoc = 603
            ' Formula shrinks to 1000 bytes here, so StateName moves to 603 + 1000 = 1603.
            mStateNameLoc = 1603
            mLocalNameLoc = 1606
            mReservedLoc = 1615
            mCounterLoc = 1616

            mFormulaClassLoc = -1

        ElseIf mSpecifier >= 13 Then

            ' set data length and starting locations for fields

            mV9FlagLoc = 0
            mCodeIdLoc = 2
            mDescriptionLoc = 11
            ' -1 marks a field this layout does not carry; without the 16-byte GUID, Government
            ' and everything after it sit 16 bytes earlier (58 becomes 42).
            mGuidLoc = -1
            mGovernmentLoc = 42
            mFilingStatusLoc = 44
            mAppearsLoc = 46
            mGrossMoreThanLoc = 47
            mWithholdLoc = 227
            mPlusLoc = 407
            mFormulaLoc = 587
            mStateNameLoc = 1587
            mLocalNameLoc = 1590
            mReservedLoc = -1

            mCounterLoc = -1
            mFormulaClassLoc = -1

        ElseIf mSpecifier >= 9 Then

            ' set data length and starting locations for fields

            mV9FlagLoc = 0
            mCodeIdLoc = 2
            mDescriptionLoc = 11
            mGuidLoc = -1
            mGovernmentLoc = 42
            mFilingStatusLoc = 44
            mAppearsLoc = 46
            mGrossMoreThanLoc = 47
            ' Stride 8 for this range: 47 + 15 * 8 = 167.
            mWithholdLoc = 167
            mPlusLoc = 287
            mFormulaLoc = 407
            mStateNameLoc = 1407
            mLocalNameLoc = 1410
            mReservedLoc = -1

            mCounterLoc = -1
            mFormulaClassLoc = -1

        Else

            ' set data length and starting locations for fields

            mV9FlagLoc = -1
            mCodeIdLoc = 0
            mDescriptionLoc = 9
            mGuidLoc = -1
            mGovernmentLoc = 40
            mFilingStatusLoc = 42
            mAppearsLoc = 44
            mGrossMoreThanLoc = 45
            mWithholdLoc = 165
            mPlusLoc = 285
            mFormulaLoc = 405
            mStateNameLoc = 1405
            mLocalNameLoc = 1408
            mReservedLoc = -1

            mCounterLoc = -1
            mFormulaClassLoc = -1

        End If

        '  length of Formula field
        If mSpecifier >= 16 Then
            ' Formula's width must match the gap between mFormulaLoc and mStateNameLoc set above,
            ' for example 2604 - 603 = 2001.
            mFormulaLength = 2001
        Else
            mFormulaLength = 1000
        End If

        '  set data length per subtable
        If mSpecifier >= 19 Then
            ' The stride must agree with the block starts above, for example 363 - 63 = 15 * 20.
            mSubTableLength = 20
        ElseIf mSpecifier >= 13 Then
            mSubTableLength = 12
        Else
            mSubTableLength = 8
        End If

        '  length of LocalName field
        If mSpecifier >= 14 Then
            ' From Version 14 the name loses a byte; in layouts that have one, the following byte
            ' goes to the reserved field.
            mLocalNameLength = 9
        ElseIf mSpecifier >= 9 Then
            mLocalNameLength = 10
        Else
            mLocalNameLength = 11
        End If

    End Sub

End Class
