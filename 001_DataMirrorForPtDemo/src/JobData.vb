''' <summary>
''' One JobData record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that JobDataSync
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class JobData
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _JobID As Short
    Private _Index As Short
    Private _JobDescription As Short
    Private _CustomerIndex As Short
    Private _Supervisor As Short
    Private _JobType As Short
    Private _PONumber As Short
    Private _Address1 As Short
    Private _Address2 As Short
    Private _City As Short
    Private _State As Short
    Private _Zipcode As Short
    Private _Country As Short
    Private _CustomField As Short
    Private _StartDate As Short
    Private _EndDate As Short
    Private _ProjectedEndDate As Short
    Private _BillingMethod As Short
    Private _LaborBurdenPercent As Short
    Private _PercentComplete As Short
    Private _RetainagePercent As Short
    Private _OriginalExpense As Short
    Private _OriginalRevenue As Short
    Private _UsePhases As Short
    Private _Inactive As Short
    Private _ChangeOrdersApplied As Short
    Private _StatusGUID As Short
    Private _JobNote As Short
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
        _JobID = 0
        _Index = _JobID + 21S
        _JobDescription = _Index + 4S
        _CustomerIndex = _JobDescription + 31S
        _Supervisor = _CustomerIndex + 4S
        _JobType = _Supervisor + 31S
        _PONumber = _JobType + 9S
        _Address1 = _PONumber + 21S
        _Address2 = _Address1 + 31S
        _City = _Address2 + 31S
        _State = _City + 21S
        _Zipcode = _State + 3S
        _Country = _Zipcode + 13S
        _CustomField = _Country + 16S
        _StartDate = _CustomField + 5S * 41S
        _EndDate = _StartDate + 4S
        _ProjectedEndDate = _EndDate + 4S
        _BillingMethod = _ProjectedEndDate + 4S
        _LaborBurdenPercent = _BillingMethod + 4S
        _PercentComplete = _LaborBurdenPercent + moneyWidth
        _RetainagePercent = _PercentComplete + moneyWidth
        _OriginalExpense = _RetainagePercent + moneyWidth
        _OriginalRevenue = _OriginalExpense + moneyWidth
        _UsePhases = _OriginalRevenue + moneyWidth
        _Inactive = _UsePhases + 1S
        _ChangeOrdersApplied = _Inactive + 1S
        _StatusGUID = _ChangeOrdersApplied + 1S
        _JobNote = _StatusGUID + 16S
        _GUID = _JobNote + 256S
        _LastUpdateCounter = _GUID + 16S
    End Sub

    Public ReadOnly Property JobID() As String
        Get
            Return Globals.ReadString(pbNumber, _JobID, 21)
        End Get
    End Property

    Public ReadOnly Property Index() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Index)
        End Get
    End Property

    Public ReadOnly Property JobDescription() As String
        Get
            Return Globals.ReadString(pbNumber, _JobDescription, 31)
        End Get
    End Property

    Public ReadOnly Property CustomerIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _CustomerIndex)
        End Get
    End Property

    Public ReadOnly Property Supervisor() As String
        Get
            Return Globals.ReadString(pbNumber, _Supervisor, 31)
        End Get
    End Property

    Public ReadOnly Property JobType() As String
        Get
            Return Globals.ReadString(pbNumber, _JobType, 9)
        End Get
    End Property

    Public ReadOnly Property PONumber() As String
        Get
            Return Globals.ReadString(pbNumber, _PONumber, 21)
        End Get
    End Property

    Public ReadOnly Property Address1() As String
        Get
            Return Globals.ReadString(pbNumber, _Address1, 31)
        End Get
    End Property

    Public ReadOnly Property Address2() As String
        Get
            Return Globals.ReadString(pbNumber, _Address2, 31)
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

    Public ReadOnly Property Zipcode() As String
        Get
            Return Globals.ReadString(pbNumber, _Zipcode, 13)
        End Get
    End Property

    Public ReadOnly Property Country() As String
        Get
            Return Globals.ReadString(pbNumber, _Country, 16)
        End Get
    End Property

    Public ReadOnly Property CustomField(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _CustomField + (Index - 1S) * 41S, 41)
        End Get
    End Property

    Public ReadOnly Property StartDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _StartDate)
        End Get
    End Property

    Public ReadOnly Property EndDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _EndDate)
        End Get
    End Property

    Public ReadOnly Property ProjectedEndDate() As Date
        Get
            Return Globals.ReadDate(pbNumber, _ProjectedEndDate)
        End Get
    End Property

    Public ReadOnly Property BillingMethod() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _BillingMethod)
        End Get
    End Property

    Public ReadOnly Property LaborBurdenPercent() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _LaborBurdenPercent)
        End Get
    End Property

    Public ReadOnly Property PercentComplete() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PercentComplete)
        End Get
    End Property

    Public ReadOnly Property RetainagePercent() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _RetainagePercent)
        End Get
    End Property

    Public ReadOnly Property OriginalExpense() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _OriginalExpense)
        End Get
    End Property

    Public ReadOnly Property OriginalRevenue() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _OriginalRevenue)
        End Get
    End Property

    Public ReadOnly Property UsePhases() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _UsePhases)
        End Get
    End Property

    Public ReadOnly Property Inactive() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Inactive)
        End Get
    End Property

    Public ReadOnly Property ChangeOrdersApplied() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _ChangeOrdersApplied)
        End Get
    End Property

    Public ReadOnly Property StatusGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _StatusGUID)
        End Get
    End Property

    Public ReadOnly Property JobNote() As String
        Get
            Return Globals.ReadString(pbNumber, _JobNote, 256)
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
