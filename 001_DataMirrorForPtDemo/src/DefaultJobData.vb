' Gives typed read and write access to a job-defaults record that sits in a shared record buffer
' selected by slot number. Initialize must be called first. It stores the slot, reads that slot's
' database version from BtrieveSlots and lets SetPositions pick the field offsets for that
' version. Each property then forwards to a typed Get/Set helper with the slot and the field's
' offset, so this class stores no field values of its own. The only state it keeps is the slot
' number, the version and the offset table.
Option Strict Off
Option Explicit On
''' <summary>
''' The three ComClass arguments are the class, interface and event GUIDs used when the class is
''' exposed to COM, so changing them changes the COM identity that callers bind to.
''' </summary>
<ComClass("7BA25043-9ABD-4700-B14E-EA59F646FB01", "CFC54480-4909-4fba-9185-DC7479F59267", "F1E0151C-F947-4ce7-BE9F-CFDC04EFFC41")> Public Class DefaultJobData
	
	
    ''' <summary>
    ''' Slot number passed to every Get/Set helper and to ClearRecordBuffer, so all properties act
    ''' on the same buffer.
    ''' </summary>
    Private IndexNumber As Short 'Current Record Number
    ''' <summary>
    ''' Filled once in Initialize and read only by SetPositions to choose the layout.
    ''' </summary>
    Private version As Double 'Database Version Number
    Private AppLaborBurdenAccount_Pos As Short 'True Position of AppLaborBurdenAccount
    ''' <summary>
    ''' Start of five consecutive 18-position blocks. Each block holds a 17-character label followed
    ''' by one enabled flag.
    ''' </summary>
    Private CustomFieldEnabled_Pos As Short 'True Position of the custom field blocks
    Private GUID_Pos As Short 'True Position of GUID
    Private Index_Pos As Short 'True Position of Index
    Private LaborBurdenAccount_Pos As Short 'True Position of LaborBurdenAccount
    Private LaborBurdenPercent_Pos As Short 'True Position of LaborBurdenPercent
    Private LastUpdateCounter_Pos As Short 'True Position of LastUpdateCounter
    Private NLabels_Pos As Short 'True Position of NLabels
    Private PayRetainageAccount_Pos As Short 'True Position of PayRetainageAccount
    Private ProgBillingMethod_Pos As Short 'True Position of ProgBillingMethod
    Private RecRetainageAccount_Pos As Short 'True Position of RecRetainageAccount
    Private RetainagePercent_Pos As Short 'True Position of RetainagePercent
    Private ARJobWarning_Pos As Short 'True Position of ARJobWarning
    Private APJobWarning_Pos As Short 'True Position of APJobWarning
    ''' <summary>
    ''' Returns False for a negative slot. A non-negative slot is accepted without further checks
    ''' here.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        'This routine initializes a number of inernal variables for later reference
        IndexNumber = pbNumber
        ' On this early exit SetPositions is never run, so every *_Pos field keeps its Short
        ' default of 0 and the properties would all address position 0.
        If IndexNumber < 0 Then
            Initialize = False
            Exit Function
        End If
        ' The version has to be read before SetPositions, because SetPositions branches only on
        ' this value.
        version = BtrieveSlots(IndexNumber).Version
        SetPositions()
        Initialize = True
    End Function
    ''' <summary>
    ''' Clears the slot's buffer through ClearRecordBuffer, then writes RetainagePercent through the
    ''' double setter. No return value is assigned, so the Short result is the default 0.
    ''' </summary>
    Public Function ClearRecord() As Short
        'This function clears the current record
        ClearRecordBuffer(IndexNumber)
        ' RetainagePercent is written explicitly as 0.0 after the buffer clear. For versions below
        ' 13, RetainagePercent_Pos is -1, and that value is what gets passed here.
        SetDoubleValue(IndexNumber, RetainagePercent_Pos, 0.0#)
    End Function
    Public Property APJobWarning() As Boolean
        Get
            APJobWarning = GetBooleanValue(IndexNumber, APJobWarning_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, APJobWarning_Pos, value)
        End Set
    End Property
    Public Property AppLaborBurdenAccount() As Integer
        Get
            AppLaborBurdenAccount = GetLongValue(IndexNumber, AppLaborBurdenAccount_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, AppLaborBurdenAccount_Pos, value)
        End Set
    End Property
    Public Property ARJobWarning() As Boolean
        Get
            ARJobWarning = GetBooleanValue(IndexNumber, ARJobWarning_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, ARJobWarning_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' The block number y comes from ConvertJtabMatrix(1, 5, Index), and the flag sits at block
    ''' start + 17. For example, with version 21 and y = 3 the flag is at 6337 + 36 + 17 = 6390.
    ''' </summary>
    Public Property CustomFieldEnabled(ByVal Index As Short) As Boolean
        Get
            Dim y As Short
            y = ConvertJtabMatrix(1, 5, Index)
            CustomFieldEnabled = GetBooleanValue(IndexNumber, CustomFieldEnabled_Pos + ((y - 1) * 18) + 17)
        End Get
        Set(ByVal value As Boolean)
            Dim y As Short
            y = ConvertJtabMatrix(1, 5, Index)
            SetBooleanValue(IndexNumber, CustomFieldEnabled_Pos + ((y - 1) * 18) + 17, value)
        End Set
    End Property
    ''' <summary>
    ''' Shares the block arithmetic with CustomFieldEnabled, but reads 17 characters from the block
    ''' start. With version 21 and y = 3 the label occupies 6373 through 6389, just before that
    ''' block's flag at 6390.
    ''' </summary>
    Public Property CustomFieldLabel(ByVal Index As Short) As String
        Get
            Dim y As Short
            y = ConvertJtabMatrix(1, 5, Index)
            CustomFieldLabel = GetStringValue(IndexNumber, CustomFieldEnabled_Pos + ((y - 1) * 18), 17)
        End Get
        Set(ByVal value As String)
            Dim y As Short
            y = ConvertJtabMatrix(1, 5, Index)
            SetStringValue(IndexNumber, CustomFieldEnabled_Pos + ((y - 1) * 18), value, 17)
        End Set
    End Property
    Public Property GUID() As String
        Get
            GUID = GetGUIDValue(IndexNumber, GUID_Pos)
        End Get
        Set(ByVal value As String)
            SetGUIDValue(IndexNumber, GUID_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' Index_Pos is 0 in every version branch, so this Short is always the first field of the
    ''' record.
    ''' </summary>
    Public Property Index() As Short
        Get
            Index = GetIntegerValue(IndexNumber, Index_Pos)
        End Get
        Set(ByVal value As Short)
            SetIntegerValue(IndexNumber, Index_Pos, value)
        End Set
    End Property
    Public Property LaborBurdenAccount() As Integer
        Get
            LaborBurdenAccount = GetLongValue(IndexNumber, LaborBurdenAccount_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, LaborBurdenAccount_Pos, value)
        End Set
    End Property
    Public Property LaborBurdenPercent() As Double
        Get
            LaborBurdenPercent = GetDoubleValue(IndexNumber, LaborBurdenPercent_Pos)
        End Get
        Set(ByVal value As Double)
            SetDoubleValue(IndexNumber, LaborBurdenPercent_Pos, value)
        End Set
    End Property
    Public Property LastUpdateCounter() As Integer
        Get
            LastUpdateCounter = GetLongValue(IndexNumber, LastUpdateCounter_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, LastUpdateCounter_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' Reads a boolean at the first position of each of the five 18-position blocks and counts the
    ''' True results, so the result is between 0 and 5. It has no setter and is derived on each
    ''' read.
    ''' </summary>
    Public ReadOnly Property NLabels() As Short
        Get
            Dim i As Short 'Temp Index
            Dim temp As Short 'Temp Value
            temp = 0
            For i = 1 To 5
                If GetBooleanValue(IndexNumber, CustomFieldEnabled_Pos + (i - 1) * 18) = True Then
                    temp = temp + 1
                End If
            Next i
            NLabels = temp
        End Get
    End Property
    Public Property PayRetainageAccount() As Integer
        Get
            PayRetainageAccount = GetLongValue(IndexNumber, PayRetainageAccount_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, PayRetainageAccount_Pos, value)
        End Set
    End Property
    Public Property ProgBillingMethod() As Integer
        Get
            ProgBillingMethod = GetLongValue(IndexNumber, ProgBillingMethod_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, ProgBillingMethod_Pos, value)
        End Set
    End Property
    Public Property RecRetainageAccount() As Integer
        Get
            RecRetainageAccount = GetLongValue(IndexNumber, RecRetainageAccount_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, RecRetainageAccount_Pos, value)
        End Set
    End Property
    Public Property RetainagePercent() As Double
        Get
            RetainagePercent = GetDoubleValue(IndexNumber, RetainagePercent_Pos)
        End Get
        Set(ByVal value As Double)
            SetDoubleValue(IndexNumber, RetainagePercent_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' Only the version chooses the branch. The first branch matches exactly 21, and every later
    ''' branch is a lower bound tested from highest to lowest, so the first matching branch wins.
    ''' </summary>
    Private Sub SetPositions()
        'This routine sets the positions of the various fields on the screen
        'for this version of allerex
        If version = 21 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            ' The five custom blocks take 5 × 18 = 90 positions, so 6337 + 90 = 6427 is where
            ' PayRetainageAccount starts. The same 90-position gap holds in every branch that
            ' places both fields.
            CustomFieldEnabled_Pos = 6337
            PayRetainageAccount_Pos = 6427
            RecRetainageAccount_Pos = 6431
            RetainagePercent_Pos = 6435
            ' After this, the four Long fields are spaced 4 apart (6455, 6459, 6463, 6467),
            ' matching the 4-position spacing of the account fields above.
            ProgBillingMethod_Pos = 6455
            LaborBurdenAccount_Pos = 6459
            AppLaborBurdenAccount_Pos = 6463
            LaborBurdenPercent_Pos = 6467
            ' The two warning flags sit at adjacent positions, 6487 and 6488.
            ARJobWarning_Pos = 6487
            APJobWarning_Pos = 6488
        ElseIf version >= 19 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            CustomFieldEnabled_Pos = 6082
            PayRetainageAccount_Pos = 6172
            RecRetainageAccount_Pos = 6176
            RetainagePercent_Pos = 6180
            ProgBillingMethod_Pos = 6200
            LaborBurdenAccount_Pos = 6204
            AppLaborBurdenAccount_Pos = 6208
            LaborBurdenPercent_Pos = 6212
            ARJobWarning_Pos = 6232
            APJobWarning_Pos = 6233
        ElseIf version >= 18 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            CustomFieldEnabled_Pos = 10120
            PayRetainageAccount_Pos = 10210
            RecRetainageAccount_Pos = 10214
            RetainagePercent_Pos = 10218
            ProgBillingMethod_Pos = 10230
            LaborBurdenAccount_Pos = 10234
            AppLaborBurdenAccount_Pos = 10238
            LaborBurdenPercent_Pos = 10242
            ARJobWarning_Pos = 10254
            APJobWarning_Pos = 10255
        ElseIf version >= 17 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            CustomFieldEnabled_Pos = 10209
            PayRetainageAccount_Pos = 10299
            RecRetainageAccount_Pos = 10303
            RetainagePercent_Pos = 10307
            ProgBillingMethod_Pos = 10319
            LaborBurdenAccount_Pos = 10323
            AppLaborBurdenAccount_Pos = 10327
            LaborBurdenPercent_Pos = 10331
            ' From version 17 down, both warning fields get -1 instead of a position. Reads and
            ' writes then pass -1 to the helpers.
            ARJobWarning_Pos = -1
            APJobWarning_Pos = -1
        ElseIf version >= 16 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            CustomFieldEnabled_Pos = 9189
            PayRetainageAccount_Pos = 9279
            RecRetainageAccount_Pos = 9283
            RetainagePercent_Pos = 9287
            ProgBillingMethod_Pos = 9299
            LaborBurdenAccount_Pos = 9303
            AppLaborBurdenAccount_Pos = 9307
            LaborBurdenPercent_Pos = 9311
            ARJobWarning_Pos = -1
            APJobWarning_Pos = -1
        ElseIf version >= 14 Then
            Index_Pos = 0
            GUID_Pos = 2
            LastUpdateCounter_Pos = 18
            CustomFieldEnabled_Pos = 7101
            PayRetainageAccount_Pos = 7191
            RecRetainageAccount_Pos = 7195
            RetainagePercent_Pos = 7199
            ProgBillingMethod_Pos = 7211
            LaborBurdenAccount_Pos = 7215
            AppLaborBurdenAccount_Pos = 7219
            LaborBurdenPercent_Pos = 7223
            ARJobWarning_Pos = -1
            APJobWarning_Pos = -1
        ElseIf version >= 13 Then
            Index_Pos = 0
            ' Version 13 is the first branch where GUID and LastUpdateCounter are set to -1. Every
            ' older layout also leaves them at -1.
            GUID_Pos = -1
            LastUpdateCounter_Pos = -1
            CustomFieldEnabled_Pos = 7081
            PayRetainageAccount_Pos = 7171
            RecRetainageAccount_Pos = 7175
            RetainagePercent_Pos = 7179
            ProgBillingMethod_Pos = 7191
            LaborBurdenAccount_Pos = 7195
            AppLaborBurdenAccount_Pos = 7199
            LaborBurdenPercent_Pos = 7203
            ARJobWarning_Pos = -1
            APJobWarning_Pos = -1
        Else
            Index_Pos = 0
            GUID_Pos = -1
            LastUpdateCounter_Pos = -1
            ' Below version 13 only Index and the custom-field blocks have real positions, with
            ' the blocks starting at 2. Every other field is set to -1.
            CustomFieldEnabled_Pos = 2
            PayRetainageAccount_Pos = -1
            RecRetainageAccount_Pos = -1
            RetainagePercent_Pos = -1
            ProgBillingMethod_Pos = -1
            LaborBurdenAccount_Pos = -1
            AppLaborBurdenAccount_Pos = -1
            LaborBurdenPercent_Pos = -1
            ARJobWarning_Pos = -1
            APJobWarning_Pos = -1
        End If
    End Sub
End Class
