''' <summary>
''' Maps one contact record held in a Btrieve slot onto typed COM-visible properties, each reading
''' or writing a field at a fixed position through the shared Globals accessors. Initialize must run
''' first: it binds the object to a slot number, reads that slot's file version, and fills in every
''' field position, which all stay 0 until then. Every property passes the slot number and its own
''' position to a Globals get or set routine, and string properties also pass a width. The positions
''' run end to end, so a field's width and the next field's position must change together. The
''' LastSavedAt position depends on the file version.
''' </summary>
<ComClass("F354ABBD-584A-4b54-B5D8-4F9C670C0978", "44C280A7-94EF-468d-8721-60BAF44280ED", "A6E548C8-A3CB-48b5-BE1B-5B6728B564AB")>
Public Class Contacts
    ''' <summary>
    ''' Index into BtrieveSlots and first argument of every Globals call; only Initialize sets it.
    ''' </summary>
    Private fileNumber As Short
    ''' <summary>
    ''' Read once from the slot, and used only to decide whether LastSavedAt gets a real position.
    ''' </summary>
    Private fileVersion As Double
    ''' <summary>
    ''' These Short fields hold where each field starts in the record; SetFieldNumbersAndLengths
    ''' assigns them.
    ''' </summary>
    Private _AddressRecord As Short
    Private _CompanyName As Short
    Private _CustomerRecord As Short
    Private _Email As Short
    Private _Fax As Short
    Private _FirstName As Short
    Private _Gender As Short
    Private _GUID As Short
    Private _IsDefaultShipTo As Short
    Private _IsPrimaryContact As Short
    Private _LastName As Short
    Private _LastSavedAt As Short
    Private _LastUpdateCounter As Short
    Private _MiddleInitial As Short
    Private _NameToUseOnForms As Short
    Private _Notes As Short
    Private _Prefix As Short
    Private _RecordNumber As Short
    Private _Suffix As Short
    Private _Telephone1 As Short
    Private _Telephone2 As Short
    Private _Title As Short
    ''' <summary>
    ''' A negative pbNumber returns False before the slot is read, leaving fileVersion and every
    ''' position at 0; otherwise the version is read, positions are set, and True is returned.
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
    ''' Returns 0 in every case; clearing is left entirely to Globals.ClearRecord for this slot.
    ''' </summary>
    Public Function ClearRecord() As Short
        Globals.ClearRecord(fileNumber)
        Return 0
    End Function
    ''' <summary>
    ''' Each position is the previous one plus the previous field's width, e.g. LastName at 20 with
    ''' width 21 puts FirstName at 41, and FirstName's width 16 puts MiddleInitial at 57.
    ''' </summary>
    Private Sub SetFieldNumbersAndLengths()
        ' LastSavedAt exists only from version 25; at 24.9 it gets -1 instead of 542.
        If fileVersion >= 25.0F Then
            ' 542 follows NameToUseOnForms at 540 plus its 2-byte Short width.
            _LastSavedAt = 542
        Else
            ' -1 is handed unchanged to the Globals accessors as the position.
            _LastSavedAt = -1
        End If
        _RecordNumber = 0
        ' GUID spans 4 to 20, 16 positions, and its accessors take no width argument.
        _GUID = 4
        _LastName = 20
        _FirstName = 41
        _MiddleInitial = 57
        _Prefix = 59
        _Suffix = 64
        _Gender = 69
        _Title = 71
        _CompanyName = 102
        _Telephone1 = 142
        _Telephone2 = 163
        _Fax = 184
        _Email = 205
        _Notes = 270
        ' The Integer fields take 4 positions each (526, 530, 534), then the two Booleans take one
        ' each (538, 539).
        _AddressRecord = 526
        _CustomerRecord = 530
        _LastUpdateCounter = 534
        _IsPrimaryContact = 538
        _IsDefaultShipTo = 539
        _NameToUseOnForms = 540
    End Sub
    Property AddressRecordNumber() As Integer
        Get
            Return Globals.GetIntegerField(fileNumber, _AddressRecord)
        End Get
        Set(ByVal Value As Integer)
            SetIntegerField(fileNumber, _AddressRecord, Value)
        End Set
    End Property
    ''' <summary>
    ''' Getter and setter both use width 40, which is exactly the distance from 102 to Telephone1 at
    ''' 142.
    ''' </summary>
    Property CompanyName() As String
        Get
            Return Globals.GetStringField(fileNumber, _CompanyName, 40)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _CompanyName, Value, 40)
        End Set
    End Property
    Property CustomerRecord() As Integer
        Get
            Return Globals.GetIntegerField(fileNumber, _CustomerRecord)
        End Get
        Set(ByVal Value As Integer)
            SetIntegerField(fileNumber, _CustomerRecord, Value)
        End Set
    End Property
    Property Email() As String
        Get
            Return Globals.GetStringField(fileNumber, _Email, 65)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Email, Value, 65)
        End Set
    End Property
    Property Fax() As String
        Get
            Return Globals.GetStringField(fileNumber, _Fax, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Fax, Value, 21)
        End Set
    End Property
    Property FirstName() As String
        Get
            Return Globals.GetStringField(fileNumber, _FirstName, 16)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _FirstName, Value, 16)
        End Set
    End Property
    Property Gender() As Short
        Get
            Return Globals.GetShortField(fileNumber, _Gender)
        End Get
        Set(ByVal Value As Short)
            SetShortField(fileNumber, _Gender, Value)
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
    Property IsDefaultShipTo() As Boolean
        Get
            Return Globals.GetBooleanField(fileNumber, _IsDefaultShipTo)
        End Get
        Set(ByVal Value As Boolean)
            SetBooleanField(fileNumber, _IsDefaultShipTo, Value)
        End Set
    End Property
    Property IsPrimaryContact() As Boolean
        Get
            Return Globals.GetBooleanField(fileNumber, _IsPrimaryContact)
        End Get
        Set(ByVal Value As Boolean)
            SetBooleanField(fileNumber, _IsPrimaryContact, Value)
        End Set
    End Property
    Property LastName() As String
        Get
            Return Globals.GetStringField(fileNumber, _LastName, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _LastName, Value, 21)
        End Set
    End Property
    ''' <summary>
    ''' The stored value is a Long; FileNumberToTimestamp turns it into the string callers see.
    ''' </summary>
    Property LastSavedAt() As String
        Get
            Return FileNumberToTimestamp(Globals.GetLongField(fileNumber, _LastSavedAt))
        End Get
        Set(ByVal Value As String)
            Dim lTimestamp As Long
            ' Whatever lTimestamp holds after this call, 0 if the call leaves it alone, is what
            ' gets written.
            TimeStampToFileNumber(Value, lTimestamp)
            SetLongField(fileNumber, _LastSavedAt, lTimestamp)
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
    Property MiddleInitial() As String
        Get
            Return Globals.GetStringField(fileNumber, _MiddleInitial, 2)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _MiddleInitial, Value, 2)
        End Set
    End Property
    Property NameToUseOnForms() As Short
        Get
            Return Globals.GetShortField(fileNumber, _NameToUseOnForms)
        End Get
        Set(ByVal Value As Short)
            SetShortField(fileNumber, _NameToUseOnForms, Value)
        End Set
    End Property
    ''' <summary>
    ''' Width 256 fills 270 up to AddressRecord at 526.
    ''' </summary>
    Property Notes() As String
        Get
            Return Globals.GetStringField(fileNumber, _Notes, 256)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Notes, Value, 256)
        End Set
    End Property
    Property Prefix() As String
        Get
            Return Globals.GetStringField(fileNumber, _Prefix, 5)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Prefix, Value, 5)
        End Set
    End Property
    Property RecordNumber() As Integer
        Get
            Return Globals.GetIntegerField(fileNumber, _RecordNumber)
        End Get
        Set(ByVal Value As Integer)
            SetIntegerField(fileNumber, _RecordNumber, Value)
        End Set
    End Property
    Property Suffix() As String
        Get
            Return Globals.GetStringField(fileNumber, _Suffix, 5)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Suffix, Value, 5)
        End Set
    End Property
    Property Telephone1() As String
        Get
            Return Globals.GetStringField(fileNumber, _Telephone1, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Telephone1, Value, 21)
        End Set
    End Property
    Property Telephone2() As String
        Get
            Return Globals.GetStringField(fileNumber, _Telephone2, 21)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Telephone2, Value, 21)
        End Set
    End Property
    Property Title() As String
        Get
            Return Globals.GetStringField(fileNumber, _Title, 31)
        End Get
        Set(ByVal Value As String)
            SetStringField(fileNumber, _Title, Value, 31)
        End Set
    End Property
End Class
