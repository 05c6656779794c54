Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Inventory_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldEnabled3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldEnabled3 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldEnabled3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled4() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldEnabled4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldEnabled4 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldEnabled4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldEnabled5() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldEnabled5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldEnabled5 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldEnabled5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel1() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldLabel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel1 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldLabel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel2() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldLabel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel2 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldLabel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel3() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldLabel3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel3 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldLabel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel4() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldLabel4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel4 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldLabel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel5() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.CustomFieldLabel5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel5 in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.CustomFieldLabel5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefaultClass() As Integer
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.DefaultClassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DefaultClass in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.DefaultClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLFreightAccountIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.GLFreightAccountIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column GLFreightAccountIndex in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.GLFreightAccountIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column GUID in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncPOOnQtyAvail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.IncPOOnQtyAvailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IncPOOnQtyAvail in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.IncPOOnQtyAvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncWkTkOnQtyAvail() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.IncWkTkOnQtyAvailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IncWkTkOnQtyAvail in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.IncWkTkOnQtyAvailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.LastUpdateCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastUpdateCounter in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.LastUpdateCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NextWorkTicketNo() As String
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.NextWorkTicketNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column NextWorkTicketNo in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.NextWorkTicketNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLabels() As Short
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.NLabelsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column NLabels in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.NLabelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutStkWarnSalInv() As Short
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.OutStkWarnSalInvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column OutStkWarnSalInv in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.OutStkWarnSalInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutStkWarnSalOrder() As Short
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.OutStkWarnSalOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column OutStkWarnSalOrder in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.OutStkWarnSalOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserDoesNotWantUM() As Boolean
            Get
                Try 
                    Return CType(Me(Me._inventoryTable.UserDoesNotWantUMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UserDoesNotWantUM in table Default_Inventory_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._inventoryTable.UserDoesNotWantUMColumn) = value
            End Set
        End Property
    End Class
End Class
