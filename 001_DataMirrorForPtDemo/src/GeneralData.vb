''' <summary>
''' Exposes one general-ledger settings record, held in a Btrieve slot, as COM-visible typed
''' properties. Initialize stores the slot number, reads that slot's version from BtrieveSlots and
''' calls ResetConstants, which fills the offset fields with the record layout for that version.
''' Each property then hands the slot number and one of those offsets to a CLNGet or CLNSet helper,
''' so the object keeps no copy of field values. Array properties turn their Index into an offset as
''' base plus subscript times element width. Initialize must succeed before any property is used,
''' because until then the version and every offset stay at zero.
''' </summary>
<ComClass("5E798DB5-E851-4437-A45D-CA23513AFC6F", "2AC9EE46-6573-48ef-89C4-E4F512950259", "D369960B-014E-4d1c-A195-B9797AD851B1")> _
Public Class GeneralData

#Region "Pervasive Version Definition Code"
    ' User variable defines
    Dim pbRecordNum As Short
    ''' <summary>
    ''' Record version read once in Initialize. It picks the layout in ResetConstants and gates the
    ''' account segment properties (11 and up) and the value written for a true 1099 flag (below 14
    ''' versus 14 and up).
    ''' </summary>
    Dim pdVersion As Double

    ' General variables and constants
    Dim pbcGL_ACCT_SEGMENTS As Short
    ''' <summary>
    ''' Each pbc field is the position of one field within the record, passed as the second argument
    ''' to the CLN field helpers. ResetConstants sets them per version and nothing else changes
    ''' them. In the version 16 layout, neighbouring values match field widths: the 8-character
    ''' version text at 22 is followed by the current period at 30.
    ''' </summary>
    Dim pbcGL_MULTICURR_CASH_ACCT As Short
    Dim pbcBANK_REC_ACCT As Short
    Dim pbcBATCH_ENTRY_COUNT As Short
    Dim pbcBATCH_FLAG As Short
    Dim pbcRETAINED_EARN_ACCT As Short
    Dim pbcCALENDAR_YEAR As Short
    Dim pbcCASH_ACCT As Short
    Dim pbcCONTAINS_INV_COST_ITEMS As Short
    Dim pbcCURRENT_PERIOD As Short
    Dim pbcDATE_LAST_PURGE As Short
    Dim pbcGL_NEEDS_PRINT_1 As Short
    Dim pbcGUID As Short
    Dim pbcHAS_PURGED_TRX As Short
    Dim sbcOFFSET As Short
    Dim pbcJRNL_NEEDS_PRINT As Short
    Dim pbcJRNLS_PRESERVED As Short
    Dim pbcLAST_CASH_ACCT_REG As Short
    Dim pbcLAST_ACT_REC_ACCT As Short
    Dim pbcLAST_UPD_COUNTER As Short
    Dim pbcLAST_POST_ORDER_NUM As Short
    Dim pbcLAST_RECUR_NUM As Short
    Dim pbcNUMBER_OF_PERIODS As Short
    Dim pbcOLDEST_PO As Short
    Dim pbcOLDEST_QUOTE As Short
    Dim pbcOLDEST_UNPOSTED_TRX As Short
    Dim pbcPERIOD_START_DATE As Short
    Dim pbcPRIOR_PERIOD As Short
    Dim pbcREGISTER_FILTER As Short
    Dim pbcGL_ROUNDING_ACCT As Short
    Dim pbcJCT_RUN_BATCH_COSTNG As Short
    Dim pbcSORT_TYPE As Short
    Dim pbcTEN_99_UNPRINTED_NEX_YR As Short
    Dim pbcTEN_99_UNPRINTED_THS_YR As Short
    Dim pbcVERS_TEXT As Short
    Dim pbcW_2_UNPRINTED_NEX_YR As Short
    Dim pbcW_2_UNPRINTED_THS_YR As Short
    Dim pbcYEARLY_GL_PRINTED_NEX_YR As Short
    Dim pbcYEARLY_GL_PRINTED_THS_YR As Short
    Dim pbcSEGMENT_SIZE As Short
    Dim pbcSEGMENT_DESCR As Short
    Dim pbcSEGMENT_SEPARATOR As Short
    Dim pbcSEGMENT_DEF_LEN As Short

    ' Pervasive GeneralData - set the recordnum
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        ' The slot number is stored before the sign check, so a failed call still leaves the
        ' negative number in place for later property calls.
        pbRecordNum = pbNumber

        ' A negative slot returns False before the version is read or offsets are set, so every
        ' offset keeps its default of zero.
        If pbRecordNum < 0 Then
            Return False
        End If

        ' The version has to be loaded before ResetConstants, which branches on it. Otherwise the
        ' offsets would come from the layout chosen for version zero.
        pdVersion = BtrieveSlots(pbRecordNum).Version

        ' Called again on every Initialize, so reusing the object for a slot of another version
        ' replaces the whole offset set.
        ResetConstants()

        Return True
    End Function

    ' Pervasive GeneralData - clear the specified record
    Public Function ClearRecord() As Short
        ' Clears the fields of the slot set by Initialize. The return value is 0 whatever
        ' ZeroAllFields does, so callers cannot detect a failure from it.
        ZeroAllFields(pbRecordNum)

        ClearRecord = 0
    End Function

    ' Pervasive GeneralData - account segment description property
    Public Property AccountSegmentDescription(Index As Short) As String
        Get
            ' Index is checked against the range 1 to 5 by CLNGetListIndex. The result is treated
            ' as one-based, so 1 is subtracted before multiplying by the 17-unit segment width.
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            ' Segments exist only from version 11. Older records get an empty string here without
            ' the record being read, so the offsets ResetConstants sets for older layouts are
            ' never used by this property.
            If pdVersion >= 11 Then
                ' Worked example, version 16, Index 3: 578 + (3 - 1) * 17 + 4 = 616, and 11
                ' characters are read from there. A segment holds the size at 0, the 11-character
                ' description at 4 to 14 and the 2-character separator at 15 to 16, which is 17
                ' units. Five segments fill 578 to 662, and the purged-transaction flags begin at
                ' 663.
                AccountSegmentDescription = CLNGetStrFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_DESCR, 11)
            Else
                AccountSegmentDescription = String.Empty.ToString
            End If
        End Get
        Set(ByVal value As String)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            ' On records older than version 11 the assignment is dropped silently. No error is
            ' raised, so a caller cannot tell that the value was not stored.
            If pdVersion >= 11 Then
                ' The same offset formula as the getter, with width 11, so a value written here
                ' reads back through AccountSegmentDescription for the same Index.
                CLNSetStrFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_DESCR, _
                             value, 11)
            End If
        End Set
    End Property

    ' Pervasive GeneralData - account segment length property
    Public Property AccountSegmentLength(Index As Short) As Integer
        Get
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            If pdVersion >= 11 Then
                ' Reads the integer at the start of the segment, because pbcSEGMENT_SIZE is 0.
                ' Version 16, Index 1: 578 + 0 * 17 + 0 = 578.
                AccountSegmentLength = CLNGetIntFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_SIZE)
            Else
                ' Records before version 11 report a length of 0 instead of reading the record.
                AccountSegmentLength = 0
            End If
        End Get
        Set(ByVal value As Integer)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            If pdVersion >= 11 Then
                CLNSetIntFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_SIZE, value)
            End If
        End Set
    End Property

    ' Pervasive GeneralData - account segment separator property
    Public Property AccountSegmentSeparator(Index As Short) As String
        Get
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            If pdVersion >= 11 Then
                ' Reads the 2-character separator at segment offset 15. Version 16, Index 5: 578 +
                ' 4 * 17 + 15 = 661, the last segment's separator, which ends just before 663.
                AccountSegmentSeparator = CLNGetStrFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_SEPARATOR, 2)
            Else
                AccountSegmentSeparator = String.Empty.ToString
            End If
        End Get
        Set(ByVal value As String)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Account Segment Array
            sbARRAY_INDEX = CLNGetListIndex(1, 5, Index)

            If pdVersion >= 11 Then
                ' Stores at most the 2 characters the field holds. As with the other segment
                ' setters, this does nothing below version 11.
                CLNSetStrFld(pbRecordNum, pbcGL_ACCT_SEGMENTS + ((sbARRAY_INDEX - 1) * pbcSEGMENT_DEF_LEN) + pbcSEGMENT_SEPARATOR, _
                             value, 2)
            End If
        End Set
    End Property

    ' Pervasive GeneralData - bank rec account index
    Public Property BankRecAccountIndex() As Integer
        Get
            ' A single integer field with no version check, read from the offset for the current
            ' layout (553 in version 16, 903 in version 14).
            BankRecAccountIndex = CLNGetIntFld(pbRecordNum, pbcBANK_REC_ACCT)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcBANK_REC_ACCT, value)
        End Set
    End Property

    ' Pervasive GeneralData - batch entry count property
    Public Property BatchEntryCount(Index As Short) As Short
        Get
            ' Batch subscripts run from 0 to 14, so 15 entries are addressed and no one is
            ' subtracted.
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Batch Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            ' Each count is a 2-unit short, hence the multiplier 2. Version 16: 38 + 14 * 2 = 66
            ' for the last entry. 15 entries end at 67, and the next field starts at 68.
            BatchEntryCount = CLNGetSIntFld(pbRecordNum, pbcBATCH_ENTRY_COUNT + (sbARRAY_INDEX * 2))
        End Get
        Set(ByVal value As Short)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Batch Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            CLNSetSIntFld(pbRecordNum, pbcBATCH_ENTRY_COUNT + (sbARRAY_INDEX * 2), value)
        End Set
    End Property

    ' Pervasive GeneralData - batch flag property
    Public Property BatchFlag(Index As Short) As Boolean
        Get
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Batch Flag Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            ' Flags are one unit each, so the subscript is added directly. Version 16 places the
            ' 15 flags at 80 to 94, just before the journals-preserved flag at 95.
            BatchFlag = CLNGetBoolFld(pbRecordNum, pbcBATCH_FLAG + sbARRAY_INDEX)
        End Get
        Set(ByVal value As Boolean)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Batch Flag Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            CLNSetBoolFld(pbRecordNum, pbcBATCH_FLAG + sbARRAY_INDEX, value)
        End Set
    End Property

    ' Pervasive GeneralData - bb equity account index
    Public Property BBEquityAccountIndex() As Integer
        Get
            ' Reads the field named for retained earnings through the BBEquityAccountIndex
            ' property. The property name and field name differ, so search for both when changing
            ' either.
            BBEquityAccountIndex = CLNGetIntFld(pbRecordNum, pbcRETAINED_EARN_ACCT)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcRETAINED_EARN_ACCT, value)
        End Set
    End Property

    ' Pervasive GeneralData - calendar year
    Public Property CalendarYear() As Short
        Get
            ' Short fields such as the calendar year sit 2 units apart in every layout (72 and 74
            ' in version 16).
            CalendarYear = CLNGetSIntFld(pbRecordNum, pbcCALENDAR_YEAR)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcCALENDAR_YEAR, value)
        End Set
    End Property

    ' Pervasive GeneralData - cash account index
    Public Property CashAccountIndex() As Integer
        Get
            CashAccountIndex = CLNGetIntFld(pbRecordNum, pbcCASH_ACCT)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcCASH_ACCT, value)
        End Set
    End Property

    ' Pervasive GeneralData - contains inv cost items
    Public Property ContainsInvCostItems() As Boolean
        Get
            ContainsInvCostItems = CLNGetBoolFld(pbRecordNum, pbcCONTAINS_INV_COST_ITEMS)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcCONTAINS_INV_COST_ITEMS, value)
        End Set
    End Property

    ' Pervasive GeneralData - current period
    Public Property CurrentPeriod() As Short
        Get
            CurrentPeriod = CLNGetSIntFld(pbRecordNum, pbcCURRENT_PERIOD)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcCURRENT_PERIOD, value)
        End Set
    End Property

    ' Pervasive GeneralData - date last purge
    Public Property DateLastPurge() As Date
        Get
            ' Dates go through CLNGetDateFld. The period arrays step 8 units per start and end
            ' date pair, with the end date 4 units in, so each date field takes 4 units.
            DateLastPurge = CLNGetDateFld(pbRecordNum, pbcDATE_LAST_PURGE)
        End Get
        Set(ByVal value As Date)
            CLNSetDateFld(pbRecordNum, pbcDATE_LAST_PURGE, value)
        End Set
    End Property

    ' Pervasive GeneralData - gl needs print 1
    Public Property GLNeedsPrint1() As String
        Get
            ' A fixed 6-character string. Version 16 places it at 522, right after the 15
            ' six-character journal entries.
            GLNeedsPrint1 = CLNGetStrFld(pbRecordNum, pbcGL_NEEDS_PRINT_1, 6)
        End Get
        Set(ByVal value As String)
            CLNSetStrFld(pbRecordNum, pbcGL_NEEDS_PRINT_1, value, 6)
        End Set
    End Property

    ' Pervasive GeneralData - guid
    Public Property GUID() As String
        Get
            ' Reads the value at the GUID offset, 2 in layouts 14 and up. The next field, at 18,
            ' leaves 16 units for it.
            GUID = CLNGetGUIDFld(pbRecordNum, pbcGUID)
        End Get
        Set(ByVal value As String)
            CLNSetGUIDFld(pbRecordNum, pbcGUID, value)
        End Set
    End Property

    ' Pervasive GeneralData - has purged trx
    Public Property HasPurgedTrx(Index As Short) As Boolean
        Get
            ' Same 0 to 14 range as the batch arrays, one flag per batch subscript.
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Has Purged Trx Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            ' Version 16 places the 15 one-unit flags at 663 to 677, ending just before the field
            ' at 678.
            HasPurgedTrx = CLNGetBoolFld(pbRecordNum, pbcHAS_PURGED_TRX + sbARRAY_INDEX)
        End Get
        Set(ByVal value As Boolean)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Has Purged Trx Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            CLNSetBoolFld(pbRecordNum, pbcHAS_PURGED_TRX + sbARRAY_INDEX, value)
        End Set
    End Property

    ' Pervasive GeneralData - jrnl needs print
    Public Property JrnlNeedsPrint(Index As Short) As String
        Get
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Journal Needs Print Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            ' Each entry is a 6-character string, so the subscript is multiplied by 6. Version 16,
            ' Index 2: 432 + 12 = 444. 15 entries cover 432 to 521.
            JrnlNeedsPrint = CLNGetStrFld(pbRecordNum, pbcJRNL_NEEDS_PRINT + (sbARRAY_INDEX * 6), 6)
        End Get
        Set(ByVal value As String)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Journal Needs Print Array
            sbARRAY_INDEX = CLNGetListIndex(0, 14, Index)

            ' The same stride and width as the getter. Passing the length 6 keeps a write inside
            ' its own entry, given the helper honours that length.
            CLNSetStrFld(pbRecordNum, pbcJRNL_NEEDS_PRINT + (sbARRAY_INDEX * 6), value, 6)
        End Set
    End Property

    ' Pervasive GeneralData - jrnls preserved
    Public Property JrnlsPreserved() As Boolean
        Get
            JrnlsPreserved = CLNGetBoolFld(pbRecordNum, pbcJRNLS_PRESERVED)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcJRNLS_PRESERVED, value)
        End Set
    End Property

    ' Pervasive GeneralData - last acnt cash acnt reg index
    Public Property LastAcntCashAcntRegIndex() As Integer
        Get
            ' The property name and the field name differ here as well: LastAcntCashAcntRegIndex
            ' is backed by pbcLAST_CASH_ACCT_REG.
            LastAcntCashAcntRegIndex = CLNGetIntFld(pbRecordNum, pbcLAST_CASH_ACCT_REG)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcLAST_CASH_ACCT_REG, value)
        End Set
    End Property

    ' Pervasive GeneralData - last act rec accnt index
    Public Property LastActRecAccntIndex() As Integer
        Get
            LastActRecAccntIndex = CLNGetIntFld(pbRecordNum, pbcLAST_ACT_REC_ACCT)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcLAST_ACT_REC_ACCT, value)
        End Set
    End Property

    ' Pervasive GeneralData - last update counter
    Public Property LastUpdateCounter() As Integer
        Get
            ' Integer fields take 4 units in the version 16 layout: the counter at 18 is followed
            ' by the version text at 22.
            LastUpdateCounter = CLNGetIntFld(pbRecordNum, pbcLAST_UPD_COUNTER)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcLAST_UPD_COUNTER, value)
        End Set
    End Property

    ' Pervasive GeneralData - last post order number
    Public Property LastPostOrderNumber() As Integer
        Get
            LastPostOrderNumber = CLNGetIntFld(pbRecordNum, pbcLAST_POST_ORDER_NUM)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcLAST_POST_ORDER_NUM, value)
        End Set
    End Property

    ' Pervasive GeneralData - last recur num
    Public Property LastRecurNum() As Integer
        Get
            LastRecurNum = CLNGetIntFld(pbRecordNum, pbcLAST_RECUR_NUM)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcLAST_RECUR_NUM, value)
        End Set
    End Property

    ' Pervasive GeneralData - number of periods
    Public Property NumberOfPeriods() As Short
        Get
            NumberOfPeriods = CLNGetSIntFld(pbRecordNum, pbcNUMBER_OF_PERIODS)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcNUMBER_OF_PERIODS, value)
        End Set
    End Property

    ' Pervasive GeneralData - oldest po
    Public Property OldestPO() As Date
        Get
            OldestPO = CLNGetDateFld(pbRecordNum, pbcOLDEST_PO)
        End Get
        Set(ByVal value As Date)
            CLNSetDateFld(pbRecordNum, pbcOLDEST_PO, value)
        End Set
    End Property

    ' Pervasive GeneralData - oldest quote
    Public Property OldestQuote() As Date
        Get
            OldestQuote = CLNGetDateFld(pbRecordNum, pbcOLDEST_QUOTE)
        End Get
        Set(ByVal value As Date)
            CLNSetDateFld(pbRecordNum, pbcOLDEST_QUOTE, value)
        End Set
    End Property

    ' Pervasive GeneralData - oldest unposted trx
    Public Property OldestUnpostedTrx() As Date
        Get
            OldestUnpostedTrx = CLNGetDateFld(pbRecordNum, pbcOLDEST_UNPOSTED_TRX)
        End Get
        Set(ByVal value As Date)
            CLNSetDateFld(pbRecordNum, pbcOLDEST_UNPOSTED_TRX, value)
        End Set
    End Property

    ' Pervasive GeneralData - period end date
    Public Property PeriodEndDate(Index As Short) As Date
        Get
            ' Period subscripts run from 0 to 41, so 42 start and end pairs are addressed.
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Period Array
            sbARRAY_INDEX = CLNGetListIndex(0, 41, Index)

            ' The end date is the second half of an 8-unit pair. Version 16, Index 0: 96 + 0 + 4 =
            ' 100. Index 41: 96 + 328 + 4 = 428. The 42 pairs fill 96 to 431, and the journal
            ' entries begin at 432.
            PeriodEndDate = CLNGetDateFld(pbRecordNum, pbcPERIOD_START_DATE + (sbARRAY_INDEX * 8) + 4)
        End Get
        Set(ByVal value As Date)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Period Array
            sbARRAY_INDEX = CLNGetListIndex(0, 41, Index)

            CLNSetDateFld(pbRecordNum, pbcPERIOD_START_DATE + (sbARRAY_INDEX * 8) + 4, value)
        End Set
    End Property

    ' Pervasive GeneralData - period start date
    Public Property PeriodStartDate(Index As Short) As Date
        Get
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Period Array
            sbARRAY_INDEX = CLNGetListIndex(0, 41, Index)

            ' The start date is the first half of the same pair, with no +4. Version 16, Index 1:
            ' 96 + 8 = 104.
            PeriodStartDate = CLNGetDateFld(pbRecordNum, pbcPERIOD_START_DATE + (sbARRAY_INDEX * 8))
        End Get
        Set(ByVal value As Date)
            Dim sbARRAY_INDEX As Short

            ' Calculate the subscript of the Period Array
            sbARRAY_INDEX = CLNGetListIndex(0, 41, Index)

            ' Start and end dates share one base and stride, so changing either the stride or the
            ' base moves both properties.
            CLNSetDateFld(pbRecordNum, pbcPERIOD_START_DATE + (sbARRAY_INDEX * 8), value)
        End Set
    End Property

    ' Pervasive GeneralData - prior period
    Public Property PriorPeriod() As Short
        Get
            PriorPeriod = CLNGetSIntFld(pbRecordNum, pbcPRIOR_PERIOD)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcPRIOR_PERIOD, value)
        End Set
    End Property

    ' Pervasive GeneralData - register filter
    Public Property RegisterFilter() As Short
        Get
            RegisterFilter = CLNGetSIntFld(pbRecordNum, pbcREGISTER_FILTER)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcREGISTER_FILTER, value)
        End Set
    End Property

    ' Pervasive GeneralData - rounding account index
    Public Property RoundingAccountIndex() As Integer
        Get
            RoundingAccountIndex = CLNGetIntFld(pbRecordNum, pbcGL_ROUNDING_ACCT)
        End Get
        Set(ByVal value As Integer)
            CLNSetIntFld(pbRecordNum, pbcGL_ROUNDING_ACCT, value)
        End Set
    End Property

    ' Pervasive GeneralData - run batch costing
    Public Property RunBatchCosting() As Boolean
        Get
            ' The field is one unit wide: 552 in version 16, with the bank rec integer at 553.
            RunBatchCosting = CLNGetBoolFld(pbRecordNum, pbcJCT_RUN_BATCH_COSTNG)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcJCT_RUN_BATCH_COSTNG, value)
        End Set
    End Property

    ' Pervasive GeneralData - sort type
    Public Property SortType() As Short
        Get
            SortType = CLNGetSIntFld(pbRecordNum, pbcSORT_TYPE)
        End Get
        Set(ByVal value As Short)
            CLNSetSIntFld(pbRecordNum, pbcSORT_TYPE, value)
        End Set
    End Property

    ' Pervasive GeneralData - ten99 unprinted next year
    Public Property Ten99UnprintedNextYear() As Boolean
        Get
            ' The 1099 flags are stored as shorts, not as the boolean fields the W-2 flags use.
            ' They are 2 units wide, at 76 and 78 in version 16.
            Dim iThis99 As Short

            iThis99 = CLNGetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_NEX_YR)

            ' Any nonzero value reads as True, so both the 1 written for older records and the -1
            ' written for newer ones come back True.
            If iThis99 = 0 Then
                Ten99UnprintedNextYear = False
            Else
                Ten99UnprintedNextYear = True
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True Then
                ' The stored form of True depends on the record version: 1 below version 14, -1
                ' from 14 on. A record at version 15 therefore gets -1.
                If pdVersion < 14 Then
                    CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_NEX_YR, 1)
                Else
                    CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_NEX_YR, -1)
                End If
            Else
                ' False is 0 in every version, which matches the getter's zero test.
                CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_NEX_YR, 0)
            End If
        End Set
    End Property

    ' Pervasive GeneralData - ten99 unprinted this year
    Public Property Ten99UnprintedThisYear() As Boolean
        Get
            Dim iThis99 As Short

            iThis99 = CLNGetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_THS_YR)

            ' The same nonzero test as Ten99UnprintedNextYear, applied to the this-year field.
            If iThis99 = 0 Then
                Ten99UnprintedThisYear = False
            Else
                Ten99UnprintedThisYear = True
            End If
        End Get
        Set(ByVal value As Boolean)
            If value = True Then
                ' The same version split as the next-year setter: 1 below 14, -1 from 14. Keep the
                ' two setters in step.
                If pdVersion < 14 Then
                    CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_THS_YR, 1)
                Else
                    CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_THS_YR, -1)
                End If
            Else
                CLNSetSIntFld(pbRecordNum, pbcTEN_99_UNPRINTED_THS_YR, 0)
            End If
        End Set
    End Property

    ' Pervasive GeneralData - version
    Public Property Version() As String
        Get
            ' Reads the version text stored in the record, 8 characters. This is separate from
            ' pdVersion, which comes from BtrieveSlots and drives the layout choice.
            Version = CLNGetStrFld(pbRecordNum, pbcVERS_TEXT, 8)
        End Get
        Set(ByVal value As String)
            CLNSetStrFld(pbRecordNum, pbcVERS_TEXT, value, 8)
        End Set
    End Property

    ' Pervasive GeneralData - w2 unprinted next year
    Public Property W2UnprintedNextYear() As Boolean
        Get
            ' Unlike the 1099 flags, the W-2 flags go through the boolean field helpers and sit
            ' one unit apart (74 and 75 in version 16).
            W2UnprintedNextYear = CLNGetBoolFld(pbRecordNum, pbcW_2_UNPRINTED_NEX_YR)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcW_2_UNPRINTED_NEX_YR, value)
        End Set
    End Property

    ' Pervasive GeneralData - w2 unprinted this year
    Public Property W2UnprintedThisYear() As Boolean
        Get
            W2UnprintedThisYear = CLNGetBoolFld(pbRecordNum, pbcW_2_UNPRINTED_THS_YR)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcW_2_UNPRINTED_THS_YR, value)
        End Set
    End Property

    ' Pervasive GeneralData - yearly gl printed next year
    Public Property YearlyGLPrintedNextYear() As Boolean
        Get
            ' Read through the boolean field helpers like the W-2 flags. Both yearly flags are one
            ' unit wide, at 68 and 69 in version 16.
            YearlyGLPrintedNextYear = CLNGetBoolFld(pbRecordNum, pbcYEARLY_GL_PRINTED_NEX_YR)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcYEARLY_GL_PRINTED_NEX_YR, value)
        End Set
    End Property

    ' Pervasive GeneralData - yearly gl printed this year
    Public Property YearlyGLPrintedThisYear() As Boolean
        Get
            YearlyGLPrintedThisYear = CLNGetBoolFld(pbRecordNum, pbcYEARLY_GL_PRINTED_THS_YR)
        End Get
        Set(ByVal value As Boolean)
            CLNSetBoolFld(pbRecordNum, pbcYEARLY_GL_PRINTED_THS_YR, value)
        End Set
    End Property

    ' Pervasive GeneralData - reset constants
    Private Sub ResetConstants()

        ' Picks one of four layouts by threshold, from the highest down: 16 and up, 14 to below
        ' 16, 11 to below 14, and everything else. A version of 15.5 takes the second branch, and
        ' 10 takes the last.
        If pdVersion >= 16 Then
            ' Every field in the layout must be assigned in each branch. A field left out of a
            ' branch would keep its value from an earlier Initialize call on this object.
            sbcOFFSET = 0
            pbcGUID = 2
            pbcLAST_UPD_COUNTER = 18
            pbcVERS_TEXT = 22
            pbcCURRENT_PERIOD = 30
            pbcNUMBER_OF_PERIODS = 32
            pbcLAST_ACT_REC_ACCT = 34
            pbcBATCH_ENTRY_COUNT = 38
            pbcYEARLY_GL_PRINTED_THS_YR = 68
            pbcYEARLY_GL_PRINTED_NEX_YR = 69
            pbcPRIOR_PERIOD = 70
            pbcCALENDAR_YEAR = 72
            pbcW_2_UNPRINTED_THS_YR = 74
            pbcW_2_UNPRINTED_NEX_YR = 75
            pbcTEN_99_UNPRINTED_THS_YR = 76
            pbcTEN_99_UNPRINTED_NEX_YR = 78
            pbcBATCH_FLAG = 80
            pbcJRNLS_PRESERVED = 95
            pbcPERIOD_START_DATE = 96
            pbcJRNL_NEEDS_PRINT = 432
            pbcGL_NEEDS_PRINT_1 = 522
            pbcGL_ROUNDING_ACCT = 528
            pbcLAST_RECUR_NUM = 532
            pbcOLDEST_UNPOSTED_TRX = 536
            pbcOLDEST_QUOTE = 540
            pbcOLDEST_PO = 544
            pbcLAST_POST_ORDER_NUM = 548
            pbcJCT_RUN_BATCH_COSTNG = 552
            pbcBANK_REC_ACCT = 553
            pbcCONTAINS_INV_COST_ITEMS = 557
            pbcDATE_LAST_PURGE = 558
            pbcRETAINED_EARN_ACCT = 562
            pbcCASH_ACCT = 566
            pbcREGISTER_FILTER = 570
            pbcSORT_TYPE = 572
            pbcLAST_CASH_ACCT_REG = 574
            pbcGL_ACCT_SEGMENTS = 578
            pbcHAS_PURGED_TRX = 663
            pbcGL_MULTICURR_CASH_ACCT = 678
        ElseIf pdVersion >= 14 Then
            sbcOFFSET = 0
            pbcGUID = 2
            pbcLAST_UPD_COUNTER = 18
            pbcVERS_TEXT = 22
            pbcCURRENT_PERIOD = 28
            pbcNUMBER_OF_PERIODS = 150
            pbcLAST_ACT_REC_ACCT = 352
            pbcBATCH_ENTRY_COUNT = 356
            pbcYEARLY_GL_PRINTED_THS_YR = 386
            pbcYEARLY_GL_PRINTED_NEX_YR = 387
            pbcPRIOR_PERIOD = 420
            pbcCALENDAR_YEAR = 422
            pbcW_2_UNPRINTED_THS_YR = 424
            pbcW_2_UNPRINTED_NEX_YR = 425
            pbcTEN_99_UNPRINTED_THS_YR = 426
            pbcTEN_99_UNPRINTED_NEX_YR = 428
            pbcBATCH_FLAG = 430
            pbcJRNLS_PRESERVED = 445
            pbcPERIOD_START_DATE = 446
            pbcJRNL_NEEDS_PRINT = 782
            pbcGL_NEEDS_PRINT_1 = 872
            pbcGL_ROUNDING_ACCT = 878
            pbcLAST_RECUR_NUM = 882
            pbcOLDEST_UNPOSTED_TRX = 886
            pbcOLDEST_QUOTE = 890
            pbcOLDEST_PO = 894
            pbcLAST_POST_ORDER_NUM = 898
            pbcJCT_RUN_BATCH_COSTNG = 902
            pbcBANK_REC_ACCT = 903
            pbcCONTAINS_INV_COST_ITEMS = 907
            pbcDATE_LAST_PURGE = 908
            pbcRETAINED_EARN_ACCT = 912
            pbcCASH_ACCT = 916
            pbcREGISTER_FILTER = 920
            pbcSORT_TYPE = 922
            pbcLAST_CASH_ACCT_REG = 924
            pbcGL_ACCT_SEGMENTS = 928
            pbcHAS_PURGED_TRX = -10000
            pbcGL_MULTICURR_CASH_ACCT = -1
        ElseIf pdVersion >= 11 Then
            sbcOFFSET = 0
            pbcGUID = -1
            pbcLAST_UPD_COUNTER = -1
            pbcVERS_TEXT = 2
            pbcCURRENT_PERIOD = 8
            pbcNUMBER_OF_PERIODS = 130
            pbcLAST_ACT_REC_ACCT = 332
            pbcBATCH_ENTRY_COUNT = 336
            pbcYEARLY_GL_PRINTED_THS_YR = 366
            pbcYEARLY_GL_PRINTED_NEX_YR = 367
            pbcPRIOR_PERIOD = 400
            pbcCALENDAR_YEAR = 402
            pbcW_2_UNPRINTED_THS_YR = 404
            pbcW_2_UNPRINTED_NEX_YR = 405
            pbcTEN_99_UNPRINTED_THS_YR = 406
            pbcTEN_99_UNPRINTED_NEX_YR = 408
            pbcBATCH_FLAG = 410
            pbcJRNLS_PRESERVED = 425
            pbcPERIOD_START_DATE = 426
            pbcJRNL_NEEDS_PRINT = 762
            pbcGL_NEEDS_PRINT_1 = 852
            pbcGL_ROUNDING_ACCT = 858
            pbcLAST_RECUR_NUM = 862
            pbcOLDEST_UNPOSTED_TRX = 866
            pbcOLDEST_QUOTE = 870
            pbcOLDEST_PO = 874
            pbcLAST_POST_ORDER_NUM = 878
            pbcJCT_RUN_BATCH_COSTNG = 882
            pbcBANK_REC_ACCT = 883
            pbcCONTAINS_INV_COST_ITEMS = 887
            pbcDATE_LAST_PURGE = 888
            pbcRETAINED_EARN_ACCT = 892
            pbcCASH_ACCT = 896
            pbcREGISTER_FILTER = 900
            pbcSORT_TYPE = 902
            pbcLAST_CASH_ACCT_REG = 904
            pbcGL_ACCT_SEGMENTS = 908
            pbcHAS_PURGED_TRX = -10000
            pbcGL_MULTICURR_CASH_ACCT = -1
        Else
            sbcOFFSET = 0
            pbcGUID = -1
            pbcLAST_UPD_COUNTER = -1
            pbcVERS_TEXT = 2
            pbcCURRENT_PERIOD = 8
            pbcNUMBER_OF_PERIODS = 130
            pbcLAST_ACT_REC_ACCT = -1
            pbcBATCH_ENTRY_COUNT = 348
            pbcYEARLY_GL_PRINTED_THS_YR = 378
            pbcYEARLY_GL_PRINTED_NEX_YR = 379
            pbcPRIOR_PERIOD = 412
            pbcCALENDAR_YEAR = 414
            pbcW_2_UNPRINTED_THS_YR = 416
            pbcW_2_UNPRINTED_NEX_YR = 417
            pbcTEN_99_UNPRINTED_THS_YR = 418
            pbcTEN_99_UNPRINTED_NEX_YR = 420
            pbcBATCH_FLAG = 422
            pbcJRNLS_PRESERVED = 437
            pbcPERIOD_START_DATE = 438
            pbcJRNL_NEEDS_PRINT = 774
            pbcGL_NEEDS_PRINT_1 = 864
            pbcGL_ROUNDING_ACCT = -1
            pbcLAST_RECUR_NUM = 886
            pbcOLDEST_UNPOSTED_TRX = 890
            pbcOLDEST_QUOTE = 894
            pbcOLDEST_PO = 898
            pbcLAST_POST_ORDER_NUM = 902
            pbcJCT_RUN_BATCH_COSTNG = 906
            pbcBANK_REC_ACCT = 907
            pbcCONTAINS_INV_COST_ITEMS = 923
            pbcDATE_LAST_PURGE = 924
            pbcRETAINED_EARN_ACCT = -1
            pbcCASH_ACCT = -1
            pbcREGISTER_FILTER = -1
            pbcSORT_TYPE = -1
            pbcLAST_CASH_ACCT_REG = -1
            pbcGL_ACCT_SEGMENTS = -10000
            pbcHAS_PURGED_TRX = -10000
            pbcGL_MULTICURR_CASH_ACCT = -1
        End If

        ' The sub-layout of one account segment is set separately from the main layout. It is only
        ' meaningful from version 11, the same threshold the segment properties check.
        If pdVersion >= 11 Then
            ' The size is at 0, the 11-character description at 4 and the 2-character separator at
            ' 15, giving a segment width of 17: 4 + 11 + 2.
            pbcSEGMENT_SIZE = 0
            pbcSEGMENT_DESCR = 4
            pbcSEGMENT_SEPARATOR = 15
            pbcSEGMENT_DEF_LEN = 17
        Else
            ' For older records the width is 0 and the parts are -1. The segment properties check
            ' the version before computing an offset, so these values are not used to reach the
            ' record.
            pbcSEGMENT_SIZE = -1
            pbcSEGMENT_DESCR = -1
            pbcSEGMENT_SEPARATOR = -1
            pbcSEGMENT_DEF_LEN = 0
        End If

    End Sub
#End Region

End Class
