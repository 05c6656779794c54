' Exposes one status record of an open table as typed properties whose byte offsets depend on the
' table's Version. Initialize records the slot number, reads that slot's Version and calls
' fsSetPositions once. Each property then reads or writes the current record at the offset chosen
' there, so Initialize must come first or every offset stays zero. There are three layouts, and
' each field missing from the chosen one gets offset -1.
Partial Public Class StatusCode

#Region " Private Declarations "

Implements _StatusCode

    ''' <summary>
    ''' The slot number shared by every read and write of this instance.
    ''' </summary>
    Private m_pbNumber As Short
    ''' <summary>
    ''' Read from the slot at Initialize and used only by fsSetPositions.
    ''' </summary>
    Private m_Version As Double

    ''' <summary>
    ''' One byte offset per property, all set in fsSetPositions.
    ''' </summary>
    Private pbArgbFieldPosition As Short
    Private pbAssigneeFieldPosition As Short
    Private pbAssigneeTypeFieldPosition As Short
    Private pbDftStatusFieldPosition As Short
    Private pbInstructionsFieldPosition As Short
    Private pbJournTypeFieldPosition As Short
    Private pbJournTypeExFieldPosition As Short
    Private pbLastUpdateFieldPosition As Short
    Private pbRecNumFieldPosition As Short
    Private pbSequenceFieldPosition As Short
    Private pbStatusKeyFieldPosition As Short
    Private pbStatusNameFieldPosition As Short
    Private pbStatusTypeFieldPosition As Short

#End Region

#Region " Public Methods "

    'Initialize the active instance of the class
    Public Function Initialize(ByVal pbNumber As Short) As Boolean _
    Implements _StatusCode.Initialize
        'Initialize the current instance of the class
        m_pbNumber = pbNumber

        'Verify a table is open
        If m_pbNumber < 0 Then Return False

        ' Version decides which of the three layouts fsSetPositions applies.
        m_Version = BtrieveSlots(m_pbNumber).Version

        fsSetPositions()

        'Success
        Return True

    End Function

    'Clear the record buffer
    Public Function ClearRecord() As Short Implements _StatusCode.ClearRecord

        'Clear the record buffer
        Clear_Tbl(m_pbNumber)

        ' The result is always 0 and does not reflect the clear.
        Return 0

    End Function

#End Region

#Region " Public Properties "

    Public Property ARGBColor() As Integer Implements _StatusCode.ARGBColor
        Get
            ARGBColor = BTRV_ReadI4(m_pbNumber, pbArgbFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbArgbFieldPosition, Value)
        End Set
    End Property

    Public Property DefaultAssignee() As String Implements _StatusCode.DefaultAssignee
        Get
            ' The assignee text spans 65 bytes, from 579 to 644 in the newest layout, just before
            ' the assignee type.
            DefaultAssignee = BTRV_ReadA(m_pbNumber, pbAssigneeFieldPosition, 65)
        End Get
        Set(ByVal Value As String)
            ITR2_A(m_pbNumber, pbAssigneeFieldPosition, Value, 65)
        End Set
    End Property

    Public Property DfltAssigneeType() As Integer Implements _StatusCode.DfltAssigneeType
        Get
            DfltAssigneeType = BTRV_ReadI4(m_pbNumber, pbAssigneeTypeFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbAssigneeTypeFieldPosition, Value)
        End Set
    End Property

    Public Property DefaultSelection() As Boolean Implements _StatusCode.DefaultSelection
        Get
            ' Read as a logical value at 61, or at 57 in the oldest layout. In the newer layouts
            ' ARGB follows at 62.
            DefaultSelection = BTRV_ReadL(m_pbNumber, pbDftStatusFieldPosition)
        End Get
        Set(ByVal Value As Boolean)
            ITR2_L(m_pbNumber, pbDftStatusFieldPosition, Value)
        End Set
    End Property

    Public Property Instructions() As String Implements _StatusCode.Instructions
        Get
            ' 513 bytes wide. Starting at 66 it ends at 579, where the newer layouts place the
            ' next field. Starting at 64 in the oldest layout it ends at 577, the LastUpdate
            ' offset.
            Instructions = BTRV_ReadA(m_pbNumber, pbInstructionsFieldPosition, 513)
        End Get
        Set(ByVal Value As String)
            ITR2_A(m_pbNumber, pbInstructionsFieldPosition, Value, 513)
        End Set
    End Property

    Public Property JournalType() As Short Implements _StatusCode.JournalType
        Get
            ' Read with BTRV_ReadI1 although the property is a Short. It exists only in the oldest
            ' layout, at 58, two bytes before JournalTypeEx at 60.
            JournalType = BTRV_ReadI1(m_pbNumber, pbJournTypeFieldPosition)
        End Get
        Set(ByVal Value As Short)
            ITR2_I1(m_pbNumber, pbJournTypeFieldPosition, Value)
        End Set
    End Property

    Public Property JournalTypeEx() As Integer Implements _StatusCode.JournalTypeEx
        Get
            JournalTypeEx = BTRV_ReadI4(m_pbNumber, pbJournTypeExFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbJournTypeExFieldPosition, Value)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer Implements _StatusCode.LastUpdateCounter
        Get
            LastUpdateCounter = BTRV_ReadI4(m_pbNumber, pbLastUpdateFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbLastUpdateFieldPosition, Value)
        End Set
    End Property

    Public Property RecordNumber() As Integer Implements _StatusCode.RecordNumber
        Get
            RecordNumber = BTRV_ReadI4(m_pbNumber, pbRecNumFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbRecNumFieldPosition, Value)
        End Set
    End Property

    Public Property Sequence() As Integer Implements _StatusCode.Sequence
        Get
            Sequence = BTRV_ReadI4(m_pbNumber, pbSequenceFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbSequenceFieldPosition, Value)
        End Set
    End Property

    Public Property StatusKey() As String Implements _StatusCode.StatusKey
        Get
            ' Stored as a 16-byte GUID from 4 to 20 in every layout, since StatusName starts at
            ' 20.
            StatusKey = BTRV_ReadGUID(m_pbNumber, pbStatusKeyFieldPosition)
        End Get
        Set(ByVal Value As String)
            BTRV_WriteGUID(m_pbNumber, pbStatusKeyFieldPosition, Value)
        End Set
    End Property

    Public Property StatusName() As String Implements _StatusCode.StatusName
        Get
            ' 33 bytes from 20, ending at 53, where StatusType begins, or Sequence in the oldest
            ' layout.
            StatusName = BTRV_ReadA(m_pbNumber, pbStatusNameFieldPosition, 33)
        End Get
        Set(ByVal Value As String)
            ITR2_A(m_pbNumber, pbStatusNameFieldPosition, Value, 33)
        End Set
    End Property

    Public Property StatusType() As Integer Implements _StatusCode.StatusType
        Get
            StatusType = BTRV_ReadI4(m_pbNumber, pbStatusTypeFieldPosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbStatusTypeFieldPosition, Value)
        End Set
    End Property

#End Region

#Region " Private Functions"

    Private Sub fsSetPositions()

        ' The comparisons are strict: Version 18.0 takes the middle branch, not this one, and 17.0
        ' falls through to the oldest layout.
        If m_Version > 18.0 Then
            pbRecNumFieldPosition = 0
            pbStatusKeyFieldPosition = 4
            pbStatusNameFieldPosition = 20
            pbStatusTypeFieldPosition = 53
            pbSequenceFieldPosition = 57
            pbDftStatusFieldPosition = 61
            pbArgbFieldPosition = 62
            pbJournTypeFieldPosition = -1
            pbJournTypeExFieldPosition = -1
            ' This matches the middle layout up to here. The newest layout inserts assignee text
            ' and type after Instructions, which pushes LastUpdate from 579 to 648 (579 + 65 + 4).
            pbInstructionsFieldPosition = 66
            pbAssigneeFieldPosition = 579
            pbAssigneeTypeFieldPosition = 644
            pbLastUpdateFieldPosition = 648

        ElseIf m_Version > 17.0 Then
            pbRecNumFieldPosition = 0
            pbStatusKeyFieldPosition = 4
            pbStatusNameFieldPosition = 20
            pbStatusTypeFieldPosition = 53
            pbSequenceFieldPosition = 57
            pbDftStatusFieldPosition = 61
            pbArgbFieldPosition = 62
            ' This layout drops the journal type fields; StatusType at 53 and ARGB at 62 take
            ' their place.
            pbJournTypeFieldPosition = -1
            pbJournTypeExFieldPosition = -1
            pbInstructionsFieldPosition = 66
            pbAssigneeFieldPosition = -1
            pbAssigneeTypeFieldPosition = -1
            pbLastUpdateFieldPosition = 579

        Else
            ' The oldest layout has no StatusType, ARGB or assignee, so Sequence moves up to 53
            ' and everything after it shifts. JournalType and JournalTypeEx fill 58 to 64, before
            ' Instructions.
            pbRecNumFieldPosition = 0
            pbStatusKeyFieldPosition = 4
            pbStatusNameFieldPosition = 20
            pbStatusTypeFieldPosition = -1
            pbSequenceFieldPosition = 53
            pbDftStatusFieldPosition = 57
            pbArgbFieldPosition = -1
            pbJournTypeFieldPosition = 58
            pbJournTypeExFieldPosition = 60
            pbInstructionsFieldPosition = 64
            pbAssigneeFieldPosition = -1
            pbAssigneeTypeFieldPosition = -1
            pbLastUpdateFieldPosition = 577

        End If

    End Sub

#End Region

End Class
