Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeePayrollDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update( _
                    ByVal HoursLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal HoursLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal PayLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal Weeks As Global.System.Nullable(Of Short),  _
                    ByVal EE1 As Global.System.Nullable(Of Double),  _
                    ByVal EE2 As Global.System.Nullable(Of Double),  _
                    ByVal EE3 As Global.System.Nullable(Of Double),  _
                    ByVal EE4 As Global.System.Nullable(Of Double),  _
                    ByVal EE5 As Global.System.Nullable(Of Double),  _
                    ByVal EE6 As Global.System.Nullable(Of Double),  _
                    ByVal EE7 As Global.System.Nullable(Of Double),  _
                    ByVal EE8 As Global.System.Nullable(Of Double),  _
                    ByVal EE9 As Global.System.Nullable(Of Double),  _
                    ByVal EE10 As Global.System.Nullable(Of Double),  _
                    ByVal EE11 As Global.System.Nullable(Of Double),  _
                    ByVal EE12 As Global.System.Nullable(Of Double),  _
                    ByVal EE13 As Global.System.Nullable(Of Double),  _
                    ByVal EE14 As Global.System.Nullable(Of Double),  _
                    ByVal EE15 As Global.System.Nullable(Of Double),  _
                    ByVal EE16 As Global.System.Nullable(Of Double),  _
                    ByVal EE17 As Global.System.Nullable(Of Double),  _
                    ByVal EE18 As Global.System.Nullable(Of Double),  _
                    ByVal EE19 As Global.System.Nullable(Of Double),  _
                    ByVal EE20 As Global.System.Nullable(Of Double),  _
                    ByVal EE21 As Global.System.Nullable(Of Double),  _
                    ByVal EE22 As Global.System.Nullable(Of Double),  _
                    ByVal EE23 As Global.System.Nullable(Of Double),  _
                    ByVal EE24 As Global.System.Nullable(Of Double),  _
                    ByVal EE25 As Global.System.Nullable(Of Double),  _
                    ByVal EE26 As Global.System.Nullable(Of Double),  _
                    ByVal EE27 As Global.System.Nullable(Of Double),  _
                    ByVal EE28 As Global.System.Nullable(Of Double),  _
                    ByVal EE29 As Global.System.Nullable(Of Double),  _
                    ByVal EE30 As Global.System.Nullable(Of Double),  _
                    ByVal ER1 As Global.System.Nullable(Of Double),  _
                    ByVal ER2 As Global.System.Nullable(Of Double),  _
                    ByVal ER3 As Global.System.Nullable(Of Double),  _
                    ByVal ER4 As Global.System.Nullable(Of Double),  _
                    ByVal ER5 As Global.System.Nullable(Of Double),  _
                    ByVal ER6 As Global.System.Nullable(Of Double),  _
                    ByVal ER7 As Global.System.Nullable(Of Double),  _
                    ByVal ER8 As Global.System.Nullable(Of Double),  _
                    ByVal ER9 As Global.System.Nullable(Of Double),  _
                    ByVal ER10 As Global.System.Nullable(Of Double),  _
                    ByVal Unused As Global.System.Nullable(Of Double),  _
                    ByVal Original_EmployeeIndex As Integer,  _
                    ByVal Original_Quarter As Short,  _
                    ByVal Original_HoursLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal Original_HoursLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel16 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel17 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel18 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel19 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PayLevel20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Weeks As Global.System.Nullable(Of Short),  _
                    ByVal Original_EE1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE13 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE14 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE15 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE16 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE17 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE18 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE19 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE21 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE22 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE23 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE24 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE25 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE26 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE27 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE28 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE29 As Global.System.Nullable(Of Double),  _
                    ByVal Original_EE30 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_ER10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_Unused As Global.System.Nullable(Of Double)) As Integer
            Return Me.Update(Original_EmployeeIndex, Original_Quarter, HoursLevel1, HoursLevel2, HoursLevel3, HoursLevel4, HoursLevel5, HoursLevel6, HoursLevel7, HoursLevel8, HoursLevel9, HoursLevel10, HoursLevel11, HoursLevel12, HoursLevel13, HoursLevel14, HoursLevel15, HoursLevel16, HoursLevel17, HoursLevel18, HoursLevel19, HoursLevel20, PayLevel1, PayLevel2, PayLevel3, PayLevel4, PayLevel5, PayLevel6, PayLevel7, PayLevel8, PayLevel9, PayLevel10, PayLevel11, PayLevel12, PayLevel13, PayLevel14, PayLevel15, PayLevel16, PayLevel17, PayLevel18, PayLevel19, PayLevel20, Weeks, EE1, EE2, EE3, EE4, EE5, EE6, EE7, EE8, EE9, EE10, EE11, EE12, EE13, EE14, EE15, EE16, EE17, EE18, EE19, EE20, EE21, EE22, EE23, EE24, EE25, EE26, EE27, EE28, EE29, EE30, ER1, ER2, ER3, ER4, ER5, ER6, ER7, ER8, ER9, ER10, Unused, Original_EmployeeIndex, Original_Quarter, Original_HoursLevel1, Original_HoursLevel2, Original_HoursLevel3, Original_HoursLevel4, Original_HoursLevel5, Original_HoursLevel6, Original_HoursLevel7, Original_HoursLevel8, Original_HoursLevel9, Original_HoursLevel10, Original_HoursLevel11, Original_HoursLevel12, Original_HoursLevel13, Original_HoursLevel14, Original_HoursLevel15, Original_HoursLevel16, Original_HoursLevel17, Original_HoursLevel18, Original_HoursLevel19, Original_HoursLevel20, Original_PayLevel1, Original_PayLevel2, Original_PayLevel3, Original_PayLevel4, Original_PayLevel5, Original_PayLevel6, Original_PayLevel7, Original_PayLevel8, Original_PayLevel9, Original_PayLevel10, Original_PayLevel11, Original_PayLevel12, Original_PayLevel13, Original_PayLevel14, Original_PayLevel15, Original_PayLevel16, Original_PayLevel17, Original_PayLevel18, Original_PayLevel19, Original_PayLevel20, Original_Weeks, Original_EE1, Original_EE2, Original_EE3, Original_EE4, Original_EE5, Original_EE6, Original_EE7, Original_EE8, Original_EE9, Original_EE10, Original_EE11, Original_EE12, Original_EE13, Original_EE14, Original_EE15, Original_EE16, Original_EE17, Original_EE18, Original_EE19, Original_EE20, Original_EE21, Original_EE22, Original_EE23, Original_EE24, Original_EE25, Original_EE26, Original_EE27, Original_EE28, Original_EE29, Original_EE30, Original_ER1, Original_ER2, Original_ER3, Original_ER4, Original_ER5, Original_ER6, Original_ER7, Original_ER8, Original_ER9, Original_ER10, Original_Unused)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearEmployeePayrollDetail() As Integer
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteEmployeePayrollDetailByIndex(ByVal EmployeeIndex As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (EmployeeIndex.HasValue = true) Then
                command.Parameters(1).Value = CType(EmployeeIndex.Value,Integer)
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
        
    End Class
    
End Namespace
