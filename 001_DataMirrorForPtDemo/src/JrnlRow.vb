''' <summary>
''' One JrnlRow record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that JournalMirror
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class JrnlRow
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _NRecord As Short
    Private _LineNo As Short
    Private _JournalID As Short
    Private _TrxDate As Short
    Private _TrxType As Short
    Private _AccountIndex As Short
    Private _Description As Short
    Private _Amount As Short
    Private _CustomerIndex As Short
    Private _VendorIndex As Short
    Private _EmployeeIndex As Short
    Private _ItemIndex As Short
    Private _JobIndex As Short
    Private _PhaseIndex As Short
    Private _CostIndex As Short
    Private _PayrollItemIndex As Short
    Private _Quantity As Short
    Private _UnitPrice As Short
    Private _Extension As Short
    Private _QuantityOrdered As Short
    Private _QuantityShipped As Short
    Private _AmountShipped As Short
    Private _StockingQuantity As Short
    Private _StockingQuantityOrdered As Short
    Private _StockingQuantityShipped As Short
    Private _StockingUnitPrice As Short
    Private _UMGUID As Short
    Private _TaxCode As Short
    Private _TaxType As Short
    Private _InvoiceNumber As Short
    Private _OrderLine As Short
    Private _OtherNRecord As Short
    Private _LinkToOtherTrxIndex As Short
    Private _JournalRowEx As Short
    Private _LinkJournalRowEx As Short
    Private _DateCleared As Short
    Private _LaborBurdenPercent As Short
    Private _RetainagePercent As Short
    Private _CloseOrder As Short
    Private _CostOfSalesTrx As Short
    Private _HasSerialNumbers As Short
    Private _IncludeInGL As Short
    Private _POCreated As Short
    Private _ReimbursableExpense As Short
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
        _NRecord = 0
        _LineNo = _NRecord + 4S
        _JournalID = _LineNo + 2S
        _TrxDate = _JournalID + 4S
        _TrxType = _TrxDate + 4S
        _AccountIndex = _TrxType + 4S
        _Description = _AccountIndex + 4S
        _Amount = _Description + 161S
        _CustomerIndex = _Amount + moneyWidth
        _VendorIndex = _CustomerIndex + 4S
        _EmployeeIndex = _VendorIndex + 4S
        _ItemIndex = _EmployeeIndex + 4S
        _JobIndex = _ItemIndex + 4S
        _PhaseIndex = _JobIndex + 4S
        _CostIndex = _PhaseIndex + 4S
        _PayrollItemIndex = _CostIndex + 4S
        _Quantity = _PayrollItemIndex + 2S
        _UnitPrice = _Quantity + moneyWidth
        _Extension = _UnitPrice + moneyWidth
        _QuantityOrdered = _Extension + moneyWidth
        _QuantityShipped = _QuantityOrdered + moneyWidth
        _AmountShipped = _QuantityShipped + moneyWidth
        _StockingQuantity = _AmountShipped + moneyWidth
        _StockingQuantityOrdered = _StockingQuantity + moneyWidth
        _StockingQuantityShipped = _StockingQuantityOrdered + moneyWidth
        _StockingUnitPrice = _StockingQuantityShipped + moneyWidth
        _UMGUID = _StockingUnitPrice + moneyWidth
        _TaxCode = _UMGUID + 16S
        _TaxType = _TaxCode + 9S
        _InvoiceNumber = _TaxType + 2S
        _OrderLine = _InvoiceNumber + 21S
        _OtherNRecord = _OrderLine + 2S
        _LinkToOtherTrxIndex = _OtherNRecord + 4S
        _JournalRowEx = _LinkToOtherTrxIndex + 2S
        _LinkJournalRowEx = _JournalRowEx + 4S
        _DateCleared = _LinkJournalRowEx + 4S
        _LaborBurdenPercent = _DateCleared + 4S
        _RetainagePercent = _LaborBurdenPercent + moneyWidth
        _CloseOrder = _RetainagePercent + moneyWidth
        _CostOfSalesTrx = _CloseOrder + 1S
        _HasSerialNumbers = _CostOfSalesTrx + 1S
        _IncludeInGL = _HasSerialNumbers + 1S
        _POCreated = _IncludeInGL + 1S
        _ReimbursableExpense = _POCreated + 1S
        _GUID = _ReimbursableExpense + 1S
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property NRecord() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NRecord)
        End Get
    End Property

    Public ReadOnly Property LineNo() As Short
        Get
            Return Globals.ReadShort(pbNumber, _LineNo)
        End Get
    End Property

    Public ReadOnly Property JournalID() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _JournalID)
        End Get
    End Property

    Public ReadOnly Property TrxDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _TrxDate)
        End Get
    End Property

    Public ReadOnly Property TrxType() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _TrxType)
        End Get
    End Property

    Public ReadOnly Property AccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _AccountIndex)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return Globals.ReadString(pbNumber, _Description, 161)
        End Get
    End Property

    Public ReadOnly Property Amount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Amount)
        End Get
    End Property

    Public ReadOnly Property CustomerIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CustomerIndex)
        End Get
    End Property

    Public ReadOnly Property VendorIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _VendorIndex)
        End Get
    End Property

    Public ReadOnly Property EmployeeIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _EmployeeIndex)
        End Get
    End Property

    Public ReadOnly Property ItemIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _ItemIndex)
        End Get
    End Property

    Public ReadOnly Property JobIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _JobIndex)
        End Get
    End Property

    Public ReadOnly Property PhaseIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _PhaseIndex)
        End Get
    End Property

    Public ReadOnly Property CostIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CostIndex)
        End Get
    End Property

    Public ReadOnly Property PayrollItemIndex() As Short
        Get
            Return Globals.ReadShort(pbNumber, _PayrollItemIndex)
        End Get
    End Property

    Public ReadOnly Property Quantity() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Quantity)
        End Get
    End Property

    Public ReadOnly Property UnitPrice() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _UnitPrice)
        End Get
    End Property

    Public ReadOnly Property Extension() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Extension)
        End Get
    End Property

    Public ReadOnly Property QuantityOrdered() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _QuantityOrdered)
        End Get
    End Property

    Public ReadOnly Property QuantityShipped() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _QuantityShipped)
        End Get
    End Property

    Public ReadOnly Property AmountShipped() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _AmountShipped)
        End Get
    End Property

    Public ReadOnly Property StockingQuantity() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _StockingQuantity)
        End Get
    End Property

    Public ReadOnly Property StockingQuantityOrdered() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _StockingQuantityOrdered)
        End Get
    End Property

    Public ReadOnly Property StockingQuantityShipped() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _StockingQuantityShipped)
        End Get
    End Property

    Public ReadOnly Property StockingUnitPrice() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _StockingUnitPrice)
        End Get
    End Property

    Public ReadOnly Property UMGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _UMGUID)
        End Get
    End Property

    Public ReadOnly Property TaxCode() As String
        Get
            Return Globals.ReadString(pbNumber, _TaxCode, 9)
        End Get
    End Property

    Public ReadOnly Property TaxType() As Short
        Get
            Return Globals.ReadShort(pbNumber, _TaxType)
        End Get
    End Property

    Public ReadOnly Property InvoiceNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _InvoiceNumber, 21)
        End Get
    End Property

    Public ReadOnly Property OrderLine() As Short
        Get
            Return Globals.ReadShort(pbNumber, _OrderLine)
        End Get
    End Property

    Public ReadOnly Property OtherNRecord() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _OtherNRecord)
        End Get
    End Property

    Public ReadOnly Property LinkToOtherTrxIndex() As Short
        Get
            Return Globals.ReadShort(pbNumber, _LinkToOtherTrxIndex)
        End Get
    End Property

    Public ReadOnly Property JournalRowEx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _JournalRowEx)
        End Get
    End Property

    Public ReadOnly Property LinkJournalRowEx() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LinkJournalRowEx)
        End Get
    End Property

    Public ReadOnly Property DateCleared() As Date
        Get
            Return Globals.ReadDate(pbNumber, _DateCleared)
        End Get
    End Property

    Public ReadOnly Property LaborBurdenPercent() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _LaborBurdenPercent)
        End Get
    End Property

    Public ReadOnly Property RetainagePercent() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _RetainagePercent)
        End Get
    End Property

    Public ReadOnly Property CloseOrder() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _CloseOrder)
        End Get
    End Property

    Public ReadOnly Property CostOfSalesTrx() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _CostOfSalesTrx)
        End Get
    End Property

    Public ReadOnly Property HasSerialNumbers() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _HasSerialNumbers)
        End Get
    End Property

    Public ReadOnly Property IncludeInGL() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _IncludeInGL)
        End Get
    End Property

    Public ReadOnly Property POCreated() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _POCreated)
        End Get
    End Property

    Public ReadOnly Property ReimbursableExpense() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ReimbursableExpense)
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
