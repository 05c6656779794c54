Option Strict Off
Option Explicit On
''' <summary>
''' The three ids here must stay equal to ClassId, InterfaceId and EventsId below. COM clients bind
''' to these values, so changing any one of them breaks existing registrations.
''' </summary>
<Microsoft.VisualBasic.ComClass("7a9a027a-443e-4afb-893d-76686f428563", "296b7049-d275-4cda-abfb-5058dd4c2db7", "68a91ab0-28f0-4030-87d9-dbb66c39f647")> _
Public Class PayTypes

	Public Const ClassId As String = "7a9a027a-443e-4afb-893d-76686f428563"
	Public Const InterfaceId As String = "296b7049-d275-4cda-abfb-5058dd4c2db7"
	Public Const EventsId As String = "68a91ab0-28f0-4030-87d9-dbb66c39f647"

	''' <summary>
	''' Every helper call wraps this index in extra parentheses. That makes VB pass a copy, so a
	''' ByRef parameter in a helper cannot change the cached index.
	''' </summary>
	Private m_ipPayrollInterface As Short			'The index to the PC structure on the master PC, cached as per instructions

	''' <summary>
	''' Read from dPCType and compared against 27.1 in SetOffsets to choose the field layout.
	''' </summary>
	Private m_dCurrentSchemaVersion As Double	'The schema version of this file on this branch, initialized in the Initialize call

	Private m_iRecordNumberOffset As Short
	Private m_iNameOffset As Short
	Private m_iAccountNOOffset As Short
	Private m_iWageTypeOffset As Short
	Private m_iRateNumberOffset As Short
	Private m_iRateOrderNumberOffset As Short

	'*************************************************************************
	'The Initialize method must be called once before any properties can
	'be set or retrieved.
	'*************************************************************************
	Public Function Initialize(ByVal pbNumber As Short) As Boolean

		'Cache the payroll interface number
		m_ipPayrollInterface = pbNumber

		'First make sure that the device is open
		If m_ipPayrollInterface < 0 Then
			' A negative index returns before the schema version is read and before SetOffsets
			' runs. Every offset then stays at its default of 0, so properties must not be used
			' after a False return.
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

	'*************************************************************************
	'This SetOffsets function will set the offsets for the given schema version
	'*************************************************************************
	Private Sub SetOffsets()
		'Check for original schema version
		If m_dCurrentSchemaVersion >= 27.1# Then
			'For the original schema version
			m_iRecordNumberOffset = 0
			' Each long field is 4 bytes wide, which is why the long offsets step by 4 (20, 24,
			' 28, 32). The layout therefore ends at byte 36.
			m_iNameOffset = 4
			m_iAccountNOOffset = 20
			m_iWageTypeOffset = 24
			m_iRateNumberOffset = 28
			m_iRateOrderNumberOffset = 32
		Else
			'Invalid schema version
			m_iRecordNumberOffset = -1
			' Schema versions below 27.1 get -1 for every field. The accessors then receive -1
			' rather than any real position in the record.
			m_iNameOffset = -1
			m_iAccountNOOffset = -1
			m_iWageTypeOffset = -1
			m_iRateNumberOffset = -1
			m_iRateOrderNumberOffset = -1
		End If
	End Sub

	'*************************************************************************
	Public Property RecordNumber() As Integer
		Get
			'Return the long value
			RecordNumber = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iRecordNumberOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iRecordNumberOffset), Value)
		End Set
	End Property

	''' <summary>
	''' Get and Set both pass 17 as the field length; keep the two values equal.
	''' </summary>
	Public Property Name() As String
		Get
			'Return the string value
			Name = sPayrollCustomerMgmtGetString((m_ipPayrollInterface), (m_iNameOffset), 17)
		End Get
		Set(ByVal Value As String)
			'Set the string value
			Call sPayrollCustomerMgmtSetString((m_ipPayrollInterface), (m_iNameOffset), Value, 17)
		End Set
	End Property

	Public Property AccountRecordNumber() As Integer
		Get
			'Return the long value
			AccountRecordNumber = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iAccountNOOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iAccountNOOffset), Value)
		End Set
	End Property

	Public Property WageType() As Integer
		Get
			'Return the long value
			WageType = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iWageTypeOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iWageTypeOffset), Value)
		End Set
	End Property

	Public Property RateNumber() As Integer
		Get
			'Return the long value
			RateNumber = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iRateNumberOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iRateNumberOffset), Value)
		End Set
	End Property

	Public Property RateOrderNumber() As Integer
		Get
			'Return the long value
			RateOrderNumber = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iRateOrderNumberOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iRateOrderNumberOffset), Value)
		End Set
	End Property


End Class
