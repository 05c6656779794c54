''' <summary>
''' One Addresses record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets. The
''' fields follow one another in the order of SetFieldOffsets, the fields that AddressSync
''' looks records up by first.
''' </summary>
Public Class Addresses
    Private pbNumber As Short
    Private _AddressRecordNumber As Short
    Private _CustomerRecordNumber As Short
    Private _VendorRecordNumber As Short
    Private _AddressTypeNumber As Short
    Private _AddressTypeDesc As Short
    Private _Name As Short
    Private _AddressLine1 As Short
    Private _AddressLine2 As Short
    Private _City As Short
    Private _State As Short
    Private _ZIP As Short
    Private _Country As Short
    Private _GUID As Short
    Private _TaxCode As Short
    Private _LastUpdateCounter As Short

    ''' <summary>
    ''' Must run before any property is used. A negative slot returns False with every offset 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then Return False
        SetFieldOffsets()
        Return True
    End Function

    Private Sub SetFieldOffsets()
        _AddressRecordNumber = 0
        _CustomerRecordNumber = _AddressRecordNumber + 4S
        _VendorRecordNumber = _CustomerRecordNumber + 4S
        _AddressTypeNumber = _VendorRecordNumber + 4S
        _AddressTypeDesc = _AddressTypeNumber + 4S
        _Name = _AddressTypeDesc + 31S
        _AddressLine1 = _Name + 40S
        _AddressLine2 = _AddressLine1 + 31S
        _City = _AddressLine2 + 31S
        _State = _City + 21S
        _ZIP = _State + 3S
        _Country = _ZIP + 13S
        _GUID = _Country + 16S
        _TaxCode = _GUID + 16S
        _LastUpdateCounter = _TaxCode + 9S
    End Sub

    Public ReadOnly Property AddressRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AddressRecordNumber)
        End Get
    End Property

    Public ReadOnly Property CustomerRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CustomerRecordNumber)
        End Get
    End Property

    Public ReadOnly Property VendorRecordNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _VendorRecordNumber)
        End Get
    End Property

    Public ReadOnly Property AddressTypeNumber() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AddressTypeNumber)
        End Get
    End Property

    Public ReadOnly Property AddressTypeDesc() As String
        Get
            Return Globals.ReadString(pbNumber, _AddressTypeDesc, 31)
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return Globals.ReadString(pbNumber, _Name, 40)
        End Get
    End Property

    Public ReadOnly Property AddressLine1() As String
        Get
            Return Globals.ReadString(pbNumber, _AddressLine1, 31)
        End Get
    End Property

    Public ReadOnly Property AddressLine2() As String
        Get
            Return Globals.ReadString(pbNumber, _AddressLine2, 31)
        End Get
    End Property

    Public ReadOnly Property City() As String
        Get
            Return Globals.ReadString(pbNumber, _City, 21)
        End Get
    End Property

    Public ReadOnly Property State() As String
        Get
            Return Globals.ReadString(pbNumber, _State, 3)
        End Get
    End Property

    Public ReadOnly Property ZIP() As String
        Get
            Return Globals.ReadString(pbNumber, _ZIP, 13)
        End Get
    End Property

    Public ReadOnly Property Country() As String
        Get
            Return Globals.ReadString(pbNumber, _Country, 16)
        End Get
    End Property

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property TaxCode() As String
        Get
            Return Globals.ReadString(pbNumber, _TaxCode, 9)
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property
End Class
