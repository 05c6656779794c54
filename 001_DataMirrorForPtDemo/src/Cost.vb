''' <summary>
''' Maps one cost record in a Btrieve slot onto typed COM-visible properties, each reading or
''' writing its field through Globals at a fixed position. Initialize binds the slot, reads its
''' version and sets the positions; until then every position is 0. GUID and LastUpdateCounter exist
''' only in files of version 14 or later.
''' </summary>
<ComClass("B5555936-0D32-4643-AA04-442F83C30B47", "F76135D3-B70D-45d7-8DE8-5B57A2D70F55", "25686B84-D185-4acc-8070-E59B507E115A")>
Public Class Cost
    Private fileNumber As Short
    Private fileVersion As Double
    Private _CostID As Short
    Private _CostType As Short
    Private _Description As Short
    Private _GUID As Short
    Private _Inactive As Short
    Private _Index As Short
    Private _LastUpdateCounter As Short
    ''' <summary>
    ''' A negative pbNumber returns False without touching the slot, leaving every position at 0;
    ''' callers must check the result before using properties.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        fileNumber = pbNumber
        If fileNumber < 0 Then
            Return False
        End If
        fileVersion = BtrieveSlots(fileNumber).Version
        SetFieldNumbersAndLengths()
        Return True
    End Function
    ''' <summary>
    ''' Returns 0 in every case; the clearing itself is done by Globals.ClearRecord.
    ''' </summary>
    Public Function ClearRecord() As Short
        Globals.ClearRecord(fileNumber)
        Return 0
    End Function
    Private Sub SetFieldNumbersAndLengths()
        _CostID = 0
        ' CostID's width 21 puts Index at 21, and Index's 4-byte Integer puts Description at 25.
        _Index = 21
        _Description = 25
        _CostType = 56
        _Inactive = 87
        ' Below version 14 both later fields get -1, which is passed as is to Globals.
        If fileVersion >= 14.0F Then
            ' 88 follows the one-byte Inactive flag at 87, and GUID's 16 positions put
            ' LastUpdateCounter at 104.
            _GUID = 88
            _LastUpdateCounter = 104
        Else
            _GUID = -1
            _LastUpdateCounter = -1
        End If
    End Sub
    Property CostID() As String
        Get
            Return Globals.GetStringField(fileNumber, _CostID, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _CostID, Value, 21)
        End Set
    End Property
    Property CostType() As String
        Get
            Return Globals.GetStringField(fileNumber, _CostType, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _CostType, Value, 21)
        End Set
    End Property
    Property Description() As String
        Get
            Return Globals.GetStringField(fileNumber, _Description, 31)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Description, Value, 31)
        End Set
    End Property
    Property GUID() As String
        Get
            Return Globals.GetCharArrayFieldAsString(fileNumber, _GUID)
        End Get
        Set(ByVal Value As String)
            setCharArrayField(fileNumber, _GUID, Value)
        End Set
    End Property
    Property Inactive() As Boolean
        Get
            Return Globals.GetBooleanField(fileNumber, _Inactive)
        End Get
        Set(ByVal Value As Boolean)
            SetBooleanField(fileNumber, _Inactive, Value)
        End Set
    End Property
    Property Index() As Integer
        Get
            Return Globals.GetIntegerField(fileNumber, _Index)
        End Get
        Set(ByVal Value As Integer)
            SetIntegerField(fileNumber, _Index, Value)
        End Set
    End Property
    Property LastUpdateCounter() As Integer
        Get
            Return Globals.GetIntegerField(fileNumber, _LastUpdateCounter)
        End Get
        Set(ByVal Value As Integer)
            SetIntegerField(fileNumber, _LastUpdateCounter, Value)
        End Set
    End Property
End Class
