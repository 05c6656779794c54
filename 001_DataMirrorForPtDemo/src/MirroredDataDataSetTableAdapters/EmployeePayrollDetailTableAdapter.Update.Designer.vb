Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeePayrollDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Update], true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal EmployeeIndex As Integer,  _
                    ByVal Quarter As Short,  _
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
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Quarter,Short)
            If (HoursLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(HoursLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HoursLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(HoursLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(HoursLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(HoursLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(HoursLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(HoursLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(HoursLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(HoursLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(HoursLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(HoursLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(HoursLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(HoursLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(HoursLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HoursLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(HoursLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(HoursLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(HoursLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(HoursLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(HoursLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PayLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(PayLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PayLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PayLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PayLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PayLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PayLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PayLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PayLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PayLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PayLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PayLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PayLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PayLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PayLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PayLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PayLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PayLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PayLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PayLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PayLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PayLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PayLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PayLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PayLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PayLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PayLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PayLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PayLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PayLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PayLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PayLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PayLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PayLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PayLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PayLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PayLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(PayLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PayLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PayLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Weeks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Weeks.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (EE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(EE1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (EE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(EE2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(EE3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (EE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(EE4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (EE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(EE5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (EE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(EE6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (EE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(EE7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (EE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(EE8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (EE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(EE9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (EE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(EE10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (EE11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(EE11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (EE12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(EE12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (EE13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(EE13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (EE14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(EE14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (EE15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(EE15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (EE16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(EE16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (EE17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(EE17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (EE18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(EE18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (EE19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(EE19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (EE20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(EE20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (EE21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(EE21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (EE22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(EE22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (EE23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(EE23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (EE24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(EE24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (EE25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(EE25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (EE26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(EE26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (EE27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(EE27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (EE28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(EE28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (EE29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(EE29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (EE30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(EE30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ER1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(ER1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ER2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ER2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ER3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(ER3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ER4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(ER4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ER5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ER5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ER6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(ER6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ER7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(ER7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ER8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ER8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (ER9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(ER9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (ER10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(ER10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Unused.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Unused.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_EmployeeIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Quarter,Short)
            If (Original_HoursLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_HoursLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_HoursLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_HoursLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_HoursLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_HoursLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_HoursLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_HoursLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_HoursLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_HoursLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_HoursLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_HoursLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_HoursLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_HoursLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_HoursLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_HoursLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_HoursLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_HoursLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_HoursLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_HoursLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_HoursLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_HoursLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_PayLevel1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_PayLevel2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_PayLevel3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_PayLevel4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_PayLevel5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_PayLevel6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_PayLevel7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_PayLevel8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_PayLevel9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_PayLevel10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_PayLevel11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_PayLevel12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_PayLevel13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_PayLevel14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_PayLevel15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_PayLevel16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_PayLevel17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_PayLevel18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_PayLevel19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_PayLevel20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_PayLevel20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_Weeks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Weeks.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_EE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_EE1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_EE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_EE2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_EE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_EE3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_EE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_EE4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_EE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_EE5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_EE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_EE6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_EE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_EE7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_EE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_EE8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_EE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_EE9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_EE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_EE10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_EE11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_EE11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_EE12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_EE12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_EE13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_EE13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_EE14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_EE14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_EE15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_EE15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_EE16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_EE16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_EE17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_EE17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_EE18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_EE18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_EE19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_EE19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_EE20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_EE20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_EE21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_EE21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_EE22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_EE22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_EE23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_EE23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_EE24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_EE24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_EE25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_EE25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_EE26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_EE26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_EE27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_EE27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_EE28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_EE28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_EE29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_EE29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_EE30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_EE30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_ER1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_ER1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_ER2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_ER2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_ER3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_ER3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_ER4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_ER4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_ER5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_ER5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_ER6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_ER6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_ER7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_ER7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_ER8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_ER8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_ER9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_ER9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_ER10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_ER10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_Unused.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Unused.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
