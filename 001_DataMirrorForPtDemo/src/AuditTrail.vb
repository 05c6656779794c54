''' <summary>
''' One AuditTrail record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class AuditTrail
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _TimeStamp As Short
    Private _UserID As Short
    Private _TransactionReference As Short
    Private _TransactionID As Short
    Private _ActionCode As Short
    Private _TransactionType As Short
    Private _NRecord As Short
    Private _TicketType As Short
    Private _Amount As Short
    Private _WindowName As Short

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
        _TimeStamp = 0
        _UserID = _TimeStamp + 8S
        _TransactionReference = _UserID + 21S
        _TransactionID = _TransactionReference + 21S
        _ActionCode = _TransactionID + 21S
        _TransactionType = _ActionCode + 2S
        _NRecord = _TransactionType + 2S
        _TicketType = _NRecord + 4S
        _Amount = _TicketType + 2S
        _WindowName = _Amount + moneyWidth
    End Sub

    Public ReadOnly Property TimeStamp() As Date
        Get
            ' A Btrieve date, then a Btrieve time: hundredths, seconds, minutes and hours.
            Return Globals.ReadDate(pbNumber, _TimeStamp).Add(New TimeSpan(0, Globals.ReadByte(pbNumber, _TimeStamp + 7S), Globals.ReadByte(pbNumber, _TimeStamp + 6S), Globals.ReadByte(pbNumber, _TimeStamp + 5S), Globals.ReadByte(pbNumber, _TimeStamp + 4S) * 10))
        End Get
    End Property

    Public ReadOnly Property UserID() As String
        Get
            Return Globals.ReadString(pbNumber, _UserID, 21)
        End Get
    End Property

    Public ReadOnly Property TransactionReference() As String
        Get
            Return Globals.ReadString(pbNumber, _TransactionReference, 21)
        End Get
    End Property

    Public ReadOnly Property TransactionID() As String
        Get
            Return Globals.ReadString(pbNumber, _TransactionID, 21)
        End Get
    End Property

    Public ReadOnly Property ActionCode() As Short
        Get
            Return Globals.ReadShort(pbNumber, _ActionCode)
        End Get
    End Property

    Public ReadOnly Property TransactionType() As Short
        Get
            Return Globals.ReadShort(pbNumber, _TransactionType)
        End Get
    End Property

    Public ReadOnly Property NRecord() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NRecord)
        End Get
    End Property

    Public ReadOnly Property TicketType() As Short
        Get
            Return Globals.ReadShort(pbNumber, _TicketType)
        End Get
    End Property

    Public ReadOnly Property Amount() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Amount)
        End Get
    End Property

    Public ReadOnly Property WindowName() As String
        Get
            Return Globals.ReadString(pbNumber, _WindowName, 41)
        End Get
    End Property
End Class
