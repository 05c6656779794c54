''' <summary>
''' The COM ids for this class are given only in this attribute.
''' </summary>
<Microsoft.VisualBasic.ComClass("42ABDC5A-4CF8-4970-ABBE-345B889D0270", "0326FC3A-09B3-42d0-BA44-467EC7197932", "32C265C1-D09D-4d03-A4BD-E3FC96F4A14E")> _
Public Class Phase

	''' <summary>
	''' Every helper call wraps this index in extra parentheses. That makes VB pass a copy, so a
	''' ByRef parameter in a helper cannot change the cached index.
	''' </summary>
	Private m_ipPayrollInterface As Short			'The index to the PC structure on the master PC, cached as per instructions

	Private m_dCurrentSchemaVersion As Double	'The schema version of this file on this branch, initialized in the Initialize call

	Private m_iCostTypeOffset As Short
	Private m_iDescriptionOffset As Short
	Private m_iGUIDOffset As Short
	Private m_iInactiveOffset As Short
	Private m_iIndexOffset As Short
	Private m_iLastUpdateCounterOffset As Short
	Private m_iPhaseIDOffset As Short
	Private m_iUseCostCodesOffset As Short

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

	Public Function ClearRecord() As Short

		'Initialize the record (Send a new record message to the PC and
		'get a new structure)
		fPayrollCustomerMgmtClearRecord((m_ipPayrollInterface))

		'Return successful
		ClearRecord = 0

	End Function

	'*************************************************************************
	Public Property CostType() As String
		Get
			'Return the string value
			CostType = sPayrollCustomerMgmtGetString((m_ipPayrollInterface), (m_iCostTypeOffset), 21)
		End Get
		Set(ByVal Value As String)
			'Set the string value
			Call sPayrollCustomerMgmtSetString((m_ipPayrollInterface), (m_iCostTypeOffset), Value, 21)
		End Set
	End Property

	Public Property Description() As String
		Get
			'Return the string value
			Description = sPayrollCustomerMgmtGetString((m_ipPayrollInterface), (m_iDescriptionOffset), 31)
		End Get
		Set(ByVal Value As String)
			'Set the string value
			Call sPayrollCustomerMgmtSetString((m_ipPayrollInterface), (m_iDescriptionOffset), Value, 31)
		End Set
	End Property

	''' <summary>
	''' Stored as a 16-byte GUID at offset 79 but exposed as a string. From schema version 14.0
	''' down, this field exists only from 14.0 on; older versions give an offset of -1.
	''' </summary>
	Public Property GUID() As String
		Get
			'Return the string value
            GUID = sPayrollCustomerMgmtGetGUID((m_ipPayrollInterface), (m_iGUIDOffset))
		End Get
		Set(ByVal Value As String)
			'Set the string value
            Call sPayrollCustomerMgmtSetGUID((m_ipPayrollInterface), (m_iGUIDOffset), Value)
		End Set
	End Property

	''' <summary>
	''' This and UseCostCodes each occupy one byte (77 and 78).
	''' </summary>
	Public Property Inactive() As Boolean
		Get
			'Return the boolean value
			Inactive = bPayrollCustomerMgmtGetBoolean((m_ipPayrollInterface), (m_iInactiveOffset))
		End Get
		Set(ByVal Value As Boolean)
			'Set the boolean value
			Call bPayrollCustomerMgmtSetBoolean((m_ipPayrollInterface), (m_iInactiveOffset), Value)
		End Set
	End Property

	Public Property Index() As Integer
		Get
			'Return the long value
			Index = lPayrollCustomerMgmtGetLong((m_ipPayrollInterface), (m_iIndexOffset))
		End Get
		Set(ByVal Value As Integer)
			'Set the long value
			Call lPayrollCustomerMgmtSetLong((m_ipPayrollInterface), (m_iIndexOffset), Value)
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

	Public Property PhaseID() As String
		Get
			'Return the string value
			PhaseID = sPayrollCustomerMgmtGetString((m_ipPayrollInterface), (m_iPhaseIDOffset), 21)
		End Get
		Set(ByVal Value As String)
			'Set the string value
			Call sPayrollCustomerMgmtSetString((m_ipPayrollInterface), (m_iPhaseIDOffset), Value, 21)
		End Set
	End Property

	Public Property UseCostCodes() As Boolean
		Get
			'Return the boolean value
			UseCostCodes = bPayrollCustomerMgmtGetBoolean((m_ipPayrollInterface), (m_iUseCostCodesOffset))
		End Get
		Set(ByVal Value As Boolean)
			'Set the boolean value
			Call bPayrollCustomerMgmtSetBoolean((m_ipPayrollInterface), (m_iUseCostCodesOffset), Value)
		End Set
	End Property

	'*************************************************************************
	'This SetOffsets function will set the offsets for the given schema version
	'*************************************************************************
	Private Sub SetOffsets()
		' Fields follow each other with no gaps. PhaseID takes 21 bytes, so Index starts at 21.
		' Description takes 31 bytes from 25, so CostType starts at 56 (25 + 31). CostType takes
		' 21 bytes, so UseCostCodes starts at 77.
		m_iPhaseIDOffset = 0
		m_iIndexOffset = 21
		m_iDescriptionOffset = 25
		m_iCostTypeOffset = 56
		m_iUseCostCodesOffset = 77
		m_iInactiveOffset = 78
		' GUID and LastUpdateCounter were appended after Inactive from schema 14.0 on. The GUID
		' fills bytes 79 to 94, so the counter starts at 95. Older versions get -1 for both
		' fields, and the record ends after byte 78.
		If m_dCurrentSchemaVersion >= 14.0# Then
			m_iGUIDOffset = 79
			m_iLastUpdateCounterOffset = 95
		Else
			m_iGUIDOffset = -1
			m_iLastUpdateCounterOffset = -1
		End If
	End Sub

End Class
