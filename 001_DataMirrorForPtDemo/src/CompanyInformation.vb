' Exposes one company record, held in a shared slot table, as typed properties. Initialize stores
' the slot number and copies that slot's version into dVersion. It then calls SetVersionData,
' which picks each field's position for that version's layout. Every property afterwards passes
' the slot number and one of those positions, plus a fixed width for text, to the Fld* readers or
' Add* writers imported from Globals. The object itself holds only the slot number, the version
' and the positions, so Initialize must run before any property is used; until then every position
' and the slot number are 0.
Imports DataMirrorForPt_Demo.Globals

''' <summary>
''' The three GUIDs give the COM class, interface and event identities. COM clients bind to these
''' values, so changing any of them changes the identity those clients see.
''' </summary>
<ComClass("8e05f7fe-1cfc-494c-b396-80553dee9268", "73b7efd3-6e3c-4d68-a550-cc1358a919d1", "859f5396-aa6a-4e97-9396-3f0ec8d91b4a")>
Public Class CompanyInformation
	Private iPBNumber As Short										  'Our PB Number
	Private dVersion As Double											 'Version Number

	''' <summary>
	''' Each iFld_ value is a position inside the record, filled in only by SetVersionData. The gap
	''' to the next position matches the field's width. For example, in layouts of version 12 and
	''' up, Address1 sits at 84 and Address2 at 115, a gap of 31, which is the width both Address
	''' properties pass. A value of -1 means the field has no position in the current layout.
	''' </summary>
	Private iFld_Address1 As Short										'Address1
	Private iFld_Address2 As Short										'Address2
	Private iFld_ArchiveDate As Short										'ArchiveDate
	Private iFld_ArchiveDescription As Short										'ArchiveDescription
	Private iFld_City As Short										'City
	Private iFld_CompanyEBPStatus As Short										'CompanyEBPStatus
	Private iFld_CompanySpecial1GUID As Short										'CompanySpecial1GUID
	Private iFld_CompanyType As Short										'CompanyType
	''' <summary>
	''' No property reads the Reserved positions. SetVersionData still assigns them, and each one
	''' fills the span between its neighbours, for example Reserved1 from 44 to Address1 at 84 in
	''' version 12 layouts.
	''' </summary>
	Private iFld_Reserved1 As Short
	Private iFld_Reserved2 As Short
	Private iFld_Reserved3 As Short
	Private iFld_Reserved4 As Short
	Private iFld_Reserved5 As Short
	Private iFld_Reserved6 As Short
	Private iFld_Contact As Short										'Contact
	Private iFld_Country As Short										'Country
	Private iFld_DateLastAccessTest As Short										'DateLastAccessTest
	Private iFld_DBN As Short										'DBN
	Private iFld_DBNGUIDKey As Short										'DBNGUIDKey
	Private iFld_DBNServer As Short										'DBNServer
	Private iFld_DirDepActive As Short										'DirDepActive
	Private iFld_DirDepAccountNumber As Short										'DirDepAccountNumber
	Private iFld_DirDepAccountType As Short										'DirDepAccountType
	Private iFld_DirDepAuthorized As Short										'DirDepAuthorized
	Private iFld_DirDepCashAccount As Short										'DirDepCashAccount
	Private iFld_DirDepCreditLimit As Short										'DirDepCreditLimit
	Private iFld_DirDepFeeExpAccount As Short										'DirDepFeeExpAccount
	Private iFld_DirDepNextPayRDate As Short										'DirDepNextPayRDate
	Private iFld_DirDepPayRDay As Short										'DirDepPayRDay
	Private iFld_DirDepPayRDayTwo As Short										'DirDepPayRDayTwo
	Private iFld_DirDepPayRFrequency As Short										'DirDepPayRFrequency
	Private iFld_DirDepPreNoteGUID As Short										'DirDepPreNoteGUID
	Private iFld_DirDepPreNtStat As Short										'DirDepPreNtStat
	Private iFld_DirDepPreNtStatDate As Short										'DirDepPreNtStatDate
	Private iFld_DirDepRoutingNumber As Short										'DirDepRoutingNumber
	Private iFld_Email As Short										'Email
	Private iFld_eTimeIndex As Short										'eTimeIndex
	Private iFld_ExpirationInterval As Short										'ExpirationInterval
	Private iFld_ExtendedType As Short										'ExtendedType
	Private iFld_FaxNumber As Short										'FaxNumber
	Private iFld_FEIN As Short										'FEIN
	Private iFld_FPPSEnabled As Short										'FPPSEnabled
	Private iFld_IntervalType As Short										'IntervalType
	Private iFld_IsCashBasis As Short										'IsCashBasis
	Private iFld_LastArchiveDate As Short										'LastArchiveDate
	Private iFld_LastUpdateCounter As Short										'LastUpdateCounter
	Private iFld_LoginAdminResetOnly As Short								'LoginAdminResetOnly
	Private iFld_LoginAttempts As Short										'LoginAttempts
	Private iFld_LoginIsLockoutInHrs As Short										'LoginIsLockoutInHrs
	Private iFld_LoginLockoutDuration As Short										'LoginLockoutDuration
	Private iFld_LoginLockoutEnabled As Short										'LoginLockoutEnabled
	Private iFld_MasterKeyAsmVer As Short										'MasterKeyAsmVer
	Private iFld_ModuleIsSetUp As Short										'ModuleIsSetUp
	Private iFld_Name As Short										'Name
	Private iFld_OldDirDepCreditLimit As Short								'OldDirDepCreditLimit
	Private iFld_PhoneNumber As Short										'PhoneNumber
	Private iFld_PostingType As Short										'PostingType
	Private iFld_SageDriveActive As Short								'SageDriveActive
	Private iFld_SageDriveDataSetID As Short								'SageDriveDataSetID
	Private iFld_SageDriveKey As Short								'SageDriveKey
	Private iFld_SEIN As Short										'SEIN
	Private iFld_State As Short										'State
	Private iFld_SUIN As Short										'SUIN
	Private iFld_UseAuditTrail As Short										'UseAuditTrail
	Private iFld_UseETime As Short										'UseETime
	Private iFld_Version As Short										'Version
	Private iFld_WebSite As Short										'WebSite
	Private iFld_Zipcode As Short										'Zipcode

	''' <summary>
	''' Binds this object to one entry of the slot table and caches that entry's version. Returns False only
	''' for a negative pbNumber. In that case the number is still stored, but dVersion and the field
	''' positions are left untouched.
	''' </summary>
	Public Function Initialize(pbNumber As Short) As Boolean
		Dim bRetValue As Boolean

		' Initialization

		iPBNumber = pbNumber
		bRetValue = True
		' This test comes before the slot table is indexed, so a negative number never reaches the array.
		If (iPBNumber < 0) Then
			Initialize = False
			Exit Function
		End If

		' Save version number
		dVersion = BtrieveSlots(iPBNumber).Version

		' Setup Additional Fields and Version data
		SetVersionData()


		' bRetValue is set to True and never changed, so any call that gets past the
		' negative-number test returns True.
		Initialize = bRetValue
	End Function
	''' <summary>
	''' Clears the slot's whole buffer through ClearString, then writes a currency zero at the
	''' DirDepCreditLimit position. It returns 0 on every call and has no failure value.
	''' </summary>
	Public Function ClearRecord() As Short
		ClearString(iPBNumber)
		AddCurrency(iPBNumber, iFld_DirDepCreditLimit, 0)
		Return 0
	End Function

	'Address1
	Public Property [Address1]() As String
		Get										'Address1
			' The width 31 is passed to both the reader and the writer. It must stay equal to the
			' span up to the next position, Address2 at 115, or the field would reach into its
			' neighbour.
			Return FldStrg(iPBNumber, iFld_Address1, 31)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Address1, Value, 31)
		End Set
	End Property

	'Address2
	Public Property [Address2]() As String
		Get										'Address2
			' Address2 runs from 115 to City at 146, a span of 31, the same width as Address1.
			Return FldStrg(iPBNumber, iFld_Address2, 31)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Address2, Value, 31)
		End Set
	End Property

	'ArchiveDate
	Public Property [ArchiveDate]() As Date
		Get										'ArchiveDate
			' Dates take four positions: ArchiveDate at 199 is followed by FEIN at 203. The date
			' position exists only in layouts of version 12 and up; older layouts set it to -1.
			Return FldDate(iPBNumber, iFld_ArchiveDate)
		End Get
		Set(ByVal Value As Date)
			AddDate(iPBNumber, iFld_ArchiveDate, Value)
		End Set
	End Property

	'ArchiveDescription
	Public Property [ArchiveDescription]() As String
		Get										'ArchiveDescription
			' ArchiveDescription spans 1136 to LastArchiveDate at 1167, which is 31. It has a
			' position only from version 12.
			Return FldStrg(iPBNumber, iFld_ArchiveDescription, 31)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_ArchiveDescription, Value, 31)
		End Set
	End Property

	'City
	Public Property [City]() As String
		Get										'City
			' City's 21 matches the gap from 146 to State at 167.
			Return FldStrg(iPBNumber, iFld_City, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_City, Value, 21)
		End Set
	End Property

	'CompanyEBPStatus
	Public Property [CompanyEBPStatus]() As String
		Get										'CompanyEBPStatus
			' The four characters fill 901 up to eTimeIndex at 905 in version 12 layouts.
			Return FldStrg(iPBNumber, iFld_CompanyEBPStatus, 4)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_CompanyEBPStatus, Value, 4)
		End Set
	End Property

	'CompanyName
	Public Property [CompanyName]() As String
		Get										'CompanyName
			' CompanyName and Name both use iFld_Name, so they address the same record position.
			' This one passes width 40, the full span from 4 to Reserved1 at 44. Name passes 39.
			Return FldStrg(iPBNumber, iFld_Name, 40)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Name, Value, 40)
		End Set
	End Property

	'CompanySpecial1GUID
	Public Property [CompanySpecial1GUID]() As String
		Get										'CompanySpecial1GUID
			' GUID-style fields take no width argument. Their spans are 16, here from 1037 to
			' DirDepActive at 1053 in version 12 layouts.
			Return FldChar(iPBNumber, iFld_CompanySpecial1GUID)
		End Get
		Set(ByVal Value As String)
			AddChar(iPBNumber, iFld_CompanySpecial1GUID, Value)
		End Set
	End Property

	'CompanyType
	Public Property [CompanyType]() As Short
		Get										'CompanyType
			' Short values take two positions: CompanyType at 242 is followed by ModuleIsSetUp at
			' 244.
			Return FldValue(iPBNumber, iFld_CompanyType)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_CompanyType, Value)
		End Set
	End Property

	'CompanyTypeDescription(CompanyType)
	Public ReadOnly Property [CompanyTypeDescription](CompanyType As Short) As String
		Get
			' The result depends only on the argument; the record is not read. Pass CompanyType to
			' describe the stored value. For example, 3 returns "Client Prepares Own Checks", and
			' any value outside 0 to 4, such as 7, returns an empty string.
			Select Case CompanyType
				Case 0 : Return "None"
				Case 1 : Return "Accountant Books"
				Case 2 : Return "Computer Services"
				Case 3 : Return "Client Prepares Own Checks"
				Case 4 : Return "Both"
				Case Else : Return String.Empty
			End Select
		End Get

	End Property

	'CompanyVersion
	Public ReadOnly Property [CompanyVersion]() As String
		Get
			' Uses the version cached by Initialize. Double.ToString drops a zero fraction and
			' follows the current culture, so 23.0 gives "23".
			CompanyVersion = dVersion.ToString
		End Get
	End Property

	'Contact
	Public Property [Contact]() As String
		Get										'Contact
			' Contact spans 879 to UseETime at 900, which is 21.
			Return FldStrg(iPBNumber, iFld_Contact, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Contact, Value, 21)
		End Set
	End Property

	'Country
	Public Property [Country]() As String
		Get										'Country
			' Country's 16 equals the gap from 183 to the next field, ArchiveDate at 199 (version
			' 12 and up) or FEIN at 199 (versions 9 to 11).
			Return FldStrg(iPBNumber, iFld_Country, 16)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Country, Value, 16)
		End Set
	End Property

	'DateLastAccessTest
	Public Property [DateLastAccessTest]() As Date
		Get									'Date Last Access(Now) Test
			' Has a position from version 9 up; layouts below 9 set it to -1. The span is four
			' positions, 989 to Reserved6 at 993.
			Return FldDate(iPBNumber, iFld_DateLastAccessTest)
		End Get
		Set(ByVal Value As Date)
			AddDate(iPBNumber, iFld_DateLastAccessTest, Value)
		End Set
	End Property

	'DBN
	Public Property [DBN]() As String
		Get										'DBN
			' DBN spans 276 to DBNServer at 297, matching the width 21.
			Return FldStrg(iPBNumber, iFld_DBN, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_DBN, Value, 21)
		End Set
	End Property

	'DBNGUIDKey
	Public Property [DBNGUIDKey]() As String
		Get										'DBNGUIDKey
			' Spans 16 positions, from 912 to MasterKeyAsmVer at 928.
			Return FldChar(iPBNumber, iFld_DBNGUIDKey)
		End Get
		Set(ByVal Value As String)
			AddChar(iPBNumber, iFld_DBNGUIDKey, Value)
		End Set
	End Property

	'DBNServer
	Public Property [DBNServer]() As String
		Get										'DBNServer
			' DBNServer spans 297 to Email at 361, matching the width 64.
			Return FldStrg(iPBNumber, iFld_DBNServer, 64)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_DBNServer, Value, 64)
		End Set
	End Property

	'DirDepAccountNumber
	Public Property [DirDepAccountNumber]() As String
		Get										'DirDepAccountNumber
			' The 18 matches the span from 1056 to DirDepRoutingNumber at 1074. All DirDep
			' positions exist only from version 11; versions below that set them to -1.
			Return FldStrg(iPBNumber, iFld_DirDepAccountNumber, 18)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_DirDepAccountNumber, Value, 18)
		End Set
	End Property

	'DirDepAccountType
	Public Property [DirDepAccountType]() As Short
		Get										'DirDepAccountType
			Return FldValue(iPBNumber, iFld_DirDepAccountType)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_DirDepAccountType, Value)
		End Set
	End Property

	'DirDepActive
	Public Property [DirDepActive]() As Boolean
		Get										'DirDepActive
			' Booleans take one position: DirDepActive at 1053 is followed by DirDepAccountType at
			' 1054.
			Return FldBoolean(iPBNumber, iFld_DirDepActive)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_DirDepActive, Value)
		End Set
	End Property

	'DirDepAuthorized
	Public Property [DirDepAuthorized]() As Integer
		Get											'DirDepAuthorized
			' Integer values are read and written as longs over four positions, 1116 to
			' DirDepPreNoteGUID at 1120.
			Return FldLong(iPBNumber, iFld_DirDepAuthorized)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_DirDepAuthorized, Value)
		End Set
	End Property

	'DirDepCashAccount
	Public Property [DirDepCashAccount]() As Integer
		Get											'DirDepCashAccount
			Return FldLong(iPBNumber, iFld_DirDepCashAccount)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_DirDepCashAccount, Value)
		End Set
	End Property

	'DirDepCreditLimit
	Public Property [DirDepCreditLimit]() As Double
		Get										'DirDepCreditLimit
			' Read and written as a float, unlike OldDirDepCreditLimit, which uses currency.
			' ClearRecord writes its zero at this position through AddCurrency. The position
			' exists only from version 12, at 1171.
			Return FldFloat(iPBNumber, iFld_DirDepCreditLimit)
		End Get
		Set(ByVal Value As Double)
			AddFloat(iPBNumber, iFld_DirDepCreditLimit, Value)
		End Set
	End Property

	'DirDepFeeExpAccount
	Public Property [DirDepFeeExpAccount]() As Integer
		Get												'DirDepFeeExpAccount
			Return FldLong(iPBNumber, iFld_DirDepFeeExpAccount)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_DirDepFeeExpAccount, Value)
		End Set
	End Property

	'DirDepNextPayRDate
	Public Property [DirDepNextPayRDate]() As Date
		Get										'DirDepNextPayRDate
			' Four positions, 1104 to OldDirDepCreditLimit at 1108.
			Return FldDate(iPBNumber, iFld_DirDepNextPayRDate)
		End Get
		Set(ByVal Value As Date)
			AddDate(iPBNumber, iFld_DirDepNextPayRDate, Value)
		End Set
	End Property

	'DirDepPayRDay
	Public Property [DirDepPayRDay]() As Short
		Get										'DirDepPayRDay
			' DirDepPayRFrequency, DirDepPayRDay and DirDepPayRDayTwo are consecutive two-position
			' shorts at 1098, 1100 and 1102 in version 12 layouts.
			Return FldValue(iPBNumber, iFld_DirDepPayRDay)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_DirDepPayRDay, Value)
		End Set
	End Property

	'DirDepPayRDayTwo
	Public Property [DirDepPayRDayTwo]() As Short
		Get										'DirDepPayRDayTwo
			Return FldValue(iPBNumber, iFld_DirDepPayRDayTwo)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_DirDepPayRDayTwo, Value)
		End Set
	End Property

	'DirDepPayRFrequency
	Public Property [DirDepPayRFrequency]() As Short
		Get										'DirDepPayRFrequency
			Return FldValue(iPBNumber, iFld_DirDepPayRFrequency)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_DirDepPayRFrequency, Value)
		End Set
	End Property

	'DirDepPreNoteGUID
	Public Property [DirDepPreNoteGUID]() As String
		Get										'DirDepPreNoteGUID
			Return FldChar(iPBNumber, iFld_DirDepPreNoteGUID)
		End Get
		Set(ByVal Value As String)
			AddChar(iPBNumber, iFld_DirDepPreNoteGUID, Value)
		End Set
	End Property

	'DirDepPreNtStat
	Public Property [DirDepPreNtStat]() As Short
		Get										'DirDepPreNtStat
			Return FldValue(iPBNumber, iFld_DirDepPreNtStat)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_DirDepPreNtStat, Value)
		End Set
	End Property

	'DirDepPreNtStatDate
	Public Property [DirDepPreNtStatDate]() As Date
		Get										'DirDepPreNtStatDate
			Return FldDate(iPBNumber, iFld_DirDepPreNtStatDate)
		End Get
		Set(ByVal Value As Date)
			AddDate(iPBNumber, iFld_DirDepPreNtStatDate, Value)
		End Set
	End Property

	'DirDepRoutingNumber
	Public Property [DirDepRoutingNumber]() As String
		Get										'DirDepRoutingNumber
			' The 10 equals the span from 1074 to DirDepPreNtStat at 1084.
			Return FldStrg(iPBNumber, iFld_DirDepRoutingNumber, 10)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_DirDepRoutingNumber, Value, 10)
		End Set
	End Property

	'Email
	Public Property [Email]() As String
		Get										'Email
			Return FldStrg(iPBNumber, iFld_Email, 64)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Email, Value, 64)
		End Set
	End Property

	'eTimeIndex
	Public Property [eTimeIndex]() As String
		Get										'eTimeIndex
			' Seven characters fill 905 up to DBNGUIDKey at 912.
			Return FldStrg(iPBNumber, iFld_eTimeIndex, 7)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_eTimeIndex, Value, 7)
		End Set
	End Property

	'ExpirationInterval
	Public Property [ExpirationInterval]() As Integer
		Get											'ExpirationInterval
			' ExpirationInterval and IntervalType exist only from version 17. Their positions are
			' 1183 and 1187 in versions 17 to 18, and 1191 and 1195 from version 19.
			Return FldLong(iPBNumber, iFld_ExpirationInterval)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_ExpirationInterval, Value)
		End Set
	End Property

	'ExtendedType
	Public Property [ExtendedType]() As Short
		Get										'ExtendedType
			' Has a position only from version 12, at 1031, two before FPPSEnabled at 1033.
			Return FldValue(iPBNumber, iFld_ExtendedType)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_ExtendedType, Value)
		End Set
	End Property

	'FaxNumber
	Public Property [FaxNumber]() As String
		Get										'FaxNumber
			Return FldStrg(iPBNumber, iFld_FaxNumber, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_FaxNumber, Value, 21)
		End Set
	End Property

	'FEIN
	Public Property [FEIN]() As String
		Get										'FEIN
			' FEIN's 12 matches 203 to Reserved2 at 215 in version 12 layouts.
			Return FldStrg(iPBNumber, iFld_FEIN, 12)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_FEIN, Value, 12)
		End Set
	End Property

	'FPPSEnabled
	Public Property [FPPSEnabled]() As Integer
		Get											'FPPSEnabled / UseFastPay
			' Four positions, 1033 to CompanySpecial1GUID at 1037. It exists only from version 12.
			Return FldLong(iPBNumber, iFld_FPPSEnabled)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_FPPSEnabled, Value)
		End Set
	End Property

	'IntervalType
	Public Property [IntervalType]() As Integer
		Get											'IntervalType
			Return FldLong(iPBNumber, iFld_IntervalType)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_IntervalType, Value)
		End Set
	End Property

	'IsCashBasis
	Public Property [IsCashBasis]() As Boolean
		Get										'IsCashBasis
			Return FldBoolean(iPBNumber, iFld_IsCashBasis)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_IsCashBasis, Value)
		End Set
	End Property

	'LastArchiveDate
	Public Property [LastArchiveDate]() As Date
		Get										'LastArchiveDate
			Return FldDate(iPBNumber, iFld_LastArchiveDate)
		End Get
		Set(ByVal Value As Date)
			AddDate(iPBNumber, iFld_LastArchiveDate, Value)
		End Set
	End Property

	'LastUpdateCounter
	Public Property [LastUpdateCounter]() As Integer
		Get											'LastUpdateCounter
			' The position varies by layout: 1183 below version 17 when the version is at least
			' 12, 1198 for versions 17 to 18, 1206 from 19, and -1 below 12.
			Return FldLong(iPBNumber, iFld_LastUpdateCounter)
		End Get
		Set(ByVal Value As Integer)
			AddLong(iPBNumber, iFld_LastUpdateCounter, Value)
		End Set
	End Property

	'LoginAdminResetOnly
	Public Property [LoginAdminResetOnly]() As Boolean
		Get											'LoginAdminResetOnly
			Return FldBoolean(iPBNumber, iFld_LoginAdminResetOnly)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_LoginAdminResetOnly, Value)
		End Set
	End Property

	'LoginAttempts
	Public Property [LoginAttempts]() As Short
		Get										'LoginAttempts
			' One of the login settings that exist only from version 17. It is a short, so it
			' spans 1201 to LoginLockoutDuration at 1203 in version 19 layouts.
			Return FldValue(iPBNumber, iFld_LoginAttempts)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_LoginAttempts, Value)
		End Set
	End Property

	'LoginIsLockoutInHrs
	Public Property [LoginIsLockoutInHrs]() As Boolean
		Get											'LoginIsLockoutInHrs
			Return FldBoolean(iPBNumber, iFld_LoginIsLockoutInHrs)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_LoginIsLockoutInHrs, Value)
		End Set
	End Property

	'LoginLockoutDuration
	Public Property [LoginLockoutDuration]() As Short
		Get										'LoginLockoutDuration
			Return FldValue(iPBNumber, iFld_LoginLockoutDuration)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_LoginLockoutDuration, Value)
		End Set
	End Property

	'LoginLockoutEnabled
	Public Property [LoginLockoutEnabled]() As Boolean
		Get											'LoginLockoutEnabled
			Return FldBoolean(iPBNumber, iFld_LoginLockoutEnabled)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_LoginLockoutEnabled, Value)
		End Set
	End Property

	'MasterKeyAsmVer
	Public Property [MasterKeyAsmVer]() As String
		Get										'MasterKeyAsmVer
			' The 18 matches 928 to UseAuditTrail at 946.
			Return FldStrg(iPBNumber, iFld_MasterKeyAsmVer, 18)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_MasterKeyAsmVer, Value, 18)
		End Set
	End Property

	'ModuleIsSetUp
	Public Property [ModuleIsSetUp](Index As Short) As Boolean
		Get										'ModuleIsSetUp
			Dim ctr As Short
			' ctr is ArrayCounter's result for the range 1 to 20, minus one, so a result of 1
			' addresses iFld_ModuleIsSetUp itself. If ArrayCounter returns 3 in a version 12
			' layout, the flag sits at 244 + 2 = 246. The 20 one-position flags fill 244 up to
			' Reserved4 at 264.
			ctr = ArrayCounter(1, 20, Index) - 1
			Return FldBoolean(iPBNumber, iFld_ModuleIsSetUp + ctr)
		End Get
		Set(ByVal Value As Boolean)
			Dim ctr As Short
			' Must compute the same offset as the getter so that a flag written here reads back
			' from the same position.
			ctr = ArrayCounter(1, 20, Index) - 1
			AddBoolean(iPBNumber, iFld_ModuleIsSetUp + ctr, Value)
		End Set
	End Property

	'Name
	Public Property [Name]() As String
		Get										'Name
			' Shares position 4 with CompanyName but passes width 39 instead of 40.
			Return FldStrg(iPBNumber, iFld_Name, 39)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Name, Value, 39)
		End Set
	End Property

	'OldDirDepCreditLimit
	Public Property [OldDirDepCreditLimit]() As Double
		Get									'Old DirectDeposit Credit Limit field
			' Currency values take eight positions, 1108 to DirDepAuthorized at 1116. The position
			' exists only from version 11.
			Return FldCurrency(iPBNumber, iFld_OldDirDepCreditLimit)
		End Get
		Set(ByVal Value As Double)
			AddCurrency(iPBNumber, iFld_OldDirDepCreditLimit, Value)
		End Set
	End Property

	'PhoneNumber
	Public Property [PhoneNumber]() As String
		Get										'PhoneNumber
			' PhoneNumber spans 682 to FaxNumber at 703, matching the width 21.
			Return FldStrg(iPBNumber, iFld_PhoneNumber, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_PhoneNumber, Value, 21)
		End Set
	End Property

	'PostingType
	Public Property [PostingType]() As Short
		Get											'PostingType
			Return FldValue(iPBNumber, iFld_PostingType)
		End Get
		Set(ByVal Value As Short)
			AddValue(iPBNumber, iFld_PostingType, Value)
		End Set
	End Property

	'SEIN
	Public Property [SEIN]() As String
		Get										'SEIN
			' SEIN and SUIN each span 21: 947 to 968, then 968 to DateLastAccessTest at 989.
			Return FldStrg(iPBNumber, iFld_SEIN, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_SEIN, Value, 21)
		End Set
	End Property

	'State
	Public Property [State]() As String
		Get										'State
			' State's 3 matches 167 to Zipcode at 170.
			Return FldStrg(iPBNumber, iFld_State, 3)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_State, Value, 3)
		End Set
	End Property

	'SUIN
	Public Property [SUIN]() As String
		Get										'SUIN
			Return FldStrg(iPBNumber, iFld_SUIN, 21)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_SUIN, Value, 21)
		End Set
	End Property

	'UseETime
	Public Property [UseETime]() As Boolean
		Get										'UseETime
			Return FldBoolean(iPBNumber, iFld_UseETime)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_UseETime, Value)
		End Set
	End Property

	'UseAuditTrail
	Public Property [UseAuditTrail]() As Boolean
		Get											'UseAuditTrail
			Return FldBoolean(iPBNumber, iFld_UseAuditTrail)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_UseAuditTrail, Value)
		End Set
	End Property

	'Version
	Public Property [Version]() As Double
		Get										'Version
			' Returns the version cached by Initialize rather than reading the record at
			' iFld_Version.
			Return dVersion
		End Get
		Set(Value As Double)
		End Set
	End Property

	'WebSite
	Public Property [WebSite]() As String
		Get										'WebSite
			' WebSite spans 426 to PhoneNumber at 682, which is exactly 256.
			Return FldStrg(iPBNumber, iFld_WebSite, 256)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_WebSite, Value, 256)
		End Set
	End Property

	'Zipcode
	Public Property [Zipcode]() As String
		Get										'Zipcode
			' Zipcode's 13 matches 170 to Country at 183.
			Return FldStrg(iPBNumber, iFld_Zipcode, 13)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_Zipcode, Value, 13)
		End Set
	End Property

	'SageDriveActive
	Public Property [SageDriveActive]() As Boolean
		Get											'SageDrive Active
			' SageDrive fields have positions only when the version is 23 or higher; otherwise
			' they are -1.
			Return FldBoolean(iPBNumber, iFld_SageDriveActive)
		End Get
		Set(ByVal Value As Boolean)
			AddBoolean(iPBNumber, iFld_SageDriveActive, Value)
		End Set
	End Property

	'SageDriveDataSetID
	Public Property [SageDriveDataSetID]() As String
		Get										'SageDriveDataSetID
			' The 37 matches 1211 to SageDriveKey at 1248. SageDriveKey uses the same width
			' starting at 1248.
			Return FldStrg(iPBNumber, iFld_SageDriveDataSetID, 37)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_SageDriveDataSetID, Value, 37)
		End Set
	End Property

	'SageDriveKey
	Public Property [SageDriveKey]() As String
		Get										'SageDriveKey
			Return FldStrg(iPBNumber, iFld_SageDriveKey, 37)
		End Get
		Set(ByVal Value As String)
			AddString(iPBNumber, iFld_SageDriveKey, Value, 37)
		End Set
	End Property

	''' <summary>
	''' Called only by Initialize after dVersion is set. Its three IF blocks run in order. The
	''' second block assigns LastUpdateCounter, and only the version 11 and below branches of the
	''' third block overwrite it. As a result, versions 12 to 16 keep 1183, while versions 17 and up
	''' keep 1198 or 1206.
	''' </summary>
	Protected Sub SetVersionData()
		' Setup all version sensitive fields
		' Assignment is version specific
		' All version specific code should be in this SUB
		' All class properties should be reviewed against Data Dictionary

		' Next IF block is only needed if this class has had different version PBs
		If dVersion >= 23.0 Then
			' SageDriveActive is a single position at 1210, directly before SageDriveDataSetID at
			' 1211.
			iFld_SageDriveActive = 1210
			iFld_SageDriveDataSetID = 1211
			iFld_SageDriveKey = 1248
		Else
			iFld_SageDriveActive = -1
			iFld_SageDriveDataSetID = -1
			iFld_SageDriveKey = -1
		End If

		If dVersion >= 19.0 Then
			' The version 19 layout places every login field 8 positions higher than the version
			' 17 layout, for example ExpirationInterval at 1191 instead of 1183.
			iFld_ExpirationInterval = 1191
			iFld_IntervalType = 1195
			iFld_LoginLockoutEnabled = 1199
			iFld_LoginAdminResetOnly = 1200
			iFld_LoginAttempts = 1201
			iFld_LoginLockoutDuration = 1203
			iFld_LoginIsLockoutInHrs = 1205
			iFld_LastUpdateCounter = 1206
		ElseIf dVersion >= 17.0 Then
			iFld_ExpirationInterval = 1183
			iFld_IntervalType = 1187
			iFld_LoginLockoutEnabled = 1191
			iFld_LoginAdminResetOnly = 1192
			iFld_LoginAttempts = 1193
			iFld_LoginLockoutDuration = 1195
			iFld_LoginIsLockoutInHrs = 1197
			iFld_LastUpdateCounter = 1198
		Else
			iFld_ExpirationInterval = -1
			iFld_IntervalType = -1
			iFld_LoginLockoutEnabled = -1
			iFld_LoginAdminResetOnly = -1
			iFld_LoginAttempts = -1
			iFld_LoginLockoutDuration = -1
			iFld_LoginIsLockoutInHrs = -1
			' 1183 is where version 17 later places ExpirationInterval. The version 12 branch
			' below does not reset it, so versions 12 to 16 keep this position.
			iFld_LastUpdateCounter = 1183
		End If

		If dVersion >= 12.0 Then
			' Compared with the version 11 layout, every position from FEIN onward is 4 higher,
			' because the four-position ArchiveDate is inserted at 199. For example, FEIN moves
			' from 199 to 203.
			iFld_Version = 0
			iFld_Name = 4
			iFld_Reserved1 = 44
			iFld_Address1 = 84
			iFld_Address2 = 115
			iFld_City = 146
			iFld_State = 167
			iFld_Zipcode = 170
			iFld_Country = 183
			iFld_ArchiveDate = 199
			iFld_FEIN = 203
			iFld_Reserved2 = 215
			iFld_Reserved3 = 227
			iFld_IsCashBasis = 239
			iFld_PostingType = 240
			iFld_CompanyType = 242
			iFld_ModuleIsSetUp = 244
			iFld_Reserved4 = 264
			iFld_DBN = 276
			iFld_DBNServer = 297
			iFld_Email = 361
			iFld_WebSite = 426
			iFld_PhoneNumber = 682
			iFld_FaxNumber = 703
			iFld_Reserved5 = 724
			iFld_Contact = 879
			iFld_UseETime = 900
			iFld_CompanyEBPStatus = 901
			iFld_eTimeIndex = 905
			iFld_DBNGUIDKey = 912
			iFld_MasterKeyAsmVer = 928
			iFld_UseAuditTrail = 946
			iFld_SEIN = 947
			iFld_SUIN = 968
			iFld_DateLastAccessTest = 989
			iFld_Reserved6 = 993
			iFld_ExtendedType = 1031
			iFld_FPPSEnabled = 1033
			' This layout places CompanySpecial1GUID and the DirDep block straight after
			' ExtendedType and FPPSEnabled. In the version 11 layout these sit 35 positions
			' higher, for example DirDepActive at 1088 instead of 1053.
			iFld_CompanySpecial1GUID = 1037
			iFld_DirDepActive = 1053
			iFld_DirDepAccountType = 1054
			iFld_DirDepAccountNumber = 1056
			iFld_DirDepRoutingNumber = 1074
			iFld_DirDepPreNtStat = 1084
			iFld_DirDepPreNtStatDate = 1086
			iFld_DirDepCashAccount = 1090
			iFld_DirDepFeeExpAccount = 1094
			iFld_DirDepPayRFrequency = 1098
			iFld_DirDepPayRDay = 1100
			iFld_DirDepPayRDayTwo = 1102
			iFld_DirDepNextPayRDate = 1104
			iFld_OldDirDepCreditLimit = 1108
			iFld_DirDepAuthorized = 1116
			iFld_DirDepPreNoteGUID = 1120
			iFld_ArchiveDescription = 1136
			iFld_LastArchiveDate = 1167
			' DirDepCreditLimit at 1171 follows LastArchiveDate at 1167 by four positions.
			iFld_DirDepCreditLimit = 1171
		ElseIf dVersion >= 11.0 Then
			' Versions 11 up to but not including 12. This branch sets LastUpdateCounter to -1,
			' overriding the 1183 assigned earlier, along with the other fields that exist only
			' from version 12.
			iFld_Version = 0
			iFld_Name = 4
			iFld_Reserved1 = 44
			iFld_Address1 = 84
			iFld_Address2 = 115
			iFld_City = 146
			iFld_State = 167
			iFld_Zipcode = 170
			iFld_Country = 183
			iFld_ArchiveDate = -1
			iFld_FEIN = 199
			iFld_Reserved2 = 211
			iFld_Reserved3 = 223
			iFld_IsCashBasis = 235
			iFld_PostingType = 236
			iFld_CompanyType = 238
			iFld_ModuleIsSetUp = 240
			iFld_Reserved4 = 260
			iFld_DBN = 272
			iFld_DBNServer = 293
			iFld_Email = 357
			iFld_WebSite = 422
			iFld_PhoneNumber = 678
			iFld_FaxNumber = 699
			iFld_Reserved5 = 720
			iFld_Contact = 875
			iFld_UseETime = 896
			iFld_CompanyEBPStatus = 897
			iFld_eTimeIndex = 901
			iFld_DBNGUIDKey = 908
			iFld_MasterKeyAsmVer = 924
			iFld_UseAuditTrail = 942
			iFld_SEIN = 943
			iFld_SUIN = 964
			iFld_DateLastAccessTest = 985
			iFld_Reserved6 = -1
			iFld_ExtendedType = -1
			iFld_FPPSEnabled = -1
			' CompanySpecial1GUID moves to 1072 here, and the DirDep block starts 16 later at
			' 1088.
			iFld_CompanySpecial1GUID = 1072
			iFld_DirDepActive = 1088
			iFld_DirDepAccountType = 1089
			iFld_DirDepAccountNumber = 1091
			iFld_DirDepRoutingNumber = 1109
			iFld_DirDepPreNtStat = 1119
			iFld_DirDepPreNtStatDate = 1121
			iFld_DirDepCashAccount = 1125
			iFld_DirDepFeeExpAccount = 1129
			iFld_DirDepPayRFrequency = 1133
			iFld_DirDepPayRDay = 1135
			iFld_DirDepPayRDayTwo = 1137
			iFld_DirDepNextPayRDate = 1139
			iFld_OldDirDepCreditLimit = 1143
			iFld_DirDepAuthorized = 1151
			iFld_DirDepPreNoteGUID = 1155
			iFld_ArchiveDescription = -1
			iFld_LastArchiveDate = -1
			iFld_DirDepCreditLimit = -1
			iFld_LastUpdateCounter = -1
		ElseIf dVersion >= 9.0 Then
			' Versions 9 up to but not including 11. The positions match version 11 up to
			' DateLastAccessTest, but every DirDep field is -1 and CompanySpecial1GUID sits at
			' 1048.
			iFld_Version = 0
			iFld_Name = 4
			iFld_Reserved1 = 44
			iFld_Address1 = 84
			iFld_Address2 = 115
			iFld_City = 146
			iFld_State = 167
			iFld_Zipcode = 170
			iFld_Country = 183
			iFld_ArchiveDate = -1
			iFld_FEIN = 199
			iFld_Reserved2 = 211
			iFld_Reserved3 = 223
			iFld_IsCashBasis = 235
			iFld_PostingType = 236
			iFld_CompanyType = 238
			iFld_ModuleIsSetUp = 240
			iFld_Reserved4 = 260
			iFld_DBN = 272
			iFld_DBNServer = 293
			iFld_Email = 357
			iFld_WebSite = 422
			iFld_PhoneNumber = 678
			iFld_FaxNumber = 699
			iFld_Reserved5 = 720
			iFld_Contact = 875
			iFld_UseETime = 896
			iFld_CompanyEBPStatus = 897
			iFld_eTimeIndex = 901
			iFld_DBNGUIDKey = 908
			iFld_MasterKeyAsmVer = 924
			iFld_UseAuditTrail = 942
			iFld_SEIN = 943
			iFld_SUIN = 964
			iFld_DateLastAccessTest = 985
			iFld_Reserved6 = -1
			iFld_ExtendedType = -1
			iFld_FPPSEnabled = -1
			iFld_CompanySpecial1GUID = 1048
			iFld_DirDepActive = -1
			iFld_DirDepAccountType = -1
			iFld_DirDepAccountNumber = -1
			iFld_DirDepRoutingNumber = -1
			iFld_DirDepPreNtStat = -1
			iFld_DirDepPreNtStatDate = -1
			iFld_DirDepCashAccount = -1
			iFld_DirDepFeeExpAccount = -1
			iFld_DirDepPayRFrequency = -1
			iFld_DirDepPayRDay = -1
			iFld_DirDepPayRDayTwo = -1
			iFld_DirDepNextPayRDate = -1
			iFld_OldDirDepCreditLimit = -1
			iFld_DirDepAuthorized = -1
			iFld_DirDepPreNoteGUID = -1
			iFld_ArchiveDescription = -1
			iFld_LastArchiveDate = -1
			iFld_DirDepCreditLimit = -1
			iFld_LastUpdateCounter = -1
		Else
			' Below version 9, Reserved1 spans only 31 positions, 44 to 75. So Address1 through
			' Reserved5 sit 9 lower than in versions 9 to 11, for example Address1 at 75 instead
			' of 84.
			iFld_Version = 0
			iFld_Name = 4
			iFld_Reserved1 = 44
			iFld_Address1 = 75
			iFld_Address2 = 106
			iFld_City = 137
			iFld_State = 158
			iFld_Zipcode = 161
			iFld_Country = 174
			iFld_ArchiveDate = -1
			iFld_FEIN = 190
			iFld_Reserved2 = 202
			iFld_Reserved3 = 214
			iFld_IsCashBasis = 226
			iFld_PostingType = 227
			iFld_CompanyType = 229
			iFld_ModuleIsSetUp = 231
			iFld_Reserved4 = 251
			iFld_DBN = 263
			iFld_DBNServer = 284
			iFld_Email = 348
			iFld_WebSite = 413
			iFld_PhoneNumber = 669
			iFld_FaxNumber = 690
			iFld_Reserved5 = 711
			' From Contact onward the shift grows to 18 (Contact at 857 instead of 875), because
			' Reserved5 spans 146 positions here instead of 155.
			iFld_Contact = 857
			iFld_UseETime = 878
			iFld_CompanyEBPStatus = 879
			iFld_eTimeIndex = 883
			iFld_DBNGUIDKey = 890
			iFld_MasterKeyAsmVer = 906
			iFld_UseAuditTrail = 924
			iFld_SEIN = 925
			iFld_SUIN = 946
			iFld_Reserved6 = -1
			' DateLastAccessTest has no position below version 9, which is the only field besides
			' the DirDep block that differs in availability from versions 9 to 11.
			iFld_DateLastAccessTest = -1
			iFld_ExtendedType = -1
			iFld_FPPSEnabled = -1
			iFld_CompanySpecial1GUID = 1048
			iFld_DirDepActive = -1
			iFld_DirDepAccountType = -1
			iFld_DirDepAccountNumber = -1
			iFld_DirDepRoutingNumber = -1
			iFld_DirDepPreNtStat = -1
			iFld_DirDepPreNtStatDate = -1
			iFld_DirDepCashAccount = -1
			iFld_DirDepFeeExpAccount = -1
			iFld_DirDepPayRFrequency = -1
			iFld_DirDepPayRDay = -1
			iFld_DirDepPayRDayTwo = -1
			iFld_DirDepNextPayRDate = -1
			iFld_OldDirDepCreditLimit = -1
			iFld_DirDepAuthorized = -1
			iFld_DirDepPreNoteGUID = -1
			iFld_ArchiveDescription = -1
			iFld_LastArchiveDate = -1
			iFld_DirDepCreditLimit = -1
			iFld_LastUpdateCounter = -1
		End If
	End Sub

End Class
