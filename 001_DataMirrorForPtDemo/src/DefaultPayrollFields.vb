' Gives typed read and write access to a default payroll field record in a shared record buffer
' selected by slot number. Initialize stores the slot, reads its version from BtrieveSlots and
' runs SetPositions, which assigns one fixed set of offsets whatever that version is. Each
' property then hands the slot and its offset to a typed Get/Set helper, so the class holds no
' field values itself. FieldsForGross is the only indexed property, addressing a 40-entry byte
' array inside the record.
Option Strict Off
Option Explicit On
<ComClass("1AC6BB8D-3BD7-412a-B699-39C484534C1E", "2B90C033-CB46-49b8-B211-E480292118FB", "BA5FB6AE-E08A-4125-A81E-FAA2A94C3625")> Public Class DefaultPayrollFields
	
	
    ''' <summary>
    ''' Slot number shared by every helper call in this class. A new value takes effect only through
    ''' Initialize.
    ''' </summary>
    Private IndexNumber As Short 'Current Record Number
    Private version As Double 'Database Version Number
    Private ModuleNo_Pos As Short 'True Position of ModuleNo
    Private FieldNumber_Pos As Short 'True Position of FieldNumber
    Private DefPayrollFieldGUID_Pos As Short 'True Position of DefPayrollFieldGUID
    Private LastUpdateCounter_Pos As Short 'True Position of LastUpdateCounter
    Private Description_Pos As Short 'True Position of Description
    Private Memo_Pos As Short 'True Position of Memo
    Private AccountRecordNumber_Pos As Short 'True Position of AccountRecordNumber
    Private Calculatable_Pos As Short 'True Position of Calculatable
    Private CalculationName_Pos As Short 'True Position of CalculationName
    Private DefaultAmount_Pos As Short 'True Position of DefaultAmount
    Private FieldsForGross_Pos As Short 'True Position of FieldsForGross
    Private Employer_Pos As Short 'True Position of Employer
    Private RunningBalance_Pos As Short 'True Position of RunningBalance
    Private ContraAcctRecNumber_Pos As Short 'True Position of ContraAcctRecNumber
    Private Category_Pos As Short 'True Position of Category
    Private Subcategory_Pos As Short 'True Position of Subcategory
    Private Sequence_Pos As Short 'True Position of Sequence
    Private Status_Pos As Short 'True Position of Status
    Private RelatedField_Pos As Short 'True Position of RelatedField
    ''' <summary>
    ''' Behaves like the job-defaults Initialize. A negative slot returns False before the version
    ''' is read or any offsets are set, so all offsets stay 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        'This routine initializes a number of inernal variables for later reference
        IndexNumber = pbNumber
        If IndexNumber < 0 Then
            Initialize = False
            Exit Function
        End If
        ' The version is read and kept, but SetPositions here never branches on it.
        version = BtrieveSlots(IndexNumber).Version
        SetPositions()
        Initialize = True
    End Function
    ''' <summary>
    ''' Only clears the slot's buffer. No default values are written afterwards, and no return value
    ''' is assigned, so the Short result is 0.
    ''' </summary>
    Public Function ClearRecord() As Short
        'This function clears the current record
        ClearRecordBuffer(IndexNumber)
    End Function
    Public Property AccountRecordNumber() As Integer
        Get
            AccountRecordNumber = GetLongValue(IndexNumber, AccountRecordNumber_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, AccountRecordNumber_Pos, value)
        End Set
    End Property
    Public Property Calculatable() As Boolean
        Get
            Calculatable = GetBooleanValue(IndexNumber, Calculatable_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, Calculatable_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' The width 31 matches the layout, since CalculationName at 44 plus 31 ends at DefaultAmount's
    ''' offset of 75.
    ''' </summary>
    Public Property CalculationName() As String
        Get
            CalculationName = GetStringValue(IndexNumber, CalculationName_Pos, 31)
        End Get
        Set(ByVal value As String)
            SetStringValue(IndexNumber, CalculationName_Pos, value, 31)
        End Set
    End Property
    Public Property Category() As Integer
        Get
            Category = GetLongValue(IndexNumber, Category_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, Category_Pos, value)
        End Set
    End Property
    Public Property ContraAcctRecNumber() As Integer
        Get
            ContraAcctRecNumber = GetLongValue(IndexNumber, ContraAcctRecNumber_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, ContraAcctRecNumber_Pos, value)
        End Set
    End Property
    Public Property DefaultAmount() As Double
        Get
            DefaultAmount = GetDoubleValue(IndexNumber, DefaultAmount_Pos)
        End Get
        Set(ByVal value As Double)
            SetDoubleValue(IndexNumber, DefaultAmount_Pos, value)
        End Set
    End Property
    Public Property DefPayrollFieldGUID() As String
        Get
            DefPayrollFieldGUID = GetGUIDValue(IndexNumber, DefPayrollFieldGUID_Pos)
        End Get
        Set(ByVal value As String)
            SetGUIDValue(IndexNumber, DefPayrollFieldGUID_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' The width 12 matches the layout, since Description at 26 plus 12 reaches Memo at 38. A width
    ''' change here must move every later offset.
    ''' </summary>
    Public Property Description() As String
        Get
            Description = GetStringValue(IndexNumber, Description_Pos, 12)
        End Get
        Set(ByVal value As String)
            SetStringValue(IndexNumber, Description_Pos, value, 12)
        End Set
    End Property
    Public Property Employer() As Boolean
        Get
            Employer = GetBooleanValue(IndexNumber, Employer_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, Employer_Pos, value)
        End Set
    End Property
    Public Property FieldNumber() As Integer
        Get
            FieldNumber = GetLongValue(IndexNumber, FieldNumber_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, FieldNumber_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' The byte offset is ConvertJtabMatrix(1, 40, Index) − 1 added to 95. A result of 1 reads
    ''' position 95, and a result of 40 reads 134, the last byte before Employer at 135.
    ''' </summary>
    Public Property FieldsForGross(ByVal Index As Short) As Byte
        Get
            ' Holds a zero-based offset into the 40-byte array, not a loop counter.
            Dim temp As Short 'Temp Loop Value
            temp = ConvertJtabMatrix(1, 40, Index) - 1
            FieldsForGross = GetByteValue(IndexNumber, temp + FieldsForGross_Pos)
        End Get
        Set(ByVal value As Byte)
            Dim temp As Short 'Temp Loop Value
            temp = ConvertJtabMatrix(1, 40, Index) - 1
            SetByteValue(IndexNumber, temp + FieldsForGross_Pos, value)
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
    Public Property Memo() As Boolean
        Get
            Memo = GetBooleanValue(IndexNumber, Memo_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, Memo_Pos, value)
        End Set
    End Property
    Public Property ModuleNo() As Short
        Get
            ModuleNo = GetIntegerValue(IndexNumber, ModuleNo_Pos)
        End Get
        Set(ByVal value As Short)
            SetIntegerValue(IndexNumber, ModuleNo_Pos, value)
        End Set
    End Property
    Public Property RelatedField() As Integer
        Get
            RelatedField = GetLongValue(IndexNumber, RelatedField_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, RelatedField_Pos, value)
        End Set
    End Property
    Public Property RunningBalance() As Boolean
        Get
            RunningBalance = GetBooleanValue(IndexNumber, RunningBalance_Pos)
        End Get
        Set(ByVal value As Boolean)
            SetBooleanValue(IndexNumber, RunningBalance_Pos, value)
        End Set
    End Property
    Public Property Sequence() As Integer
        Get
            Sequence = GetLongValue(IndexNumber, Sequence_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, Sequence_Pos, value)
        End Set
    End Property
    Public Property Status() As Integer
        Get
            Status = GetLongValue(IndexNumber, Status_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, Status_Pos, value)
        End Set
    End Property
    Public Property Subcategory() As Integer
        Get
            Subcategory = GetLongValue(IndexNumber, Subcategory_Pos)
        End Get
        Set(ByVal value As Integer)
            SetLongValue(IndexNumber, Subcategory_Pos, value)
        End Set
    End Property
    ''' <summary>
    ''' Offsets are packed so that each field ends where the next begins. ModuleNo takes 2
    ''' positions, each Long takes 4, the GUID takes 16, each Boolean takes 1 and each string takes
    ''' its declared width. For example, AccountRecordNumber at 39 is followed by Calculatable at
    ''' 43.
    ''' </summary>
    Private Sub SetPositions()
        'This routine sets the positions of the various fields on the screen
        'for this version of allerex
        ModuleNo_Pos = 0
        FieldNumber_Pos = 2
        DefPayrollFieldGUID_Pos = 6
        LastUpdateCounter_Pos = 22
        Description_Pos = 26
        Memo_Pos = 38
        AccountRecordNumber_Pos = 39
        Calculatable_Pos = 43
        CalculationName_Pos = 44
        ' DefaultAmount begins at 75 and FieldsForGross at 95, so 20 positions are set aside
        ' between them.
        DefaultAmount_Pos = 75
        ' 40 one-byte entries run from 95 to 134, which puts Employer at 95 + 40 = 135.
        FieldsForGross_Pos = 95
        Employer_Pos = 135
        RunningBalance_Pos = 136
        ' After the two Booleans at 135 and 136, five Longs follow at 4-position steps, from
        ' ContraAcctRecNumber at 137 to RelatedField at 157.
        ContraAcctRecNumber_Pos = 137
        Category_Pos = 141
        Subcategory_Pos = 145
        Sequence_Pos = 149
        Status_Pos = 153
        RelatedField_Pos = 157
    End Sub
End Class
