Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Job_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel2() As String
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldLabel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel2 in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldLabel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel3() As String
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldLabel3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel3 in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldLabel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel4() As String
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldLabel4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel4 in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldLabel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomFieldLabel5() As String
            Get
                Try 
                    Return CType(Me(Me._table.CustomFieldLabel5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CustomFieldLabel5 in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.CustomFieldLabel5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me._table.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column GUID in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LaborBurdenAccount() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.LaborBurdenAccountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LaborBurdenAccount in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.LaborBurdenAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LaborBurdenPercent() As Double
            Get
                Try 
                    Return CType(Me(Me._table.LaborBurdenPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LaborBurdenPercent in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.LaborBurdenPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.LastUpdateCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column LastUpdateCounter in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.LastUpdateCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLabels() As Short
            Get
                Try 
                    Return CType(Me(Me._table.NLabelsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column NLabels in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.NLabelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayRetainageAccount() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.PayRetainageAccountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column PayRetainageAccount in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.PayRetainageAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProgBillingMethod() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.ProgBillingMethodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ProgBillingMethod in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ProgBillingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecRetainageAccount() As Integer
            Get
                Try 
                    Return CType(Me(Me._table.RecRetainageAccountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RecRetainageAccount in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.RecRetainageAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetainagePercent() As Double
            Get
                Try 
                    Return CType(Me(Me._table.RetainagePercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column RetainagePercent in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.RetainagePercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APJobWarning() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.APJobWarningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column APJobWarning in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.APJobWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARJobWarning() As Boolean
            Get
                Try 
                    Return CType(Me(Me._table.ARJobWarningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ARJobWarning in table Default_Job_Data is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._table.ARJobWarningColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Default_Job_DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As Default_Job_DataRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Default_Job_DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
    End Class
End Class
