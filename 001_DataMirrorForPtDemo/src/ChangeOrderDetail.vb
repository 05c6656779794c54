' Exposes one change order detail record, held in an entry of BtrieveSlots, as COM-visible typed
' properties. Initialize stores the slot number, reads that slot's file version and calls
' SetVersionData, which fixes the offset of each field for that version. Every property then reads
' or writes its field through the Globals helpers at those offsets. Initialize must therefore run
' before any property or ClearRecord is used, and calling it again with another slot number
' rebinds the object to that slot.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

<ComClass("1905243E-3164-4387-9BD8-2B74B9767652", "904850A0-7184-481c-90E5-43F90A5A03A6", _
"318E8BD4-578F-4c40-8382-349AB7FF823B")> _
Public Class ChangeOrderDetail
    ''' <summary>
    ''' Index into BtrieveSlots that is passed to every Globals call; set by Initialize.
    ''' </summary>
    Private ChangeOrderDetailPBNumber As Short
    ''' <summary>
    ''' File version of the bound slot, read once in Initialize; SetVersionData branches on it to
    ''' choose the field layout.
    ''' </summary>
    Private CurrentVersion As Double

    ''' <summary>
    ''' All offsets below are filled by SetVersionData; until it runs they hold zero, so every field
    ''' would address the start of the record.
    ''' </summary>
    Private CDChgDescOfs As Short          'Offset for the Change Order Change Description
    Private CDChgAmountCostOfs As Short              'Offset for the Change Order Change Amount
    Private CDChgAmountRevOfs As Short              'Offset for the Change Order Change Amount
    Private CDChgUnitsOfs As Short          'Offset for the Change Order Change Units
    Private CDCORecordNumberOfs As Short          'Offset for the Record Number of the Change Order Master file
    Private CDCostRecordNumberOfs As Short          'Offset for the Record Number of the Cost Master file
    Private CDPhaseRecordNumberOfs As Short          'Offset for the Record Number of the Phase Master file
    Private CDRecordNumberOfs As Short          'Offset for the Record Number of the Change Order Detail file
    Private CDGUIDOfs As Short          'Offset for the Change Order Detail GUID
    Private CDLastUpdateCounterOfs As Short          'Offset for the Last Update Counter
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        ChangeOrderDetailPBNumber = pbNumber

        ' A negative slot number is refused before BtrieveSlots is indexed, so the version and
        ' offsets keep their previous values (zero on a new object) and False is returned.
        If ChangeOrderDetailPBNumber < 0 Then
            Initialize = False
            Exit Function
        End If
        ' The version must be stored before SetVersionData runs, because that routine picks its
        ' offsets from it.
        CurrentVersion = BtrieveSlots(ChangeOrderDetailPBNumber).Version
        SetVersionData()
        Initialize = True
    End Function

    ''' <summary>
    ''' After the generic clear, the three Double amounts are written as 0 through PutField_Dbl, so
    ''' each of them reads back as 0 from GetField_Dbl.
    ''' </summary>
    Public Function ClearRecord() As Short
        Call Globals.ClearRecord(ChangeOrderDetailPBNumber)
        Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountCostOfs, 0)
        Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountRevOfs, 0)
        Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgUnitsOfs, 0)
    End Function


    Public Property ChangeDescription() As String
        Get
            ' The width of 251 equals the gap from this field's offset 16 to the units field at
            ' 267, so the text fills exactly its space in the record.
            Return (Globals.GetField_Str(ChangeOrderDetailPBNumber, CDChgDescOfs, 251))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_Str(ChangeOrderDetailPBNumber, CDChgDescOfs, value, 251)
        End Set
    End Property

    Public Property ChangeToEstExpenses() As Double
        Get
            Return (Globals.GetField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountCostOfs))
        End Get
        Set(ByVal value As Double)
            Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountCostOfs, value)
        End Set
    End Property
    Public Property ChangeToEstRevenues() As Double
        Get
            Return (Globals.GetField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountRevOfs))
        End Get
        Set(ByVal value As Double)
            Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgAmountRevOfs, value)
        End Set
    End Property

    Public Property ChangeToUnits() As Double
        Get
            Return (Globals.GetField_Dbl(ChangeOrderDetailPBNumber, CDChgUnitsOfs))
        End Get
        Set(ByVal value As Double)
            Call Globals.PutField_Dbl(ChangeOrderDetailPBNumber, CDChgUnitsOfs, value)
        End Set
    End Property

    ''' <summary>
    ''' The four record-number fields are 4-byte integers laid end to end from offset 0 (0, 4, 8,
    ''' 12), which matches the I4 accessors.
    ''' </summary>
    Public Property CORecordNumber() As Integer
        Get
            Return (Globals.GetField_I4(ChangeOrderDetailPBNumber, CDCORecordNumberOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChangeOrderDetailPBNumber, CDCORecordNumberOfs, value)
        End Set
    End Property
    Public Property CostRecordNumber() As Integer
        Get
            Return (Globals.GetField_I4(ChangeOrderDetailPBNumber, CDCostRecordNumberOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChangeOrderDetailPBNumber, CDCostRecordNumberOfs, value)
        End Set
    End Property
    ''' <summary>
    ''' The GUID takes 16 bytes in both layouts, from 327 to 343 or from 303 to 319, ending where
    ''' the update counter starts.
    ''' </summary>
    Public Property GUID() As String
        Get
            Return (Globals.GetField_GUID(ChangeOrderDetailPBNumber, CDGUIDOfs))
        End Get
        Set(ByVal value As String)
            Call Globals.PutField_GUID(ChangeOrderDetailPBNumber, CDGUIDOfs, value)
        End Set
    End Property
    Public Property LastUpdateCounter() As Integer
        Get
            Return (Globals.GetField_I4(ChangeOrderDetailPBNumber, CDLastUpdateCounterOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChangeOrderDetailPBNumber, CDLastUpdateCounterOfs, value)
        End Set
    End Property
    Public Property PhaseRecordNumber() As Integer
        Get
            Return (Globals.GetField_I4(ChangeOrderDetailPBNumber, CDPhaseRecordNumberOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChangeOrderDetailPBNumber, CDPhaseRecordNumberOfs, value)
        End Set
    End Property
    Public Property RecordNumber() As Integer
        Get
            Return (Globals.GetField_I4(ChangeOrderDetailPBNumber, CDRecordNumberOfs))
        End Get
        Set(ByVal value As Integer)
            Call Globals.PutField_I4(ChangeOrderDetailPBNumber, CDRecordNumberOfs, value)
        End Set
    End Property
    ''' <summary>
    ''' Fields up to and including the units field sit at the same offsets in every version; only
    ''' the fields after it move.
    ''' </summary>
    Protected Sub SetVersionData()
        CDRecordNumberOfs = 0
        CDCORecordNumberOfs = 4
        CDPhaseRecordNumberOfs = 8
        CDCostRecordNumberOfs = 12
        CDChgDescOfs = 16
        CDChgUnitsOfs = 267


        ' From version 19 the Double fields are spaced 20 bytes apart (units 267, cost 287,
        ' revenue 307, GUID 327); older files space them 12 bytes apart (267, 279, 291, 303). For
        ' example, a version 18.5 file places the revenue amount at 291.
        If CurrentVersion >= 19.00# Then
            CDChgAmountCostOfs = 287
            CDChgAmountRevOfs = 307
            CDGUIDOfs = 327
            CDLastUpdateCounterOfs = 343
        Else
            CDChgAmountCostOfs = 279
            CDChgAmountRevOfs = 291
            CDGUIDOfs = 303
            CDLastUpdateCounterOfs = 319
        End If
    End Sub

End Class
