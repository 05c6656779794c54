Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TicketRegisterDataTable
        Inherits Global.System.Data.TypedTableBase(Of TicketRegisterRow)
        
        Private columnTicketNumber As Global.System.Data.DataColumn
        
        Private columnARUsed As Global.System.Data.DataColumn
        
        Private columnBillingAmount As Global.System.Data.DataColumn
        
        Private columnBillingRate As Global.System.Data.DataColumn
        
        Private columnBillingStatus As Global.System.Data.DataColumn
        
        Private columnBillingType As Global.System.Data.DataColumn
        
        Private columnBillingUnit As Global.System.Data.DataColumn
        
        Private columnBreakHours As Global.System.Data.DataColumn
        
        Private columnBreakMinutes As Global.System.Data.DataColumn
        
        Private columnBreakSeconds As Global.System.Data.DataColumn
        
        Private columnCompletedForIndex As Global.System.Data.DataColumn
        
        Private columnCostIndex As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDurationHours As Global.System.Data.DataColumn
        
        Private columnDurationMinutes As Global.System.Data.DataColumn
        
        Private columnDurationSeconds As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnItemClass As Global.System.Data.DataColumn
        
        Private columnItemIndex As Global.System.Data.DataColumn
        
        Private columnLastUpdateCounter As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnNRecord As Global.System.Data.DataColumn
        
        Private columnPayLevel As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        Private columnPhaseIndex As Global.System.Data.DataColumn
        
        Private columnRecordedByIndex As Global.System.Data.DataColumn
        
        Private columnReimburse As Global.System.Data.DataColumn
        
        Private columnStartHours As Global.System.Data.DataColumn
        
        Private columnStartMinutes As Global.System.Data.DataColumn
        
        Private columnStartPM As Global.System.Data.DataColumn
        
        Private columnStartSeconds As Global.System.Data.DataColumn
        
        Private columnStopHours As Global.System.Data.DataColumn
        
        Private columnStopMinutes As Global.System.Data.DataColumn
        
        Private columnStopPM As Global.System.Data.DataColumn
        
        Private columnStopSeconds As Global.System.Data.DataColumn
        
        Private columnTicketDate As Global.System.Data.DataColumn
        
        Private columnTimedDuration As Global.System.Data.DataColumn
        
        Private columnVendorFlag As Global.System.Data.DataColumn
        
        Private columnCustJobAdmin As Global.System.Data.DataColumn
        
        Private columnJobIndex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringLookup.GetString(676568114)
            Me.BeginInit
            Me.BuildSchema
            Me.EndInit
        End Sub
    End Class
    
    Partial Public Class TicketRegisterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StopPM() As Short
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.StopPMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StopPM in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.StopPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StopSeconds() As Short
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.StopSecondsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StopSeconds in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.StopSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketDate() As Date
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.TicketDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TicketDate in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.TicketDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimedDuration() As Boolean
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.TimedDurationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TimedDuration in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.TimedDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.VendorFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column VendorFlag in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.VendorFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustJobAdmin() As Short
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.CustJobAdminColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustJobAdmin in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.CustJobAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._ticketRegisterTable.JobIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column JobIndex in table TicketRegister is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._ticketRegisterTable.JobIndexColumn) = value
            End Set
        End Property
    End Class
End Class
