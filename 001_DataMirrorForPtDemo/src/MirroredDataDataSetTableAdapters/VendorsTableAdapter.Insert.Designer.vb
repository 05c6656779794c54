Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class VendorsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal AccountNumber As String,  _
                    ByVal CODTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal Contact As String,  _
                    ByVal CreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal CurrentBalance As Global.System.Nullable(Of Double),  _
                    ByVal CustomField1 As String,  _
                    ByVal CustomField2 As String,  _
                    ByVal CustomField3 As String,  _
                    ByVal CustomField4 As String,  _
                    ByVal CustomField5 As String,  _
                    ByVal DiscountDays As Global.System.Nullable(Of Short),  _
                    ByVal DiscountPercent As Global.System.Nullable(Of Double),  _
                    ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal Email As String,  _
                    ByVal EmployeeIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Fax As String,  _
                    ByVal FormsDeliveryFlags As Global.System.Nullable(Of Integer),  _
                    ByVal FormsDeliveryFlags2 As Global.System.Nullable(Of Integer),  _
                    ByVal GUID As String,  _
                    ByVal Inactive As Global.System.Nullable(Of Boolean),  _
                    ByVal LastInvoiceAmount As Global.System.Nullable(Of Double),  _
                    ByVal LastInvoiceDate As Global.System.Nullable(Of Date),  _
                    ByVal LastPaymentAmount As Global.System.Nullable(Of Double),  _
                    ByVal LastPaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal NetDueDays As Global.System.Nullable(Of Short),  _
                    ByVal PaymentAddrType As Global.System.Nullable(Of Integer),  _
                    ByVal POAddrType As Global.System.Nullable(Of Integer),  _
                    ByVal PrepaidTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal PurchaseAccount As String,  _
                    ByVal PurchaseAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal ShipmentsAddrType As Global.System.Nullable(Of Integer),  _
                    ByVal ShipVia As String,  _
                    ByVal ShipViaIndex As Global.System.Nullable(Of Short),  _
                    ByVal TaxIDNumber As String,  _
                    ByVal Telephone1 As String,  _
                    ByVal Telephone2 As String,  _
                    ByVal Type1099 As Global.System.Nullable(Of Short),  _
                    ByVal UseStandardTerms As Global.System.Nullable(Of Boolean),  _
                    ByVal VendorUseBillPay As Global.System.Nullable(Of Boolean),  _
                    ByVal VendorID As String,  _
                    ByVal VendorIndex As Integer,  _
                    ByVal VendorName As String,  _
                    ByVal VendorSinceDate As Global.System.Nullable(Of Date),  _
                    ByVal VendorType As String,  _
                    ByVal Web As String,  _
                    ByVal DefCashAcct_RecNum As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultPaymentMethod As Global.System.Nullable(Of Integer),  _
                    ByVal UsePaymentDefaults As Global.System.Nullable(Of Boolean),  _
                    ByVal LastSavedAt As String,  _
                    ByVal Notes As String) As Integer
            If (AccountNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AccountNumber,String)
            End If
            If (CODTerms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CODTerms.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Contact,String)
            End If
            If (CreditLimit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CreditLimit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CurrentBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CurrentBalance.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (CustomField1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CustomField1,String)
            End If
            If (CustomField2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CustomField2,String)
            End If
            If (CustomField3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CustomField3,String)
            End If
            If (CustomField4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CustomField4,String)
            End If
            If (CustomField5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CustomField5,String)
            End If
            If (DiscountDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DiscountDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DiscountPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndOfMonth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DueAtEndOfMonth.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DueOnDayOfNextMonth.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Email,String)
            End If
            If (EmployeeIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EmployeeIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Fax,String)
            End If
            If (FormsDeliveryFlags.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FormsDeliveryFlags.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (FormsDeliveryFlags2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FormsDeliveryFlags2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(GUID,String)
            End If
            If (Inactive.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Inactive.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LastInvoiceAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LastInvoiceDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LastInvoiceDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LastPaymentAmount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (LastPaymentDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LastPaymentDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NetDueDays.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PaymentAddrType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PaymentAddrType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (POAddrType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(POAddrType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PrepaidTerms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PrepaidTerms.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PurchaseAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PurchaseAccount,String)
            End If
            If (PurchaseAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PurchaseAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ShipmentsAddrType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ShipmentsAddrType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ShipVia,String)
            End If
            If (ShipViaIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ShipViaIndex.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TaxIDNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TaxIDNumber,String)
            End If
            If (Telephone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Telephone1,String)
            End If
            If (Telephone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Telephone2,String)
            End If
            If (Type1099.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Type1099.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (UseStandardTerms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UseStandardTerms.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (VendorUseBillPay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(VendorUseBillPay.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (VendorID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendorID")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(VendorID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(VendorIndex,Integer)
            If (VendorName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(VendorName,String)
            End If
            If (VendorSinceDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(VendorSinceDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (VendorType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(VendorType,String)
            End If
            If (Web Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Web,String)
            End If
            If (DefCashAcct_RecNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DefCashAcct_RecNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DefaultPaymentMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DefaultPaymentMethod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (UsePaymentDefaults.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(UsePaymentDefaults.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (LastSavedAt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(LastSavedAt,String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Notes,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Insert = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
