''' <summary>
''' One EmployeePayrollFields record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that EmployeeMirror
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class EmployeePayrollFields
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _EmployeeRecordNumber As Short
    Private _UseCustom As Short
    Private _AccountRecordNumber As Short
    Private _ContraAcctRecNumber As Short
    Private _Calculatable As Short
    Private _CalculationName As Short
    Private _DefaultAmount As Short
    Private _FieldsForGross As Short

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
        ' FieldNumber (4 bytes, at _EmployeeRecordNumber + 4S) is read by no caller.
        _UseCustom = (_EmployeeRecordNumber + 4S) + 4S
        _AccountRecordNumber = _UseCustom + 1S
        _ContraAcctRecNumber = _AccountRecordNumber + 4S
        _Calculatable = _ContraAcctRecNumber + 4S
        _CalculationName = _Calculatable + 1S
        _DefaultAmount = _CalculationName + 21S
        _FieldsForGross = _DefaultAmount + moneyWidth
    End Sub

    Public ReadOnly Property EmployeeRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _EmployeeRecordNumber)
        End Get
    End Property

    Public ReadOnly Property UseCustom() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _UseCustom)
        End Get
    End Property

    Public ReadOnly Property AccountRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AccountRecordNumber)
        End Get
    End Property

    Public ReadOnly Property ContraAcctRecNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ContraAcctRecNumber)
        End Get
    End Property

    Public ReadOnly Property Calculatable() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Calculatable)
        End Get
    End Property

    Public ReadOnly Property CalculationName() As String
        Get
            Return Globals.ReadString(pbNumber, _CalculationName, 21)
        End Get
    End Property

    Public ReadOnly Property DefaultAmount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _DefaultAmount)
        End Get
    End Property

    Public ReadOnly Property FieldsForGross(ByVal Index As Short) As Byte
        Get
            Return Globals.ReadByte(pbNumber, _FieldsForGross + (Index - 1S) * 1S)
        End Get
    End Property
End Class
