Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeePayrollDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE1() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE1 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE2() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE2 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE3() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE3 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE4() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE4 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE5() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE5 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE6() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE6 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE7() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE7 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE8() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE8 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE9() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE9 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE10() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE10 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE11() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE11 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE12() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE12 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE13() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE13 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE14() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE14 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE15() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE15 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE16() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE16 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE17() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE17 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE18() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE18 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE19() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE19 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE20() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE20 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE21() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE21 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE22() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE22 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE23() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE23 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE24() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE24 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE25() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE25 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE26() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE26 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE27() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE27 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE28() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE28Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE28 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE29() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE29Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE29 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EE30() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.EE30Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column EE30 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.EE30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER1() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER1 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER2() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER2 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER3() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER3 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER4() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER4 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER5() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER5 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER6() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER6 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER7() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER7 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER8() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER8 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER9() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER9 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ER10() As Double
            Get
                Try 
                    Return CType(Me(Me._detailTable.ER10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ER10 in table EmployeePayrollDetail is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._detailTable.ER10Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class EmployeePayrollDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As EmployeePayrollDetailRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As EmployeePayrollDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As EmployeePayrollDetailRow
            Get
                Return Me._eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._eventAction
            End Get
        End Property
    End Class
End Class
