''' <summary>
''' One Budget record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets. The
''' fields follow one another in the order of SetFieldOffsets.
''' </summary>
Public Class Budget
    Private pbNumber As Short
    Private _BudgetID As Short
    Private _BudgetGUID As Short
    Private _BudgetDescription As Short
    Private _LastUpdateCounter As Short
    Private _Notes As Short

    ''' <summary>
    ''' Must run before any property is used. A negative slot returns False with every offset 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then Return False
        SetFieldOffsets()
        Return True
    End Function

    Private Sub SetFieldOffsets()
        _BudgetID = 0
        _BudgetGUID = _BudgetID + 21S
        _BudgetDescription = _BudgetGUID + 16S
        _LastUpdateCounter = _BudgetDescription + 31S
        _Notes = _LastUpdateCounter + 4S
    End Sub

    Public ReadOnly Property BudgetID() As String
        Get
            Return Globals.ReadString(pbNumber, _BudgetID, 21)
        End Get
    End Property

    Public ReadOnly Property BudgetGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _BudgetGUID)
        End Get
    End Property

    Public ReadOnly Property BudgetDescription() As String
        Get
            Return Globals.ReadString(pbNumber, _BudgetDescription, 31)
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property

    Public ReadOnly Property Notes() As String
        Get
            Return Globals.ReadString(pbNumber, _Notes, 256)
        End Get
    End Property
End Class
