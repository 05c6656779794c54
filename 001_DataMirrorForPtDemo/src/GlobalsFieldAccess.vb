Imports System.Text

''' <summary>
''' Field readers and writers of the record buffers (RecordBuffer), by slot and byte offset. The
''' Field* members are the one implementation that every reader family shares: strings are
''' fixed-length, zero-terminated ANSI; integers little-endian; doubles IEEE 8 bytes; booleans one
''' byte; GUIDs 16 bytes, given as "{...}" text; dates 4 bytes (day, month, year as Int16), an empty
''' date reading as 1 Jan 1900; timestamps 8 bytes of 100-nanosecond ticks. A negative offset marks
''' a field that the file's layout lacks: it reads as empty or zero, and writes to it are dropped.
''' </summary>
Partial Module Globals

#Region "Shared implementation"

    ''' <summary>
    ''' The date an empty (all zero) date field reads as.
    ''' </summary>
    Friend ReadOnly FieldNoDate As Date = #1/1/1900#

    Friend Function FieldText(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        If offset < 0 OrElse length <= 0 Then Return String.Empty
        Dim buffer As Byte() = RecordBuffer(slot)
        Dim count As Integer = Array.IndexOf(buffer, CByte(0), offset, length) - offset
        If count < 0 Then count = length
        Return Encoding.Default.GetString(buffer, offset, count)
    End Function

    ''' <summary>
    ''' Writes at most length - 1 characters and fills the rest of the field with zeros.
    ''' </summary>
    Friend Sub SetFieldText(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        If offset < 0 OrElse length <= 0 Then Exit Sub
        Dim text As Byte() = Encoding.Default.GetBytes(If(value, String.Empty))
        Dim buffer As Byte() = RecordBuffer(slot)
        Array.Clear(buffer, offset, length)
        Array.Copy(text, 0, buffer, offset, Math.Min(text.Length, length - 1))
    End Sub

    Friend Sub SetFieldBytes(ByVal slot As Integer, ByVal offset As Integer, ByVal bytes As Byte())
        If offset < 0 Then Exit Sub
        Array.Copy(bytes, 0, RecordBuffer(slot), offset, bytes.Length)
    End Sub

    Friend Function FieldByte(ByVal slot As Integer, ByVal offset As Integer) As Byte
        If offset < 0 Then Return 0
        Return RecordBuffer(slot)(offset)
    End Function

    Friend Sub SetFieldByte(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldBytes(slot, offset, New Byte() {CByte(value And &HFF)})
    End Sub

    Friend Function FieldBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldByte(slot, offset) <> 0
    End Function

    Friend Sub SetFieldBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldByte(slot, offset, If(value, 1, 0))
    End Sub

    Friend Function FieldInt16(ByVal slot As Integer, ByVal offset As Integer) As Short
        If offset < 0 Then Return 0
        Return BitConverter.ToInt16(RecordBuffer(slot), offset)
    End Function

    Friend Sub SetFieldInt16(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldBytes(slot, offset, BitConverter.GetBytes(value))
    End Sub

    Friend Function FieldInt32(ByVal slot As Integer, ByVal offset As Integer) As Integer
        If offset < 0 Then Return 0
        Return BitConverter.ToInt32(RecordBuffer(slot), offset)
    End Function

    Friend Sub SetFieldInt32(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldBytes(slot, offset, BitConverter.GetBytes(value))
    End Sub

    Friend Function FieldInt64(ByVal slot As Integer, ByVal offset As Integer) As Long
        If offset < 0 Then Return 0
        Return BitConverter.ToInt64(RecordBuffer(slot), offset)
    End Function

    Friend Sub SetFieldInt64(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Long)
        SetFieldBytes(slot, offset, BitConverter.GetBytes(value))
    End Sub

    Friend Function FieldDouble(ByVal slot As Integer, ByVal offset As Integer) As Double
        If offset < 0 Then Return 0
        Return BitConverter.ToDouble(RecordBuffer(slot), offset)
    End Function

    Friend Sub SetFieldDouble(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldBytes(slot, offset, BitConverter.GetBytes(value))
    End Sub

    ''' <summary>
    ''' A currency field: an 8-byte integer holding the amount times 10000.
    ''' </summary>
    Friend Function FieldCurrency(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return CDbl(Decimal.FromOACurrency(FieldInt64(slot, offset)))
    End Function

    Friend Sub SetFieldCurrency(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldInt64(slot, offset, Decimal.ToOACurrency(CDec(value)))
    End Sub

    Friend Function FieldGuid(ByVal slot As Integer, ByVal offset As Integer) As String
        If offset < 0 Then Return String.Empty
        Dim bytes(15) As Byte
        Array.Copy(RecordBuffer(slot), offset, bytes, 0, 16)
        Return New Guid(bytes).ToString("B").ToUpperInvariant()
    End Function

    ''' <summary>
    ''' Empty text stores the empty GUID.
    ''' </summary>
    Friend Sub SetFieldGuid(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        If String.IsNullOrEmpty(value) Then
            SetFieldBytes(slot, offset, Guid.Empty.ToByteArray())
        Else
            SetFieldBytes(slot, offset, New Guid(value).ToByteArray())
        End If
    End Sub

    Friend Function FieldDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return DateFromPacked(FieldInt32(slot, offset))
    End Function

    Friend Sub SetFieldDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldInt32(slot, offset, DateToPacked(value))
    End Sub

    ''' <summary>
    ''' A date field's 4 bytes as one little-endian integer: day + month * 256 + year * 65536.
    ''' </summary>
    Friend Function DateFromPacked(ByVal packed As Integer) As Date
        Dim day As Integer = packed And &HFF
        Dim month As Integer = (packed >> 8) And &HFF
        Dim year As Integer = (packed >> 16) And &HFFFF
        If day = 0 OrElse month = 0 OrElse year = 0 Then Return FieldNoDate
        Return DateSerial(year, month, day)
    End Function

    Friend Function DateToPacked(ByVal value As Date) As Integer
        If value = Nothing OrElse value = FieldNoDate Then Return 0
        Return value.Day Or (value.Month << 8) Or (value.Year << 16)
    End Function

    ''' <summary>
    ''' Text of a timestamp field (UTC); zero gives an empty string.
    ''' </summary>
    Friend Function TimestampText(ByVal ticks As Long) As String
        If ticks <= 0 OrElse ticks > Date.MaxValue.Ticks Then Return String.Empty
        Return New Date(ticks).ToString("M/d/yyyy h:mm:ss.fff tt", Globalization.CultureInfo.InvariantCulture)
    End Function

    Friend Function TimestampTicks(ByVal text As String) As Long
        If String.IsNullOrEmpty(text) Then Return 0
        Return Date.Parse(text, Globalization.CultureInfo.InvariantCulture).Ticks
    End Function

    ''' <summary>
    ''' Zeros the whole record buffer of a slot.
    ''' </summary>
    Friend Sub ClearFields(ByVal slot As Integer)
        Dim buffer As Byte() = RecordBuffer(slot)
        Array.Clear(buffer, 0, buffer.Length)
    End Sub

    ''' <summary>
    ''' An array subscript checked against its bounds; one out of bounds raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend Function FieldIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        If index < lowBound OrElse index > highBound Then Throw New IndexOutOfRangeException()
        Return CShort(index)
    End Function

#End Region

#Region "Chart, ChangeOrderDetail"

    Public Function GetField_Str(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub PutField_Str(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetField_Dbl(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub PutField_Dbl(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function GetField_I4(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub PutField_I4(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetField_I1(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldByte(slot, offset)
    End Function

    Public Sub PutField_I1(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function GetField_GUID(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub PutField_GUID(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function GetField_Bool(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub PutField_Bool(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    ''' <summary>
    ''' Also clears the Contacts, Cost and TaxTable records.
    ''' </summary>
    Public Sub ClearRecord(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function ValidateSubscriptIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

#End Region

#Region "Employees"

    Public Function ReadDouble(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub WriteDouble(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function ReadString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub WriteString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function ReadBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub WriteBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function ReadShort(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub WriteShort(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function ReadInteger(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub WriteInteger(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function ReadDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub WriteDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function ReadGUID(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub WriteGUID(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function ReadByte(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub WriteByte(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    ''' <summary>
    ''' Also clears the DefaultJobData and DefaultPayrollFields records.
    ''' </summary>
    Public Sub ClearRecordBuffer(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    ''' <summary>
    ''' Also the subscript check of DefaultPriceLevels and DefaultShipMethod.
    ''' </summary>
    Public Function CheckRange(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

#End Region

#Region "Contacts, Cost"

    Public Function GetStringField(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub SetStringField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetIntegerField(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub SetIntegerField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetShortField(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub SetShortField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    ''' <summary>
    ''' The 8-byte LastSavedAt timestamp.
    ''' </summary>
    Public Function GetLongField(ByVal slot As Integer, ByVal offset As Integer) As Long
        Return FieldInt64(slot, offset)
    End Function

    Public Sub SetLongField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Long)
        SetFieldInt64(slot, offset, value)
    End Sub

    Public Function GetBooleanField(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub SetBooleanField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    ''' <summary>
    ''' The 16-byte GUID field as text.
    ''' </summary>
    Public Function GetCharArrayFieldAsString(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub setCharArrayField(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function FileNumberToTimestamp(ByVal ticks As Long) As String
        Return TimestampText(ticks)
    End Function

    Public Sub TimeStampToFileNumber(ByVal text As String, ByRef ticks As Long)
        ticks = TimestampTicks(text)
    End Sub

#End Region

#Region "DefaultEmployeeData3"

    Public Function vIntGet(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub vIntSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function vStrGet(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub vStrSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function vBoGet(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub vBoSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function vDbGet(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub vDbSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function vByGet(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub vByPut(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function vShGet(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub vShSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function vGuidGet(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub vGuidSet(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub vClear(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function vFixIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

#End Region

End Module
