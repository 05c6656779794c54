''' <summary>
''' One ChangeOrder record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that ChangeOrderSynchronizer
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class ChangeOrder
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _RecordNumber As Short
    Private _JobRecordNumber As Short
    Private _ChangeOrderID As Short
    Private _RequestDate As Short
    Private _ChangeInSchedule As Short
    Private _ProjectedEndDate As Short
    Private _ChangeNote As Short
    Private _ChangeDescription As Short
    Private _ChangeToEstExpenses As Short
    Private _ChangeToEstRevenues As Short
    Private _Approved As Short
    Private _ApprovalDate As Short
    Private _ApprovedBy As Short
    Private _AppliedToJob As Short
    Private _AppliedDateTime As Short
    Private _AppliedToTrx As Short
    Private _IsInactive As Short
    Private _GUID As Short
    Private _LastUpdateCounter As Short

    ''' <summary>
    ''' Must run before any property is used. A negative slot returns False with every offset 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then Return False
        version = BtrieveSlots(Me.pbNumber).Version
        SetFieldOffsets()
        Return True
    End Function

    Private Sub SetFieldOffsets()
        If version >= 19 Then
            moneyWidth = 20
        ElseIf version >= 13 Then
            moneyWidth = 12
        Else
            moneyWidth = 8
        End If
        _RecordNumber = 0
        _JobRecordNumber = _RecordNumber + 4S
        _ChangeOrderID = _JobRecordNumber + 4S
        _RequestDate = _ChangeOrderID + 21S
        _ChangeInSchedule = _RequestDate + 4S
        _ProjectedEndDate = _ChangeInSchedule + 1S
        _ChangeNote = _ProjectedEndDate + 4S
        _ChangeDescription = _ChangeNote + 256S
        _ChangeToEstExpenses = _ChangeDescription + 31S
        _ChangeToEstRevenues = _ChangeToEstExpenses + moneyWidth
        _Approved = _ChangeToEstRevenues + moneyWidth
        _ApprovalDate = _Approved + 1S
        _ApprovedBy = _ApprovalDate + 4S
        _AppliedToJob = _ApprovedBy + 31S
        _AppliedDateTime = _AppliedToJob + 1S
        _AppliedToTrx = _AppliedDateTime + 8S
        _IsInactive = _AppliedToTrx + 1S
        _GUID = _IsInactive + 1S
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property RecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _RecordNumber)
        End Get
    End Property

    Public ReadOnly Property JobRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _JobRecordNumber)
        End Get
    End Property

    Public ReadOnly Property ChangeOrderID() As String
        Get
            Return Globals.ReadString(pbNumber, _ChangeOrderID, 21)
        End Get
    End Property

    Public ReadOnly Property RequestDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _RequestDate)
        End Get
    End Property

    Public ReadOnly Property ChangeInSchedule() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ChangeInSchedule)
        End Get
    End Property

    Public ReadOnly Property ProjectedEndDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ProjectedEndDate)
        End Get
    End Property

    Public ReadOnly Property ChangeNote() As String
        Get
            Return Globals.ReadString(pbNumber, _ChangeNote, 256)
        End Get
    End Property

    Public ReadOnly Property ChangeDescription() As String
        Get
            Return Globals.ReadString(pbNumber, _ChangeDescription, 31)
        End Get
    End Property

    Public ReadOnly Property ChangeToEstExpenses() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _ChangeToEstExpenses)
        End Get
    End Property

    Public ReadOnly Property ChangeToEstRevenues() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _ChangeToEstRevenues)
        End Get
    End Property

    Public ReadOnly Property Approved() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Approved)
        End Get
    End Property

    Public ReadOnly Property ApprovalDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ApprovalDate)
        End Get
    End Property

    Public ReadOnly Property ApprovedBy() As String
        Get
            Return Globals.ReadString(pbNumber, _ApprovedBy, 31)
        End Get
    End Property

    Public ReadOnly Property AppliedToJob() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _AppliedToJob)
        End Get
    End Property

    Public ReadOnly Property AppliedDateTime() As String
        Get
            Return FileNumberToTimestamp(Globals.GetLongField(pbNumber, _AppliedDateTime))
        End Get
    End Property

    Public ReadOnly Property AppliedToTrx() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _AppliedToTrx)
        End Get
    End Property

    Public ReadOnly Property IsInactive() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _IsInactive)
        End Get
    End Property

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property
End Class
