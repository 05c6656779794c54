' Exposes one open record buffer, picked by a slot number, as typed ticket properties. Every
' getter and setter passes that slot and a byte offset to the shared DB read and write helpers.
' Initialize must run first. It stores the slot, copies the layout version from BtrieveSlots and
' calls SetFieldNumbers. That method fills each pn* offset for the layout, so one property can
' address different bytes in different record versions. Fields that a layout does not have get
' offset -1.
Option Explicit On

''' <summary>
''' The three GUIDs identify the COM class, its interface and its events interface. Public members
''' of this class are what COM clients bind to, so changing these GUIDs breaks existing
''' registrations.
''' </summary>
<ComClass("5EC3424E-43D9-4c72-9234-AB3C50EF9CEF", "9CF96469-25CC-48b7-9C41-8D387B1CDF62", "52D3E2F6-7C39-4479-9E6F-AF8B9DF0C31B")> _
Public Class Ticket

    ''' <summary>
    ''' Slot index of the open file whose record buffer every property reads and writes. It is
    ''' assigned only by Initialize and is 0 before that.
    ''' </summary>
    Private pbNumber As Short
    ''' <summary>
    ''' Layout version copied from the slot. It is used only to choose which offset table
    ''' SetFieldNumbers applies.
    ''' </summary>
    Private pbVersion As Double

    ''' <summary>
    ''' Each pn* field holds a byte offset into the record buffer, set by SetFieldNumbers. A value
    ''' of -1 means the current layout has no such field.
    ''' </summary>
    Private pnARUSED As Short
    Private pnBILLINGAMOUNT As Short
    Private pnBILLINGRATE As Short
    Private pnBILLINGSTATUS As Short
    Private pnBILLINGTYPE As Short
    Private pnBILLINGUNIT As Short
    Private pnBREAKHOURS As Short
    Private pnBREAKMINUTES As Short
    Private pnBREAKSECONDS As Short
    Private pnCOMPLETEDFORINDEX As Short
    Private pnCOSTINDEX As Short
    Private pnCUSTJOBADMIN As Short
    Private pnDESCRIPTION As Short
    Private pnDURATIONHOURS As Short
    Private pnDURATIONMINUTES As Short
    Private pnDURATIONSECONDS As Short
    Private pnGUID As Short
    Private pnITEMCLASS As Short
    Private pnITEMINDEX As Short
    Private pnJOBINDEX As Short
    Private pnLASTUPDATECOUNTER As Short
    Private pnMEMO As Short
    Private pnNRECORD As Short
    Private pnPAYLEVEL As Short
    Private pnPERIOD As Short
    Private pnPHASEINDEX As Short
    Private pnPRUSED As Short
    Private pnRECORDEDBYINDEX As Short
    Private pnREIMBURSE As Short
    Private pnSTARTHOURS As Short
    Private pnSTARTMINUTES As Short
    Private pnSTARTPM As Short
    Private pnSTARTSECONDS As Short
    Private pnSTOPHOURS As Short
    Private pnSTOPMINUTES As Short
    Private pnSTOPPM As Short
    Private pnSTOPSECONDS As Short
    Private pnTICKETDATE As Short
    Private pnTICKETNUMBER As Short
    Private pnTIMEDDURATION As Short
    Private pnVENDORFLAG As Short

    ''' <summary>
    ''' Returns False for a negative slot and returns before reading any version, so the offsets
    ''' keep their default of 0. For example, Initialize(3) on a slot whose version is 14 sets
    ''' pnBILLINGTYPE to 116.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        ' The negative check must come before BtrieveSlots is indexed, because a negative array
        ' index would throw instead of returning False.
        If Me.pbNumber < 0 Then Return False
        pbVersion = BtrieveSlots(Me.pbNumber).Version
        ' SetFieldNumbers reads pbVersion, so it has to run after the version is copied on the
        ' line above.
        SetFieldNumbers()
        Return True
    End Function

    ''' <summary>
    ''' SetDefaults resets the slot's buffer first. The three billing values are then written as 0
    ''' through DBWriteNumber, the same helper their Double properties use. The method always
    ''' returns 0.
    ''' </summary>
    Public Function ClearRecord() As Short
        SetDefaults(pbNumber)
        DBWriteNumber(pbNumber, pnBILLINGAMOUNT, 0)
        DBWriteNumber(pbNumber, pnBILLINGRATE, 0)
        DBWriteNumber(pbNumber, pnBILLINGUNIT, 0)

        Return 0
    End Function

    Public Property ARUsed() As Boolean
        Get
            ' Reads the one-byte logical flag at pnARUSED.
            Return DBReadLogical(pbNumber, pnARUSED)
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Billing amount, rate and unit go through the Number helpers as Double. Billing status and
    ''' type go through the Numeric helpers as Short, even though the layout table tags all five as
    ''' N.
    ''' </summary>
    Public Property BillingAmount() As Double
        Get
            Return DBReadNumber(pbNumber, pnBILLINGAMOUNT)
        End Get
        Set(ByVal Value As Double)
            DBWriteNumber(pbNumber, pnBILLINGAMOUNT, Value)
        End Set
    End Property

    Public Property BillingRate() As Double
        Get
            Return DBReadNumber(pbNumber, pnBILLINGRATE)
        End Get
        Set(ByVal Value As Double)
            DBWriteNumber(pbNumber, pnBILLINGRATE, Value)
        End Set
    End Property

    Public Property BillingStatus() As Short
        Get
            Return DBReadNumeric(pbNumber, pnBILLINGSTATUS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnBILLINGSTATUS, Value)
        End Set
    End Property

    ''' <summary>
    ''' The parameter shadows the BillingStatus property, so the code tests the argument, not the
    ''' stored field. Codes 1 to 4 map to resource strings; anything else, including 0, returns an
    ''' empty string.
    ''' </summary>
    Public ReadOnly Property BillingStatusDescription(ByVal BillingStatus As Short) As String
        Get
            Select Case BillingStatus
                Case 1
                    Return CylaliaRes.com_payroll_co_BillingStatusRecorded
                Case 2
                    Return CylaliaRes.com_payroll_co_BillingStatusDispatched
                Case 3
                    Return CylaliaRes.com_payroll_co_BillingStatusProcessed
                Case 4
                    Return CylaliaRes.com_payroll_co_BillingStatusInvoiced
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property BillingType() As Short
        Get
            Return DBReadNumeric(pbNumber, pnBILLINGTYPE)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnBILLINGTYPE, Value)
        End Set
    End Property

    ''' <summary>
    ''' The parameter shadows the BillingType property, so the code uses the passed value. For
    ''' example, BillingTypeDescription(2) returns the hourly text, and 5 returns an empty string.
    ''' </summary>
    Public ReadOnly Property BillingTypeDescription(ByVal BillingType As Short) As String
        Get
            Select Case BillingType
                Case 1
                    Return CylaliaRes.com_payroll_co_BillingTypeNone
                Case 2
                    Return CylaliaRes.com_payroll_co_BillingTypeHourly
                Case 3
                    Return CylaliaRes.com_payroll_co_BillingTypeDaily
                Case 4
                    Return CylaliaRes.com_payroll_co_BillingTypeLumpsum
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property BillingUnit() As Double
        Get
            Return DBReadNumber(pbNumber, pnBILLINGUNIT)
        End Get
        Set(ByVal Value As Double)
            DBWriteNumber(pbNumber, pnBILLINGUNIT, Value)
        End Set
    End Property

    Public Property BreakHours() As Short
        Get
            Return DBReadNumeric(pbNumber, pnBREAKHOURS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnBREAKHOURS, Value)
        End Set
    End Property

    Public Property BreakMinutes() As Short
        Get
            Return DBReadNumeric(pbNumber, pnBREAKMINUTES)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnBREAKMINUTES, Value)
        End Set
    End Property

    Public Property BreakSeconds() As Short
        Get
            Return DBReadNumeric(pbNumber, pnBREAKSECONDS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnBREAKSECONDS, Value)
        End Set
    End Property

    ''' <summary>
    ''' Fields tagged R4 in the layout take four bytes (41 to 45 here) and are read as Integer
    ''' through the LongInteger helpers.
    ''' </summary>
    Public Property CompletedForIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnCOMPLETEDFORINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnCOMPLETEDFORINDEX, Value)
        End Set
    End Property

    Public Property CostIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnCOSTINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnCOSTINDEX, Value)
        End Set
    End Property

    Public Property CustJobAdmin() As Short
        Get
            Return DBReadNumeric(pbNumber, pnCUSTJOBADMIN)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnCUSTJOBADMIN, Value)
        End Set
    End Property

    ''' <summary>
    ''' The length 161 is passed to the helpers here. In the version 19 layout, 2175 plus 161 ends
    ''' at 2336, exactly where LastUpdateCounter starts.
    ''' </summary>
    Public Property Description() As String
        Get
            Return DBReadString(pbNumber, pnDESCRIPTION, 161)
        End Get
        Set(ByVal Value As String)
            DBWriteString(pbNumber, pnDESCRIPTION, Value, 161)
        End Set
    End Property

    Public Property DurationHours() As Short
        Get
            Return DBReadNumeric(pbNumber, pnDURATIONHOURS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnDURATIONHOURS, Value)
        End Set
    End Property

    Public Property DurationMinutes() As Short
        Get
            Return DBReadNumeric(pbNumber, pnDURATIONMINUTES)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnDURATIONMINUTES, Value)
        End Set
    End Property

    Public Property DurationSeconds() As Short
        Get
            Return DBReadNumeric(pbNumber, pnDURATIONSECONDS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnDURATIONSECONDS, Value)
        End Set
    End Property

    ''' <summary>
    ''' Stored as 16 bytes from offset 57 up to PayLevel at 73. Only layouts 14 and later have it;
    ''' older layouts pass -1.
    ''' </summary>
    Public Property GUID() As String
        Get
            Return DBReadGUID(pbNumber, pnGUID)
        End Get
        Set(ByVal Value As String)
            DBWriteGuid(pbNumber, pnGUID, Value)
        End Set
    End Property

    Public Property ItemClass() As Short
        Get
            Return DBReadNumeric(pbNumber, pnITEMCLASS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnITEMCLASS, Value)
        End Set
    End Property

    Public Property ItemIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnITEMINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnITEMINDEX, Value)
        End Set
    End Property

    Public Property JobIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnJOBINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnJOBINDEX, Value)
        End Set
    End Property

    ''' <summary>
    ''' Only layouts 14 and later give this field an offset (2336 or 2312). All earlier layouts pass
    ''' -1.
    ''' </summary>
    Public Property LastUpdateCounter() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnLASTUPDATECOUNTER)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnLASTUPDATECOUNTER, Value)
        End Set
    End Property

    ''' <summary>
    ''' The length 2001 matches the layout: in version 19, Memo at 168 plus 2001 reaches Reimburse
    ''' at 2169, and in version 14, 144 plus 2001 reaches 2145.
    ''' </summary>
    Public Property Memo() As String
        Get
            Return DBReadString(pbNumber, pnMEMO, 2001)
        End Get
        Set(ByVal Value As String)
            DBWriteString(pbNumber, pnMEMO, Value, 2001)
        End Set
    End Property

    Public Property NRecord() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnARUSED)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnARUSED, Value)
        End Set
    End Property

    Public Property PayLevel() As Short
        Get
            Return DBReadNumeric(pbNumber, pnPAYLEVEL)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnPAYLEVEL, Value)
        End Set
    End Property

    Public Property Period() As Short
        Get
            Return DBReadNumeric(pbNumber, pnPERIOD)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnPERIOD, Value)
        End Set
    End Property

    Public Property PhaseIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnPHASEINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnPHASEINDEX, Value)
        End Set
    End Property

    Public Property PRUsed() As Boolean
        Get
            Return DBReadLogical(pbNumber, pnPRUSED)
        End Get
        Set(ByVal Value As Boolean)
            DBWriteLogical(pbNumber, pnPRUSED, Value)
        End Set
    End Property

    Public Property RecordedByIndex() As Integer
        Get
            Return DBReadLongInteger(pbNumber, pnRECORDEDBYINDEX)
        End Get
        Set(ByVal Value As Integer)
            DBWriteLongInteger(pbNumber, pnRECORDEDBYINDEX, Value)
        End Set
    End Property

    Public Property Reimburse() As Boolean
        Get
            Return DBReadLogical(pbNumber, pnREIMBURSE)
        End Get
        Set(ByVal Value As Boolean)
            DBWriteLogical(pbNumber, pnREIMBURSE, Value)
        End Set
    End Property

    Public Property StartHours() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTARTHOURS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTARTHOURS, Value)
        End Set
    End Property

    Public Property StartMinutes() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTARTMINUTES)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTARTMINUTES, Value)
        End Set
    End Property

    ''' <summary>
    ''' The AM/PM marker is kept as a two-byte Short, not a Boolean. Start time is therefore spread
    ''' across four separate fields.
    ''' </summary>
    Public Property StartPM() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTARTPM)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTARTPM, Value)
        End Set
    End Property

    Public Property StartSeconds() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTARTSECONDS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTARTSECONDS, Value)
        End Set
    End Property

    Public Property StopHours() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTOPHOURS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTOPHOURS, Value)
        End Set
    End Property

    Public Property StopMinutes() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTOPMINUTES)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTOPMINUTES, Value)
        End Set
    End Property

    Public Property StopPM() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTOPPM)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTOPPM, Value)
        End Set
    End Property

    Public Property StopSeconds() As Short
        Get
            Return DBReadNumeric(pbNumber, pnSTOPSECONDS)
        End Get
        Set(ByVal Value As Short)
            DBWriteNumeric(pbNumber, pnSTOPSECONDS, Value)
        End Set
    End Property

    ''' <summary>
    ''' The date field spans offsets 25 to 28, since VendorFlag begins at 29 in every layout.
    ''' </summary>
    Public Property TicketDate() As Date
        Get
            Return DBReadDate(pbNumber, pnTICKETDATE)
        End Get
        Set(ByVal Value As Date)
            DBWriteDate(pbNumber, pnTICKETDATE, Value)
        End Set
    End Property

    ''' <summary>
    ''' The ticket number is the first field in every layout, 21 bytes from offset 0, which is why
    ''' Period always starts at 21.
    ''' </summary>
    Public Property TicketNumber() As String
        Get
            Dim cTicketNumber As String

            cTicketNumber = DBReadString(pbNumber, pnTICKETNUMBER, 21)

            Return cTicketNumber
        End Get
        Set(ByVal Value As String)
            DBWriteString(pbNumber, pnTICKETNUMBER, Value, 21)

        End Set
    End Property

    Public Property TimedDuration() As Boolean
        Get
            Return DBReadLogical(pbNumber, pnTIMEDDURATION)
        End Get
        Set(ByVal Value As Boolean)
            DBWriteLogical(pbNumber, pnTIMEDDURATION, Value)
        End Set
    End Property

    Public Property VendorFlag() As Boolean
        Get
            Return DBReadLogical(pbNumber, pnVENDORFLAG)
        End Get
        Set(ByVal Value As Boolean)
            DBWriteLogical(pbNumber, pnVENDORFLAG, Value)
        End Set
    End Property

    ''' <summary>
    ''' Picks the first version threshold that pbVersion meets, testing from the highest down. A
    ''' version of 13.5 takes the version 13 table, and anything below 11 falls to the last table.
    ''' In the tables, N fields are two bytes apart (21 to 23), R4 fields four (31 to 35) and L
    ''' fields one (75 to 76).
    ''' </summary>
    Private Sub SetFieldNumbers()
        ' This table matches version 14 up to offset 104. After that, BillingUnit and BillingRate
        ' each span 20 bytes instead of 12. That shifts every later field by 8 and then by 8
        ' again, and BillingAmount's extra 8 brings the total to 24: Memo moves from 144 to 168
        ' and Reimburse from 2145 to 2169.
        If pbVersion >= 19 Then
            pnTICKETNUMBER = 0 'A(21)
            pnPERIOD = 21 'N
            pnITEMCLASS = 23 'N
            pnTICKETDATE = 25 'D
            pnVENDORFLAG = 29 'L
            pnRECORDEDBYINDEX = 31 'R4
            pnITEMINDEX = 35 'R4
            pnCUSTJOBADMIN = 39 'N
            pnCOMPLETEDFORINDEX = 41 'R4
            pnJOBINDEX = 45 'R4
            pnPHASEINDEX = 49 'R4
            pnCOSTINDEX = 53 'R4
            pnGUID = 57 'A(16)
            pnPAYLEVEL = 73 'N
            pnTIMEDDURATION = 75 'L
            pnSTARTHOURS = 76 'N
            pnSTARTMINUTES = 78 'N
            pnSTARTSECONDS = 80 'N
            pnSTARTPM = 82 'N
            pnSTOPHOURS = 84 'N
            pnSTOPMINUTES = 86 'N
            pnSTOPSECONDS = 88 'N
            pnSTOPPM = 90 'N
            pnBREAKHOURS = 92 'N
            pnBREAKMINUTES = 94 'N
            pnBREAKSECONDS = 96 'N
            pnDURATIONHOURS = 98 'N
            pnDURATIONMINUTES = 100 'N
            pnDURATIONSECONDS = 102 'N
            pnBILLINGUNIT = 104 'N
            pnBILLINGTYPE = 124 'N
            pnBILLINGRATE = 126 'N
            pnBILLINGSTATUS = 146 'N
            pnBILLINGAMOUNT = 148 'N
            pnMEMO = 168 'A(40)
            pnREIMBURSE = 2169 'L
            pnPRUSED = 2170 'L
            pnARUSED = 2171 'L
            pnDESCRIPTION = 2175 'A(10)
            pnLASTUPDATECOUNTER = 2336 'N
        ElseIf pbVersion >= 14 Then
            pnTICKETNUMBER = 0 'A(21)
            pnPERIOD = 21 'N
            pnITEMCLASS = 23 'N
            pnTICKETDATE = 25 'D
            pnVENDORFLAG = 29 'L
            pnRECORDEDBYINDEX = 31 'R4
            pnITEMINDEX = 35 'R4
            pnCUSTJOBADMIN = 39 'N
            pnCOMPLETEDFORINDEX = 41 'R4
            pnJOBINDEX = 45 'R4
            pnPHASEINDEX = 49 'R4
            pnCOSTINDEX = 53 'R4
            pnGUID = 57 'A(16)
            pnPAYLEVEL = 73 'N
            pnTIMEDDURATION = 75 'L
            pnSTARTHOURS = 76 'N
            pnSTARTMINUTES = 78 'N
            pnSTARTSECONDS = 80 'N
            pnSTARTPM = 82 'N
            pnSTOPHOURS = 84 'N
            pnSTOPMINUTES = 86 'N
            pnSTOPSECONDS = 88 'N
            pnSTOPPM = 90 'N
            pnBREAKHOURS = 92 'N
            pnBREAKMINUTES = 94 'N
            pnBREAKSECONDS = 96 'N
            pnDURATIONHOURS = 98 'N
            pnDURATIONMINUTES = 100 'N
            pnDURATIONSECONDS = 102 'N
            pnBILLINGUNIT = 104 'N
            pnBILLINGTYPE = 116 'N
            pnBILLINGRATE = 118 'N
            pnBILLINGSTATUS = 130 'N
            pnBILLINGAMOUNT = 132 'N
            pnMEMO = 144 'A(40)
            pnREIMBURSE = 2145 'L
            pnPRUSED = 2146 'L
            pnARUSED = 2147 'L
            pnDESCRIPTION = 2151 'A(10)
            pnLASTUPDATECOUNTER = 2312 'N
        ElseIf pbVersion >= 13 Then
            pnTICKETNUMBER = 0 'A(21)
            pnPERIOD = 21 'N
            pnITEMCLASS = 23 'N
            pnTICKETDATE = 25 'D
            pnVENDORFLAG = 29 'L
            pnRECORDEDBYINDEX = 31 'R4
            pnITEMINDEX = 35 'R4
            pnCUSTJOBADMIN = 39 'N
            pnCOMPLETEDFORINDEX = 41 'R4
            ' A -1 offset is handed unchanged to the read and write helpers for fields this layout
            ' lacks.
            pnJOBINDEX = -1
            pnPHASEINDEX = -1
            pnCOSTINDEX = -1
            pnGUID = -1
            pnPAYLEVEL = 108 'N
            pnTIMEDDURATION = 110 'L
            pnSTARTHOURS = 111 'N
            pnSTARTMINUTES = 113 'N
            pnSTARTSECONDS = 115 'N
            pnSTARTPM = 117 'N
            pnSTOPHOURS = 119 'N
            pnSTOPMINUTES = 121 'N
            pnSTOPSECONDS = 123 'N
            pnSTOPPM = 125 'N
            pnBREAKHOURS = 127 'N
            pnBREAKMINUTES = 129 'N
            pnBREAKSECONDS = 131 'N
            pnDURATIONHOURS = 133 'N
            pnDURATIONMINUTES = 135 'N
            pnDURATIONSECONDS = 137 'N
            pnBILLINGUNIT = 139 'N
            pnBILLINGTYPE = 151 'N
            pnBILLINGRATE = 153 'N
            pnBILLINGSTATUS = 165 'N
            pnBILLINGAMOUNT = 167 'N
            pnMEMO = 179 'A(40)
            pnREIMBURSE = 2180 'L
            pnPRUSED = 2181 'L
            pnARUSED = 2182 'L
            pnDESCRIPTION = 2186 'A(10)
            pnLASTUPDATECOUNTER = -1 'N
        ElseIf pbVersion >= 11 Then
            pnTICKETNUMBER = 0 'A(21)
            pnPERIOD = 21 'N
            pnITEMCLASS = 23 'N
            pnTICKETDATE = 25 'D
            pnVENDORFLAG = 29 'L
            pnRECORDEDBYINDEX = 31 'R4
            pnITEMINDEX = 35 'R4
            pnCUSTJOBADMIN = 56 'N
            pnCOMPLETEDFORINDEX = 58 'R4
            pnJOBINDEX = -1
            pnPHASEINDEX = -1
            pnCOSTINDEX = -1
            pnGUID = -1
            pnPAYLEVEL = 142 'N
            pnTIMEDDURATION = 144 'L
            pnSTARTHOURS = 145 'N
            pnSTARTMINUTES = 147 'N
            pnSTARTSECONDS = 149 'N
            pnSTARTPM = 151 'N
            pnSTOPHOURS = 153 'N
            pnSTOPMINUTES = 155 'N
            pnSTOPSECONDS = 157 'N
            pnSTOPPM = 159 'N
            pnBREAKHOURS = 161 'N
            pnBREAKMINUTES = 163 'N
            pnBREAKSECONDS = 165 'N
            pnDURATIONHOURS = 167 'N
            pnDURATIONMINUTES = 169 'N
            pnDURATIONSECONDS = 171 'N
            pnBILLINGUNIT = 173 'N
            pnBILLINGTYPE = 181 'N
            pnBILLINGRATE = 183 'N
            pnBILLINGSTATUS = 191 'N
            pnBILLINGAMOUNT = 193 'N
            pnMEMO = 201 'A(40)
            pnREIMBURSE = 2201 'L
            pnPRUSED = 2202 'L
            pnARUSED = 2203 'L
            pnDESCRIPTION = 2207 'A(10)
            pnLASTUPDATECOUNTER = -1 'N
        Else
            'For old Tickets
            pnTICKETNUMBER = 0
            ' This layout also lacks RecordedByIndex and CompletedForIndex. ItemIndex sits at 52
            ' instead of 35.
            pnPERIOD = 21
            pnITEMCLASS = 23
            pnTICKETDATE = 25
            pnVENDORFLAG = 29
            pnRECORDEDBYINDEX = -1
            pnITEMINDEX = 52
            pnCUSTJOBADMIN = 73
            pnCOMPLETEDFORINDEX = -1
            pnJOBINDEX = -1
            pnPHASEINDEX = -1
            pnCOSTINDEX = -1
            pnGUID = -1
            pnPAYLEVEL = 138
            pnTIMEDDURATION = 140
            pnSTARTHOURS = 141
            pnSTARTMINUTES = 143
            pnSTARTSECONDS = 145
            pnSTARTPM = 147
            pnSTOPHOURS = 149
            pnSTOPMINUTES = 151
            pnSTOPSECONDS = 153
            pnSTOPPM = 155
            pnBREAKHOURS = 157
            pnBREAKMINUTES = 159
            pnBREAKSECONDS = 161
            pnDURATIONHOURS = 163
            pnDURATIONMINUTES = 165
            pnDURATIONSECONDS = 167
            pnBILLINGUNIT = 169
            pnBILLINGTYPE = 177
            pnBILLINGRATE = 179
            pnBILLINGSTATUS = 187
            pnBILLINGAMOUNT = 189
            pnMEMO = 197
            pnREIMBURSE = 2197
            pnPRUSED = 2198
            pnARUSED = 2199
            pnDESCRIPTION = 2203
            pnLASTUPDATECOUNTER = -1
        End If
    End Sub
End Class
