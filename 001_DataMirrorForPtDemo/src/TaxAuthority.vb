Partial Public Class TaxAuthority
#Region " TaxAuthority General Declarations"

Implements _TaxAuthority

    Private m_pbNumber As Short
    Private m_Version As Double

    Private pbAcctIdxPosition As Short
    Private pbGUIDPosition As Short
    Private pbPriorityPosition As Short
    Private pbDescPosition As Short
    Private pbLastUpdatePosition As Short
    Private pbRate1Position As Short
    Private pbRate2Position As Short
    Private pbTaxBasisPosition As Short
    Private pbChangeAtPosition As Short
    Private pbTaxFormulaPosition As Short
    Private pbVendorPosition As Short
    Private pbLastModifiedPosition As Short

#End Region

#Region " Methods "

    ''' <summary>
    ''' Binds this instance to an open table handle and picks the field layout for that table's file
    ''' version. A negative handle returns False before any position is set, so every position stays
    ''' 0 in that case.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean _
    Implements _TaxAuthority.Initialize

        'Initialize the current instance of the TaxAuthority class
        m_pbNumber = pbNumber

        'Verify a table is open
        If m_pbNumber < 0 Then Return False

        ' The version is read only once, here. If the table is reopened with another version,
        ' Initialize must run again so the positions match.
        m_Version = BtrieveSlots(m_pbNumber).Version

        fsSetPositions()

        'Success
        Return True

    End Function

    ''' <summary>
    ''' Always returns 0. After the general clear, the two rates and the change-at amount are
    ''' written through the same call their setters use.
    ''' </summary>
    Public Function ClearRecord() As Short Implements _TaxAuthority.ClearRecord
        Clear_Tbl(m_pbNumber)
        ITR2_FieldPos(m_pbNumber, pbRate1Position, 0)
        ITR2_FieldPos(m_pbNumber, pbRate2Position, 0)
        ITR2_FieldPos(m_pbNumber, pbChangeAtPosition, 0)
        Return 0

    End Function

#End Region

#Region " Properties "

    Public Property AccountIndex() As Integer Implements _TaxAuthority.AccountIndex
        Get
            'Get the data from the file
            AccountIndex = BTRV_ReadI4(m_pbNumber, pbAcctIdxPosition)
        End Get
        Set(ByVal Value As Integer)
            'Put the data into the file
            ITR2_I4(m_pbNumber, pbAcctIdxPosition, Value)
        End Set
    End Property

    Public Property GUID() As String Implements _TaxAuthority.GUID
        Get
            'Get the data from the file
            GUID = BTRV_ReadGUID(m_pbNumber, pbGUIDPosition)
        End Get
        Set(ByVal Value As String)
            'Put the data into the file
            BTRV_WriteGUID(m_pbNumber, pbGUIDPosition, Value)
        End Set
    End Property

    Public Property ID() As String Implements _TaxAuthority.ID
        Get
            'Get the data from the file
            ID = BTRV_ReadA(m_pbNumber, pbPriorityPosition, 9)
        End Get
        Set(ByVal Value As String)
            'Put the data into the file
            ITR2_A(m_pbNumber, pbPriorityPosition, Value, 9)
        End Set
    End Property

    Public Property LastModified() As String Implements _TaxAuthority.LastModified
        Get
            LastModified = FromVisualDate(BTRV_ReadDate(m_pbNumber, pbLastModifiedPosition))
        End Get
        Set(ByVal Value As String)
            Dim Date2Write As Long
            ToVisualDate(Value, Date2Write)
            BTRV_WriteDate(m_pbNumber, pbLastModifiedPosition, Date2Write)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer Implements _TaxAuthority.LastUpdateCounter
        Get
            'Get the data from the file
            LastUpdateCounter = BTRV_ReadI4(m_pbNumber, pbLastUpdatePosition)
        End Get
        Set(ByVal Value As Integer)
            'Put the data into the file
            ITR2_I4(m_pbNumber, pbLastUpdatePosition, Value)
        End Set
    End Property

    Public Property Name() As String Implements _TaxAuthority.Name
        Get
            'Get the data from the file
            Name = BTRV_ReadA(m_pbNumber, pbDescPosition, 31)
        End Get
        Set(ByVal Value As String)
            'Put the data into the file
            ITR2_A(m_pbNumber, pbDescPosition, Value, 31)
        End Set
    End Property

    Public Property Rate() As Double Implements _TaxAuthority.Rate
        Get
            ' Get the data from the table
            Rate = BTRV_ReadI2(m_pbNumber, pbRate1Position)
        End Get
        Set(ByVal Value As Double)
            ' Write the data into the table
            ITR2_FieldPos(m_pbNumber, pbRate1Position, Value)
        End Set
    End Property

    Public Property Rate2() As Double Implements _TaxAuthority.Rate2
        Get
            ' Get the data from the table
            Rate2 = BTRV_ReadI2(m_pbNumber, pbRate2Position)
        End Get
        Set(ByVal Value As Double)
            ' Write the data into the table
            ITR2_FieldPos(m_pbNumber, pbRate2Position, Value)
        End Set
    End Property

    Public Property TaxBasis() As Integer _
    Implements _TaxAuthority.TaxBasis
        Get
            'Get the data from the table
            TaxBasis = BTRV_ReadI4(m_pbNumber, pbTaxBasisPosition)
        End Get
        Set(ByVal Value As Integer)
            'Write the data into the table
            ITR2_I4(m_pbNumber, pbTaxBasisPosition, Value)
        End Set
    End Property

    Public Property TaxChangeAt() As Double _
    Implements _TaxAuthority.TaxChangeAt
        Get
            'Get the data from the table
            TaxChangeAt = BTRV_ReadI2(m_pbNumber, pbChangeAtPosition)
        End Get
        Set(ByVal Value As Double)
            'Write the data into the table
            ITR2_FieldPos(m_pbNumber, pbChangeAtPosition, Value)
        End Set
    End Property

    Public Property TaxUsesFormula() As Boolean _
    Implements _TaxAuthority.TaxUsesFormula
        Get
            'Get the data from the file
            TaxUsesFormula = BTRV_ReadL(m_pbNumber, pbTaxFormulaPosition)
        End Get
        Set(ByVal Value As Boolean)
            'Put the data into the file
            ITR2_L(m_pbNumber, pbTaxFormulaPosition, Value)
        End Set
    End Property

    Public Property VendorIndex() As Integer _
    Implements _TaxAuthority.VendorIndex
        Get
            'Get the data from the table
            VendorIndex = BTRV_ReadI4(m_pbNumber, pbVendorPosition)
        End Get
        Set(ByVal Value As Integer)
            'Write the data into the table
            ITR2_I4(m_pbNumber, pbVendorPosition, Value)
        End Set
    End Property

#End Region

#Region " Private Functions"

    ''' <summary>
    ''' Sets the byte offset of each field in the record buffer by file version. Branches are tested
    ''' from newest down, so a version takes the first layout whose lower bound it reaches. A field
    ''' gets -1 where that layout gives it no position.
    ''' </summary>
    Private Sub fsSetPositions()
        ' ID takes bytes 0-8 and Name bytes 9-39, matching the lengths 9 and 31 in their
        ' properties, so Rate always starts at 40.
        pbPriorityPosition = 0
        pbDescPosition = 9
        pbRate1Position = 40
        ' From version 19 each rate and the change-at amount take 20 bytes (40 to 60, 60 to 80, 81
        ' to 101). The GUID fills 113-128, right before the update counter.
        If m_Version >= 19.0 Then
            pbRate2Position = 60
            pbTaxFormulaPosition = 80
            pbChangeAtPosition = 81
            pbTaxBasisPosition = 101
            pbAcctIdxPosition = 105
            pbVendorPosition = 109
            pbGUIDPosition = 113
            pbLastUpdatePosition = 129
            pbLastModifiedPosition = 133
        ElseIf m_Version >= 13.0 Then
            pbRate2Position = 52
            pbTaxFormulaPosition = 64
            pbChangeAtPosition = 65
            pbTaxBasisPosition = 77
            pbAcctIdxPosition = 81
            pbVendorPosition = 85
            pbGUIDPosition = 89
            pbLastUpdatePosition = 105
            pbLastModifiedPosition = 109
        ElseIf m_Version >= 11.0 Then
            pbRate2Position = 48
            pbTaxFormulaPosition = 56
            pbChangeAtPosition = 57
            pbTaxBasisPosition = 65
            pbAcctIdxPosition = 69
            pbVendorPosition = 73
            pbGUIDPosition = 94
            pbLastUpdatePosition = -1
            pbLastModifiedPosition = -1
        ElseIf m_Version >= 10.0 Then
            pbRate2Position = 48
            pbTaxFormulaPosition = 56
            pbChangeAtPosition = 57
            pbTaxBasisPosition = 65
            pbAcctIdxPosition = -1
            pbVendorPosition = 85
            pbGUIDPosition = 106
            pbLastUpdatePosition = -1
            pbLastModifiedPosition = -1
        Else
            pbRate2Position = -1
            pbTaxFormulaPosition = -1
            pbChangeAtPosition = -1
            pbTaxBasisPosition = -1
            pbAcctIdxPosition = -1
            pbVendorPosition = 64
            pbGUIDPosition = -1
            pbLastUpdatePosition = -1
            pbLastModifiedPosition = -1
        End If

    End Sub

#End Region

End Class
