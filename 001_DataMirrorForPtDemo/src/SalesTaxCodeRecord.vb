' Maps the fields of one open table's current record to typed properties. Initialize stores the
' table slot number, reads that slot's Version and fixes each field's offset once. Every property
' then reads or writes at its stored offset through that slot. Initialize must run first, because
' until then every offset is zero and all fields would land at the start of the record.
Imports SyreRex
Partial Public Class SalesTaxCodeRecord
    Implements _SalesTaxCode

    Private m_pbNumber As Short
    Private m_Version As Double

    Private pbSTaxCodePosition As Short
    Private pbDescPosition As Short
    Private pbTaxText1Position As Short
    Private pbGuidPosition As Short
    Private pbLastUpdatePosition As Short
    Private pbTaxFreightPosition As Short

    ''' <summary>
    ''' Returns False only for a negative slot number. The number is stored before the check, so it
    ''' stays in m_pbNumber even then.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean _
    Implements _SalesTaxCode.Initialize
        'Initialize the current instance of the class
        m_pbNumber = pbNumber

        'Verify a table is open
        If m_pbNumber < 0 Then Return False

        m_Version = BtrieveSlots(m_pbNumber).Version

        fsSetPositions()

        'Success
        Return True
    End Function

    Public Function ClearRecord() As Short _
    Implements _SalesTaxCode.ClearRecord
        ' Clear_Tbl's own outcome is not passed back.
        Clear_Tbl(m_pbNumber)
        ' The result is always 0.
        Return 0
    End Function

    ''' <summary>
    ''' There are five 9-wide slots starting at pbTaxText1Position. Offset 1 reads at 40 and offset
    ''' 5 at 76, and that last slot ends at 85, where TaxFreight begins.
    ''' </summary>
    Public Property Authority(ByVal Index As Short) As String
        Get
            Dim nOffset As Short
            nOffset = TranslateIndex(1, 5, Index)
            Authority = BTRV_ReadA(m_pbNumber, pbTaxText1Position + ((nOffset - 1) * 9), 9)
        End Get
        Set(ByVal Value As String)
            Dim nOffset As Short
            nOffset = TranslateIndex(1, 5, Index)
            ITR2_A(m_pbNumber, pbTaxText1Position + ((nOffset - 1) * 9), Value, 9)
        End Set
    End Property


    Public Property Description() As String Implements _SalesTaxCode.Description
        Get
            Description = BTRV_ReadA(m_pbNumber, pbDescPosition, 31)
        End Get
        Set(ByVal Value As String)
            ITR2_A(m_pbNumber, pbDescPosition, Value, 31)
        End Set
    End Property

    Public Property GUID() As String Implements _SalesTaxCode.GUID
        Get
            GUID = BTRV_ReadGUID(m_pbNumber, pbGuidPosition)
        End Get
        Set(ByVal Value As String)
            BTRV_WriteGUID(m_pbNumber, pbGuidPosition, Value)
        End Set
    End Property

    Public Property LastUpdateCounter() As Integer Implements _SalesTaxCode.LastUpdateCounter
        Get
            LastUpdateCounter = BTRV_ReadI4(m_pbNumber, pbLastUpdatePosition)
        End Get
        Set(ByVal Value As Integer)
            ITR2_I4(m_pbNumber, pbLastUpdatePosition, Value)
        End Set
    End Property

    Public Property SalesTaxCode() As String
        Get
            SalesTaxCode = BTRV_ReadA(m_pbNumber, pbSTaxCodePosition, 9)
        End Get
        Set(ByVal Value As String)
            ITR2_A(m_pbNumber, pbSTaxCodePosition, Value, 9)
        End Set
    End Property

    Public Property TaxFreight() As Boolean Implements _SalesTaxCode.TaxFreight
        Get
            TaxFreight = BTRV_ReadL(m_pbNumber, pbTaxFreightPosition)
        End Get
        Set(ByVal Value As Boolean)
            ITR2_L(m_pbNumber, pbTaxFreightPosition, Value)
        End Set
    End Property

#Region " Private Functions"

    Private Sub fsSetPositions()
        pbSTaxCodePosition = 0
        pbDescPosition = 9
        pbTaxText1Position = 40
        pbTaxFreightPosition = 85
        ' Offsets run end to end: the code fills 0 to 9, the description 9 to 40 and the five
        ' authority slots 40 to 85. Version 12.0, for example, gets GUID at 87 but LastUpdate -1,
        ' since the counter needs 14.0 or later.
        If (m_Version >= 10.0) Then
            pbGuidPosition = 87
        Else
            pbGuidPosition = -1
        End If

        If (m_Version >= 14.0) Then
            ' This sits 16 bytes after the GUID offset.
            pbLastUpdatePosition = 103
        Else
            pbLastUpdatePosition = -1
        End If
    End Sub

#End Region

End Class
