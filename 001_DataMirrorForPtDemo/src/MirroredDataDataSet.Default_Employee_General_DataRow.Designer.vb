Option Strict Off
Option Explicit On

Partial Public Class MirroredDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Default_Employee_General_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Enabled3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435309), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Enabled3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled4() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Enabled4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435415), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Enabled4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enabled5() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Enabled5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435377), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Enabled5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label1() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Label1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435483), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Label1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label2() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Label2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435651), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Label2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label3() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Label3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435627), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Label3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label4() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Label4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435731), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Label4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Label5() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.Label5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435963), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.Label5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayLastNameFirst() As Boolean
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.DisplayLastNameFirstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676435875), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.DisplayLastNameFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FederalFields1() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FederalFields1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676431929), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FederalFields1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FederalFields2() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FederalFields2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432025), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FederalFields2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FederalFields3() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FederalFields3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432249), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FederalFields3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FederalFields4() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FederalFields4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432345), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FederalFields4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FederalFields5() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FederalFields5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432313), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FederalFields5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFields1() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateFields1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432409), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateFields1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFields2() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateFields2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432583), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateFields2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFields3() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateFields3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432549), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateFields3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFields4() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateFields4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432643), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateFields4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateFields5() As Byte
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateFields5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432865), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateFields5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID_PR() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.GUID_PRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432975), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.GUID_PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter_PR() As Integer
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.LastUpdateCounter_PRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676432936), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.LastUpdateCounter_PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433038), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Locality() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.LocalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433269), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.LocalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FUTA_ER() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.FUTA_ERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433375), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.FUTA_ERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUI_ER() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.SUI_ERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433336), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.SUI_ERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDI() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.SDIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433504), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.SDIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateTrainingTax() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateTrainingTaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433621), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateTrainingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateSpecialA() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateSpecialAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433591), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateSpecialAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateSpecialB() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.StateSpecialBColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433686), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.StateSpecialBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EEDisability() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.EEDisabilityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676433909), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.EEDisabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EEStateUnemployment() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.EEStateUnemploymentColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676429907), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.EEStateUnemploymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EETrainingTax() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.EETrainingTaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676429864), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.EETrainingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID_W2() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.GUID_W2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676429975), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.GUID_W2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdateCounter_W2() As Integer
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.LastUpdateCounter_W2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430192), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.LastUpdateCounter_W2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalState() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.OriginalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430294), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.OriginalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalLocality() As String
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.OriginalLocalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430261), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.OriginalLocalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field2() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430359), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field4() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430577), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field6() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430683), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field7() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430597), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field8() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430831), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property W2Field9() As Short
            Get
                Try 
                    Return CType(Me(Me._employeeDataTable.W2Field9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringLookup.GetString(676430921), e)
                End Try
            End Get
            Set
                Me(Me._employeeDataTable.W2Field9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
