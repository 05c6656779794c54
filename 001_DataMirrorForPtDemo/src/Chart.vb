' Exposes one chart-of-accounts record, held in an entry of BtrieveSlots, as COM-visible
' properties. Initialize stores the slot number, reads that slot's file version and calls
' SetVertVersionData, which picks field offsets for one of five version ranges. Each property then
' reads or writes its field through the Globals helpers at those offsets. An offset of -1 marks a
' field the selected layout lacks; the budget, revised-budget and purge members test for it,
' returning 0 or False and ignoring writes. Per-period activity and purged balances are
' Debit/Credit/Net triples, located from a base offset, a sub-offset and a per-version stride.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

<ComClass("91DBDE95-E55F-4706-9353-C6DA51E9F3BD", "EA723389-4E38-44dd-B2F6-9C7D94AD3697", _
"7788FF9C-4B4D-4733-94C1-D62B9AA061F0")> _
Public Class Chart

    ''' <summary>
    ''' Index into BtrieveSlots that is passed to every Globals call; set by Initialize.
    ''' </summary>
    Private ChartPBNumber As Short
    ''' <summary>
    ''' File version of the bound slot; it drives SetVertVersionData and the width used by
    ''' LastDepositTicket.
    ''' </summary>
    Private CurrentVersion As Double

    Private COADescrOfs As Short                ' Field offset to work with
    Private COAAcctIDOfs As Short               ' Field offset to work with
    Private COAAcctTypeOfs As Short             ' Field offset to work with
    Private COAInactiveOfs As Short             ' Field offset to work with
    ''' <summary>
    ''' The Activity offsets form a base plus sub-offsets for Debit, Credit and Net within one
    ''' period's triple; the purged balances reuse the same sub-offsets from their own base.
    ''' </summary>
    Private COAIndex1Ofs As Short
    Private COAeChEksAcctIDOfs As Short
    Private COAActivityOfs As Short
    Private COAActivityDebitOfs As Short
    Private COAActivityCreditOfs As Short
    Private COAActivityNetOfs As Short
    ''' <summary>
    ''' Stride of one Double element in the arrays: 8, 12 or 20 depending on the version. A period's
    ''' triple spans three strides, and a budget element spans one.
    ''' </summary>
    Private COAActivityMultOfs As Short
    Private COALastDepositTicketOfs As Short    ' Field offset to work with
    Private COALastUpdateCounterOfs As Short    ' Field offset to work with
    Private COANextEmailReceiptNumOfs As Short  ' Field offset to work with
    Private COANextRefNumOfs As Short           ' Field offset to work with
    Private COABudgetOfs As Short               ' Field offset to work with
    Private COARevisedBudgetOfs As Short        ' Field offset to work with
    Private COAReceiptNumOfs As Short           ' Field offset to work with
    Private COAHasPurgedTransactionsOfs As Short 'Boolean flag for whether or not the Chart of Accounts entry has had transactions purged off
    Private COAPurgedBalanceOfs As Short        'Offset of Purged Balances in the COA
    Private COA1099BoxIndexExpOfs As Short
    Private COAGUIDOfs As Short                  'Offset Number
    Private COA2TaxCodeOfs As Short              'Offset Number

    Public Function Initialize(ByVal pbNumber As Short) As Boolean

        ChartPBNumber = pbNumber

        ' A negative slot number is refused before BtrieveSlots is indexed, so the version and
        ' offsets keep their previous values (zero on a new object) and False is returned.
        If ChartPBNumber < 0 Then
            Initialize = False
            Exit Function
        End If
        CurrentVersion = BtrieveSlots(ChartPBNumber).Version
        '==========================================================================================
        ' Now that PBCurrentVersion is set, call the Setver Version Data so that we can retrieve
        ' fields for the version of the work file we care about.

        Call SetVertVersionData()
        Initialize = True
    End Function

    ''' <summary>
    ''' Zeroes every array element the properties can reach: 42 activity triples, 56 budget and
    ''' revised-budget elements when the layout has them, and 15 purged-balance triples when
    ''' present. The loop bounds match the ranges the properties pass to ValidateSubscriptIndex.
    ''' </summary>
    Public Function ClearRecord() As Short                 ' Clear Chart of Account Record Values
        Dim Pindx As Short

        Call Globals.ClearRecord(ChartPBNumber)
        For Pindx = 0 To 41
            ' Example for version 19 and Pindx 1: the net value lies at 70 + 40 + 3*1*20 = 170.
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityNetOfs + (3 * Pindx * COAActivityMultOfs), 0)
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityCreditOfs + (3 * Pindx * COAActivityMultOfs), 0)
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityDebitOfs + (3 * Pindx * COAActivityMultOfs), 0)
        Next Pindx

        For Pindx = 0 To 55
            ' Budget elements step by one stride per index rather than three, since each period
            ' holds a single value.
            If COABudgetOfs >= 0 Then Call Globals.PutField_Dbl(ChartPBNumber, COABudgetOfs + Pindx * COAActivityMultOfs, 0)
            If COARevisedBudgetOfs >= 0 Then Call Globals.PutField_Dbl(ChartPBNumber, COARevisedBudgetOfs + Pindx * COAActivityMultOfs, 0)
        Next Pindx

        ' Layouts that lack purged balances leave this offset at -1, so the loop is skipped
        ' entirely.
        If COAPurgedBalanceOfs >= 0 Then
            For Pindx = 0 To 14
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityCreditOfs + (3 * Pindx * COAActivityMultOfs), 0)
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityDebitOfs + (3 * Pindx * COAActivityMultOfs), 0)
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityNetOfs + (3 * Pindx * COAActivityMultOfs), 0)
            Next Pindx
        End If
    End Function

    Public Property AccountDescription() As String        ' Account Full Description
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COADescrOfs, 31))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COADescrOfs, value, 31)
        End Set
    End Property

    Public Property AccountID() As String                 ' Account ID.
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COAAcctIDOfs, 16))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COAAcctIDOfs, value, 16)
        End Set
    End Property

    Public Property AccountType() As Short                 ' Account Type.
        Get
            Return (Globals.GetField_I1(ChartPBNumber, COAAcctTypeOfs))
        End Get
        Set(ByVal value As Short)
            Call Globals.PutField_I1(ChartPBNumber, COAAcctTypeOfs, value)
        End Set
    End Property

    ''' <summary>
    ''' Maps the code passed in, not the record's AccountType field, to a string from StringLookup.
    ''' Negative codes and codes absent from the list, such as 3 or 7, give an empty string.
    ''' </summary>
    Public ReadOnly Property AccountTypeDescription(ByVal AccountType As Short) As String
        Get
            Dim lReturnValue As Short : lReturnValue = AccountType
            If lReturnValue < 0 Then Return (String.Empty)
            If lReturnValue = 0 Then Return (StringLookup.GetString(676591983))
            If lReturnValue = 1 Then Return (StringLookup.GetString(676591898))
            If lReturnValue = 2 Then Return (StringLookup.GetString(676591876))
            If lReturnValue = 4 Then Return (StringLookup.GetString(676591924))
            If lReturnValue = 5 Then Return (StringLookup.GetString(676592095))
            If lReturnValue = 6 Then Return (StringLookup.GetString(676592066))
            If lReturnValue = 8 Then Return (StringLookup.GetString(676592097))
            If lReturnValue = 10 Then Return (StringLookup.GetString(676592020))
            If lReturnValue = 12 Then Return (StringLookup.GetString(676592059))
            If lReturnValue = 14 Then Return (StringLookup.GetString(676592219))
            If lReturnValue = 16 Then Return (StringLookup.GetString(676592199))
            If lReturnValue = 18 Then Return (StringLookup.GetString(676592226))
            If lReturnValue = 19 Then Return (StringLookup.GetString(676592129))
            If lReturnValue = 21 Then Return (StringLookup.GetString(676592170))
            If lReturnValue = 23 Then Return (StringLookup.GetString(676592167))
            If lReturnValue = 24 Then Return (StringLookup.GetString(676592331))
            Return (String.Empty)
        End Get
    End Property

    ''' <summary>
    ''' Activity returns the Net member of the period's triple, while Debit and Credit read the
    ''' other two members. Index first goes through ValidateSubscriptIndex with bounds 0 to 41.
    ''' </summary>
    Public Property Activity(ByVal Index As Short) As Double ' Amount
        Get
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            ' For version 19 the 42 triples take 42*60 = 2520 bytes starting at offset 70, ending
            ' at 2590 where TaxCode begins.
            Return (Globals.GetField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityNetOfs + (3 * pindx * COAActivityMultOfs)))
        End Get
        Set(ByVal value As Double)
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityNetOfs + (3 * pindx * COAActivityMultOfs), value)
        End Set
    End Property

    ''' <summary>
    ''' Only the version 11–13 layouts and the pre-11 layout give COABudgetOfs a real offset; from
    ''' version 14 it is -1, so reads return 0 and writes are dropped.
    ''' </summary>
    Public Property Budget(ByVal Index As Short) As Double ' Budget
        Get
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 55, Index)
            ' Version 13 check: 56 elements of 12 bytes starting at 1582 end at 2254, where
            ' TaxCode starts.
            If COABudgetOfs >= 0 Then
                Return (Globals.GetField_Dbl(ChartPBNumber, COABudgetOfs + (pindx * COAActivityMultOfs)))
            Else
                Return (0)
            End If
        End Get
        Set(ByVal value As Double)
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 55, Index)
            If COABudgetOfs >= 0 Then
                Call Globals.PutField_Dbl(ChartPBNumber, COABudgetOfs + (pindx * COAActivityMultOfs), value)
            End If
        End Set
    End Property

    Public Property Credit(ByVal Index As Short) As Double ' Amount
        Get
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            Return (Globals.GetField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityCreditOfs + (3 * pindx * COAActivityMultOfs)))
        End Get
        Set(ByVal value As Double)
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityCreditOfs + (3 * pindx * COAActivityMultOfs), value)
        End Set
    End Property

    Public Property Debit(ByVal Index As Short) As Double ' Amount
        Get
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            Return (Globals.GetField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityDebitOfs + (3 * pindx * COAActivityMultOfs)))
        End Get
        Set(ByVal value As Double)
            Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 41, Index)
            Call Globals.PutField_Dbl(ChartPBNumber, COAActivityOfs + COAActivityDebitOfs + (3 * pindx * COAActivityMultOfs), value)
        End Set
    End Property

    Public Property eCheckID() As Short ' Store the eCheck ID
        Get
            Return (Globals.GetField_I1(ChartPBNumber, COAeChEksAcctIDOfs))
        End Get
        Set(ByVal value As Short)
            Call Globals.PutField_I1(ChartPBNumber, COAeChEksAcctIDOfs, value)
        End Set
    End Property

    Public Property GL1099Index() As Short ' Store the Index for GL1099
        Get
            Return (Globals.GetField_I1(ChartPBNumber, COA1099BoxIndexExpOfs))
        End Get
        Set(ByVal value As Short)
            Call Globals.PutField_I1(ChartPBNumber, COA1099BoxIndexExpOfs, value)
        End Set
    End Property

    ''' <summary>
    ''' Maps the index passed in, not the stored GL1099Index, to a string from StringLookup; codes 0
    ''' to 13 are listed, and any other value gives an empty string.
    ''' </summary>
    Public ReadOnly Property GL1099Description(ByVal GL1099Index As Short) As String
        Get
            Dim lReturnValue As Short : lReturnValue = GL1099Index
            If lReturnValue < 0 Then Return (String.Empty)
            If lReturnValue = 0 Then Return (StringLookup.GetString(676592378))
            If lReturnValue = 1 Then Return (StringLookup.GetString(676592355))
            If lReturnValue = 2 Then Return (StringLookup.GetString(676592266))
            If lReturnValue = 3 Then Return (StringLookup.GetString(676592304))
            If lReturnValue = 4 Then Return (StringLookup.GetString(676592299))
            If lReturnValue = 5 Then Return (StringLookup.GetString(676592466))
            If lReturnValue = 6 Then Return (StringLookup.GetString(676592505))
            If lReturnValue = 7 Then Return (StringLookup.GetString(676592480))
            If lReturnValue = 8 Then Return (StringLookup.GetString(676592407))
            If lReturnValue = 9 Then Return (StringLookup.GetString(676592446))
            If lReturnValue = 10 Then Return (StringLookup.GetString(676592421))
            If lReturnValue = 11 Then Return (StringLookup.GetString(676592588))
            If lReturnValue = 12 Then Return (StringLookup.GetString(676592628))
            If lReturnValue = 13 Then Return (StringLookup.GetString(676592540))
            Return (String.Empty)
        End Get
    End Property

    Public Property GUID() As String
        Get
            Return (Globals.GetField_GUID(ChartPBNumber, COAGUIDOfs))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_GUID(ChartPBNumber, COAGUIDOfs, value)
        End Set
    End Property

    ''' <summary>
    ''' One flag per journal, 0 to 14, at consecutive offsets from COAHasPurgedTransactionsOfs;
    ''' versions 16 to 18 hold them at 1673 to 1687, just before the balances at 1688.
    ''' </summary>
    Public Property HasPurgedTrx(ByVal JournalID As Short) As Boolean
        Get
            If COAHasPurgedTransactionsOfs >= 0 Then
                ' The journal index is validated only when the layout has the field; otherwise the
                ' default is returned without any check.
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Return (Globals.GetField_Bool(ChartPBNumber, COAHasPurgedTransactionsOfs + pindx))
            Else
                Return (False)
            End If
        End Get
        Set(ByVal value As Boolean)
            If COAHasPurgedTransactionsOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Call Globals.PutField_Bool(ChartPBNumber, COAHasPurgedTransactionsOfs + pindx, value)
            End If
        End Set
    End Property

    Public Property Inactive() As Boolean ' Flag to know if the account is in-active.
        Get
            Return (Globals.GetField_Bool(ChartPBNumber, COAInactiveOfs))
        End Get
        Set(ByVal value As Boolean)
            Call Globals.PutField_Bool(ChartPBNumber, COAInactiveOfs, value)
        End Set
    End Property

    ''' <summary>
    ''' A 4-byte integer at offset 66 in layouts from version 11, ending where the activity triples
    ''' begin at 70.
    ''' </summary>
    Public Property Index() As Integer           ' Index on Account for I/C transactions
        Get
            Return (Globals.GetField_I4(ChartPBNumber, COAIndex1Ofs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChartPBNumber, COAIndex1Ofs, value)
        End Set
    End Property

    ''' <summary>
    ''' The width follows the version: 9 characters before version 26 and 21 from then on. That
    ''' growth of 12 is why later fields shift, e.g. NextEmailReceipt moves from 2647 + 9 = 2656 to
    ''' 2647 + 21 = 2668.
    ''' </summary>
    Public Property LastDepositTicket() As String  ' Last Deposit slip printed.
        Get
            If CurrentVersion < 26 Then
                Return (Globals.GetField_Str(ChartPBNumber, COALastDepositTicketOfs, 9))
            Else
                Return (Globals.GetField_Str(ChartPBNumber, COALastDepositTicketOfs, 21))
            End If
        End Get
        Set(ByVal value As String)
            If CurrentVersion < 26 Then
                Call Globals.PutField_Str(ChartPBNumber, COALastDepositTicketOfs, value, 9)
            Else
                Call Globals.PutField_Str(ChartPBNumber, COALastDepositTicketOfs, value, 21)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the layouts from version 14 on set this offset; earlier layouts use -1.
    ''' </summary>
    Public Property LastUpdateCounter() As Integer
        Get
            Return (Globals.GetField_I4(ChartPBNumber, COALastUpdateCounterOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChartPBNumber, COALastUpdateCounterOfs, value)
        End Set
    End Property

    Public Property NextEmailReceipt() As String
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COANextEmailReceiptNumOfs, 21))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COANextEmailReceiptNumOfs, value, 21)
        End Set
    End Property

    Public Property NextRef() As String
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COANextRefNumOfs, 21))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COANextRefNumOfs, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Purged balances reuse the activity sub-offsets and stride, giving each journal from 0 to 14
    ''' its own triple. For example, journal 2's credit in a version 26 file sits at 2708 + 20 +
    ''' 3*2*20 = 2848.
    ''' </summary>
    Public Property PurgedBalanceCredit(ByVal JournalID As Short) As Double
        Get
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Return (Globals.GetField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityCreditOfs + (3 * pindx * COAActivityMultOfs)))
            Else
                Return (0)
            End If
        End Get
        Set(ByVal value As Double)
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityCreditOfs + (3 * pindx * COAActivityMultOfs), value)
            End If
        End Set
    End Property

    Public Property PurgedBalanceDebit(ByVal JournalID As Short) As Double
        Get
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Return (Globals.GetField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityDebitOfs + (3 * pindx * COAActivityMultOfs)))
            Else
                Return (0)
            End If
        End Get
        Set(ByVal value As Double)
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityDebitOfs + (3 * pindx * COAActivityMultOfs), value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Net is the third member of the journal's triple, two strides after Debit.
    ''' </summary>
    Public Property PurgedBalanceNet(ByVal JournalID As Short) As Double
        Get
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Return (Globals.GetField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityNetOfs + (3 * pindx * COAActivityMultOfs)))
            Else
                Return (0)
            End If
        End Get
        Set(ByVal value As Double)
            If COAPurgedBalanceOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 14, JournalID)
                Call Globals.PutField_Dbl(ChartPBNumber, COAPurgedBalanceOfs + COAActivityNetOfs + (3 * pindx * COAActivityMultOfs), value)
            End If
        End Set
    End Property

    Public Property ReceiptNum() As String               ' Receipt used when doing a multi-debit entry.
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COAReceiptNumOfs, 21))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COAReceiptNumOfs, value, 21)
        End Set
    End Property

    ''' <summary>
    ''' Present only for versions 11 to 13; version 13 places its 56 values from 2320 to 2992, where
    ''' NextEmailReceipt begins.
    ''' </summary>
    Public Property Revised(ByVal Period As Short) As Double ' Revised Budget
        Get
            If COARevisedBudgetOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 55, Period)
                Return (Globals.GetField_Dbl(ChartPBNumber, COARevisedBudgetOfs + (pindx * COAActivityMultOfs)))
            Else
                Return (0)
            End If
        End Get
        Set(ByVal value As Double)
            If COARevisedBudgetOfs >= 0 Then
                Dim pindx As Short : pindx = Globals.ValidateSubscriptIndex(0, 55, Period)
                Call Globals.PutField_Dbl(ChartPBNumber, COARevisedBudgetOfs + (pindx * COAActivityMultOfs), value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A 12-character field that sits directly after the activity array in layouts from version 14
    ''' (2590 or 1582).
    ''' </summary>
    Public Property TaxCode() As String            ' Primary Tax Account
        Get
            Return (Globals.GetField_Str(ChartPBNumber, COA2TaxCodeOfs, 12))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChartPBNumber, COA2TaxCodeOfs, value, 12)
        End Set
    End Property

    '************************************************************************************************************
    ' Set Version Data sets up the Field Offsets according to the different versions of the WorkFile
    '************************************************************************************************************
    Private Sub SetVertVersionData()
        ' Ranges are tested from newest to oldest, so the first lower bound met wins; for example,
        ' version 14.5 falls through to the second branch.
        If CurrentVersion >= 19 Then
            ' This head is shared by all layouts from version 11: AcctID takes 16 bytes at 0, the
            ' type sits at 16, the 31-byte description runs from 18 to 49, Inactive sits at 49,
            ' and the 16-byte GUID runs from 50 to 66.
            COAAcctIDOfs = 0
            COAAcctTypeOfs = 16
            COADescrOfs = 18
            COAInactiveOfs = 49
            COAGUIDOfs = 50
            COAIndex1Ofs = 66
            COAeChEksAcctIDOfs = -1
            COAActivityOfs = 70
            COABudgetOfs = -1
            COA2TaxCodeOfs = 2590
            COANextRefNumOfs = 2603
            COA1099BoxIndexExpOfs = 2624
            COAReceiptNumOfs = 2626
            COALastDepositTicketOfs = 2647
            ' Versions 19 to 25 keep the 9-byte deposit ticket, while 26 and later widen it to 21,
            ' shifting the following four fields by 12.
            If CurrentVersion < 26 Then
                COANextEmailReceiptNumOfs = 2656
                COALastUpdateCounterOfs = 2677
                COAHasPurgedTransactionsOfs = 2681
                ' The 15 purge flags starting at 2681 end at 2696, where the balances start;
                ' likewise 2693 + 15 = 2708.
                COAPurgedBalanceOfs = 2696
            Else
                COANextEmailReceiptNumOfs = 2668
                COALastUpdateCounterOfs = 2689
                COAHasPurgedTransactionsOfs = 2693
                COAPurgedBalanceOfs = 2708
            End If
            COARevisedBudgetOfs = -1
            ' A stride of 20 gives each activity triple 60 bytes.
            COAActivityDebitOfs = 0
            COAActivityCreditOfs = 20
            COAActivityNetOfs = 40
            COAActivityMultOfs = 20
        ElseIf CurrentVersion >= 14 Then
            COAAcctIDOfs = 0
            COAAcctTypeOfs = 16
            COADescrOfs = 18
            COAInactiveOfs = 49
            COAGUIDOfs = 50
            COAIndex1Ofs = 66
            COAeChEksAcctIDOfs = -1
            COAActivityOfs = 70
            COABudgetOfs = -1
            COA2TaxCodeOfs = 1582
            COANextRefNumOfs = 1595
            COA1099BoxIndexExpOfs = 1616
            COAReceiptNumOfs = 1618
            COALastDepositTicketOfs = 1639
            COANextEmailReceiptNumOfs = 1648
            COARevisedBudgetOfs = -1
            COALastUpdateCounterOfs = 1669
            ' Versions from 14 up to but not including 16 have no purge fields.
            If CurrentVersion >= 16.0# Then
                COAHasPurgedTransactionsOfs = 1673
                COAPurgedBalanceOfs = 1688
            Else
                COAHasPurgedTransactionsOfs = -1
                COAPurgedBalanceOfs = -1
            End If
            ' A stride of 12 gives 36 bytes per triple, and 70 + 42*36 = 1582, where TaxCode
            ' starts.
            COAActivityDebitOfs = 0
            COAActivityCreditOfs = 12
            COAActivityNetOfs = 24
            COAActivityMultOfs = 12
        ElseIf CurrentVersion >= 13 Then
            COAAcctIDOfs = 0
            COAAcctTypeOfs = 16
            COADescrOfs = 18
            COAInactiveOfs = 49
            COAGUIDOfs = 50
            COAIndex1Ofs = 66
            COAeChEksAcctIDOfs = -1
            COAActivityOfs = 70
            ' Version 13 places the budget array directly after the activity array, at 70 + 42*36
            ' = 1582.
            COABudgetOfs = 1582
            COA2TaxCodeOfs = 2254
            COANextRefNumOfs = 2267
            COA1099BoxIndexExpOfs = 2288
            COAReceiptNumOfs = 2290
            COALastDepositTicketOfs = 2311
            COANextEmailReceiptNumOfs = 2992
            COARevisedBudgetOfs = 2320
            ' Layouts below version 14 have neither an update counter nor purge fields.
            COALastUpdateCounterOfs = -1
            COAHasPurgedTransactionsOfs = -1
            COAPurgedBalanceOfs = -1
            COAActivityDebitOfs = 0
            COAActivityCreditOfs = 12
            COAActivityNetOfs = 24
            COAActivityMultOfs = 12
        ElseIf CurrentVersion >= 11 Then
            COAAcctIDOfs = 0
            COAAcctTypeOfs = 16
            COADescrOfs = 18
            COAInactiveOfs = 49
            COAGUIDOfs = 50
            COAIndex1Ofs = 66
            COAeChEksAcctIDOfs = -1
            COAActivityOfs = 70
            ' With a stride of 8, the activity array ends at 70 + 42*24 = 1078, where the budget
            ' begins, and the budget ends at 1078 + 56*8 = 1526, where TaxCode starts.
            COABudgetOfs = 1078
            COA2TaxCodeOfs = 1526
            COANextRefNumOfs = 1539
            COA1099BoxIndexExpOfs = 1560
            COAReceiptNumOfs = 1562
            COALastDepositTicketOfs = 1583
            COANextEmailReceiptNumOfs = 2040
            COARevisedBudgetOfs = 1592
            COALastUpdateCounterOfs = -1
            COAHasPurgedTransactionsOfs = -1
            COAPurgedBalanceOfs = -1
            COAActivityDebitOfs = 0
            COAActivityCreditOfs = 8
            COAActivityNetOfs = 16
            COAActivityMultOfs = 8
        Else
            ' The pre-11 layout differs from the shared head: activity follows the description at
            ' 49, and Inactive moves to 1393. This is the only layout that gives the eCheck ID an
            ' offset.
            COAAcctIDOfs = 0
            COAAcctTypeOfs = 16
            COADescrOfs = 18
            COAInactiveOfs = 1393
            If CurrentVersion >= 10.0# Then
                ' A 9-byte deposit ticket at 1457 ends at 1466, where the version 10 GUID begins.
                COAGUIDOfs = 1466
            Else
                COAGUIDOfs = -1
            End If
            COAIndex1Ofs = 1428
            COAeChEksAcctIDOfs = 1432
            COAActivityOfs = 49
            COABudgetOfs = 1057
            COA2TaxCodeOfs = 1394
            COANextRefNumOfs = 1407
            ' Versions below 9 lack the 1099 index, receipt number and deposit ticket, so those
            ' offsets are -1.
            If CurrentVersion >= 9.0# Then
                COA1099BoxIndexExpOfs = 1434
                COAReceiptNumOfs = 1436
                COALastDepositTicketOfs = 1457
            Else
                COA1099BoxIndexExpOfs = -1
                COAReceiptNumOfs = -1
                COALastDepositTicketOfs = -1
            End If
            COANextEmailReceiptNumOfs = -1
            COARevisedBudgetOfs = -1
            COALastUpdateCounterOfs = -1
            COAHasPurgedTransactionsOfs = -1
            COAPurgedBalanceOfs = -1
            COAActivityDebitOfs = 0
            COAActivityCreditOfs = 8
            COAActivityNetOfs = 16
            COAActivityMultOfs = 8
        End If
    End Sub

End Class
