Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' One Btrieve file, opened through NativeMethods.BtrCall. btOpen takes a record slot
''' (ThreadIndex) whose data buffer every read fills, so the record classes bound to that slot see
''' the current record. Every operation returns the engine's status (PublicDefinitions.BtrieveStatus).
''' </summary>
Public Class Btrieve

    ''' <summary>
    ''' Lock bias added to a read operation (200: a single-record lock that does not wait).
    ''' </summary>
    Public Enum LockType As Short
        NoLock = 0
        SingleNoWait = 200
    End Enum

    Private Const B_OPEN As Short = 0
    Private Const B_CLOSE As Short = 1
    Private Const B_GET_EQUAL As Short = 5
    Private Const B_GET_NEXT As Short = 6
    Private Const B_GET_PREVIOUS As Short = 7
    Private Const B_GET_GE As Short = 9
    Private Const B_GET_FIRST As Short = 12
    Private Const B_GET_LAST As Short = 13
    Private Const B_STAT As Short = 15
    Private Const B_STEP_NEXT As Short = 24
    Private Const B_STEP_FIRST As Short = 33

    Private Const FileNotOpen As Short = 3

    Private slot As Short = -1

    ''' <summary>
    ''' The record slot of the open file, -1 while no file is open.
    ''' </summary>
    Public ReadOnly Property ThreadIndex() As Short
        Get
            Return slot
        End Get
    End Property

    ''' <summary>
    ''' Opens fileName in mode (-2 read-only). On success the slot keeps the company's data
    ''' version as the file's format version; on failure no slot is kept.
    ''' </summary>
    Public Function btOpen(ByVal fileName As String, ByVal mode As Short) As Short
        If slot >= 0 Then btClose()
        slot = Globals.TakeBtrieveSlot()
        Dim s As Globals.BtrieveSlot = Globals.BtrieveSlots(slot)
        Dim name As Byte() = Encoding.Default.GetBytes(fileName)
        Array.Copy(name, s.KeyBuffer, Math.Min(name.Length, s.KeyBuffer.Length - 1))
        Dim status As Short = CallEngine(B_OPEN, s, s.KeyBuffer, mode, 0)
        If status = 0 Then
            s.Version = Globals.Version
        Else
            Globals.ReleaseBtrieveSlot(slot)
            slot = -1
        End If
        Return status
    End Function

    Public Function btClose() As Short
        If slot < 0 Then Return FileNotOpen
        Dim s As Globals.BtrieveSlot = Globals.BtrieveSlots(slot)
        Dim status As Short = CallEngine(B_CLOSE, s, s.KeyBuffer, 0, 0)
        Globals.ReleaseBtrieveSlot(slot)
        slot = -1
        Return status
    End Function

    Public Function btStepFirst(ByVal lock As LockType) As Short
        Return Read(B_STEP_FIRST, 0, lock)
    End Function

    Public Function btStepNext(ByVal lock As LockType) As Short
        Return Read(B_STEP_NEXT, 0, lock)
    End Function

    Public Function btGetFirst(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_FIRST, keyNumber, lock)
    End Function

    Public Function btGetLast(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_LAST, keyNumber, lock)
    End Function

    Public Function btGetNext(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_NEXT, keyNumber, lock)
    End Function

    Public Function btGetPrevious(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_PREVIOUS, keyNumber, lock)
    End Function

    Public Function btGetEqual(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_EQUAL, keyNumber, lock)
    End Function

    Public Function btGetGreaterThanOrEqual(ByVal keyNumber As Short, ByVal lock As LockType) As Short
        Return Read(B_GET_GE, keyNumber, lock)
    End Function

    ''' <summary>
    ''' Records in the file, from a Stat call; 0 when no file is open or Stat fails.
    ''' </summary>
    Public ReadOnly Property NumberOfRecords() As Integer
        Get
            If slot < 0 Then Return 0
            Dim s As Globals.BtrieveSlot = Globals.BtrieveSlots(slot)
            ' Stat fills its own buffers, so the current record and key stay as they are.
            Dim spec(4095) As Byte
            Dim key(254) As Byte
            Dim length As Integer = spec.Length
            If CallEngine(B_STAT, s, key, 0, length, spec) <> 0 Then Return 0
            Return BitConverter.ToInt32(spec, 6)
        End Get
    End Property

    Public Sub SetKeyInt32(ByVal value As Integer, ByVal offset As Short)
        PutKey(BitConverter.GetBytes(value), offset)
    End Sub

    Public Sub SetKeyInt16(ByVal value As Short, ByVal offset As Short)
        PutKey(BitConverter.GetBytes(value), offset)
    End Sub

    Public Sub SetKeyByte(ByVal value As Byte, ByVal offset As Short)
        PutKey(New Byte() {value}, offset)
    End Sub

    ''' <summary>
    ''' A Btrieve date: day, month, then the year as a 2-byte integer.
    ''' </summary>
    Public Sub SetKeyBTDate(ByVal value As Date, ByVal offset As Short)
        Dim year As Byte() = BitConverter.GetBytes(CShort(value.Year))
        PutKey(New Byte() {CByte(value.Day), CByte(value.Month), year(0), year(1)}, offset)
    End Sub

    ''' <summary>
    ''' The GUID's 16 bytes as a record holds them; empty text gives the empty GUID.
    ''' </summary>
    Public Sub SetKeyGUID(ByVal value As String, ByVal offset As Short)
        If String.IsNullOrEmpty(value) Then
            PutKey(Guid.Empty.ToByteArray(), offset)
        Else
            PutKey(New Guid(value).ToByteArray(), offset)
        End If
    End Sub

    ''' <summary>
    ''' Writes length bytes: the text's characters, then zeros up to length.
    ''' </summary>
    Public Sub SetKeyString(ByVal value As String, ByVal length As Short, ByVal offset As Short)
        Dim bytes(length - 1) As Byte
        Dim text As Byte() = Encoding.Default.GetBytes(value)
        Array.Copy(text, bytes, Math.Min(text.Length, bytes.Length))
        PutKey(bytes, offset)
    End Sub

    Private Sub PutKey(ByVal bytes As Byte(), ByVal offset As Short)
        Array.Copy(bytes, 0, Globals.BtrieveSlots(slot).KeyBuffer, offset, bytes.Length)
    End Sub

    ''' <summary>
    ''' A read into the slot's data buffer.
    ''' </summary>
    Private Function Read(ByVal operation As Short, ByVal keyNumber As Short, ByVal lock As LockType) As Short
        If slot < 0 Then Return FileNotOpen
        Dim s As Globals.BtrieveSlot = Globals.BtrieveSlots(slot)
        Dim length As Integer = s.DataBuffer.Length
        Return CallEngine(operation + CShort(lock), s, s.KeyBuffer, keyNumber, length)
    End Function

    Private Shared Function CallEngine(ByVal operation As Short, ByVal s As Globals.BtrieveSlot, ByVal key As Byte(), ByVal keyNumber As Short, ByRef length As Integer, Optional ByVal data As Byte() = Nothing) As Short
        If data Is Nothing Then data = s.DataBuffer
        Dim pin As GCHandle = GCHandle.Alloc(data, GCHandleType.Pinned)
        Try
            Return NativeMethods.BtrCall(operation, s.PositionBlock, pin.AddrOfPinnedObject(), length, key, CByte(key.Length), keyNumber)
        Finally
            pin.Free()
        End Try
    End Function

End Class
