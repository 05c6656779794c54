''' <summary>
''' Maps named event-log fields onto byte offsets in the record held in slot pbNumber, and picks
''' both the offsets and the storage format from that slot's Version in BtrieveSlots. Initialize
''' stores the slot, copies its version and fills the offset fields through SetOffsets. After that,
''' every property reads or writes through the cf helper functions at those offsets. Several
''' properties branch on the same version thresholds (8, 10, 14, 17) because older layouts pack the
''' completion flag, completion date and before/after flag differently. BeforeAfter and
''' EventDaysType share storage in every version.
''' </summary>
<ComClass("594162DC-0B7B-487e-9A2D-CA8FE1DDE85F", "9726A4E8-692D-4a2b-BAE6-FB6C30103410", "D2F47006-0E95-4b24-8270-F9B3C6ECB50C")> _
Public Class EventLog
    ''' <summary>
    ''' Slot number given to Initialize; every cf call passes it to select the record being read or
    ''' written.
    ''' </summary>
    Private pbNumber As Short
    ''' <summary>
    ''' Layout version copied from BtrieveSlots in Initialize; SetOffsets uses it to pick offsets,
    ''' and the properties use it to pick an encoding. It stays zero until Initialize succeeds.
    ''' </summary>
    Private T4X_Version As Double

    ' Event Log fields
    Private i_BeforeAfter As Short
    Private i_Completed As Short
    Private i_CompletionDate As Short
    Private i_Days As Short
    Private i_Display As Short
    Private i_EventCategory As Short
    Private i_EventDate As Short
    Private i_EventDaysType As Short
    Private i_EventRecurFreq As Short
    Private i_EventSource As Short
    Private i_EventType As Short
    Private i_Guid As Short
    Private i_Header As Short
    Private i_Index As Short
    Private i_JournalID As Short
    Private i_LastUpdateCounter As Short
    Private i_LineNumber As Short
    Private i_Note As Short
    Private i_NRecord As Short
    Private i_Period As Short
    Private i_RecurringSeriesNum As Short
    Private i_Subindex1 As Short
    Private i_Subindex2 As Short
    Private i_TrxNumberL As Short

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Call this before using any property, because offsets and version only take their values
    ''' here. A negative slot returns False before the version or offsets are touched, so on a new
    ''' object they stay zero.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then
            Return False
        End If
        ' The version must be stored before SetOffsets runs, since SetOffsets branches on it.
        T4X_Version = BtrieveSlots(Me.pbNumber).Version

        ' Set field offsets
        SetOffsets()

        Return True
    End Function

    ' Initialize all field values
    Public Function ClearRecord() As Short
        ' Returns 0 in every case.
        cfClearRec(pbNumber)
        Return 0
    End Function

    ''' <summary>
    ''' From version 14 the flag is bit 0 of the word at i_EventDaysType, the same word whose low
    ''' two bits EventDaysType returns. Earlier versions keep it as a boolean at i_BeforeAfter,
    ''' which is also the byte EventDaysType reads.
    ''' </summary>
    Public Property BeforeAfter() As Boolean
        Get
            If T4X_Version >= 14.0 Then
                Dim EventDaysTypeDays As Integer = cfWord(pbNumber, i_EventDaysType)
                ' Only bit 0 counts: a stored word of 3 gives True, and 2 gives False.
                If EventDaysTypeDays And 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return cfBoolean(pbNumber, i_BeforeAfter)
        End Get
        Set(ByVal value As Boolean)
            If T4X_Version >= 14.0 Then
                Dim EventDaysTypeDays As Integer = cfWord(pbNumber, i_EventDaysType)
                ' Clearing bit 0 and then adding 1 changes only that bit and keeps the rest of the
                ' word. For example, word 2 set to True becomes 3, and word 3 set to False becomes
                ' 2.
                EventDaysTypeDays = (EventDaysTypeDays And &HFFFFFFFE) 'Turn off this bit
                If value Then EventDaysTypeDays += 1
                cfSetWord(pbNumber, i_EventDaysType, EventDaysTypeDays)
            Else
                cfSetBoolean(pbNumber, i_BeforeAfter, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' From version 14 this is a plain boolean at i_Completed. Before 14 the byte read depends on
    ''' the version: the base offset below 8, base+2 from 10 on, and between 8 and 10 the short at
    ''' +5 decides. Any nonzero byte reads as True.
    ''' </summary>
    Public Property Completed() As Boolean
        Get
            If T4X_Version >= 14.0 Then
                Return cfBoolean(pbNumber, i_Completed)
            Else
                Dim bByte As Byte = 0
                If T4X_Version < 8.0 Then
                    bByte = cfByte(pbNumber, i_Completed)
                ElseIf T4X_Version < 10.0 Then
                    ' A zero short at +5 is what the pre-8 CompletionDate setter writes, so the
                    ' flag is taken from the base byte. Otherwise the version-8 layout applies and
                    ' the flag sits at +2.
                    If cfShortInt(pbNumber, i_Completed + 5) = 0 Then
                        bByte = cfByte(pbNumber, i_Completed)
                    Else
                        bByte = cfByte(pbNumber, i_Completed + 2)
                    End If
                Else 'Version 10.0 or higher
                    bByte = cfByte(pbNumber, i_Completed + 2)
                End If
                If bByte = 0 Then
                    Return False
                Else
                    Return True
                End If
            End If
        End Get
        Set(ByVal value As Boolean)
            If T4X_Version >= 14.0 Then
                cfSetBoolean(pbNumber, i_Completed, value)
            Else
                If T4X_Version < 8.0 Then
                    cfSetBoolean(pbNumber, i_Completed, value)
                Else 'Version 8.0 or higher
                    ' From version 8 the two leading bytes are zeroed and the flag is written at
                    ' +2, the byte the getter reads from version 10 on.
                    cfSetByte(pbNumber, i_Completed, 0)
                    cfSetByte(pbNumber, i_Completed + 1, 0)
                    cfSetBoolean(pbNumber, i_Completed + 2, value)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Before version 14 the date is stored at offsets counted from i_Completed, in one of two
    ''' encodings told apart by the short at +5.
    ''' </summary>
    Public Property CompletionDate() As Date
        Get
            If T4X_Version >= 14.0 Then
                Return cfDate(pbNumber, i_CompletionDate)
            Else
                Dim cdcentury As Byte
                Dim cdcentury_year As Short
                Dim cdmonth As Short
                Dim cdday As Byte
                Dim tmp As Short

                ' Return date in variable version of WordVar file
                tmp = cfShortInt(pbNumber, i_Completed + 5)
                ' A zero at +5 marks the split encoding: day byte at +1, month byte at +2, full
                ' year as a short at +3.
                If tmp = 0 Then
                    Dim day As Byte
                    Dim month As Byte
                    Dim year As Short
                    year = cfShortInt(pbNumber, i_Completed + 3)
                    month = cfByte(pbNumber, i_Completed + 2)
                    day = cfByte(pbNumber, i_Completed + 1)
                    Return DateSerial(year, month, day)
                Else
                    ' Otherwise +3 holds month*256+day and +5 holds the year. For a stored 783,
                    ' cdcentury becomes 3 (the month) and cdday becomes 783 - 768 = 15.
                    cdmonth = cfShortInt(pbNumber, i_Completed + 3)
                    cdcentury_year = cfShortInt(pbNumber, i_Completed + 5)
                    cdcentury = cdmonth / 256
                    cdday = cdmonth - (cdcentury * 256)
                    ' Years below 1900, such as 1850, give 1 January 1900 and ignore the stored
                    ' month and day.
                    If cdcentury_year < 1900 Then
                        cdcentury_year = 1900
                        cdcentury = 1
                        cdday = 1
                    End If
                    Try
                        Return DateSerial(cdcentury_year, cdcentury, cdday)
                    Catch
                        Return DateSerial(1900, 1, 1)
                    End Try
                End If

            End If
        End Get
        Set(ByVal value As Date)
            If T4X_Version >= 14.0 Then
                If IsDBNull(value) Then
                    cfSetWord(pbNumber, i_Completed, 0)
                Else
                    cfSetDate(pbNumber, i_CompletionDate, value)
                End If
            Else
                If IsDBNull(value) Then
                    cfSetByte(pbNumber, i_Completed + 1, 0)
                    cfSetByte(pbNumber, i_Completed + 2, 0)
                    cfSetShortInt(pbNumber, i_Completed + 3, 0)
                    cfSetShortInt(pbNumber, i_Completed + 5, 0)
                Else
                    ' Below version 8 the split encoding is written with 0 at +5, so the getter's
                    ' first branch reads it back.
                    If T4X_Version < 8.0 Then
                        cfSetByte(pbNumber, i_Completed + 1, value.Day)
                        cfSetByte(pbNumber, i_Completed + 2, value.Month)
                        cfSetShortInt(pbNumber, i_Completed + 3, value.Year)
                        cfSetShortInt(pbNumber, i_Completed + 5, 0)
                    Else
                        Dim CDate_Conv As Integer
                        ' The month goes in the high byte and the day in the low byte: month 3,
                        ' day 15 gives 3*256+15 = 783. The year is written to +5, which is what
                        ' sends the getter down its packed branch.
                        CDate_Conv = (value.Month * 256) + value.Day
                        cfSetShortInt(pbNumber, i_Completed + 3, CDate_Conv)
                        cfSetShortInt(pbNumber, i_Completed + 5, value.Year)
                    End If
                End If
            End If
        End Set
    End Property

    Public Property Days() As Short
        Get
            Return cfShortInt(pbNumber, i_Days)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_Days, value)
        End Set
    End Property

    Public Property Display() As Boolean
        Get
            Return cfBoolean(pbNumber, i_Display)
        End Get
        Set(ByVal value As Boolean)
            cfSetBoolean(pbNumber, i_Display, value)
        End Set
    End Property

    Public Property EventCategory() As Short
        Get
            Return cfShortInt(pbNumber, i_EventCategory)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_EventCategory, value)
        End Set
    End Property

    ''' <summary>
    ''' Uses its argument, not the stored EventCategory value. Categories 0 through 11 map to
    ''' resource strings; any other number returns an empty string.
    ''' </summary>
    Public ReadOnly Property EventCategoryDescription(ByVal EventCategory As Short) As String
        Get
            Select Case EventCategory
                Case 0
                    Return My.Resources.EventCatDesc_Other
                Case 1
                    Return My.Resources.EventCatDesc_Conference
                Case 2
                    Return My.Resources.EventCatDesc_Contract
                Case 3
                    Return My.Resources.EventCatDesc_Follow_up_Call
                Case 4
                    Return My.Resources.EventCatDesc_Meeting
                Case 5
                    Return My.Resources.EventCatDesc_Proposal
                Case 6
                    Return My.Resources.EventCatDesc_Ad_Sale
                Case 7
                    Return My.Resources.EventCatDesc_Anniversary
                Case 8
                    Return My.Resources.EventCatDesc_Birth_Date
                Case 9
                    Return My.Resources.EventCatDesc_Holiday
                Case 10
                    Return My.Resources.EventCatDesc_Personal
                Case 11
                    Return My.Resources.EventCatDesc_Vacation
                Case Else
                    Return String.Empty
            End Select
        End Get

    End Property

    ''' <summary>
    ''' If cfDate throws for the stored value, 1 January 1900 is returned instead of the exception.
    ''' </summary>
    Public Property EventDate() As Date
        Get
            Try
                Return cfDate(pbNumber, i_EventDate)
            Catch
                Return #1/1/1900#
            End Try
        End Get
        Set(ByVal value As Date)
            cfSetDate(pbNumber, i_EventDate, value)
        End Set
    End Property

    ''' <summary>
    ''' From version 14 the getter returns the low two bits of the word (a stored 6 gives 2), and
    ''' the setter writes the whole value, replacing bit 0 that BeforeAfter reads. Before 14 the
    ''' getter returns the full byte at i_BeforeAfter, and the setter keeps only bit 0, so 2 is
    ''' stored as 0.
    ''' </summary>
    Public Property EventDaysType() As Integer
        Get
            If T4X_Version >= 14.0 Then
                Return (cfWord(pbNumber, i_EventDaysType) And 3)
            Else
                Return cfByte(pbNumber, i_BeforeAfter)
            End If
        End Get
        Set(ByVal value As Integer)
            If T4X_Version >= 14.0 Then
                cfSetWord(pbNumber, i_EventDaysType, value)
            Else
                cfSetByte(pbNumber, i_BeforeAfter, value And 1)
            End If
        End Set
    End Property

    Public Property EventRecurFreq() As Integer
        Get
            Return cfWord(pbNumber, i_EventRecurFreq)
        End Get
        Set(ByVal value As Integer)
            cfSetWord(pbNumber, i_EventRecurFreq, value)
        End Set
    End Property

    ''' <summary>
    ''' 16 is the length passed to both cfString and cfSetString for this field; Note uses 256 the
    ''' same way.
    ''' </summary>
    Public Property EventSource() As String
        Get
            Return cfString(pbNumber, i_EventSource, 16)
        End Get
        Set(ByVal value As String)
            cfSetString(pbNumber, i_EventSource, value, 16)
        End Set
    End Property

    Public Property EventType() As Short
        Get
            Return cfShortInt(pbNumber, i_EventType)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_EventType, value)
        End Set
    End Property

    ''' <summary>
    ''' Uses its argument rather than the stored EventType. Types 1 through 4 have resource strings;
    ''' 0 and every other value return an empty string.
    ''' </summary>
    Public ReadOnly Property EventTypeDescription(ByVal EventType As Short) As String
        Get
            Select Case EventType
                Case 1
                    Return My.Resources.EventTypeDesc_Event
                Case 2
                    Return My.Resources.EventTypeDesc_Task
                Case 3
                    Return My.Resources.EventTypeDesc_Call
                Case 4
                    Return My.Resources.EventTypeDesc_Note
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public Property GUID() As String
        Get
            Return cfGuid(pbNumber, i_Guid)
        End Get
        Set(ByVal value As String)
            cfSetGuid(pbNumber, i_Guid, value)
        End Set
    End Property

    Public Property Index() As Integer
        Get
            Return cfWord(pbNumber, i_Index)
        End Get
        Set(ByVal value As Integer)
            cfSetWord(pbNumber, i_Index, value)
        End Set
    End Property

    Public Property JournalID() As Short
        Get
            Return cfShortInt(pbNumber, i_JournalID)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_JournalID, value)
        End Set
    End Property


    Public Property LastUpdateCounter() As Integer
        Get
            Return cfWord(pbNumber, i_LastUpdateCounter)
        End Get
        Set(ByVal value As Integer)
            cfSetWord(pbNumber, i_LastUpdateCounter, value)
        End Set
    End Property

    ''' <summary>
    ''' From version 17 the line number is a word; earlier it is a short. The setter narrows with
    ''' CShort, so an out-of-range value such as 40000 throws, the exception is caught, and 0 is
    ''' written.
    ''' </summary>
    Public Property LineNumber() As Integer
        Get
            If T4X_Version >= 17.0 Then
                Return cfWord(pbNumber, i_LineNumber)
            Else
                Return cfShortInt(pbNumber, i_LineNumber)
            End If
        End Get
        Set(ByVal value As Integer)
            If T4X_Version >= 17.0 Then
                cfSetWord(pbNumber, i_LineNumber, value)
            Else
                Dim value1 As Short = 0
                Try
                    value1 = CShort(value)
                Catch
                End Try
                cfSetShortInt(pbNumber, i_LineNumber, value1)
            End If
        End Set
    End Property

    Public Property Note() As String
        Get
            Return cfString(pbNumber, i_Note, 256)
        End Get
        Set(ByVal value As String)
            cfSetString(pbNumber, i_Note, value, 256)
        End Set
    End Property

    Public Property NRecord() As Integer
        Get
            Return cfWord(pbNumber, i_NRecord)
        End Get
        Set(ByVal value As Integer)
            cfSetWord(pbNumber, i_NRecord, value)
        End Set
    End Property

    Public Property Period() As Short
        Get
            Return cfShortInt(pbNumber, i_Period)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_Period, value)
        End Set
    End Property

    Public Property RecurringSeriesNum() As Short
        Get
            Return cfShortInt(pbNumber, i_RecurringSeriesNum)
        End Get
        Set(ByVal value As Short)
            cfSetShortInt(pbNumber, i_RecurringSeriesNum, value)
        End Set
    End Property

    Public Property Subindex1() As Byte
        Get
            Return cfByte(pbNumber, i_Subindex1)
        End Get
        Set(ByVal value As Byte)
            cfSetByte(pbNumber, i_Subindex1, value)
        End Set
    End Property

    Public Property Subindex2() As Byte
        Get
            Return cfByte(pbNumber, i_Subindex2)
        End Get
        Set(ByVal value As Byte)
            cfSetByte(pbNumber, i_Subindex2, value)
        End Set
    End Property

    Public Property TrxNumberL() As Integer
        Get
            Return cfWord(pbNumber, i_TrxNumberL)
        End Get
        Set(ByVal value As Integer)
            cfSetWord(pbNumber, i_TrxNumberL, value)
        End Set
    End Property

    ''' <summary>
    ''' Checks the version thresholds from highest to lowest, so each layout gets the first branch
    ''' it reaches: 18 and up, 17, 14, 11, 10, then everything older.
    ''' </summary>
    Private Sub SetOffsets()

        ' Compared with 17, this layout drops JournalID, Period, Subindex1, Subindex2 and
        ' TrxNumberL, gives NRecord offset 34 and moves GUID to 38, with Note and the fields after
        ' it six bytes earlier.
        If T4X_Version >= 18.0 Then
            i_BeforeAfter = -1
            i_LastUpdateCounter = 326
            i_EventRecurFreq = 322
            i_EventDaysType = 313
            i_Completed = 317
            i_CompletionDate = 318
            i_Days = 311
            i_Display = 310
            i_EventCategory = 32
            i_EventDate = 12
            i_EventSource = 16
            i_EventType = 4
            i_Guid = 38
            i_Header = -1
            i_Index = 0
            i_JournalID = -1
            i_LineNumber = 6
            i_Note = 54
            i_NRecord = 34
            i_Period = -1
            i_RecurringSeriesNum = 10
            i_Subindex1 = -1
            i_Subindex2 = -1
            i_TrxNumberL = -1

        ElseIf T4X_Version >= 17.0 Then
            i_BeforeAfter = -1
            i_LastUpdateCounter = 332
            i_EventRecurFreq = 328
            i_EventDaysType = 319
            i_Completed = 323
            i_CompletionDate = 324
            i_Days = 317
            i_Display = 316
            i_EventCategory = 32
            i_EventDate = 12
            i_EventSource = 16
            i_EventType = 4
            i_Guid = 44
            i_Header = -1
            i_Index = 0
            i_JournalID = 41
            i_LineNumber = 6
            i_Note = 60
            i_NRecord = -1
            i_Period = 39
            i_RecurringSeriesNum = 10
            i_Subindex1 = 34
            i_Subindex2 = 43
            i_TrxNumberL = 35
        ElseIf T4X_Version >= 14.0 Then
            i_NRecord = -1
            i_BeforeAfter = -1
            i_LastUpdateCounter = -1
            i_EventRecurFreq = 308
            i_EventDaysType = 301
            i_Completed = 303
            i_CompletionDate = 304
            i_Days = 299
            i_Display = 298
            i_EventCategory = 30
            i_EventDate = 10
            i_EventSource = 14
            i_EventType = 4
            i_Guid = -1
            i_Header = -1
            i_Index = 0
            i_JournalID = 39
            i_LineNumber = 6
            i_Note = 42
            i_Period = 37
            i_RecurringSeriesNum = 8
            i_Subindex1 = 32
            i_Subindex2 = 41
            i_TrxNumberL = 33
        ElseIf T4X_Version >= 11.0 Then
            i_NRecord = -1
            i_BeforeAfter = 301
            i_LastUpdateCounter = -1
            i_EventRecurFreq = 308
            i_EventDaysType = -1
            i_Completed = 303
            i_CompletionDate = -1
            i_Days = 299
            i_Display = 298
            i_EventCategory = 30
            i_EventDate = 10
            i_EventSource = 14
            i_EventType = 4
            i_Guid = -1
            i_Header = -1
            i_Index = 0
            i_JournalID = 39
            i_LineNumber = 6
            i_Note = 42
            i_Period = 37
            i_RecurringSeriesNum = 8
            i_Subindex1 = 32
            i_Subindex2 = 41
            i_TrxNumberL = 33
        ElseIf T4X_Version >= 10.0 Then
            i_BeforeAfter = 318
            i_LastUpdateCounter = -1
            i_EventRecurFreq = 327
            i_EventDaysType = -1
            i_Completed = 320
            i_CompletionDate = -1
            i_Days = 316
            i_Display = 315
            i_EventCategory = 47
            i_EventDate = 27
            i_EventSource = 31
            i_EventType = 21
            i_Guid = -1
            i_Header = 0
            i_Index = -1
            i_JournalID = 56
            i_LineNumber = 23
            i_Note = 59
            i_NRecord = -1
            i_Period = 54
            i_RecurringSeriesNum = 25
            i_Subindex1 = 49
            i_Subindex2 = 58
            i_TrxNumberL = 50
        Else
            i_BeforeAfter = 316
            i_LastUpdateCounter = -1
            i_EventRecurFreq = 325
            i_EventDaysType = -1
            i_Completed = 318
            i_CompletionDate = -1
            i_Days = 314
            i_Display = 313
            i_EventCategory = 47
            i_EventDate = 27
            i_EventSource = 31
            i_EventType = 21
            i_Guid = -1
            i_Header = 0
            i_Index = -1
            i_JournalID = 54
            i_LineNumber = 23
            i_Note = 57
            i_NRecord = -1
            i_Period = 52
            i_RecurringSeriesNum = 25
            i_Subindex1 = 49
            i_Subindex2 = 56
            i_TrxNumberL = 50
        End If
    End Sub
End Class
