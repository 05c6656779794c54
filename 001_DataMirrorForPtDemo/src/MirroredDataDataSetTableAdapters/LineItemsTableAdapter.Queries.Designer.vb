Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class LineItemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal LastSavedAt As String,  _
                    ByVal Original_ItemIndex As Integer,  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_VendorIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BuyerIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Cost As Global.System.Nullable(Of Double),  _
                    ByVal Original_ItemID As String,  _
                    ByVal Original_ItemDescription As String,  _
                    ByVal Original_ItemType As String,  _
                    ByVal Original_MasterItemID As String,  _
                    ByVal Original_MasterItemIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SalesGUID As String,  _
                    ByVal Original_PartNumber As String,  _
                    ByVal Original_PurchasingGUID As String,  _
                    ByVal Original_QtyDiscGUID As String,  _
                    ByVal Original_UPC_SKU As String,  _
                    ByVal Original_CostingMethod As Global.System.Nullable(Of Byte),  _
                    ByVal Original_CustomField1 As String,  _
                    ByVal Original_CustomField2 As String,  _
                    ByVal Original_CustomField3 As String,  _
                    ByVal Original_CustomField4 As String,  _
                    ByVal Original_CustomField5 As String,  _
                    ByVal Original_DefaultForPurchasing As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DefaultForSales As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DescriptionForPurchases As String,  _
                    ByVal Original_DescriptionForSales As String,  _
                    ByVal Original_GLCOGSAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GLInventoryAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GLSalesAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ItemClass As Global.System.Nullable(Of Short),  _
                    ByVal Original_ItemNote As String,  _
                    ByVal Original_ItemTaxType As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Location As String,  _
                    ByVal Original_MinimumStock As Global.System.Nullable(Of Double),  _
                    ByVal Original_NotStockItem As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_NPrimaryAttributes As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NSecondaryAttributes As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NumberOfComponents As Global.System.Nullable(Of Short),  _
                    ByVal Original_PrintComponents As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PurchasingUPC_SCC As String,  _
                    ByVal Original_PurchasingWeight As Global.System.Nullable(Of Double),  _
                    ByVal Original_ReorderQuantity As Global.System.Nullable(Of Double),  _
                    ByVal Original_SalesUPC_SCC As String,  _
                    ByVal Original_SalesWeight As Global.System.Nullable(Of Double),  _
                    ByVal Original_SubjectToCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SubStockPrimaryAttributeDesc As String,  _
                    ByVal Original_SubStockPrimaryAttributeID As String,  _
                    ByVal Original_SubStockSecondaryAttributeDesc As String,  _
                    ByVal Original_SubStockSecondaryAttributeID As String,  _
                    ByVal Original_UnitOfMeasure As String,  _
                    ByVal Original_UseMultiPacks As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_WarrantyPeriod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WarrantySpan As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Weight As Global.System.Nullable(Of Double),  _
                    ByVal Original_LastSavedAt As String) As Integer
            Return Me.Update(Original_ItemIndex, GUID, VendorIndex, BuyerIndex, Cost, ItemID, ItemDescription, ItemType, MasterItemID, MasterItemIndex, SalesGUID, PartNumber, PurchasingGUID, QtyDiscGUID, UPC_SKU, CostingMethod, CustomField1, _
                    CustomField2, CustomField3, CustomField4, CustomField5, DefaultForPurchasing, DefaultForSales, DescriptionForPurchases, DescriptionForSales, GLCOGSAccountIndex, GLInventoryAccountIndex, GLSalesAccountIndex, Inactive, ItemClass, ItemNote, ItemTaxType, LastUpdateCounter, _
                    Location, MinimumStock, NotStockItem, NPrimaryAttributes, NSecondaryAttributes, NumberOfComponents, PrintComponents, PurchasingUPC_SCC, PurchasingWeight, ReorderQuantity, SalesUPC_SCC, SalesWeight, SubjectToCommission, SubStockPrimaryAttributeDesc, SubStockPrimaryAttributeID, SubStockSecondaryAttributeDesc, _
                    SubStockSecondaryAttributeID, UnitOfMeasure, UseMultiPacks, WarrantyPeriod, WarrantySpan, Weight, LastSavedAt, Original_ItemIndex, Original_GUID, Original_VendorIndex, Original_BuyerIndex, Original_Cost, Original_ItemID, Original_ItemDescription, Original_ItemType, Original_MasterItemID, Original_MasterItemIndex, Original_SalesGUID, _
                    Original_PartNumber, Original_PurchasingGUID, Original_QtyDiscGUID, Original_UPC_SKU, Original_CostingMethod, Original_CustomField1, Original_CustomField2, Original_CustomField3, Original_CustomField4, Original_CustomField5, Original_DefaultForPurchasing, Original_DefaultForSales, Original_DescriptionForPurchases, Original_DescriptionForSales, Original_GLCOGSAccountIndex, Original_GLInventoryAccountIndex, Original_GLSalesAccountIndex, Original_Inactive, Original_ItemClass, Original_ItemNote, Original_ItemTaxType, Original_LastUpdateCounter, _
                    Original_Location, Original_MinimumStock, Original_NotStockItem, Original_NPrimaryAttributes, Original_NSecondaryAttributes, Original_NumberOfComponents, Original_PrintComponents, Original_PurchasingUPC_SCC, Original_PurchasingWeight, Original_ReorderQuantity, Original_SalesUPC_SCC, Original_SalesWeight, Original_SubjectToCommission, Original_SubStockPrimaryAttributeDesc, Original_SubStockPrimaryAttributeID, Original_SubStockSecondaryAttributeDesc, _
                    Original_SubStockSecondaryAttributeID, Original_UnitOfMeasure, Original_UseMultiPacks, Original_WarrantyPeriod, Original_WarrantySpan, Original_Weight, Original_LastSavedAt)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearLineItems() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteLineItemByID(ByVal ItemID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (ItemID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(ItemID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetIndexForLineItemID(ByVal ItemID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (ItemID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(ItemID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SelectIndexForLineItemID(ByVal ItemID As String) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            If (ItemID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(ItemID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
