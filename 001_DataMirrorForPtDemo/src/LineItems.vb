''' <summary>
''' One LineItems record of a file opened through Btrieve, read in the data buffer of its slot through
''' the field readers of Globals. Initialize sets the offsets for the slot's format version. The
''' fields follow one another in the order of SetFieldOffsets, the fields that Routines_for_LineItems
''' looks records up by first.
''' A money value takes 20 bytes from version 19, 12 from 13 and 8 before, as in Employees.
''' </summary>
Public Class LineItems
    Private pbNumber As Short
    Private version As Double
    Private moneyWidth As Short
    Private _ItemID As Short
    Private _Index As Short
    Private _ItemDescription As Short
    Private _ItemClass As Short
    Private _ItemType As Short
    Private _Inactive As Short
    Private _DescriptionForSales As Short
    Private _DescriptionForPurchases As Short
    Private _CustomField As Short
    Private _Cost As Short
    Private _CostingMethod As Short
    Private _GLSalesAccountIndex As Short
    Private _GLInventoryAccountIndex As Short
    Private _GLCOGSAccountIndex As Short
    Private _ItemTaxType As Short
    Private _UnitOfMeasure As Short
    Private _UPC_SKU As Short
    Private _PartNumber As Short
    Private _Location As Short
    Private _Weight As Short
    Private _MinimumStock As Short
    Private _ReorderQuantity As Short
    Private _VendorIndex As Short
    Private _BuyerIndex As Short
    Private _NotStockItem As Short
    Private _SubjectToCommission As Short
    Private _PrintComponents As Short
    Private _UseMultiPacks As Short
    Private _DefaultForSales As Short
    Private _DefaultForPurchasing As Short
    Private _SalesGUID As Short
    Private _SalesUPC_SCC As Short
    Private _SalesWeight As Short
    Private _PurchasingGUID As Short
    Private _PurchasingUPC_SCC As Short
    Private _PurchasingWeight As Short
    Private _QtyDiscGUID As Short
    Private _GUID As Short
    Private _LastUpdateCounter As Short
    Private _MasterItemID As Short
    Private _MasterItemIndex As Short
    Private _WarrantyPeriod As Short
    Private _WarrantySpan As Short
    Private _ItemNote As Short
    Private _NPrimaryAttributes As Short
    Private _NSecondaryAttributes As Short
    Private _SubstockPrimaryAttributeID As Short
    Private _SubstockPrimaryAttributeDesc As Short
    Private _SubstockSecondaryAttributeID As Short
    Private _SubstockSecondaryAttributeDesc As Short
    Private _Sales As Short
    Private _UnitsSold As Short
    Private _SalesPrice As Short
    Private _PriceLevelIndex As Short
    Private _PriceLevelName As Short
    Private _PriceLevelUse As Short
    Private _PriceLevelMethod As Short
    Private _PriceLevelRounding As Short
    Private _PriceLevelMethodAmount As Short
    Private _PriceLevelSpecificCent As Short
    Private _PriceLevelPrice As Short
    Private _PriceLevel1Value As Short
    Private _PrimaryAttributeID As Short
    Private _PrimaryAttributeName As Short
    Private _PrimaryAttributeDesc As Short
    Private _SecondaryAttributeID As Short
    Private _SecondaryAttributeName As Short
    Private _SecondaryAttributeDesc As Short
    Private _NumberOfComponents As Short
    Private _Block As Short
    Private _BlockWidth As Short

    ''' <summary>
    ''' Must run before any property is used. A negative slot returns False with every offset 0.
    ''' </summary>
    Public Function Initialize(ByVal pbNumber As Short) As Boolean
        Me.pbNumber = pbNumber
        If Me.pbNumber < 0 Then Return False
        version = BtrieveSlots(Me.pbNumber).Version
        SetFieldOffsets()
        Return True
    End Function

    Private Sub SetFieldOffsets()
        If version >= 19 Then
            moneyWidth = 20
        ElseIf version >= 13 Then
            moneyWidth = 12
        Else
            moneyWidth = 8
        End If
        _ItemID = 0
        _Index = _ItemID + 21S
        _ItemDescription = _Index + 4S
        _ItemClass = _ItemDescription + 31S
        _ItemType = _ItemClass + 2S
        _Inactive = _ItemType + 9S
        _DescriptionForSales = _Inactive + 1S
        _DescriptionForPurchases = _DescriptionForSales + 161S
        _CustomField = _DescriptionForPurchases + 161S
        _Cost = _CustomField + 5S * 41S
        _CostingMethod = _Cost + moneyWidth
        _GLSalesAccountIndex = _CostingMethod + 1S
        _GLInventoryAccountIndex = _GLSalesAccountIndex + 4S
        _GLCOGSAccountIndex = _GLInventoryAccountIndex + 4S
        _ItemTaxType = _GLCOGSAccountIndex + 4S
        _UnitOfMeasure = _ItemTaxType + 2S
        _UPC_SKU = _UnitOfMeasure + 7S
        _PartNumber = _UPC_SKU + 13S
        _Location = _PartNumber + 31S
        _Weight = _Location + 11S
        _MinimumStock = _Weight + moneyWidth
        _ReorderQuantity = _MinimumStock + moneyWidth
        _VendorIndex = _ReorderQuantity + moneyWidth
        _BuyerIndex = _VendorIndex + 4S
        _NotStockItem = _BuyerIndex + 4S
        _SubjectToCommission = _NotStockItem + 1S
        _PrintComponents = _SubjectToCommission + 1S
        _UseMultiPacks = _PrintComponents + 1S
        _DefaultForSales = _UseMultiPacks + 1S
        _DefaultForPurchasing = _DefaultForSales + 1S
        _SalesGUID = _DefaultForPurchasing + 1S
        _SalesUPC_SCC = _SalesGUID + 16S
        _SalesWeight = _SalesUPC_SCC + 15S
        _PurchasingGUID = _SalesWeight + moneyWidth
        _PurchasingUPC_SCC = _PurchasingGUID + 16S
        _PurchasingWeight = _PurchasingUPC_SCC + 15S
        _QtyDiscGUID = _PurchasingWeight + moneyWidth
        _GUID = _QtyDiscGUID + 16S
        _LastUpdateCounter = _GUID + 16S
        _MasterItemID = _LastUpdateCounter + 4S
        _MasterItemIndex = _MasterItemID + 21S
        _WarrantyPeriod = _MasterItemIndex + 4S
        _WarrantySpan = _WarrantyPeriod + 4S
        _ItemNote = _WarrantySpan + 4S
        _NPrimaryAttributes = _ItemNote + 256S
        _NSecondaryAttributes = _NPrimaryAttributes + 4S
        _SubstockPrimaryAttributeID = _NSecondaryAttributes + 4S
        _SubstockPrimaryAttributeDesc = _SubstockPrimaryAttributeID + 21S
        _SubstockSecondaryAttributeID = _SubstockPrimaryAttributeDesc + 31S
        _SubstockSecondaryAttributeDesc = _SubstockSecondaryAttributeID + 21S
        _Sales = _SubstockSecondaryAttributeDesc + 31S
        _UnitsSold = _Sales + 42S * moneyWidth
        _SalesPrice = _UnitsSold + 42S * moneyWidth
        _PriceLevelIndex = _SalesPrice + 5S * moneyWidth
        _PriceLevelName = _PriceLevelIndex + 10S * 2S
        _PriceLevelUse = _PriceLevelName + 10S * 21S
        _PriceLevelMethod = _PriceLevelUse + 10S * 2S
        _PriceLevelRounding = _PriceLevelMethod + 10S * 2S
        _PriceLevelMethodAmount = _PriceLevelRounding + 10S * 2S
        _PriceLevelSpecificCent = _PriceLevelMethodAmount + 10S * moneyWidth
        _PriceLevelPrice = _PriceLevelSpecificCent + 10S * moneyWidth
        _PriceLevel1Value = _PriceLevelPrice + 10S * moneyWidth
        _PrimaryAttributeID = _PriceLevel1Value + 10S * moneyWidth
        _PrimaryAttributeName = _PrimaryAttributeID + 20S * 21S
        _PrimaryAttributeDesc = _PrimaryAttributeName + 20S * 31S
        _SecondaryAttributeID = _PrimaryAttributeDesc + 20S * 31S
        _SecondaryAttributeName = _SecondaryAttributeID + 20S * 21S
        _SecondaryAttributeDesc = _SecondaryAttributeName + 20S * 31S
        _NumberOfComponents = _SecondaryAttributeDesc + 20S * 31S
        ' Entries of ComponentIndex, ComponentQuantity repeat to the end of the record.
        _Block = _NumberOfComponents + 2S
        _BlockWidth = 4S + moneyWidth
    End Sub

    Public ReadOnly Property ItemID() As String
        Get
            Return Globals.ReadString(pbNumber, _ItemID, 21)
        End Get
    End Property

    Public ReadOnly Property Index() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Index)
        End Get
    End Property

    Public ReadOnly Property ItemDescription() As String
        Get
            Return Globals.ReadString(pbNumber, _ItemDescription, 31)
        End Get
    End Property

    Public ReadOnly Property ItemClass() As Short
        Get
            Return Globals.ReadShort(pbNumber, _ItemClass)
        End Get
    End Property

    Public ReadOnly Property ItemType() As String
        Get
            Return Globals.ReadString(pbNumber, _ItemType, 9)
        End Get
    End Property

    Public ReadOnly Property Inactive() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _Inactive)
        End Get
    End Property

    Public ReadOnly Property DescriptionForSales() As String
        Get
            Return Globals.ReadString(pbNumber, _DescriptionForSales, 161)
        End Get
    End Property

    Public ReadOnly Property DescriptionForPurchases() As String
        Get
            Return Globals.ReadString(pbNumber, _DescriptionForPurchases, 161)
        End Get
    End Property

    Public ReadOnly Property CustomField(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _CustomField + (Index - 1S) * 41S, 41)
        End Get
    End Property

    Public ReadOnly Property Cost() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Cost)
        End Get
    End Property

    Public ReadOnly Property CostingMethod() As Byte
        Get
            Return Globals.ReadByte(pbNumber, _CostingMethod)
        End Get
    End Property

    Public ReadOnly Property GLSalesAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _GLSalesAccountIndex)
        End Get
    End Property

    Public ReadOnly Property GLInventoryAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _GLInventoryAccountIndex)
        End Get
    End Property

    Public ReadOnly Property GLCOGSAccountIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _GLCOGSAccountIndex)
        End Get
    End Property

    Public ReadOnly Property ItemTaxType() As Short
        Get
            Return Globals.ReadShort(pbNumber, _ItemTaxType)
        End Get
    End Property

    Public ReadOnly Property UnitOfMeasure() As String
        Get
            Return Globals.ReadString(pbNumber, _UnitOfMeasure, 7)
        End Get
    End Property

    Public ReadOnly Property UPC_SKU() As String
        Get
            Return Globals.ReadString(pbNumber, _UPC_SKU, 13)
        End Get
    End Property

    Public ReadOnly Property PartNumber() As String
        Get
            Return Globals.ReadString(pbNumber, _PartNumber, 31)
        End Get
    End Property

    Public ReadOnly Property Location() As String
        Get
            Return Globals.ReadString(pbNumber, _Location, 11)
        End Get
    End Property

    Public ReadOnly Property Weight() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Weight)
        End Get
    End Property

    Public ReadOnly Property MinimumStock() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _MinimumStock)
        End Get
    End Property

    Public ReadOnly Property ReorderQuantity() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _ReorderQuantity)
        End Get
    End Property

    Public ReadOnly Property VendorIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _VendorIndex)
        End Get
    End Property

    Public ReadOnly Property BuyerIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _BuyerIndex)
        End Get
    End Property

    Public ReadOnly Property NotStockItem() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _NotStockItem)
        End Get
    End Property

    Public ReadOnly Property SubjectToCommission() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _SubjectToCommission)
        End Get
    End Property

    Public ReadOnly Property PrintComponents() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _PrintComponents)
        End Get
    End Property

    Public ReadOnly Property UseMultiPacks() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _UseMultiPacks)
        End Get
    End Property

    Public ReadOnly Property DefaultForSales() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DefaultForSales)
        End Get
    End Property

    Public ReadOnly Property DefaultForPurchasing() As Boolean
        Get
            Return Globals.ReadBoolean(pbNumber, _DefaultForPurchasing)
        End Get
    End Property

    Public ReadOnly Property SalesGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _SalesGUID)
        End Get
    End Property

    Public ReadOnly Property SalesUPC_SCC() As String
        Get
            Return Globals.ReadString(pbNumber, _SalesUPC_SCC, 15)
        End Get
    End Property

    Public ReadOnly Property SalesWeight() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _SalesWeight)
        End Get
    End Property

    Public ReadOnly Property PurchasingGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _PurchasingGUID)
        End Get
    End Property

    Public ReadOnly Property PurchasingUPC_SCC() As String
        Get
            Return Globals.ReadString(pbNumber, _PurchasingUPC_SCC, 15)
        End Get
    End Property

    Public ReadOnly Property PurchasingWeight() As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PurchasingWeight)
        End Get
    End Property

    Public ReadOnly Property QtyDiscGUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _QtyDiscGUID)
        End Get
    End Property

    Public ReadOnly Property GUID() As String
        Get
            Return Globals.ReadGUID(pbNumber, _GUID)
        End Get
    End Property

    Public ReadOnly Property LastUpdateCounter() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _LastUpdateCounter)
        End Get
    End Property

    Public ReadOnly Property MasterItemID() As String
        Get
            Return Globals.ReadString(pbNumber, _MasterItemID, 21)
        End Get
    End Property

    Public ReadOnly Property MasterItemIndex() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _MasterItemIndex)
        End Get
    End Property

    Public ReadOnly Property WarrantyPeriod() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _WarrantyPeriod)
        End Get
    End Property

    Public ReadOnly Property WarrantySpan() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _WarrantySpan)
        End Get
    End Property

    Public ReadOnly Property ItemNote() As String
        Get
            Return Globals.ReadString(pbNumber, _ItemNote, 256)
        End Get
    End Property

    Public ReadOnly Property NPrimaryAttributes() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NPrimaryAttributes)
        End Get
    End Property

    Public ReadOnly Property NSecondaryAttributes() As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _NSecondaryAttributes)
        End Get
    End Property

    Public ReadOnly Property SubstockPrimaryAttributeID() As String
        Get
            Return Globals.ReadString(pbNumber, _SubstockPrimaryAttributeID, 21)
        End Get
    End Property

    Public ReadOnly Property SubstockPrimaryAttributeDesc() As String
        Get
            Return Globals.ReadString(pbNumber, _SubstockPrimaryAttributeDesc, 31)
        End Get
    End Property

    Public ReadOnly Property SubstockSecondaryAttributeID() As String
        Get
            Return Globals.ReadString(pbNumber, _SubstockSecondaryAttributeID, 21)
        End Get
    End Property

    Public ReadOnly Property SubstockSecondaryAttributeDesc() As String
        Get
            Return Globals.ReadString(pbNumber, _SubstockSecondaryAttributeDesc, 31)
        End Get
    End Property

    Public ReadOnly Property Sales(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Sales + Index * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property UnitsSold(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _UnitsSold + Index * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property SalesPrice(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _SalesPrice + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property PriceLevelIndex(ByVal Index As Short) As Short
        Get
            Return Globals.ReadShort(pbNumber, _PriceLevelIndex + (Index - 1S) * 2S)
        End Get
    End Property

    Public ReadOnly Property PriceLevelName(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _PriceLevelName + (Index - 1S) * 21S, 21)
        End Get
    End Property

    Public ReadOnly Property PriceLevelUse(ByVal Index As Short) As Short
        Get
            Return Globals.ReadShort(pbNumber, _PriceLevelUse + (Index - 1S) * 2S)
        End Get
    End Property

    Public ReadOnly Property PriceLevelMethod(ByVal Index As Short) As Short
        Get
            Return Globals.ReadShort(pbNumber, _PriceLevelMethod + (Index - 1S) * 2S)
        End Get
    End Property

    Public ReadOnly Property PriceLevelRounding(ByVal Index As Short) As Short
        Get
            Return Globals.ReadShort(pbNumber, _PriceLevelRounding + (Index - 1S) * 2S)
        End Get
    End Property

    Public ReadOnly Property PriceLevelMethodAmount(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PriceLevelMethodAmount + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property PriceLevelSpecificCent(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PriceLevelSpecificCent + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property PriceLevelPrice(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PriceLevelPrice + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property PriceLevel1Value(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _PriceLevel1Value + (Index - 1S) * moneyWidth)
        End Get
    End Property

    Public ReadOnly Property PrimaryAttributeID(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _PrimaryAttributeID + (Index - 1S) * 21S, 21)
        End Get
    End Property

    Public ReadOnly Property PrimaryAttributeName(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _PrimaryAttributeName + (Index - 1S) * 31S, 31)
        End Get
    End Property

    Public ReadOnly Property PrimaryAttributeDesc(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _PrimaryAttributeDesc + (Index - 1S) * 31S, 31)
        End Get
    End Property

    Public ReadOnly Property SecondaryAttributeID(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _SecondaryAttributeID + (Index - 1S) * 21S, 21)
        End Get
    End Property

    Public ReadOnly Property SecondaryAttributeName(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _SecondaryAttributeName + (Index - 1S) * 31S, 31)
        End Get
    End Property

    Public ReadOnly Property SecondaryAttributeDesc(ByVal Index As Short) As String
        Get
            Return Globals.ReadString(pbNumber, _SecondaryAttributeDesc + (Index - 1S) * 31S, 31)
        End Get
    End Property

    Public ReadOnly Property NumberOfComponents() As Short
        Get
            Return Globals.ReadShort(pbNumber, _NumberOfComponents)
        End Get
    End Property

    Public ReadOnly Property ComponentIndex(ByVal Index As Short) As Integer
        Get
            Return Globals.ReadInteger(pbNumber, _Block + (Index - 1S) * _BlockWidth)
        End Get
    End Property

    Public ReadOnly Property ComponentQuantity(ByVal Index As Short) As Double
        Get
            Return Globals.ReadDouble(pbNumber, _Block + (Index - 1S) * _BlockWidth + 4S)
        End Get
    End Property
End Class
