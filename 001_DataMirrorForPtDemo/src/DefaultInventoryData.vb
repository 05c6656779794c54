''' <summary>
''' Maps the fixed fields of one default inventory record inside a Btrieve slot's buffer to COM
''' properties: flags, 2- and 4-byte numbers, strings and a five-entry table of custom field labels.
''' Initialize reads the slot's release number and has VerifySetup set one byte offset per field for
''' that release, so Initialize has to run before any property is used. Each property then passes
''' its offset straight to a PvGet or PvPut helper on the slot, so reads and writes go to the buffer
''' the slot holds and not to a copy. For releases below 13 most offsets are -1 and no property
''' checks for that before calling the helper.
''' </summary>
<ComClass("F6CE580E-1BCF-4330-9CCC-6B71D4BAFEC8", "5E8611EF-9BCF-4ce1-ACAE-B6A336BE5035", "5920DC25-5A22-4e3a-B6F2-ECCD7B7FBE36")> _
Public Class DefaultInventoryData

#Region "Member Variables"

    ''' <summary>
    ''' Slot number given to Initialize; the release lookup and every Pv call use it.
    ''' </summary>
    Private mintPbNo As Short
    '
    Private mdblRelease As Double
    Private mintDefInv As Short
    Private mintCGUID As Short
    Private mintLUpdate As Short
    Private mintCdefLoc As Short
    Private mintNextWTno As Short
    Private mintDefInvFnum As Short
    Private mintLastFnum As Short
    Private mintLastSfld As Short
    Private mintUdwnum As Short
    Private mintOutStkWarnSalInv As Short
    Private mintOutStkWarnSalOrder As Short
    Private mintBplCheckFnum As Short
    Private mintLastBfld As Short
    Private mintLastPfld As Short
    ''' <summary>
    ''' Start of five 18-byte custom field entries, each a 17-byte label followed by one enabled
    ''' flag byte.
    ''' </summary>
    Private mintLstFld As Short
    Private mintLFldOfs As Short
    ''' <summary>
    ''' Holds the offset of the 4-byte value behind DefaultClass.
    ''' </summary>
    Private mintSkuLen As Short

#End Region

#Region "Constructors"


    ''' <summary>
    ''' A negative slot returns False before any offset is set, so all fields stay at zero and every
    ''' property would then address the start of the buffer.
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

    'AllowDupUpcSkuVal
    Public Property AllowDupUpcSkuVal() As Boolean
        Get
            ' One flag per property; in release 21 the flags are at 7009 and 8080, 8081, 8108 to
            ' 8111, each taking one byte.
            AllowDupUpcSkuVal = PvGetBit(mintPbNo, mintLFldOfs)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintLFldOfs, Value)

        End Set
    End Property

    'AlwDupPtNoForVend
    Public Property AlwDupPtNoForVend() As Boolean
        Get
            AlwDupPtNoForVend = PvGetBit(mintPbNo, mintDefInvFnum)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintDefInvFnum, Value)

        End Set
    End Property

    'ATCrtPODropShip
    Public Property ATCrtPODropShip() As Boolean
        Get
            ATCrtPODropShip = PvGetBit(mintPbNo, mintCdefLoc)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintCdefLoc, Value)

        End Set
    End Property

    'ATCrtPONonDropShip
    Public Property ATCrtPONonDropShip() As Boolean
        Get
            ATCrtPONonDropShip = PvGetBit(mintPbNo, mintLastBfld)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintLastBfld, Value)

        End Set
    End Property

    'ATCrtPOWorkTickets
    Public Property ATCrtPOWorkTickets() As Boolean
        Get
            ATCrtPOWorkTickets = PvGetBit(mintPbNo, mintLastPfld)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintLastPfld, Value)

        End Set
    End Property

    'CustomFieldEnabled (8)
    Public Property CustomFieldEnabled(ByVal Index As Short) As Boolean
        Get

            Dim intUB As Short

            ' ArrayIndex is given the range 1 to 5, matching the five entries laid out from
            ' mintLstFld.
            intUB = ArrayIndex(1, 5, Index)

            ' The flag is the byte after the 17-byte label; for release 21 and entry 3 it is 6489
            ' + 2 * 18 + 17 = 6542.
            CustomFieldEnabled = PvGetBit(mintPbNo, mintLstFld + (intUB - 1) * 18 + 17)

        End Get
        Set(ByVal Value As Boolean)

            Dim intUB As Short

            intUB = ArrayIndex(1, 5, Index)

            Call PvPutBit(mintPbNo, mintLstFld + (intUB - 1) * 18 + 17, Value)

        End Set
    End Property

    'CustomFieldLabel (9)
    Public Property CustomFieldLabel(ByVal Index As Short) As String
        Get

            Dim intUB As Short

            intUB = ArrayIndex(1, 5, Index)

            ' The label is read from the start of the entry as a string of at most 17 bytes, so in
            ' release 21 entry 1 spans 6489 to 6505.
            CustomFieldLabel = PvGetZS(mintPbNo, mintLstFld + (intUB - 1) * 18, 17)

        End Get
        Set(ByVal Value As String)

            Dim intUB As Short

            intUB = ArrayIndex(1, 5, Index)

            Call PvPutZS(mintPbNo, mintLstFld + (intUB - 1) * 18, Value, 17)

        End Set
    End Property

    'DefaultClass
    Public Property DefaultClass() As Integer
        Get
            ' Release 13 and below give -1 here, so DefaultClass has no offset of its own in those
            ' releases.
            DefaultClass = PvGetInt4(mintPbNo, mintSkuLen)

        End Get
        Set(ByVal Value As Integer)
            Call PvPutInt4(mintPbNo, mintSkuLen, Value)

        End Set
    End Property

    'GLFreightAccountIndex
    Public Property GLFreightAccountIndex() As Integer
        Get
            GLFreightAccountIndex = PvGetInt4(mintPbNo, mintBplCheckFnum)

        End Get
        Set(ByVal Value As Integer)
            Call PvPutInt4(mintPbNo, mintBplCheckFnum, Value)

        End Set
    End Property

    'GUID
    Public Property GUID() As String
        Get
            ' In releases 14 and up the GUID starts at 2 and the counter at 18, leaving 16 bytes
            ' for it.
            GUID = PvGetUS(mintPbNo, mintCGUID)

        End Get
        Set(ByVal Value As String)
            Call PvPutUS(mintPbNo, mintCGUID, Value)

        End Set
    End Property

    'IncPOOnQtyAvail
    Public Property IncPOOnQtyAvail() As Boolean
        Get
            IncPOOnQtyAvail = PvGetBit(mintPbNo, mintLastFnum)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintLastFnum, Value)

        End Set
    End Property

    'IncWkTkOnQtyAvail
    Public Property IncWkTkOnQtyAvail() As Boolean
        Get
            IncWkTkOnQtyAvail = PvGetBit(mintPbNo, mintLastSfld)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintLastSfld, Value)

        End Set
    End Property

    'LastUpdateCounter
    Public Property LastUpdateCounter() As Integer
        Get
            LastUpdateCounter = PvGetInt4(mintPbNo, mintLUpdate)

        End Get
        Set(ByVal Value As Integer)
            Call PvPutInt4(mintPbNo, mintLUpdate, Value)

        End Set
    End Property

    'NextWorkTicketNo
    Public Property NextWorkTicketNo() As String
        Get
            ' 21 bytes: in release 21 the string starts at 8087 and the next field sits at 8108.
            NextWorkTicketNo = PvGetZS(mintPbNo, mintNextWTno, 21)

        End Get
        Set(ByVal Value As String)
            Call PvPutZS(mintPbNo, mintNextWTno, Value, 21)

        End Set
    End Property

    'NLabels
    Public ReadOnly Property NLabels() As Short
        Get

            Dim intCntr As Short

            ' NLabels starts at 0 as the property's implicit result and gains one per entry, so it
            ' ranges from 0 to 5.
            For intCntr = 1 To 5

                ' The bit read is at the entry's first byte, where the label begins, and not at
                ' the enabled flag 17 bytes later.
                If PvGetBit(mintPbNo, mintLstFld + (intCntr - 1) * 18) Then NLabels = NLabels + 1

            Next intCntr

        End Get
    End Property

    'OutStkWarnSalInv
    Public Property OutStkWarnSalInv() As Short
        Get
            ' 2-byte values; the two warning settings sit 2 bytes apart, then the UM flag follows,
            ' e.g. 8082, 8084 and 8086 in release 21.
            OutStkWarnSalInv = PvGetI2(mintPbNo, mintOutStkWarnSalInv)

        End Get
        Set(ByVal Value As Short)
            Call PvPutI2(mintPbNo, mintOutStkWarnSalInv, Value)

        End Set
    End Property

    'OutStkWarnSalOrder
    Public Property OutStkWarnSalOrder() As Short
        Get
            OutStkWarnSalOrder = PvGetI2(mintPbNo, mintOutStkWarnSalOrder)

        End Get
        Set(ByVal Value As Short)
            Call PvPutI2(mintPbNo, mintOutStkWarnSalOrder, Value)

        End Set
    End Property

    'UserDoesNotWantUM
    Public Property UserDoesNotWantUM() As Boolean
        Get
            UserDoesNotWantUM = PvGetBit(mintPbNo, mintUdwnum)

        End Get
        Set(ByVal Value As Boolean)
            Call PvPutBit(mintPbNo, mintUdwnum, Value)

        End Set
    End Property

#End Region

#Region "Methods"

    Private Sub VerifySetup()

        ' The tests run from the newest release down and compare doubles, so 20 uses the 19 layout
        ' and 13.5 uses the 13 layout.
        If mdblRelease >= 21 Then

            ' Release 21 layout; it is the 19 layout with every offset from mintLstFld on moved up
            ' by 255 bytes, e.g. 6234 + 255 = 6489.
            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 6489
            ' The freight account is a 4-byte value, so the next field starts 4 bytes later at
            ' 7009.
            mintBplCheckFnum = 7005
            mintLFldOfs = 7009
            mintLastFnum = 8080
            mintLastSfld = 8081
            mintOutStkWarnSalOrder = 8082
            mintOutStkWarnSalInv = 8084
            mintUdwnum = 8086
            mintNextWTno = 8087
            mintCdefLoc = 8108
            mintLastBfld = 8109
            mintLastPfld = 8110
            mintDefInvFnum = 8111
            mintSkuLen = 8112


        Else If mdblRelease >= 19 Then

            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 6234
            mintBplCheckFnum = 6750
            mintLFldOfs = 6754
            mintLastFnum = 7825
            mintLastSfld = 7826
            mintOutStkWarnSalOrder = 7827
            mintOutStkWarnSalInv = 7829
            mintUdwnum = 7831
            mintNextWTno = 7832
            mintCdefLoc = 7853
            mintLastBfld = 7854
            mintLastPfld = 7855
            mintDefInvFnum = 7856
            mintSkuLen = 7857

        Else If mdblRelease >= 18 Then

            ' Releases 16 to 18 place mintLFldOfs just before mintLastFnum, not 4 bytes after
            ' mintBplCheckFnum, and their offsets run higher than in release 19.
            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 10256
            mintBplCheckFnum = 10772
            mintLFldOfs = 11526
            mintLastFnum = 11527
            mintLastSfld = 11528
            mintOutStkWarnSalOrder = 11529
            mintOutStkWarnSalInv = 11531
            mintUdwnum = 11533
            mintNextWTno = 11534
            mintCdefLoc = 11555
            mintLastBfld = 11556
            mintLastPfld = 11557
            mintDefInvFnum = 11558
            mintSkuLen = 11559

        Else If mdblRelease >= 17 Then

            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 10343
            mintBplCheckFnum = 10859
            mintLFldOfs = 11613
            mintLastFnum = 11614
            mintLastSfld = 11615
            mintOutStkWarnSalOrder = 11616
            mintOutStkWarnSalInv = 11618
            mintUdwnum = 11620
            mintNextWTno = 11621
            mintCdefLoc = 11642
            mintLastBfld = 11643
            mintLastPfld = 11644
            mintDefInvFnum = 11645
            ' In releases 16 and 17 DefaultClass lies 1021 bytes past the last flag, while release
            ' 18 puts it on the next byte.
            mintSkuLen = 12666

        Else If mdblRelease >= 16 Then

            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 9323
            mintBplCheckFnum = 9839
            mintLFldOfs = 10593
            mintLastFnum = 10594
            mintLastSfld = 10595
            mintOutStkWarnSalOrder = 10596
            mintOutStkWarnSalInv = 10598
            mintUdwnum = 10600
            mintNextWTno = 10601
            mintCdefLoc = 10622
            mintLastBfld = 10623
            mintLastPfld = 10624
            mintDefInvFnum = 10625
            mintSkuLen = 11646

        Else If mdblRelease >= 14 Then

            mintDefInv = 0
            mintCGUID = 2
            mintLUpdate = 18
            mintLstFld = 7235
            mintBplCheckFnum = 7751
            mintLFldOfs = 8505
            mintLastFnum = 8506
            mintLastSfld = 8507
            mintOutStkWarnSalOrder = 8508
            mintOutStkWarnSalInv = 8510
            mintUdwnum = 8512
            mintNextWTno = 8513
            mintCdefLoc = 8534
            mintLastBfld = 8535
            mintLastPfld = 8536
            mintDefInvFnum = 8537
            ' Release 14 is the first with GUID and update counter, but it still has no
            ' DefaultClass.
            mintSkuLen = -1

        Else If mdblRelease >= 13 Then

            mintDefInv = 0
            ' Release 13 keeps the single-byte fields and strings but has no GUID or update
            ' counter.
            mintCGUID = -1
            mintLUpdate = -1
            mintLstFld = 7215
            mintBplCheckFnum = 7731
            mintLFldOfs = 8485
            mintLastFnum = 8486
            mintLastSfld = 8487
            mintOutStkWarnSalOrder = 8488
            mintOutStkWarnSalInv = 8490
            mintUdwnum = 8492
            mintNextWTno = 8493
            mintCdefLoc = 8514
            mintLastBfld = 8515
            mintLastPfld = 8516
            mintDefInvFnum = 8517
            mintSkuLen = -1

        Else If mdblRelease >= 12 Then

            ' Below release 13 only the custom field table at 2 and the freight account have
            ' offsets; the freight account moves by release, e.g. 518 for 12 and 462 for 11.
            mintDefInv = 0
            mintCGUID = -1
            mintLUpdate = -1
            mintLstFld = 2
            mintBplCheckFnum = 518
            mintLFldOfs = -1
            mintLastFnum = -1
            mintLastSfld = -1
            mintOutStkWarnSalOrder = -1
            mintOutStkWarnSalInv = -1
            mintUdwnum = -1
            mintNextWTno = -1
            mintCdefLoc = -1
            mintLastBfld = -1
            mintLastPfld = -1
            mintDefInvFnum = -1
            mintSkuLen = -1

        Else If mdblRelease >= 11 Then

            mintDefInv = 0
            mintCGUID = -1
            mintLUpdate = -1
            mintLstFld = 2
            mintBplCheckFnum = 462
            mintLFldOfs = -1
            mintLastFnum = -1
            mintLastSfld = -1
            mintOutStkWarnSalOrder = -1
            mintOutStkWarnSalInv = -1
            mintUdwnum = -1
            mintNextWTno = -1
            mintCdefLoc = -1
            mintLastBfld = -1
            mintLastPfld = -1
            mintDefInvFnum = -1
            mintSkuLen = -1

        Else If mdblRelease >= 10 Then

            mintDefInv = 0
            mintCGUID = -1
            mintLUpdate = -1
            mintLstFld = 2
            mintBplCheckFnum = 822
            mintLFldOfs = -1
            mintLastFnum = -1
            mintLastSfld = -1
            mintOutStkWarnSalOrder = -1
            mintOutStkWarnSalInv = -1
            mintUdwnum = -1
            mintNextWTno = -1
            mintCdefLoc = -1
            mintLastBfld = -1
            mintLastPfld = -1
            mintDefInvFnum = -1
            mintSkuLen = -1

        Else

            ' Releases below 10 put the freight account at 718, which is also below the 822 used
            ' by release 10.
            mintDefInv = 0
            mintCGUID = -1
            mintLUpdate = -1
            mintLstFld = 2
            mintBplCheckFnum = 718
            mintLFldOfs = -1
            mintLastFnum = -1
            mintLastSfld = -1
            mintOutStkWarnSalOrder = -1
            mintOutStkWarnSalInv = -1
            mintUdwnum = -1
            mintNextWTno = -1
            mintCdefLoc = -1
            mintLastBfld = -1
            mintLastPfld = -1
            mintDefInvFnum = -1
            mintSkuLen = -1

        End If

    End Sub

#End Region

End Class
