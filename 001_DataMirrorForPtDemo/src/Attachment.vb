''' <summary>
''' One Attachment record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets. The
''' fields follow one another in the order of SetFieldOffsets.
''' </summary>
Public Class Attachment
    Private pbNumber As Short
    Private _GUID As Short
    Private _BundleGUID As Short
    Private _Filename As Short
    Private _LastModified As Short
    Private _LastUpdateCounter As Short
    Private _OriginalSize As Short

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
        _GUID = 0
        _BundleGUID = _GUID + 16S
        _Filename = _BundleGUID + 16S
        _LastModified = _Filename + 256S
        _LastUpdateCounter = _LastModified + 8S
        _OriginalSize = _LastUpdateCounter + 4S
    End Sub

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property BundleGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _BundleGUID)
        End Get
    End Property

    Public ReadOnly Property Filename() As String
        Get
            Return Globals.ReadString(pbNumber, _Filename, 256)
        End Get
    End Property

    Public ReadOnly Property LastModified() As String
        Get
            Return FileNumberToTimestamp(Globals.GetLongField(pbNumber, _LastModified))
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property

    Public ReadOnly Property OriginalSize() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _OriginalSize)
        End Get
    End Property
End Class
