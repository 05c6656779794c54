''' <summary>
''' One EmployeePayInfo record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that EmployeeMirror
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class EmployeePayInfo
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _EmployeeRecordNumber As Short
    Private _RateNumber As Short
    Private _UseDefault As Short
    Private _AccountRecordNumber As Short
    Private _PayRate As Short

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
        _EmployeeRecordNumber = 0
        _RateNumber = _EmployeeRecordNumber + 4S
        _UseDefault = _RateNumber + 4S
        _AccountRecordNumber = _UseDefault + 1S
        _PayRate = _AccountRecordNumber + 4S
    End Sub

    Public ReadOnly Property EmployeeRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _EmployeeRecordNumber)
        End Get
    End Property

    Public ReadOnly Property RateNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _RateNumber)
        End Get
    End Property

    Public ReadOnly Property UseDefault() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _UseDefault)
        End Get
    End Property

    Public ReadOnly Property AccountRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AccountRecordNumber)
        End Get
    End Property

    Public ReadOnly Property PayRate() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PayRate)
        End Get
    End Property
End Class
