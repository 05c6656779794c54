''' <summary>
''' One InventoryCost record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that InventoryCostSync
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class InventoryCost
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _Index As Short
    Private _EntryDate As Short
    Private _Code As Short
    Private _Number As Short
    Private _RecordCode As Short
    Private _RecordType As Short
    Private _MajorType As Short
    Private _BeginningBalanceFlag As Short
    Private _SaleFlag As Short
    Private _HasAvailableItem As Short
    Private _Quantity1 As Short
    Private _Cost1 As Short
    Private _Quantity2 As Short
    Private _Cost2 As Short
    Private _QuantitySold As Short
    Private _InventoryAccountIndex As Short
    Private _SalesAccountindex As Short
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
        _Index = 0
        _EntryDate = _Index + 4S
        _Code = _EntryDate + 4S
        _Number = _Code + 1S
        _RecordCode = _Number + 4S
        _RecordType = _RecordCode + 2S
        _MajorType = _RecordType + 2S
        _BeginningBalanceFlag = _MajorType + 4S
        _SaleFlag = _BeginningBalanceFlag + 1S
        _HasAvailableItem = _SaleFlag + 1S
        _Quantity1 = _HasAvailableItem + 1S
        _Cost1 = _Quantity1 + moneyWidth
        _Quantity2 = _Cost1 + moneyWidth
        _Cost2 = _Quantity2 + moneyWidth
        _QuantitySold = _Cost2 + moneyWidth
        _InventoryAccountIndex = _QuantitySold + moneyWidth
        _SalesAccountindex = _InventoryAccountIndex + 4S
        _GUID = _SalesAccountindex + 4S
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property Index() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Index)
        End Get
    End Property

    Public ReadOnly Property EntryDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _EntryDate)
        End Get
    End Property

    Public ReadOnly Property Code() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _Code)
        End Get
    End Property

    Public ReadOnly Property Number() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Number)
        End Get
    End Property

    Public ReadOnly Property RecordCode() As Short
        Get
            Return Globals.ReadShort(pbNumber, _RecordCode)
        End Get
    End Property

    Public ReadOnly Property RecordType() As Short
        Get
            Return Globals.ReadShort(pbNumber, _RecordType)
        End Get
    End Property

    Public ReadOnly Property MajorType() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _MajorType)
        End Get
    End Property

    Public ReadOnly Property BeginningBalanceFlag() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _BeginningBalanceFlag)
        End Get
    End Property

    Public ReadOnly Property SaleFlag() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _SaleFlag)
        End Get
    End Property

    Public ReadOnly Property HasAvailableItem() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _HasAvailableItem)
        End Get
    End Property

    Public ReadOnly Property Quantity1() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Quantity1)
        End Get
    End Property

    Public ReadOnly Property Cost1() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Cost1)
        End Get
    End Property

    Public ReadOnly Property Quantity2() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Quantity2)
        End Get
    End Property

    Public ReadOnly Property Cost2() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Cost2)
        End Get
    End Property

    Public ReadOnly Property QuantitySold() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _QuantitySold)
        End Get
    End Property

    Public ReadOnly Property InventoryAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _InventoryAccountIndex)
        End Get
    End Property

    Public ReadOnly Property SalesAccountindex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _SalesAccountindex)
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
