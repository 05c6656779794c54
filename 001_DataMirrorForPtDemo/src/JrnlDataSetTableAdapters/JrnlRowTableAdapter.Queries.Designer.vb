Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlRowTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountIndex As Global.System.Nullable(Of Integer), ByVal Amount As Global.System.Nullable(Of Double), ByVal AmountShipped As Global.System.Nullable(Of Double), ByVal CloseOrder As Global.System.Nullable(Of Boolean), ByVal CostIndex As Global.System.Nullable(Of Integer), ByVal CostOfSalesTrx As Global.System.Nullable(Of Boolean), ByVal CustomerIndex As Global.System.Nullable(Of Integer), ByVal DateCleared As Global.System.Nullable(Of Date), ByVal Description As String, ByVal EmployeeIndex As Global.System.Nullable(Of Integer), ByVal Extension As Global.System.Nullable(Of Double), ByVal HasSerialNumbers As Global.System.Nullable(Of Boolean), ByVal IncludeInGL As Global.System.Nullable(Of Boolean), ByVal InvoiceNumber As String, ByVal ItemIndex As Global.System.Nullable(Of Integer), ByVal JobIndex As Global.System.Nullable(Of Integer), ByVal JournalID As Global.System.Nullable(Of Integer), ByVal LaborBurdenPercent As Global.System.Nullable(Of Double), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal LinkToOtherTrxIndex As Global.System.Nullable(Of Short), ByVal OrderLine As Global.System.Nullable(Of Short), ByVal OtherNRecord As Global.System.Nullable(Of Integer), ByVal PayrollItemIndex As Global.System.Nullable(Of Short), ByVal PhaseIndex As Global.System.Nullable(Of Integer), ByVal POCreated As Global.System.Nullable(Of Boolean), ByVal Quantity As Global.System.Nullable(Of Double), ByVal QuantityOrdered As Global.System.Nullable(Of Double), ByVal QuantityShipped As Global.System.Nullable(Of Double), ByVal ReimbursableExpense As Global.System.Nullable(Of Boolean), ByVal RetainagePercent As Global.System.Nullable(Of Double), ByVal StockingQuantity As Global.System.Nullable(Of Double), ByVal StockingQuantityOrdered As Global.System.Nullable(Of Double), ByVal StockingQuantityShipped As Global.System.Nullable(Of Double), ByVal StockingUnitPrice As Global.System.Nullable(Of Double), ByVal TaxCode As String, ByVal TaxType As Global.System.Nullable(Of Short), ByVal TrxDate As Global.System.Nullable(Of Date), ByVal UMGUID As String, ByVal UnitPrice As Global.System.Nullable(Of Double), ByVal VendorIndex As Global.System.Nullable(Of Integer), ByVal JournalRowEx As Global.System.Nullable(Of Integer), ByVal LinkJournalRowEx As Global.System.Nullable(Of Integer), ByVal Original_NRecord As Integer, ByVal Original_LineNo As Short, ByVal Original_TrxType As Integer, ByVal Original_AccountIndex As Global.System.Nullable(Of Integer), ByVal Original_Amount As Global.System.Nullable(Of Double), ByVal Original_AmountShipped As Global.System.Nullable(Of Double), ByVal Original_CloseOrder As Global.System.Nullable(Of Boolean), ByVal Original_CostIndex As Global.System.Nullable(Of Integer), ByVal Original_CostOfSalesTrx As Global.System.Nullable(Of Boolean), ByVal Original_CustomerIndex As Global.System.Nullable(Of Integer), ByVal Original_DateCleared As Global.System.Nullable(Of Date), ByVal Original_Description As String, ByVal Original_EmployeeIndex As Global.System.Nullable(Of Integer), ByVal Original_Extension As Global.System.Nullable(Of Double), ByVal Original_GUID As String, ByVal Original_HasSerialNumbers As Global.System.Nullable(Of Boolean), ByVal Original_IncludeInGL As Global.System.Nullable(Of Boolean), ByVal Original_InvoiceNumber As String, ByVal Original_ItemIndex As Global.System.Nullable(Of Integer), ByVal Original_JobIndex As Global.System.Nullable(Of Integer), ByVal Original_JournalID As Global.System.Nullable(Of Integer), ByVal Original_LaborBurdenPercent As Global.System.Nullable(Of Double), ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_LinkToOtherTrxIndex As Global.System.Nullable(Of Short), ByVal Original_OrderLine As Global.System.Nullable(Of Short), ByVal Original_OtherNRecord As Global.System.Nullable(Of Integer), ByVal Original_PayrollItemIndex As Global.System.Nullable(Of Short), ByVal Original_PhaseIndex As Global.System.Nullable(Of Integer), ByVal Original_POCreated As Global.System.Nullable(Of Boolean), ByVal Original_Quantity As Global.System.Nullable(Of Double), ByVal Original_QuantityOrdered As Global.System.Nullable(Of Double), ByVal Original_QuantityShipped As Global.System.Nullable(Of Double), ByVal Original_ReimbursableExpense As Global.System.Nullable(Of Boolean), ByVal Original_RetainagePercent As Global.System.Nullable(Of Double), ByVal Original_StockingQuantity As Global.System.Nullable(Of Double), ByVal Original_StockingQuantityOrdered As Global.System.Nullable(Of Double), ByVal Original_StockingQuantityShipped As Global.System.Nullable(Of Double), ByVal Original_StockingUnitPrice As Global.System.Nullable(Of Double), ByVal Original_TaxCode As String, ByVal Original_TaxType As Global.System.Nullable(Of Short), ByVal Original_TrxDate As Global.System.Nullable(Of Date), ByVal Original_UMGUID As String, ByVal Original_UnitPrice As Global.System.Nullable(Of Double), ByVal Original_VendorIndex As Global.System.Nullable(Of Integer), ByVal Original_JournalRowEx As Global.System.Nullable(Of Integer), ByVal Original_LinkJournalRowEx As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_NRecord, Original_LineNo, Original_TrxType, AccountIndex, Amount, AmountShipped, CloseOrder, CostIndex, CostOfSalesTrx, CustomerIndex, DateCleared, Description, EmployeeIndex, Extension, Original_GUID, HasSerialNumbers, IncludeInGL, InvoiceNumber, ItemIndex, JobIndex, JournalID, LaborBurdenPercent, LastUpdateCounter, LinkToOtherTrxIndex, OrderLine, OtherNRecord, PayrollItemIndex, PhaseIndex, POCreated, Quantity, QuantityOrdered, QuantityShipped, ReimbursableExpense, RetainagePercent, StockingQuantity, StockingQuantityOrdered, StockingQuantityShipped, StockingUnitPrice, TaxCode, TaxType, TrxDate, UMGUID, UnitPrice, VendorIndex, JournalRowEx, LinkJournalRowEx, Original_NRecord, Original_LineNo, Original_TrxType, Original_AccountIndex, Original_Amount, Original_AmountShipped, Original_CloseOrder, Original_CostIndex, Original_CostOfSalesTrx, Original_CustomerIndex, Original_DateCleared, Original_Description, Original_EmployeeIndex, Original_Extension, Original_GUID, Original_HasSerialNumbers, Original_IncludeInGL, Original_InvoiceNumber, Original_ItemIndex, Original_JobIndex, Original_JournalID, Original_LaborBurdenPercent, Original_LastUpdateCounter, Original_LinkToOtherTrxIndex, Original_OrderLine, Original_OtherNRecord, Original_PayrollItemIndex, Original_PhaseIndex, Original_POCreated, Original_Quantity, Original_QuantityOrdered, Original_QuantityShipped, Original_ReimbursableExpense, Original_RetainagePercent, Original_StockingQuantity, Original_StockingQuantityOrdered, Original_StockingQuantityShipped, Original_StockingUnitPrice, Original_TaxCode, Original_TaxType, Original_TrxDate, Original_UMGUID, Original_UnitPrice, Original_VendorIndex, Original_JournalRowEx, Original_LinkJournalRowEx)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ClearJrnlRow() As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteJrnlRowByNRecord(ByVal NRecord As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (NRecord.HasValue = true) Then
                command.Parameters(1).Value = CType(NRecord.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxRowNRecord() As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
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
