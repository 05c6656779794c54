Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class LineItemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Insert a row into the database
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ItemIndex As Integer,  _
                    ByVal GUID As String,  _
                    ByVal VendorIndex As Global.System.Nullable(Of Integer),  _
                    ByVal BuyerIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Cost As Global.System.Nullable(Of Double),  _
                    ByVal ItemID As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal ItemType As String,  _
                    ByVal MasterItemID As String,  _
                    ByVal MasterItemIndex As Global.System.Nullable(Of Integer),  _
                    ByVal SalesGUID As String,  _
                    ByVal PartNumber As String,  _
                    ByVal PurchasingGUID As String,  _
                    ByVal QtyDiscGUID As String,  _
                    ByVal UPC_SKU As String,  _
                    ByVal CostingMethod As Global.System.Nullable(Of Byte),  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal DefaultForPurchasing As Global.System.Nullable(Of Boolean),  _
                    ByVal DefaultForSales As Global.System.Nullable(Of Boolean),  _
                    ByVal DescriptionForPurchases As String,  _
                    ByVal DescriptionForSales As String,  _
                    ByVal GLCOGSAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GLInventoryAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GLSalesAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal ItemClass As Global.System.Nullable(Of Short),  _
                    ByVal ItemNote As String,  _
                    ByVal ItemTaxType As Global.System.Nullable(Of Short),  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Location As String,  _
                    ByVal MinimumStock As Global.System.Nullable(Of Double),  _
                    ByVal NotStockItem As Global.System.Nullable(Of Boolean),  _
                    ByVal NPrimaryAttributes As Global.System.Nullable(Of Integer),  _
                    ByVal NSecondaryAttributes As Global.System.Nullable(Of Integer),  _
                    ByVal NumberOfComponents As Global.System.Nullable(Of Short),  _
                    ByVal PrintComponents As Global.System.Nullable(Of Boolean),  _
                    ByVal PurchasingUPC_SCC As String,  _
                    ByVal PurchasingWeight As Global.System.Nullable(Of Double),  _
                    ByVal ReorderQuantity As Global.System.Nullable(Of Double),  _
                    ByVal SalesUPC_SCC As String,  _
                    ByVal SalesWeight As Global.System.Nullable(Of Double),  _
                    ByVal SubjectToCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal SubStockPrimaryAttributeDesc As String,  _
                    ByVal SubStockPrimaryAttributeID As String,  _
                    ByVal SubStockSecondaryAttributeDesc As String,  _
                    ByVal SubStockSecondaryAttributeID As String,  _
                    ByVal UnitOfMeasure As String,  _
                    ByVal UseMultiPacks As Global.System.Nullable(Of Boolean),  _
                    ByVal WarrantyPeriod As Global.System.Nullable(Of Integer),  _
                    ByVal WarrantySpan As Global.System.Nullable(Of Integer),  _
                    ByVal Weight As Global.System.Nullable(Of Double),  _
                    ByVal LastSavedAt As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ItemIndex,Integer)
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(GUID,String)
            End If
            If (VendorIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(VendorIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BuyerIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BuyerIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ItemID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ItemID,String)
            End If
            If (ItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ItemDescription,String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ItemType,String)
            End If
            If (MasterItemID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MasterItemID,String)
            End If
            If (MasterItemIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MasterItemIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SalesGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SalesGUID,String)
            End If
            If (PartNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PartNumber,String)
            End If
            If (PurchasingGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PurchasingGUID,String)
            End If
            If (QtyDiscGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(QtyDiscGUID,String)
            End If
            If (UPC_SKU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(UPC_SKU,String)
            End If
            If (CostingMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CostingMethod.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CustomField5,String)
            End If
            If (DefaultForPurchasing.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DefaultForPurchasing.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DefaultForSales.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DefaultForSales.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DescriptionForPurchases Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DescriptionForPurchases,String)
            End If
            If (DescriptionForSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DescriptionForSales,String)
            End If
            If (GLCOGSAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(GLCOGSAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (GLInventoryAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(GLInventoryAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (GLSalesAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(GLSalesAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ItemClass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ItemClass.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (ItemNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ItemNote,String)
            End If
            If (ItemTaxType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ItemTaxType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Location,String)
            End If
            If (MinimumStock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MinimumStock.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (NotStockItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(NotStockItem.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (NPrimaryAttributes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(NPrimaryAttributes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (NSecondaryAttributes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(NSecondaryAttributes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (NumberOfComponents.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(NumberOfComponents.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PrintComponents.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PrintComponents.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PurchasingUPC_SCC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(PurchasingUPC_SCC,String)
            End If
            If (PurchasingWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PurchasingWeight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ReorderQuantity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(ReorderQuantity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SalesUPC_SCC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SalesUPC_SCC,String)
            End If
            If (SalesWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SalesWeight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SubjectToCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SubjectToCommission.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SubStockPrimaryAttributeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SubStockPrimaryAttributeDesc,String)
            End If
            If (SubStockPrimaryAttributeID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SubStockPrimaryAttributeID,String)
            End If
            If (SubStockSecondaryAttributeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(SubStockSecondaryAttributeDesc,String)
            End If
            If (SubStockSecondaryAttributeID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SubStockSecondaryAttributeID,String)
            End If
            If (UnitOfMeasure Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UnitOfMeasure,String)
            End If
            If (UseMultiPacks.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(UseMultiPacks.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (WarrantyPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(WarrantyPeriod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (WarrantySpan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(WarrantySpan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Weight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (LastSavedAt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(LastSavedAt,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
