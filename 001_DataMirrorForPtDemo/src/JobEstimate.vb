''' <summary>
''' Exposes one job estimate record to COM callers as typed properties over a slot buffer chosen by
''' the number given to Initialize. Initialize must run first: it stores that slot number, reads the
''' slot's version from BtrieveSlots and has OffsetFieldsByVersion fill the offset fields for that
''' version. Each property then passes the slot number and its field's offset to the matching
''' getValue or setValue helper for Long, Double or String data. ClearRecord calls Cls on the slot
''' and then zeroes the three Double fields.
''' </summary>
<ComClass("29DB0159-9662-48e8-A8A8-D1EF0A82F4F1", "47C7C91D-9784-4bde-82A0-730510842E5D", "0D713DF4-A064-4eaf-A3A1-CDC243B545EE")> _
Public Class JobEstimate

#Region "Variable Definitions"

    'Field Variables
    Private cPb As Int16
    ''' <summary>
    ''' Record layout version taken from the slot; OffsetFieldsByVersion compares it against 19, 14
    ''' and 13 to choose offsets.
    ''' </summary>
    Private cVer As Double
    Private cCostIndex As Int16
    Private cExpenses As Int16
    ''' <summary>
    ''' Holds -1 when the version is below 14, which has no GUID or LastUpdateCounter field.
    ''' </summary>
    Private cGUID As Int16
    Private cJobIndex As Int16
    Private cPhaseIndex As Int16
    Private cLastUpdateCounter As Int16
    Private cNumberOfUnits As Int16
    Private cRevenues As Int16

#End Region

#Region "Interface"

    Public Function Initialize(ByVal pbNumber As Int16) As Boolean

        ' The slot number is stored before the sign check, so a rejected call still replaces any
        ' earlier slot number.
        cPb = pbNumber
        ' A negative number is rejected before the slot table is indexed, so cVer and the offsets are left
        ' unset.
        If cPb < 0 Then Return False
        'Set version number of remote database
        cVer = BtrieveSlots(cPb).Version
        'Set Field Locations
        OffsetFieldsByVersion()
        'Return success
        Return True

    End Function

    ''' <summary>
    ''' Always returns 0; no result from Cls or setValue is checked.
    ''' </summary>
    Public Function ClearRecord() As Int16
        ' Cls runs before the three setValue calls, so the zeros it writes are not overwritten by
        ' Cls.
        Call Cls(cPb)
        'Zero out initialized fields (see OffsetFieldsByVersion())
        setValue(cPb, cExpenses, 0.0)
        setValue(cPb, cNumberOfUnits, 0.0)
        setValue(cPb, cRevenues, 0.0)
        'Return success
        ClearRecord = 0
    End Function

    ''' <summary>
    ''' The Integer properties go through the Long helpers using the same slot and offset pattern as
    ''' the Double and String properties.
    ''' </summary>
    Public Property CostIndex() As Integer
        Get
            CostIndex = getValueLong(cPb, cCostIndex)
        End Get

        Set(ByVal value As Integer)
            Call setValueLong(cPb, cCostIndex, value)
        End Set
    End Property

    Public Property Expenses() As Double
        Get
            Expenses = getValue(cPb, cExpenses)
        End Get

        Set(ByVal value As Double)
            Call setValue(cPb, cExpenses, value)
        End Set
    End Property


    Public Property GUID() As String
        Get
            GUID = getValueString(cPb, cGUID)
        End Get
        Set(ByVal value As String)
            Call setValueString(cPb, cGUID, value)
        End Set

    End Property

    Public Property JobIndex() As Integer
        Get
            JobIndex = getValueLong(cPb, cJobIndex)
        End Get

        Set(ByVal value As Integer)
            Call setValueLong(cPb, cJobIndex, value)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer
        Get
            LastUpdateCounter = getValueLong(cPb, cLastUpdateCounter)
        End Get
        Set(ByVal value As Integer)
            Call setValueLong(cPb, cLastUpdateCounter, value)
        End Set
    End Property

    Public Property NumberOfUnits() As Double

        Get
            NumberOfUnits = getValue(cPb, cNumberOfUnits)
        End Get

        Set(ByVal value As Double)
            Call setValue(cPb, cNumberOfUnits, value)
        End Set
    End Property

    Public Property PhaseIndex() As Integer
        Get
            PhaseIndex = getValueLong(cPb, cPhaseIndex)
        End Get

        Set(ByVal value As Integer)
            Call setValueLong(cPb, cPhaseIndex, value)
        End Set
    End Property

    Public Property Revenues() As Double

        Get
            Revenues = getValue(cPb, cRevenues)
        End Get

        Set(ByVal value As Double)
            Call setValue(cPb, cRevenues, value)
        End Set
    End Property

#End Region

#Region "Support Functions"
    ''' <summary>
    ''' Each offset counts from the start of the field block, and only the offsets of the Double
    ''' fields and the presence of GUID and LastUpdateCounter change with the version. For example,
    ''' version 19 puts Revenues at 48, version 14 puts it at 40, version 13 puts it at 24 and
    ''' version 12 puts it at 20.
    ''' </summary>
    Private Sub OffsetFieldsByVersion()

        'Get offsets to correct version of fields
        'These offsets are from the start of a field or
        'variable-length data block
        If cVer >= 19 Then
            cJobIndex = 0
            cPhaseIndex = 4
            cCostIndex = 8
            cGUID = 12
            cNumberOfUnits = 28
            cRevenues = 48
            cExpenses = 68
            cLastUpdateCounter = 88
        Else
            cJobIndex = 0
            cPhaseIndex = 4
            cCostIndex = 8
            If cVer >= 14 Then
                cGUID = 12
                cNumberOfUnits = 28
                cRevenues = 40
                cExpenses = 52
                cLastUpdateCounter = 64
            Else
                ' In layouts below 14, the GUID and LastUpdateCounter properties pass an offset of
                ' -1 to the helpers.
                cGUID = -1 'not implemented
                cLastUpdateCounter = -1 'not implemented
                cNumberOfUnits = 12
                If cVer >= 13 Then
                    cRevenues = 24
                    cExpenses = 36
                Else
                    cRevenues = 20
                    cExpenses = 28
                End If
            End If
        End If

    End Sub

#End Region

End Class
