''' <summary>
''' One BOMItems record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class BOMItems
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _RecordNumber As Short
    Private _AssemblyRecordNo As Short
    Private _RevisionNumber As Short
    Private _ComponentNumber As Short
    Private _ComponentRecordNo As Short
    Private _EffectiveDate As Short
    Private _QtyRequired As Short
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
        _AssemblyRecordNo = _RecordNumber + 4S
        _RevisionNumber = _AssemblyRecordNo + 4S
        _ComponentNumber = _RevisionNumber + 4S
        _ComponentRecordNo = _ComponentNumber + 4S
        _EffectiveDate = _ComponentRecordNo + 4S
        _QtyRequired = _EffectiveDate + 4S
        _GUID = _QtyRequired + moneyWidth
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property RecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _RecordNumber)
        End Get
    End Property

    Public ReadOnly Property AssemblyRecordNo() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AssemblyRecordNo)
        End Get
    End Property

    Public ReadOnly Property RevisionNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _RevisionNumber)
        End Get
    End Property

    Public ReadOnly Property ComponentNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ComponentNumber)
        End Get
    End Property

    Public ReadOnly Property ComponentRecordNo() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ComponentRecordNo)
        End Get
    End Property

    Public ReadOnly Property EffectiveDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _EffectiveDate)
        End Get
    End Property

    Public ReadOnly Property QtyRequired() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _QtyRequired)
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
