''' <summary>
''' One BOMHistory record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class BOMHistory
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _RecordNumber As Short
    Private _AssemblyRecordNo As Short
    Private _RevisionNumber As Short
    Private _EffectiveDate As Short
    Private _GUID As Short
    Private _LastUpdateCounter As Short
    Private _RevisionNote As Short
    Private _NoComponents As Short
    Private _Block As Short
    Private _BlockWidth As Short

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
        _EffectiveDate = _RevisionNumber + 4S
        _GUID = _EffectiveDate + 4S
        _LastUpdateCounter = _GUID + 16S
        _RevisionNote = _LastUpdateCounter + 4S
        _NoComponents = _RevisionNote + 256S
        ' Entries of ComponentRecordNumber, ComponentQtyRequired repeat to the end of the record.
        _Block = _NoComponents + 4S
        _BlockWidth = 4S + moneyWidth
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

    Public ReadOnly Property EffectiveDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _EffectiveDate)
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

    Public ReadOnly Property RevisionNote() As String
        Get
            Return Globals.ReadString(pbNumber, _RevisionNote, 256)
        End Get
    End Property

    Public ReadOnly Property NoComponents() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NoComponents)
        End Get
    End Property

    Public ReadOnly Property ComponentRecordNumber(ByVal Index As Short) As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Block + (Index - 1S) * _BlockWidth)
        End Get
    End Property

    Public ReadOnly Property ComponentQtyRequired(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Block + (Index - 1S) * _BlockWidth + 4S)
        End Get
    End Property
End Class
