' Maps a fixed block of 8, 10 or 12 repeated entries inside the record buffer of one Btrieve slot
' to indexed COM properties, each entry holding two 2-byte fields and three 4-byte fields.
' Initialize must run first: it reads the slot's release number and has VerifySetup pick the
' block's base offset, the byte offset of each field inside an entry, the entry stride and the
' entry count. Every indexed property then computes base + field offset + (position - 1) * stride
' and reads or writes that spot through the Pv helpers. All instances share the slot's buffer, so
' a property write changes the record the slot holds.
Imports System.Runtime.InteropServices

<ComClass("8A6DF309-3747-4b71-8027-F348B53C0C85", "F9CA4E2A-3FB4-4915-89C1-DAE6CF8FE592", "976B3918-A56F-4eba-8452-8A028B17B118")> _
Public Class DefaultGLAccounts

#Region "Member Variables"

    ''' <summary>
    ''' Slot number given to Initialize; every Pv call and the BtrieveSlots lookup address this
    ''' slot's buffer.
    ''' </summary>
    Private mintPbNo As Short
    '
    Private mdblRelease As Double
    ''' <summary>
    ''' Byte offset where the first entry starts; 302 for every release below 13.
    ''' </summary>
    Private mintTDefGl As Short
    Private mintPOLastFld As Short
    Private mintRelNum As Short
    Private mintRelLfld As Short
    Private mintFirstOfs As Short
    Private mintLFldOfs As Short
    Private mintSkipLbl As Short
    ''' <summary>
    ''' Stride between entries, so the entry at position n starts at mintTDefGl + (n - 1) *
    ''' mintSkuLen.
    ''' </summary>
    Private mintSkuLen As Short
    ''' <summary>
    ''' Upper bound handed to ArrayIndex by every indexed property; it uses the same thresholds as
    ''' MaxIndex.
    ''' </summary>
    Private mintMaxK As Short

#End Region

#Region "Constructors"


    ''' <summary>
    ''' Any negative slot returns False and leaves every offset at zero, so properties called
    ''' afterwards would all hit the start of the buffer with a zero stride.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean

        mintPbNo = pbNumber
        '
        If mintPbNo < 0 Then
            Return False
        End If
        '
        mdblRelease = BtrieveSlots(mintPbNo).Version
        '
        Call VerifySetup()
        '
        Initialize = True
        '
    End Function

    ''' <summary>
    ''' Returns 0 whatever PvClear does.
    ''' </summary>
    Public Function ClearRecord() As Short

        Call PvClear(mintPbNo)
        '
        ClearRecord = 0
        '
    End Function

#End Region

#Region "Properties"

    'Costing (3)
    Public Property Costing(ByVal Index As Short) As Short
        Get

            Dim intUB As Short

            ' ArrayIndex works on positions 1 to mintMaxK and the minus one turns the result into
            ' a zero-based entry count; for release 12 and position 3 the offset becomes 302 + 14
            ' + 2 * 18 = 352.
            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Costing = PvGetI2(mintPbNo, mintTDefGl + mintLFldOfs + intUB * mintSkuLen)

        End Get
        Set(ByVal Value As Short)

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Call PvPutI2(mintPbNo, mintTDefGl + mintLFldOfs + intUB * mintSkuLen, Value)

        End Set
    End Property

    'GLCostOfSalesIndex (4)
    Public Property GLCostOfSalesIndex(ByVal Index As Short) As Integer
        Get

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            ' In releases 11 and up the three 4-byte fields sit at 2, 6 and 10 within an entry,
            ' between the 2-byte fields at 0 and 14.
            GLCostOfSalesIndex = PvGetInt4(mintPbNo, mintTDefGl + mintFirstOfs + intUB * mintSkuLen)

        End Get
        Set(ByVal Value As Integer)

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Call PvPutInt4(mintPbNo, mintTDefGl + mintFirstOfs + intUB * mintSkuLen, Value)

        End Set
    End Property

    'GLInventoryWageIndex (5)
    Public Property GLInventoryWageIndex(ByVal Index As Short) As Integer
        Get

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            GLInventoryWageIndex = PvGetInt4(mintPbNo, mintTDefGl + mintRelLfld + intUB * mintSkuLen)

        End Get
        Set(ByVal Value As Integer)

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Call PvPutInt4(mintPbNo, mintTDefGl + mintRelLfld + intUB * mintSkuLen, Value)

        End Set
    End Property

    'GLSalesIndex (6)
    Public Property GLSalesIndex(ByVal Index As Short) As Integer
        Get

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            GLSalesIndex = PvGetInt4(mintPbNo, mintTDefGl + mintRelNum + intUB * mintSkuLen)

        End Get
        Set(ByVal Value As Integer)

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Call PvPutInt4(mintPbNo, mintTDefGl + mintRelNum + intUB * mintSkuLen, Value)

        End Set
    End Property

    'ItemClassIndex (7)
    Public Property ItemClassIndex(ByVal Index As Short) As Short
        Get

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            ItemClassIndex = PvGetI2(mintPbNo, mintTDefGl + mintPOLastFld + intUB * mintSkuLen)

        End Get
        Set(ByVal Value As Short)

            Dim intUB As Short

            intUB = ArrayIndex(1, mintMaxK, Index) - 1

            Call PvPutI2(mintPbNo, mintTDefGl + mintPOLastFld + intUB * mintSkuLen, Value)

        End Set
    End Property

    Public ReadOnly Property MaxIndex As Short
        Get

            ' Releases are compared as doubles, so 9.5 gives 8 and 11.9 gives 10.
            If mdblRelease < 10 Then MaxIndex = 8 Else If mdblRelease < 12 Then MaxIndex = 10 Else MaxIndex = 12

        End Get
    End Property

#End Region

#Region "Methods"

    Private Sub VerifySetup()

        ' The tests run from the newest release down, so a release gets the first branch whose
        ' threshold it meets; 20 takes the 19 branch and gets 6534.
        If mdblRelease >= 21 Then

            mintTDefGl = 6789

        Else If mdblRelease >= 19 Then

            mintTDefGl = 6534

        Else If mdblRelease >= 18 Then

            mintTDefGl = 10556

        Else If mdblRelease >= 17 Then

            mintTDefGl = 10643

        Else If mdblRelease >= 16 Then

            mintTDefGl = 9623

        Else If mdblRelease >= 14 Then

            mintTDefGl = 7535

        Else If mdblRelease >= 13 Then

            mintTDefGl = 7515

        Else If mdblRelease >= 12 Then

            mintTDefGl = 302

        Else If mdblRelease >= 11 Then

            mintTDefGl = 302

        Else If mdblRelease >= 10 Then

            mintTDefGl = 302

        Else

            mintTDefGl = 302

        End If

        '*******************************************************************************************************************
        'IMS Screens use the value of the plast field from the default record,
        'these values are hardcoded here to properly maintain fields.
        'This will need to be changed if the layout of the default record is modified.
        '*******************************************************************************************************************
        If mdblRelease >= 12 Then

            ' Release 12 and up: entries are 18 bytes long, one byte more than the last field
            ' needs, since Costing is 2 bytes at 14.
            mintPOLastFld = 0
            mintRelNum = 2
            mintRelLfld = 6
            mintFirstOfs = 10
            mintLFldOfs = 14
            mintSkipLbl = 16
            mintSkuLen = 18

        Else If mdblRelease >= 11 Then

            ' Release 11 packs the same five fields into 16 bytes with no room after Costing.
            mintPOLastFld = 0
            mintRelNum = 2
            mintRelLfld = 6
            mintFirstOfs = 10
            mintLFldOfs = 14
            mintSkipLbl = -1
            mintSkuLen = 16

        Else

            mintPOLastFld = 0
            ' Below release 11 only ItemClassIndex at 0 and Costing at 50 have offsets inside the
            ' 52-byte entry; the other three fields get -10000.
            mintRelNum = -10000
            mintRelLfld = -10000
            mintFirstOfs = -10000
            mintLFldOfs = 50
            mintSkipLbl = -1
            mintSkuLen = 52

        End If

        ' Must agree with the thresholds in MaxIndex, since callers can bound their loops by
        ' MaxIndex while ArrayIndex is bounded by mintMaxK.
        If mdblRelease < 10 Then

            mintMaxK = 8

        Else If mdblRelease < 12 Then

            mintMaxK = 10

        Else

            mintMaxK = 12

        End If

    End Sub

#End Region

End Class
