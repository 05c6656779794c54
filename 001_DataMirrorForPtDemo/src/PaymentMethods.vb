Option Strict Off
Option Explicit On
''' <summary>
''' The three ids here must stay equal to ClassId, InterfaceId and EventsId below. COM clients bind
''' to these values, so changing any one of them breaks existing registrations.
''' </summary>
<Microsoft.VisualBasic.ComClass("65690ccd-e0ab-4187-a8d0-23db924bac9a", "ca173897-bb5f-4ab8-903b-884fe325b6ce", "5610a3ba-92f0-470a-ac9c-0273ffd70aa9")> _
Public Class PaymentMethods

	Public Const ClassId As String = "65690ccd-e0ab-4187-a8d0-23db924bac9a"
	Public Const InterfaceId As String = "ca173897-bb5f-4ab8-903b-884fe325b6ce"
	Public Const EventsId As String = "5610a3ba-92f0-470a-ac9c-0273ffd70aa9"

	Private m_ipPayrollInterface As Short			'The index to the PC structure on the master PC, cached as per instructions

	Private m_dCurrentSchemaVersion As Double	'The schema version of this file on this branch, initialized in the Initialize call

	Private m_iRecordNumberOffset As Short
	Private m_iPaymentMethodKeyOffset As Short
	Private m_iAreaKeyOffset As Short
	Private m_iPaymentMethodIndexOffset As Short
	Private m_iPaymentMethodDescOffset As Short
	Private m_iLastUpdateCounterOffset As Short

	'*************************************************************************
	'The Initialize method must be called once before any properties can
	'be set or retrieved.
	'*************************************************************************
	Public Function Initialize(ByVal pbNumber As Short) As Boolean

		'Cache the payroll interface number
		m_ipPayrollInterface = pbNumber

		'First make sure that the device is open
		If m_ipPayrollInterface < 0 Then
			' A negative index returns before SetOffsets runs, so every offset stays at its
			' default of 0.
			Initialize = False
			Exit Function
		End If

		'Get the schema version (size of specific record)
		m_dCurrentSchemaVersion = BtrieveSlots(m_ipPayrollInterface).Version

		'Set the offsets for this schema version
		SetOffsets()

		'Return success
		Initialize = True

	End Function


	'*************************************************************************
	Public Function ClearRecord() As Short

		'Initialize the record (Send a new record message to the PC and
		'get a new structure)
		fPayrollCustomerMgmtClearRecord((m_ipPayrollInterface))

		'Return successful
		ClearRecord = 0

	End Function


	''' <summary>
	''' Only PaymentMethodDesc and LastUpdateCounter can be written; the key, area and index fields
	''' are read-only through this class.
	''' </summary>
	Public ReadOnly Property RecordNumber() As Integer
		Get
			'Return the long value
			RecordNumber = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iRecordNumberOffset))
		End Get
	End Property

	''' <summary>
	''' The key is read as a GUID from offset 4. The next field starts at 20, leaving the 16 bytes a
	''' GUID occupies.
	''' </summary>
	Public ReadOnly Property PaymentMethodKey() As String
		Get
			'Return the string value
			PaymentMethodKey = sPayrollCustomerMgmtGetGUID((m_ipPayrollInterface), (m_iPaymentMethodKeyOffset))
		End Get
	End Property

	Public ReadOnly Property AreaKey() As Integer
		Get
			'Return the long value
			AreaKey = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iAreaKeyOffset))
		End Get
	End Property

	Public ReadOnly Property PaymentMethodIndex() As Integer
		Get
			'Return the long value
			PaymentMethodIndex = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iPaymentMethodIndexOffset))
		End Get
	End Property

	''' <summary>
	''' Get and Set both use a length of 21. The field starts at 28 and ends before 49 (28 + 21 =
	''' 49), where LastUpdateCounter begins.
	''' </summary>
	Public Property PaymentMethodDesc() As String
		Get
			'Return the string value
			PaymentMethodDesc = sPayrollCustomerMgmtGetString((m_ipPayrollInterface), (m_iPaymentMethodDescOffset), 21)
		End Get
		Set(ByVal Value As String)
			'Set the string value
			Call sPayrollCustomerMgmtSetString((m_ipPayrollInterface), (m_iPaymentMethodDescOffset), Value, 21)
		End Set
	End Property

	Public Property LastUpdateCounter() As Integer
		Get
			'Return the long value
			LastUpdateCounter = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iLastUpdateCounterOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iLastUpdateCounterOffset), Value)
		End Set
	End Property

	'*************************************************************************
	'This SetOffsets function will set the offsets for the given schema version
	'*************************************************************************
	Private Sub SetOffsets()
		'For the original schema version
		m_iRecordNumberOffset = 0
		' Unlike PayTypes, there is no schema version check here: every version gets this one
		' layout.
		m_iPaymentMethodKeyOffset = 4
		m_iAreaKeyOffset = 20
		m_iPaymentMethodIndexOffset = 24
		m_iPaymentMethodDescOffset = 28
		' This follows directly after the 21-byte description at 28, not on a 4-byte step.
		m_iLastUpdateCounterOffset = 49

	End Sub

End Class
