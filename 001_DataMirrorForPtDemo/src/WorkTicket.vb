' Maps a fixed-layout work-ticket record buffer onto typed, COM-visible properties. Initialize
' stores the slot number and reads that slot's file version from BtrieveSlots, then
' fgGetFieldPositions picks an offset for each field and for the repeated component block to match
' that version. Each property passes pbNumber and one of those offsets to the shared gm_ (read)
' and gs_ (write) helpers. Initialize must therefore run before any property or ClearRecord is
' used. Component properties take an index from 1 to 300 and address one entry of a block whose
' start, inner offsets and entry size all depend on the version.
Option Explicit On

<ComClass(WorkTicket.ClassId, WorkTicket.InterfaceId, WorkTicket.EventsId)> _
Public Class WorkTicket

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "4199F3DA-A702-46ae-9679-B6EDA6D0C13B"
    Public Const InterfaceId As String = "A71EC010-8604-4923-BB9F-764567DD2B3B"
    Public Const EventsId As String = "3C2962C4-A668-4518-BD29-E0E59EEC2279"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' pbNumber is passed to every field helper; fileVersion holds the file version read from the slot table.
    ''' </summary>
    Private pbNumber As Short
    ''' <summary>
    ''' Chooses the layout in fgGetFieldPositions: the top-level fields split at 19, 14 and 13, and
    ''' the component entries split at 19, 13 and 12.
    ''' </summary>
    Private fileVersion As Double

#Region "Init function and common variables"
    ''' <summary>
    ''' Returns False for a negative slot number without reading BtrieveSlots or computing offsets,
    ''' so every offset field keeps its default of zero; returns True once the offsets are set.
    ''' </summary>
    Public Function Initialize(pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        ' pbNumber is stored before this test, so after a failed call the field still holds the
        ' negative value.
        If Me.pbNumber < 0 Then Initialize = False : Exit Function
        fileVersion = BtrieveSlots(Me.pbNumber).Version
        ' This must follow the assignment of fileVersion, because every offset is chosen from it.
        fgGetFieldPositions()
        Initialize = True
    End Function
#End Region

    ''' <summary>
    ''' Offsets into the record, passed to the field helpers; their spacing matches the field
    ''' widths, e.g. Number at 16 with 21 characters ends where RecordNumber starts at 37; -1 marks
    ''' a field the current layout lacks.
    ''' </summary>
    Private bv_Assembly As Short
    Private bv_Closed As Short
    Private bv_COMPONENT As Short
    Private bv_ComponentActualHours As Short
    Private bv_ComponentFinished As Short
    Private bv_ComponentIndex As Short
    Private bv_ComponentPOCreated As Short
    Private bv_ComponentQuantityRequired As Short
    Private bv_DateComplete As Short
    Private bv_DateNeededBy As Short
    Private bv_DateStarted As Short
    Private bv_EmployeeIndex As Short
    Private bv_GUID As Short
    Private bv_Internal1 As Short
    Private bv_Internal2 As Short
    Private bv_Internal3 As Short
    Private bv_ItemIndex As Short
    Private bv_LastUpdateCounter As Short
    Private bv_Note As Short
    Private bv_NumberOfComponents As Short
    Private bv_NumberOfRecord As Short
    Private bv_Number As Short
    Private bv_QuantityToBuild As Short
    Private bv_RecordNumber As Short
    Private bv_TotalEstimatedHours As Short
    Private bv_TrxDate As Short
    Private bv_iCOMSize As Short
    ''' <summary>
    ''' Rewrites every offset on each call using two separate version ladders, one for the top-level
    ''' fields and one for the layout inside a component entry, so the two can change at different
    ''' versions.
    ''' </summary>
    Private Sub fgGetFieldPositions()

        'Get positions of the simple variables
        If fileVersion >= 19 Then
            bv_ItemIndex = 0
            bv_Assembly = 4
            bv_Internal1 = 8
            bv_TrxDate = 12
            bv_Number = 16
            bv_RecordNumber = 37
            bv_QuantityToBuild = 41
            bv_EmployeeIndex = 61
            bv_Closed = 65
            bv_DateNeededBy = 66
            bv_DateStarted = 70
            bv_TotalEstimatedHours = 74
            bv_DateComplete = 94
            bv_Note = 98
            bv_GUID = 349
            bv_NumberOfRecord = 365
            bv_NumberOfComponents = 369
            bv_Internal2 = 373
            bv_Internal3 = 377
            bv_COMPONENT = 381
            ' Sits just past the component block: 381 + 300 entries × 46 bytes = 14181; the same
            ' sum for versions 14 to 18 gives 365 + 300 × 30 = 9365.
            bv_LastUpdateCounter = 14181
        Else
            If fileVersion >= 14 Then
                bv_ItemIndex = 0
                bv_Assembly = 4
                bv_Internal1 = 8
                bv_TrxDate = 12
                bv_Number = 16
                bv_RecordNumber = 37
                bv_QuantityToBuild = 41
                bv_EmployeeIndex = 53
                bv_Closed = 57
                bv_DateNeededBy = 58
                bv_DateStarted = 62
                bv_TotalEstimatedHours = 66
                bv_DateComplete = 78
                bv_Note = 82
                ' GUID occupies 16 bytes here (333 to 349); versions below 14 have no GUID, so the
                ' later fields start 16 bytes earlier.
                bv_GUID = 333
                bv_NumberOfRecord = 349
                bv_NumberOfComponents = 353
                bv_Internal2 = 357
                bv_Internal3 = 361
                bv_COMPONENT = 365
                bv_LastUpdateCounter = 9365
            ElseIf fileVersion >= 13 Then
                bv_ItemIndex = 0
                bv_Assembly = 4
                bv_Internal1 = 8
                bv_TrxDate = 12
                bv_Number = 16
                bv_RecordNumber = 37
                bv_QuantityToBuild = 41
                bv_EmployeeIndex = 53
                bv_Closed = 57
                bv_DateNeededBy = 58
                bv_DateStarted = 62
                bv_TotalEstimatedHours = 66
                bv_DateComplete = 78
                bv_Note = 82
                ' The -1 marker means the field is absent in this layout; ComponentPOCreated is
                ' the member that tests an offset for this marker before using it.
                bv_GUID = -1
                bv_NumberOfRecord = 333
                bv_NumberOfComponents = 337
                bv_Internal2 = 341
                bv_Internal3 = 345
                bv_COMPONENT = 349
                bv_LastUpdateCounter = -1
            Else
                bv_ItemIndex = 0
                bv_Assembly = 4
                bv_Internal1 = 8
                bv_TrxDate = 12
                bv_Number = 16
                bv_RecordNumber = 37
                bv_QuantityToBuild = 41
                bv_EmployeeIndex = 49
                bv_Closed = 53
                bv_DateNeededBy = 54
                bv_DateStarted = 58
                bv_TotalEstimatedHours = 62
                bv_DateComplete = 70
                bv_Note = 74
                bv_GUID = -1
                bv_NumberOfRecord = 325
                bv_NumberOfComponents = 329
                bv_Internal2 = 333
                bv_Internal3 = 337
                bv_COMPONENT = 341
                bv_LastUpdateCounter = -1
            End If
        End If

        'Get Positions of the variables inside iComponent
        If fileVersion >= 19 Then
            bv_ComponentIndex = 0
            bv_ComponentQuantityRequired = 4
            bv_ComponentActualHours = 24
            bv_ComponentFinished = 44
            bv_ComponentPOCreated = 45
            bv_iCOMSize = 46
        Else
            ' Versions 13 to 18 share one component layout, even though the top-level layout
            ' splits between 13 and 14.
            If fileVersion >= 13 Then
                bv_ComponentIndex = 0
                bv_ComponentQuantityRequired = 4
                bv_ComponentActualHours = 16
                bv_ComponentFinished = 28
                bv_ComponentPOCreated = 29
                bv_iCOMSize = 30
            ElseIf fileVersion >= 12 Then
                bv_ComponentIndex = 0
                bv_ComponentQuantityRequired = 4
                bv_ComponentActualHours = 12
                bv_ComponentFinished = 20
                bv_ComponentPOCreated = 21
                bv_iCOMSize = 22
            Else
                ' Below version 12 there is no POCreated byte, so an entry ends right after the
                ' Finished byte at 21 bytes.
                bv_ComponentIndex = 0
                bv_ComponentQuantityRequired = 4
                bv_ComponentActualHours = 12
                bv_ComponentFinished = 20
                bv_ComponentPOCreated = -1
                bv_iCOMSize = 21
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calls gfClearRecord, then writes zero through gs_PutFldDbl into the two double fields of
    ''' each of the 300 component entries and into the two top-level double fields; it always
    ''' returns 0.
    ''' </summary>
    Public Function ClearRecord() As Short
        Call gfClearRecord(pbNumber)

        Dim i As Short
        ' Covers the same 300 entries that the indexed properties reach as Index 1 to 300.
        For i = 0 To 299
            Call gs_PutFldDbl(pbNumber, bv_COMPONENT + bv_ComponentActualHours + (i * bv_iCOMSize), 0)
            Call gs_PutFldDbl(pbNumber, bv_COMPONENT + bv_ComponentQuantityRequired + (i * bv_iCOMSize), 0)
        Next i

        Call gs_PutFldDbl(pbNumber, bv_QuantityToBuild, 0)
        Call gs_PutFldDbl(pbNumber, bv_TotalEstimatedHours, 0)

        ClearRecord = 0
    End Function

    Public Property AssemblyRevNo As Integer
        Get
            AssemblyRevNo = gm_GetFldI32(pbNumber, Me.bv_Assembly)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_Assembly, Value)
        End Set
    End Property

    Public Property Closed As Boolean
        Get
            Closed = gm_GetFldBool(pbNumber, Me.bv_Closed)
        End Get
        Set(ByVal Value As Boolean)
            Call gs_PutFldBool(pbNumber, Me.bv_Closed, Value)
        End Set
    End Property

    Public Property ComponentActualHours(ByVal Index As Short) As Double
        Get
            Dim i As Short
            ' Index is one-based; after gm_IntegerRange with bounds 1 and 300, one is subtracted,
            ' so Index 3 gives i = 2 and, in version 19, an offset of 381 + 24 + 2 × 46 = 497.
            i = gm_IntegerRange(1, 300, Index) - 1
            ComponentActualHours = gm_GetFldDbl(pbNumber, bv_COMPONENT + bv_ComponentActualHours + (i * bv_iCOMSize))
        End Get
        Set(ByVal Value As Double)
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            Call gs_PutFldDbl(pbNumber, bv_COMPONENT + bv_ComponentActualHours + (i * bv_iCOMSize), Value)
        End Set
    End Property

    Public Property ComponentFinished(ByVal Index As Short) As Boolean
        Get
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            ComponentFinished = gm_GetFldBool(pbNumber, bv_COMPONENT + bv_ComponentFinished + (i * bv_iCOMSize))
        End Get
        Set(ByVal Value As Boolean)
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            Call gs_PutFldBool(pbNumber, bv_COMPONENT + bv_ComponentFinished + (i * bv_iCOMSize), Value)
        End Set
    End Property

    Public Property ComponentIndex(ByVal Index As Short) As Integer
        Get
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            ComponentIndex = gm_GetFldI32(pbNumber, bv_COMPONENT + bv_ComponentIndex + (i * bv_iCOMSize))
        End Get
        Set(ByVal Value As Integer)
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            Call gs_PutFldI32(pbNumber, bv_COMPONENT + bv_ComponentIndex + (i * bv_iCOMSize), Value)
        End Set
    End Property

    Public Property ComponentPOCreated(ByVal Index As Short) As Boolean
        Get
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            ' When the layout has no POCreated field, the getter returns False and the setter
            ' below returns without writing; the index is still computed first.
            If bv_ComponentPOCreated < 0 Then ComponentPOCreated = False : Exit Property
            ComponentPOCreated = gm_GetFldBool(pbNumber, bv_COMPONENT + bv_ComponentPOCreated + (i * bv_iCOMSize))
        End Get
        Set(ByVal Value As Boolean)
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            If bv_ComponentPOCreated < 0 Then Exit Property
            Call gs_PutFldBool(pbNumber, bv_COMPONENT + bv_ComponentPOCreated + (i * bv_iCOMSize), Value)
        End Set
    End Property

    Public Property ComponentQuantityRequired(ByVal Index As Short) As Double
        Get
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            ComponentQuantityRequired = gm_GetFldDbl(pbNumber, bv_COMPONENT + bv_ComponentQuantityRequired + (i * bv_iCOMSize))
        End Get
        Set(ByVal Value As Double)
            Dim i As Short
            i = gm_IntegerRange(1, 300, Index) - 1
            Call gs_PutFldDbl(pbNumber, bv_COMPONENT + bv_ComponentQuantityRequired + (i * bv_iCOMSize), Value)
        End Set
    End Property

    Public Property DateComplete As Date
        Get
            DateComplete = gm_GetFldDate(pbNumber, Me.bv_DateComplete)
        End Get
        Set(ByVal Value As Date)
            Call gs_PutFldDate(pbNumber, Me.bv_DateComplete, Value)
        End Set
    End Property

    Public Property DateNeededBy As Date
        Get
            DateNeededBy = gm_GetFldDate(pbNumber, Me.bv_DateNeededBy)
        End Get
        Set(ByVal Value As Date)
            Call gs_PutFldDate(pbNumber, Me.bv_DateNeededBy, Value)
        End Set
    End Property

    Public Property DateStarted As Date
        Get
            DateStarted = gm_GetFldDate(pbNumber, Me.bv_DateStarted)
        End Get
        Set(ByVal Value As Date)
            Call gs_PutFldDate(pbNumber, Me.bv_DateStarted, Value)
        End Set
    End Property

    Public Property EmployeeIndex As Integer
        Get
            EmployeeIndex = gm_GetFldI32(pbNumber, Me.bv_EmployeeIndex)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_EmployeeIndex, Value)
        End Set
    End Property

    Public Property GUID As String
        Get
            ' Uses gm_Fld and gs_Fld with no length argument, unlike Number and Note, which pass
            ' an explicit width to gm_Txt and gs_Txt.
            GUID = gm_Fld(pbNumber, Me.bv_GUID)
        End Get
        Set(ByVal Value As String)
            Call gs_Fld(pbNumber, Me.bv_GUID, Value)
        End Set
    End Property

    Public Property Internal1 As Integer
        Get
            Internal1 = gm_GetFldI32(pbNumber, Me.bv_Internal1)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_Internal1, Value)
        End Set
    End Property

    Public Property Internal2 As Integer
        Get
            Internal2 = gm_GetFldI32(pbNumber, Me.bv_Internal2)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_Internal2, Value)
        End Set
    End Property

    Public Property Internal3 As Integer
        Get
            Internal3 = gm_GetFldI32(pbNumber, Me.bv_Internal3)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_Internal3, Value)
        End Set
    End Property

    Public Property ItemIndex As Integer
        Get
            ItemIndex = gm_GetFldI32(pbNumber, Me.bv_ItemIndex)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_ItemIndex, Value)
        End Set
    End Property

    Public Property LastUpdateCounter As Integer
        Get
            LastUpdateCounter = gm_GetFldI32(pbNumber, Me.bv_LastUpdateCounter)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_LastUpdateCounter, Value)
        End Set
    End Property

    Public Property Note As String
        Get
            ' The width 251 equals the gap from bv_Note to bv_GUID in versions 14 and up (98 to
            ' 349, 82 to 333).
            Note = gm_Txt(pbNumber, Me.bv_Note, 251)
        End Get
        Set(ByVal Value As String)
            Call gs_Txt(pbNumber, Me.bv_Note, Value, 251)
        End Set
    End Property

    Public Property NComponents As Integer
        Get
            ' Kept as its own field; neither ClearRecord nor the indexed component properties read
            ' it, and they always span 300 entries.
            NComponents = gm_GetFldI32(pbNumber, Me.bv_NumberOfComponents)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_NumberOfComponents, Value)
        End Set
    End Property

    Public Property NRecord As Integer
        Get
            NRecord = gm_GetFldI32(pbNumber, Me.bv_NumberOfRecord)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_NumberOfRecord, Value)
        End Set
    End Property

    Public Property Number As String
        Get
            ' The width 21 equals the gap from bv_Number (16) to bv_RecordNumber (37) in every
            ' layout.
            Number = gm_Txt(pbNumber, Me.bv_Number, 21)
        End Get
        Set(ByVal Value As String)
            Call gs_Txt(pbNumber, Me.bv_Number, Value, 21)
        End Set
    End Property

    Public Property QtyToBuild As Double
        Get
            QtyToBuild = gm_GetFldDbl(pbNumber, Me.bv_QuantityToBuild)
        End Get
        Set(ByVal Value As Double)
            Call gs_PutFldDbl(pbNumber, Me.bv_QuantityToBuild, Value)
        End Set
    End Property

    Public Property RecordNumber As Integer
        Get
            RecordNumber = gm_GetFldI32(pbNumber, Me.bv_RecordNumber)
        End Get
        Set(ByVal Value As Integer)
            Call gs_PutFldI32(pbNumber, Me.bv_RecordNumber, Value)
        End Set
    End Property

    Public Property TotalEstHours As Double
        Get
            TotalEstHours = gm_GetFldDbl(pbNumber, Me.bv_TotalEstimatedHours)
        End Get
        Set(ByVal Value As Double)
            Call gs_PutFldDbl(pbNumber, Me.bv_TotalEstimatedHours, Value)
        End Set
    End Property

    Public Property TrxDate As Date
        Get
            TrxDate = gm_GetFldDate(pbNumber, Me.bv_TrxDate)
        End Get
        Set(ByVal Value As Date)
            Call gs_PutFldDate(pbNumber, Me.bv_TrxDate, Value)
        End Set
    End Property

End Class
