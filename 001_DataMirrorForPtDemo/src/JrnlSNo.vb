' Exposes one journal serial-number record held in a numbered record buffer as typed properties.
' Initialize must run first: it stores the buffer number, reads that buffer's data version and
' picks the field positions for that version. Each property then hands the buffer number and its
' field position to a shared Globals accessor, so every read and write goes straight to the
' buffer. Until Initialize succeeds, every position is zero and every property addresses the start
' of buffer 0.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<ComClass("BD20ED5A-9BB7-4f56-9123-284C15AF6E53", "AB4AFFEF-071D-4583-8E24-4F75B52A41C4", "B79075BB-C475-4819-93E2-BE09C0167291")>
Public Class JrnlSNo
	
    ''' <summary>
    ''' Index into BtrieveSlots; every accessor call passes it, so one instance works on exactly one
    ''' buffer.
    ''' </summary>
    Private bufferNumber As Short
    Private dataVersion As Double
	'--- Version-specific values
	Private guidField As Short
	'--- Field numbers
	Private itemRecordNumberField As Short
	''' <summary>
	''' Each value is a byte position within the record. For example, the serial number starts at 8
	''' and holds 31 characters, so it ends at 39, where the transaction class starts.
	''' </summary>
	Private jrnlPostOrderField As Short
	Private jrnlRowIndexField As Short
	Private lastUpdateCounterField As Short
	Private serialNumberField As Short
	Private serialRecordNumberField As Short
	Private transactionClassField As Short
	Private transactionCostField As Short
	Private transactionDateField As Short
	Private workTktReferenceNumberField As Short
	
	
	''' <summary>
	''' Returns False for a negative buffer number and leaves the version and positions untouched.
	''' Otherwise it returns True without checking that the slot exists.
	''' </summary>
	Public Function Initialize(ByVal pbNumber As Short) As Boolean
		
		bufferNumber = pbNumber
		If bufferNumber < 0 Then
			Initialize = False
			Exit Function
		End If
		' The version must be read before SetFieldOffsets, which chooses the layout from it.
		dataVersion = BtrieveSlots(bufferNumber).Version
		SetFieldOffsets()
		
		Initialize = True
		
	End Function
	
	''' <summary>
	''' After the fields are cleared, a double zero is written into the cost field. The result is
	''' always 0.
	''' </summary>
	Public Function ClearRecord() As Short
        Globals.ClearFields(bufferNumber)
        Globals.SetFieldDouble(bufferNumber, transactionCostField, 0)
		
		ClearRecord = 0
		
	End Function
	
    Public Property GUID() As String
        Get
            GUID = FieldGuid(bufferNumber, guidField)
        End Get
        Set(value As String)
            SetFieldGuid(bufferNumber, guidField, value)
        End Set
    End Property
	
    Public Property ItemRecordNumber() As Integer
        Get
            ItemRecordNumber = Globals.FieldInt32(bufferNumber, itemRecordNumberField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, itemRecordNumberField, value)
        End Set
    End Property

    Public Property JrnlPostOrder() As Integer
        Get
            JrnlPostOrder = Globals.FieldInt32(bufferNumber, jrnlPostOrderField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, jrnlPostOrderField, value)
        End Set
    End Property

    Public Property JrnlRowIndex() As Integer
        Get
            JrnlRowIndex = Globals.FieldInt32(bufferNumber, jrnlRowIndexField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, jrnlRowIndexField, value)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer
        Get
            LastUpdateCounter = Globals.FieldInt32(bufferNumber, lastUpdateCounterField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, lastUpdateCounterField, value)
        End Set
    End Property

    Public Property SerialNumber() As String
        Get
            ' Reads are capped at 31 characters, the width of the gap between position 8 and the
            ' transaction class at 39.
            SerialNumber = Globals.FieldText(bufferNumber, serialNumberField, 31)
        End Get
        Set(value As String)
            SetFieldText(bufferNumber, serialNumberField, value, 31)
        End Set
    End Property

    Public Property SerialRecordNumber() As Integer
        Get
            SerialRecordNumber = Globals.FieldInt32(bufferNumber, serialRecordNumberField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, serialRecordNumberField, value)
        End Set
    End Property

    Public Property TransactionClass() As Integer
        Get
            TransactionClass = Globals.FieldInt32(bufferNumber, transactionClassField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, transactionClassField, value)
        End Set
    End Property

    Public Property TransactionCost() As Double
        Get
            TransactionCost = Globals.FieldDouble(bufferNumber, transactionCostField)
        End Get
        Set(value As Double)
            SetFieldDouble(bufferNumber, transactionCostField, value)
        End Set
    End Property

    Public Property TransactionDate() As System.DateTime
        Get
            TransactionDate = Globals.FieldDate(bufferNumber, transactionDateField)
        End Get
        Set(value As System.DateTime)
            SetFieldDate(bufferNumber, transactionDateField, value)
        End Set
    End Property

    Public Property WorkTktReferenceNumber() As Integer
        Get
            WorkTktReferenceNumber = Globals.FieldInt32(bufferNumber, workTktReferenceNumberField)
        End Get
        Set(value As Integer)
            SetFieldInt32(bufferNumber, workTktReferenceNumberField, value)
        End Set
    End Property
	
	''' <summary>
	''' Lays out the record for the version read in Initialize. The first four fields sit at the
	''' same positions in every layout. Later fields move back as the cost field widens.
	''' </summary>
	Private Sub SetFieldOffsets()
		' In this layout the cost field spans 20 bytes, from 43 up to the date at 63. The GUID
		' takes 16 bytes, from 79 to 95.
		If dataVersion >= 19.0# Then
			serialRecordNumberField = 0
			itemRecordNumberField = 4
            serialNumberField = 8
            transactionClassField = 39
            transactionCostField = 43
            transactionDateField = 63
            jrnlPostOrderField = 67
            jrnlRowIndexField = 71
            workTktReferenceNumberField = 75
            guidField = 79
            lastUpdateCounterField = 95
		ElseIf dataVersion >= 13.0# Then 
            serialRecordNumberField = 0
            itemRecordNumberField = 4
            serialNumberField = 8
            transactionClassField = 39
            transactionCostField = 43
            transactionDateField = 55
            jrnlPostOrderField = 59
            jrnlRowIndexField = 63
            workTktReferenceNumberField = 67
            ' From version 14 the GUID is placed right after the work ticket number, at 71. The
            ' update counter follows 16 bytes later, at 87.
            If dataVersion >= 14.0# Then
                guidField = 71
                lastUpdateCounterField = 87
            Else
                guidField = -1
                lastUpdateCounterField = -1
            End If
        Else
            ' Below version 13 the cost spans 8 bytes, so the date sits at 51. The record has no
            ' GUID or update counter, marked by -1.
            serialRecordNumberField = 0
            itemRecordNumberField = 4
            serialNumberField = 8
            transactionClassField = 39
            transactionCostField = 43
            transactionDateField = 51
            jrnlPostOrderField = 55
            jrnlRowIndexField = 59
            workTktReferenceNumberField = 63
            guidField = -1
            lastUpdateCounterField = -1
        End If
	End Sub
	
End Class
