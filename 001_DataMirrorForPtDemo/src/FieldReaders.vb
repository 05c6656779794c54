' The field readers and writers that the record classes call by bare name, one module per family.
' Each one reads or writes the slot's record buffer through the shared Field* members of Globals
' (GlobalsFieldAccess.vb), so the field formats and the handling of absent (-1) fields are the same
' for every family.

''' <summary>
''' CompanyInformation. FldValue is a 2-byte integer, FldLong a 4-byte one, FldChar a GUID,
''' FldFloat a double and FldCurrency an 8-byte currency amount.
''' </summary>
Module CompanyInformationFields

    Public Function FldStrg(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub AddString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function FldValue(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub AddValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function FldBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub AddBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function FldLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub AddLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function FldDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub AddDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function FldChar(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub AddChar(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function FldFloat(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub AddFloat(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function FldCurrency(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldCurrency(slot, offset)
    End Function

    Public Sub AddCurrency(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldCurrency(slot, offset, value)
    End Sub

    Public Sub ClearString(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function ArrayCounter(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' DefaultCustomerData. GetPerInteger is a 2-byte integer, GetPerIntegerAsLong and PutPerLong a
''' 4-byte one, GetPerChar a single byte and the table string a GUID.
''' </summary>
Module CustomerDefaultsFields

    Public Function GetPerString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub PutPerString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetPerInteger(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub PutPerInteger(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function GetPerIntegerAsLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub PutPerLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetPerDouble(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub PutPerDouble(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function GetPerBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub PutPerBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function GetPerChar(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub PutPerChar(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function GetTableString(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub PutTableString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub ClearFile(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function GetElementNumber(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' DefaultEmployeeData5 (W-2 setup). Short is 2 bytes, Int 4 bytes.
''' </summary>
Module EmployeeW2DefaultsFields

    Public Function gUseEmpInfoString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub gSetEmpInfoString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function gUseEmpInfoShort(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub gSetEmpInfoShort(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function gUseEmpInfoInt(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub gSetEmpInfoInt(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function gUseEmpInfoGuid(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub gSetEmpInfoGuid(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub gClearEmpListRecord(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function gConvIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' DefaultGLAccounts and DefaultInventoryData. A "bit" is a one-byte flag, US a GUID and ZS a
''' zero-terminated string.
''' </summary>
Module InventoryDefaultsFields

    Public Function PvGetI2(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub PvPutI2(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function PvGetInt4(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub PvPutInt4(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function PvGetBit(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub PvPutBit(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function PvGetUS(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub PvPutUS(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function PvGetZS(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub PvPutZS(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Sub PvClear(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function ArrayIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' DefaultJobData and DefaultPayrollFields (their clear is Globals.ClearRecordBuffer). Integer is 2
''' bytes, Long 4 bytes.
''' </summary>
Module JobPayrollDefaultsFields

    Public Function GetStringValue(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub SetStringValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetIntegerValue(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub SetIntegerValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function GetLongValue(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub SetLongValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetDoubleValue(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub SetDoubleValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function GetBooleanValue(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub SetBooleanValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function GetByteValue(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub SetByteValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function GetGUIDValue(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub SetGUIDValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function ConvertJtabMatrix(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' DefaultPriceLevels and DefaultShipMethod (their subscript check is Globals.CheckRange). Integer
''' is 2 bytes, Real a double.
''' </summary>
Module PriceLevelShipMethodFields

    Public Function GetBufferString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub SetBufferString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetBufferInteger(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub SetBufferInteger(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function GetBufferReal(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub SetBufferReal(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Sub ClearFileBuffer(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

End Module

''' <summary>
''' DefaultVendorData; GetGuid and SetGuid also serve TaxTable. Int is 2 bytes, Long 4 bytes.
''' </summary>
Module VendorDefaultsFields

    Public Function GetStr(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub SetStr(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetInt(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub SetInt(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function GetLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub SetLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetDbl(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub SetDbl(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function GetBool(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub SetBool(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function GetByte(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub SetByte(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function GetGuid(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub SetGuid(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub ClearRef(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function Cbound(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' EventLog. A word is an unsigned 2-byte value, a short int a signed one.
''' </summary>
Module EventLogFields

    Public Function cfString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub cfSetString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function cfBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub cfSetBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function cfByte(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub cfSetByte(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function cfWord(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt16(slot, offset) And &HFFFF
    End Function

    Public Sub cfSetWord(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldBytes(slot, offset, BitConverter.GetBytes(CUShort(value And &HFFFF)))
    End Sub

    Public Function cfShortInt(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub cfSetShortInt(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function cfDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub cfSetDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function cfGuid(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub cfSetGuid(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub cfClearRec(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

End Module

''' <summary>
''' GeneralData. Int is 4 bytes, SInt 2 bytes.
''' </summary>
Module GeneralDataFields

    Public Function CLNGetStrFld(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub CLNSetStrFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function CLNGetIntFld(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub CLNSetIntFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function CLNGetSIntFld(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub CLNSetSIntFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function CLNGetBoolFld(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub CLNSetBoolFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function CLNGetDateFld(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub CLNSetDateFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function CLNGetGUIDFld(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub CLNSetGUIDFld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub ZeroAllFields(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function CLNGetListIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' JobEstimate. A plain value is a double, the string value a GUID.
''' </summary>
Module JobEstimateFields

    Public Function getValue(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub setValue(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function getValueLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub setValueLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function getValueString(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub setValueString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub Cls(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

End Module

''' <summary>
''' TaxTable (GetGuid and SetGuid are in VendorDefaultsFields). Integer is 2 bytes, Long 4 bytes and
''' the bracket amounts doubles.
''' </summary>
Module TaxTableFields

    Public Function GetTextData(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub SetTextData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function GetIntegerData(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub SetIntegerData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function GetLongData(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub SetLongData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function GetCurrencyData(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub SetData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function GetFlagData(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub SetFlagData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function GetByteData(ByVal slot As Integer, ByVal offset As Integer) As Byte
        Return FieldByte(slot, offset)
    End Function

    Public Sub SetByteData(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Byte)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function DataIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' Ticket. Numeric is a 2-byte integer, Number a double, LongInteger 4 bytes, Logical one byte.
''' </summary>
Module TicketFields

    Public Function DBReadString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub DBWriteString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function DBReadNumeric(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub DBWriteNumeric(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function DBReadNumber(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub DBWriteNumber(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function DBReadLongInteger(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub DBWriteLongInteger(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function DBReadLogical(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub DBWriteLogical(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function DBReadDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub DBWriteDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function DBReadGUID(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub DBWriteGuid(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub SetDefaults(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

End Module

''' <summary>
''' SalesTaxCodeRecord, StatusCode and TaxAuthority. A is a string, I1 one byte, I4 four bytes and L
''' a one-byte logical. The TaxAuthority rates and change-at amount (BTRV_ReadI2 and
''' ITR2_FieldPos) are doubles: in the version 11 layout they are 8 bytes apart (40, 48). A date is
''' handed over as its 4 packed bytes, which FromVisualDate and ToVisualDate turn into text and
''' back.
''' </summary>
Module TaxCodeStatusFields

    Public Function BTRV_ReadA(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub ITR2_A(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function BTRV_ReadI1(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldByte(slot, offset)
    End Function

    Public Sub ITR2_I1(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldByte(slot, offset, value)
    End Sub

    Public Function BTRV_ReadI4(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub ITR2_I4(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function BTRV_ReadL(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub ITR2_L(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function BTRV_ReadI2(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub ITR2_FieldPos(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function BTRV_ReadGUID(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub BTRV_WriteGUID(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function BTRV_ReadDate(ByVal slot As Integer, ByVal offset As Integer) As Long
        Return FieldInt32(slot, offset)
    End Function

    Public Sub BTRV_WriteDate(ByVal slot As Integer, ByVal offset As Integer, ByVal packed As Long)
        SetFieldInt32(slot, offset, CInt(packed))
    End Sub

    ''' <summary>
    ''' The date as M/d/yyyy text; an empty date gives an empty string.
    ''' </summary>
    Public Function FromVisualDate(ByVal packed As Long) As String
        If packed = 0 Then Return String.Empty
        Return DateFromPacked(CInt(packed)).ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Sub ToVisualDate(ByVal text As String, ByRef packed As Long)
        If String.IsNullOrEmpty(text) Then
            packed = 0
        Else
            packed = DateToPacked(Date.Parse(text, Globalization.CultureInfo.InvariantCulture))
        End If
    End Sub

    Public Sub Clear_Tbl(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function TranslateIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' PayTypes, PaymentMethods and Phase.
''' </summary>
Module PayrollInterfaceFields

    Public Function sPayrollCustomerMgmtGetString(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub sPayrollCustomerMgmtSetString(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function lPayrollCustomerMgmtGetLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub lPayrollCustomerMgmtSetLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function bPayrollCustomerMgmtGetBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub bPayrollCustomerMgmtSetBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function sPayrollCustomerMgmtGetGUID(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub sPayrollCustomerMgmtSetGUID(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub fPayrollCustomerMgmtClearRecord(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

End Module

''' <summary>
''' Vendors. Alpha is a string, SmallInt 2 bytes, Long 4 bytes, Money a double at the start of its
''' slot, Text a GUID and Timestamp 8 bytes.
''' </summary>
Module VendorFields

    Public Function MHDBGetAlpha(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub MHDBPutAlpha(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function MHDBGetSmallInt(ByVal slot As Integer, ByVal offset As Integer) As Short
        Return FieldInt16(slot, offset)
    End Function

    Public Sub MHDBPutSmallInt(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Short)
        SetFieldInt16(slot, offset, value)
    End Sub

    Public Function MHDBGetLong(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub MHDBPutLong(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function MHDBGetMoney(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub MHDBPutMoney(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function MHDBGetBoolean(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub MHDBPutBoolean(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function MHDBGetDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub MHDBPutDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function MHDBGetText(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub MHDBPutText(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Function MHDBGetTimestamp(ByVal slot As Integer, ByVal offset As Integer) As Long
        Return FieldInt64(slot, offset)
    End Function

    Public Sub MHDBPutTimestamp(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Long)
        SetFieldInt64(slot, offset, value)
    End Sub

    Public Function MHDBEncDateTime(ByVal ticks As Long) As String
        Return TimestampText(ticks)
    End Function

    Public Sub MHDBDecDateTime(ByVal text As String, ByRef ticks As Long)
        ticks = TimestampTicks(text)
    End Sub

    Public Sub MHDBClearRecord(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function MHDBValidateIndex(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module

''' <summary>
''' WorkTicket. gm_Fld and gs_Fld are the GUID, gm_Txt and gs_Txt strings.
''' </summary>
Module WorkTicketFields

    Public Function gm_Txt(ByVal slot As Integer, ByVal offset As Integer, ByVal length As Integer) As String
        Return FieldText(slot, offset, length)
    End Function

    Public Sub gs_Txt(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String, ByVal length As Integer)
        SetFieldText(slot, offset, value, length)
    End Sub

    Public Function gm_GetFldI32(ByVal slot As Integer, ByVal offset As Integer) As Integer
        Return FieldInt32(slot, offset)
    End Function

    Public Sub gs_PutFldI32(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Integer)
        SetFieldInt32(slot, offset, value)
    End Sub

    Public Function gm_GetFldDbl(ByVal slot As Integer, ByVal offset As Integer) As Double
        Return FieldDouble(slot, offset)
    End Function

    Public Sub gs_PutFldDbl(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Double)
        SetFieldDouble(slot, offset, value)
    End Sub

    Public Function gm_GetFldBool(ByVal slot As Integer, ByVal offset As Integer) As Boolean
        Return FieldBoolean(slot, offset)
    End Function

    Public Sub gs_PutFldBool(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Boolean)
        SetFieldBoolean(slot, offset, value)
    End Sub

    Public Function gm_GetFldDate(ByVal slot As Integer, ByVal offset As Integer) As Date
        Return FieldDate(slot, offset)
    End Function

    Public Sub gs_PutFldDate(ByVal slot As Integer, ByVal offset As Integer, ByVal value As Date)
        SetFieldDate(slot, offset, value)
    End Sub

    Public Function gm_Fld(ByVal slot As Integer, ByVal offset As Integer) As String
        Return FieldGuid(slot, offset)
    End Function

    Public Sub gs_Fld(ByVal slot As Integer, ByVal offset As Integer, ByVal value As String)
        SetFieldGuid(slot, offset, value)
    End Sub

    Public Sub gfClearRecord(ByVal slot As Integer)
        ClearFields(slot)
    End Sub

    Public Function gm_IntegerRange(ByVal lowBound As Integer, ByVal highBound As Integer, ByVal index As Integer) As Short
        Return FieldIndex(lowBound, highBound, index)
    End Function

End Module
