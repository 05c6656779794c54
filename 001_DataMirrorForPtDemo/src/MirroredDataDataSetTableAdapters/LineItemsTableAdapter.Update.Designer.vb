Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class LineItemsTableAdapter
        Inherits System.ComponentModel.Component
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ItemIndex As Integer, ByVal GUID As String, ByVal VendorIndex As System.Nullable(Of Integer), ByVal BuyerIndex As System.Nullable(Of Integer), ByVal Cost As System.Nullable(Of Double), ByVal ItemID As String, ByVal ItemDescription As String, ByVal ItemType As String, ByVal MasterItemID As String, ByVal MasterItemIndex As System.Nullable(Of Integer), ByVal SalesGUID As String, ByVal PartNumber As String, ByVal PurchasingGUID As String, ByVal QtyDiscGUID As String, ByVal UPC_SKU As String, ByVal CostingMethod As System.Nullable(Of Byte), ByVal CustomField1 As String, ByVal CustomField2 As String, ByVal CustomField3 As String, ByVal CustomField4 As String, ByVal CustomField5 As String, ByVal DefaultForPurchasing As System.Nullable(Of Boolean), ByVal DefaultForSales As System.Nullable(Of Boolean), ByVal DescriptionForPurchases As String, ByVal DescriptionForSales As String, ByVal GLCOGSAccountIndex As System.Nullable(Of Integer), ByVal GLInventoryAccountIndex As System.Nullable(Of Integer), ByVal GLSalesAccountIndex As System.Nullable(Of Integer), ByVal Inactive As System.Nullable(Of Boolean), ByVal ItemClass As System.Nullable(Of Short), ByVal ItemNote As String, ByVal ItemTaxType As System.Nullable(Of Short), ByVal LastUpdateCounter As System.Nullable(Of Integer), ByVal Location As String, ByVal MinimumStock As System.Nullable(Of Double), ByVal NotStockItem As System.Nullable(Of Boolean), ByVal NPrimaryAttributes As System.Nullable(Of Integer), ByVal NSecondaryAttributes As System.Nullable(Of Integer), ByVal NumberOfComponents As System.Nullable(Of Short), ByVal PrintComponents As System.Nullable(Of Boolean), ByVal PurchasingUPC_SCC As String, ByVal PurchasingWeight As System.Nullable(Of Double), ByVal ReorderQuantity As System.Nullable(Of Double), ByVal SalesUPC_SCC As String, ByVal SalesWeight As System.Nullable(Of Double), ByVal SubjectToCommission As System.Nullable(Of Boolean), ByVal SubStockPrimaryAttributeDesc As String, ByVal SubStockPrimaryAttributeID As String, ByVal SubStockSecondaryAttributeDesc As String, ByVal SubStockSecondaryAttributeID As String, ByVal UnitOfMeasure As String, ByVal UseMultiPacks As System.Nullable(Of Boolean), ByVal WarrantyPeriod As System.Nullable(Of Integer), ByVal WarrantySpan As System.Nullable(Of Integer), ByVal Weight As System.Nullable(Of Double), ByVal LastSavedAt As String, ByVal Original_ItemIndex As Integer, ByVal Original_GUID As String, ByVal Original_VendorIndex As System.Nullable(Of Integer), ByVal Original_BuyerIndex As System.Nullable(Of Integer), ByVal Original_Cost As System.Nullable(Of Double), ByVal Original_ItemID As String, ByVal Original_ItemDescription As String, ByVal Original_ItemType As String, ByVal Original_MasterItemID As String, ByVal Original_MasterItemIndex As System.Nullable(Of Integer), ByVal Original_SalesGUID As String, ByVal Original_PartNumber As String, ByVal Original_PurchasingGUID As String, ByVal Original_QtyDiscGUID As String, ByVal Original_UPC_SKU As String, ByVal Original_CostingMethod As System.Nullable(Of Byte), ByVal Original_CustomField1 As String, ByVal Original_CustomField2 As String, ByVal Original_CustomField3 As String, ByVal Original_CustomField4 As String, ByVal Original_CustomField5 As String, ByVal Original_DefaultForPurchasing As System.Nullable(Of Boolean), ByVal Original_DefaultForSales As System.Nullable(Of Boolean), ByVal Original_DescriptionForPurchases As String, ByVal Original_DescriptionForSales As String, ByVal Original_GLCOGSAccountIndex As System.Nullable(Of Integer), ByVal Original_GLInventoryAccountIndex As System.Nullable(Of Integer), ByVal Original_GLSalesAccountIndex As System.Nullable(Of Integer), ByVal Original_Inactive As System.Nullable(Of Boolean), ByVal Original_ItemClass As System.Nullable(Of Short), ByVal Original_ItemNote As String, ByVal Original_ItemTaxType As System.Nullable(Of Short), ByVal Original_LastUpdateCounter As System.Nullable(Of Integer), ByVal Original_Location As String, ByVal Original_MinimumStock As System.Nullable(Of Double), ByVal Original_NotStockItem As System.Nullable(Of Boolean), ByVal Original_NPrimaryAttributes As System.Nullable(Of Integer), ByVal Original_NSecondaryAttributes As System.Nullable(Of Integer), ByVal Original_NumberOfComponents As System.Nullable(Of Short), ByVal Original_PrintComponents As System.Nullable(Of Boolean), ByVal Original_PurchasingUPC_SCC As String, ByVal Original_PurchasingWeight As System.Nullable(Of Double), ByVal Original_ReorderQuantity As System.Nullable(Of Double), ByVal Original_SalesUPC_SCC As String, ByVal Original_SalesWeight As System.Nullable(Of Double), ByVal Original_SubjectToCommission As System.Nullable(Of Boolean), ByVal Original_SubStockPrimaryAttributeDesc As String, ByVal Original_SubStockPrimaryAttributeID As String, ByVal Original_SubStockSecondaryAttributeDesc As String, ByVal Original_SubStockSecondaryAttributeID As String, ByVal Original_UnitOfMeasure As String, ByVal Original_UseMultiPacks As System.Nullable(Of Boolean), ByVal Original_WarrantyPeriod As System.Nullable(Of Integer), ByVal Original_WarrantySpan As System.Nullable(Of Integer), ByVal Original_Weight As System.Nullable(Of Double), ByVal Original_LastSavedAt As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ItemIndex,Integer)
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(GUID,String)
            End If
            If (VendorIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(VendorIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (BuyerIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BuyerIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cost.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (ItemID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ItemID,String)
            End If
            If (ItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ItemDescription,String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ItemType,String)
            End If
            If (MasterItemID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MasterItemID,String)
            End If
            If (MasterItemIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MasterItemIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (SalesGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SalesGUID,String)
            End If
            If (PartNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PartNumber,String)
            End If
            If (PurchasingGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PurchasingGUID,String)
            End If
            If (QtyDiscGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(QtyDiscGUID,String)
            End If
            If (UPC_SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(UPC_SKU,String)
            End If
            If (CostingMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CostingMethod.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CustomField5,String)
            End If
            If (DefaultForPurchasing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DefaultForPurchasing.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (DefaultForSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DefaultForSales.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (DescriptionForPurchases Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DescriptionForPurchases,String)
            End If
            If (DescriptionForSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DescriptionForSales,String)
            End If
            If (GLCOGSAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(GLCOGSAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (GLInventoryAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(GLInventoryAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (ItemClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ItemClass.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (ItemNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ItemNote,String)
            End If
            If (ItemTaxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ItemTaxType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Location,String)
            End If
            If (MinimumStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(MinimumStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (NotStockItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(NotStockItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (NPrimaryAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(NPrimaryAttributes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (NSecondaryAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(NSecondaryAttributes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (NumberOfComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(NumberOfComponents.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (PrintComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PrintComponents.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (PurchasingUPC_SCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(PurchasingUPC_SCC,String)
            End If
            If (PurchasingWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PurchasingWeight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (ReorderQuantity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ReorderQuantity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (SalesUPC_SCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SalesUPC_SCC,String)
            End If
            If (SalesWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SalesWeight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (SubjectToCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SubjectToCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (SubStockPrimaryAttributeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SubStockPrimaryAttributeDesc,String)
            End If
            If (SubStockPrimaryAttributeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SubStockPrimaryAttributeID,String)
            End If
            If (SubStockSecondaryAttributeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SubStockSecondaryAttributeDesc,String)
            End If
            If (SubStockSecondaryAttributeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SubStockSecondaryAttributeID,String)
            End If
            If (UnitOfMeasure Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UnitOfMeasure,String)
            End If
            If (UseMultiPacks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(UseMultiPacks.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (WarrantyPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(WarrantyPeriod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = System.DBNull.Value
            End If
            If (WarrantySpan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(WarrantySpan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            End If
            If (LastSavedAt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(LastSavedAt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ItemIndex,Integer)
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_GUID,String)
            End If
            If (Original_VendorIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_VendorIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            End If
            If (Original_BuyerIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_BuyerIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            End If
            If (Original_Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Cost.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            End If
            If (Original_ItemID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_ItemID,String)
            End If
            If (Original_ItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ItemDescription,String)
            End If
            If (Original_ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_ItemType,String)
            End If
            If (Original_MasterItemID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_MasterItemID,String)
            End If
            If (Original_MasterItemIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_MasterItemIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = System.DBNull.Value
            End If
            If (Original_SalesGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_SalesGUID,String)
            End If
            If (Original_PartNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_PartNumber,String)
            End If
            If (Original_PurchasingGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_PurchasingGUID,String)
            End If
            If (Original_QtyDiscGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_QtyDiscGUID,String)
            End If
            If (Original_UPC_SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_UPC_SKU,String)
            End If
            If (Original_CostingMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CostingMethod.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = System.DBNull.Value
            End If
            If (Original_CustomField1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_CustomField1,String)
            End If
            If (Original_CustomField2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_CustomField2,String)
            End If
            If (Original_CustomField3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_CustomField3,String)
            End If
            If (Original_CustomField4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_CustomField4,String)
            End If
            If (Original_CustomField5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CustomField5,String)
            End If
            If (Original_DefaultForPurchasing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DefaultForPurchasing.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = System.DBNull.Value
            End If
            If (Original_DefaultForSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_DefaultForSales.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = System.DBNull.Value
            End If
            If (Original_DescriptionForPurchases Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DescriptionForPurchases,String)
            End If
            If (Original_DescriptionForSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DescriptionForSales,String)
            End If
            If (Original_GLCOGSAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_GLCOGSAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = System.DBNull.Value
            End If
            If (Original_GLInventoryAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_GLInventoryAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = System.DBNull.Value
            End If
            If (Original_GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = System.DBNull.Value
            End If
            If (Original_Inactive.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Inactive.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = System.DBNull.Value
            End If
            If (Original_ItemClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_ItemClass.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = System.DBNull.Value
            End If
            If (Original_ItemNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ItemNote,String)
            End If
            If (Original_ItemTaxType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_ItemTaxType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = System.DBNull.Value
            End If
            If (Original_Location Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Location,String)
            End If
            If (Original_MinimumStock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_MinimumStock.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = System.DBNull.Value
            End If
            If (Original_NotStockItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_NotStockItem.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = System.DBNull.Value
            End If
            If (Original_NPrimaryAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_NPrimaryAttributes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = System.DBNull.Value
            End If
            If (Original_NSecondaryAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_NSecondaryAttributes.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = System.DBNull.Value
            End If
            If (Original_NumberOfComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_NumberOfComponents.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = System.DBNull.Value
            End If
            If (Original_PrintComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_PrintComponents.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = System.DBNull.Value
            End If
            If (Original_PurchasingUPC_SCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_PurchasingUPC_SCC,String)
            End If
            If (Original_PurchasingWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_PurchasingWeight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = System.DBNull.Value
            End If
            If (Original_ReorderQuantity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_ReorderQuantity.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = System.DBNull.Value
            End If
            If (Original_SalesUPC_SCC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_SalesUPC_SCC,String)
            End If
            If (Original_SalesWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_SalesWeight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = System.DBNull.Value
            End If
            If (Original_SubjectToCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_SubjectToCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = System.DBNull.Value
            End If
            If (Original_SubStockPrimaryAttributeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_SubStockPrimaryAttributeDesc,String)
            End If
            If (Original_SubStockPrimaryAttributeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_SubStockPrimaryAttributeID,String)
            End If
            If (Original_SubStockSecondaryAttributeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_SubStockSecondaryAttributeDesc,String)
            End If
            If (Original_SubStockSecondaryAttributeID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SubStockSecondaryAttributeID,String)
            End If
            If (Original_UnitOfMeasure Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_UnitOfMeasure,String)
            End If
            If (Original_UseMultiPacks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_UseMultiPacks.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = System.DBNull.Value
            End If
            If (Original_WarrantyPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_WarrantyPeriod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = System.DBNull.Value
            End If
            If (Original_WarrantySpan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_WarrantySpan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = System.DBNull.Value
            End If
            If (Original_Weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Weight.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = System.DBNull.Value
            End If
            If (Original_LastSavedAt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_LastSavedAt,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
