''' <summary>
''' The record slots that Btrieve.btOpen hands out (Btrieve.ThreadIndex). A slot keeps the data
''' buffer that the last Btrieve operation on that file filled, so the record classes and the field
''' readers read and write fields by slot number and byte offset.
''' </summary>
Partial Module Globals

    ''' <summary>
    ''' Bytes in every slot's data buffer: the longest record a Btrieve call returns without chunk
    ''' operations.
    ''' </summary>
    Friend Const BtrieveRecordBufferSize As Integer = 65535

    ''' <summary>
    ''' One open file: its position block, key buffer and data buffer, and the format version that
    ''' btOpen stored for it. The record classes read that version.
    ''' </summary>
    Public Class BtrieveSlot
        Friend ReadOnly PositionBlock(127) As Byte
        Friend ReadOnly KeyBuffer(254) As Byte
        Friend ReadOnly DataBuffer(BtrieveRecordBufferSize - 1) As Byte
        Friend InUse As Boolean

        ''' <summary>
        ''' Format version of the open file (the company's data version when btOpen ran).
        ''' </summary>
        Public Property Version As Double

    End Class

    Private ReadOnly BtrieveSlotTable As New List(Of BtrieveSlot)

    ''' <summary>
    ''' Takes a free slot (or adds one) for a file that is being opened.
    ''' </summary>
    Friend Function TakeBtrieveSlot() As Short
        SyncLock BtrieveSlotTable
            Dim n As Integer = BtrieveSlotTable.FindIndex(Function(s) Not s.InUse)
            If n < 0 Then
                BtrieveSlotTable.Add(New BtrieveSlot)
                n = BtrieveSlotTable.Count - 1
            End If
            With BtrieveSlotTable(n)
                Array.Clear(.PositionBlock, 0, .PositionBlock.Length)
                Array.Clear(.KeyBuffer, 0, .KeyBuffer.Length)
                Array.Clear(.DataBuffer, 0, .DataBuffer.Length)
                .Version = 0
                .InUse = True
            End With
            Return CShort(n)
        End SyncLock
    End Function

    Friend Sub ReleaseBtrieveSlot(ByVal slot As Integer)
        SyncLock BtrieveSlotTable
            BtrieveSlotTable(slot).InUse = False
        End SyncLock
    End Sub

    Friend Function BtrieveSlots(ByVal slot As Integer) As BtrieveSlot
        SyncLock BtrieveSlotTable
            Return BtrieveSlotTable(slot)
        End SyncLock
    End Function

    ''' <summary>
    ''' The live data buffer of a slot (the one Btrieve reads records into and writes them from).
    ''' </summary>
    Public Function RecordBuffer(ByVal slot As Integer) As Byte()
        Return BtrieveSlots(slot).DataBuffer
    End Function


End Module
