Option Strict Off
Option Explicit On

Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlRowTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal NRecord As Integer, ByVal LineNo As Short, ByVal TrxType As Integer, ByVal AccountIndex As Global.System.Nullable(Of Integer), ByVal Amount As Global.System.Nullable(Of Double), ByVal AmountShipped As Global.System.Nullable(Of Double), ByVal CloseOrder As Global.System.Nullable(Of Boolean), ByVal CostIndex As Global.System.Nullable(Of Integer), ByVal CostOfSalesTrx As Global.System.Nullable(Of Boolean), ByVal CustomerIndex As Global.System.Nullable(Of Integer), ByVal DateCleared As Global.System.Nullable(Of Date), ByVal Description As String, ByVal EmployeeIndex As Global.System.Nullable(Of Integer), ByVal Extension As Global.System.Nullable(Of Double), ByVal GUID As String, ByVal HasSerialNumbers As Global.System.Nullable(Of Boolean), ByVal IncludeInGL As Global.System.Nullable(Of Boolean), ByVal InvoiceNumber As String, ByVal ItemIndex As Global.System.Nullable(Of Integer), ByVal JobIndex As Global.System.Nullable(Of Integer), ByVal JournalID As Global.System.Nullable(Of Integer), ByVal LaborBurdenPercent As Global.System.Nullable(Of Double), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal LinkToOtherTrxIndex As Global.System.Nullable(Of Short), ByVal OrderLine As Global.System.Nullable(Of Short), ByVal OtherNRecord As Global.System.Nullable(Of Integer), ByVal PayrollItemIndex As Global.System.Nullable(Of Short), ByVal PhaseIndex As Global.System.Nullable(Of Integer), ByVal POCreated As Global.System.Nullable(Of Boolean), ByVal Quantity As Global.System.Nullable(Of Double), ByVal QuantityOrdered As Global.System.Nullable(Of Double), ByVal QuantityShipped As Global.System.Nullable(Of Double), ByVal ReimbursableExpense As Global.System.Nullable(Of Boolean), ByVal RetainagePercent As Global.System.Nullable(Of Double), ByVal StockingQuantity As Global.System.Nullable(Of Double), ByVal StockingQuantityOrdered As Global.System.Nullable(Of Double), ByVal StockingQuantityShipped As Global.System.Nullable(Of Double), ByVal StockingUnitPrice As Global.System.Nullable(Of Double), ByVal TaxCode As String, ByVal TaxType As Global.System.Nullable(Of Short), ByVal TrxDate As Global.System.Nullable(Of Date), ByVal UMGUID As String, ByVal UnitPrice As Global.System.Nullable(Of Double), ByVal VendorIndex As Global.System.Nullable(Of Integer), ByVal JournalRowEx As Global.System.Nullable(Of Integer), ByVal LinkJournalRowEx As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(NRecord,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LineNo,Short)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TrxType,Integer)
            If (AccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Amount.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (AmountShipped.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AmountShipped.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CloseOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CloseOrder.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CostIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CostIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CostOfSalesTrx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CostOfSalesTrx.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CustomerIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CustomerIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DateCleared.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DateCleared.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Description,String)
            End If
            If (EmployeeIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EmployeeIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Extension.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Extension.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676521666))
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(GUID,String)
            End If
            If (HasSerialNumbers.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(HasSerialNumbers.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (IncludeInGL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(IncludeInGL.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (InvoiceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(InvoiceNumber,String)
            End If
            If (ItemIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ItemIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (JobIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(JobIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (JournalID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(JournalID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LaborBurdenPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LaborBurdenPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LinkToOtherTrxIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LinkToOtherTrxIndex.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OrderLine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(OrderLine.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OtherNRecord.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OtherNRecord.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PayrollItemIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PayrollItemIndex.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PhaseIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PhaseIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (POCreated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(POCreated.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Quantity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Quantity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (QuantityOrdered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(QuantityOrdered.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (QuantityShipped.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(QuantityShipped.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ReimbursableExpense.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ReimbursableExpense.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RetainagePercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RetainagePercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (StockingQuantity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StockingQuantity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (StockingQuantityOrdered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(StockingQuantityOrdered.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (StockingQuantityShipped.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(StockingQuantityShipped.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (StockingUnitPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(StockingUnitPrice.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TaxCode,String)
            End If
            If (TaxType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TaxType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TrxDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(TrxDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (UMGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(UMGUID,String)
            End If
            If (UnitPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UnitPrice.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (VendorIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(VendorIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (JournalRowEx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(JournalRowEx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (LinkJournalRowEx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LinkJournalRowEx.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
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
