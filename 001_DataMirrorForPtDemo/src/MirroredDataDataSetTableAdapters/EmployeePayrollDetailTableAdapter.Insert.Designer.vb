Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeePayrollDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EmployeeIndex As Integer, ByVal Quarter As Short, ByVal HoursLevel1 As Global.System.Nullable(Of Double), ByVal HoursLevel2 As Global.System.Nullable(Of Double), ByVal HoursLevel3 As Global.System.Nullable(Of Double), ByVal HoursLevel4 As Global.System.Nullable(Of Double), ByVal HoursLevel5 As Global.System.Nullable(Of Double), ByVal HoursLevel6 As Global.System.Nullable(Of Double), ByVal HoursLevel7 As Global.System.Nullable(Of Double), ByVal HoursLevel8 As Global.System.Nullable(Of Double), ByVal HoursLevel9 As Global.System.Nullable(Of Double), ByVal HoursLevel10 As Global.System.Nullable(Of Double), ByVal HoursLevel11 As Global.System.Nullable(Of Double), ByVal HoursLevel12 As Global.System.Nullable(Of Double), ByVal HoursLevel13 As Global.System.Nullable(Of Double), ByVal HoursLevel14 As Global.System.Nullable(Of Double), ByVal HoursLevel15 As Global.System.Nullable(Of Double), ByVal HoursLevel16 As Global.System.Nullable(Of Double), ByVal HoursLevel17 As Global.System.Nullable(Of Double), ByVal HoursLevel18 As Global.System.Nullable(Of Double), ByVal HoursLevel19 As Global.System.Nullable(Of Double), ByVal HoursLevel20 As Global.System.Nullable(Of Double), ByVal PayLevel1 As Global.System.Nullable(Of Double), ByVal PayLevel2 As Global.System.Nullable(Of Double), ByVal PayLevel3 As Global.System.Nullable(Of Double), ByVal PayLevel4 As Global.System.Nullable(Of Double), ByVal PayLevel5 As Global.System.Nullable(Of Double), ByVal PayLevel6 As Global.System.Nullable(Of Double), ByVal PayLevel7 As Global.System.Nullable(Of Double), ByVal PayLevel8 As Global.System.Nullable(Of Double), ByVal PayLevel9 As Global.System.Nullable(Of Double), ByVal PayLevel10 As Global.System.Nullable(Of Double), ByVal PayLevel11 As Global.System.Nullable(Of Double), ByVal PayLevel12 As Global.System.Nullable(Of Double), ByVal PayLevel13 As Global.System.Nullable(Of Double), ByVal PayLevel14 As Global.System.Nullable(Of Double), ByVal PayLevel15 As Global.System.Nullable(Of Double), ByVal PayLevel16 As Global.System.Nullable(Of Double), ByVal PayLevel17 As Global.System.Nullable(Of Double), ByVal PayLevel18 As Global.System.Nullable(Of Double), ByVal PayLevel19 As Global.System.Nullable(Of Double), ByVal PayLevel20 As Global.System.Nullable(Of Double), ByVal Weeks As Global.System.Nullable(Of Short), ByVal EE1 As Global.System.Nullable(Of Double), ByVal EE2 As Global.System.Nullable(Of Double), ByVal EE3 As Global.System.Nullable(Of Double), ByVal EE4 As Global.System.Nullable(Of Double), ByVal EE5 As Global.System.Nullable(Of Double), ByVal EE6 As Global.System.Nullable(Of Double), ByVal EE7 As Global.System.Nullable(Of Double), ByVal EE8 As Global.System.Nullable(Of Double), ByVal EE9 As Global.System.Nullable(Of Double), ByVal EE10 As Global.System.Nullable(Of Double), ByVal EE11 As Global.System.Nullable(Of Double), ByVal EE12 As Global.System.Nullable(Of Double), ByVal EE13 As Global.System.Nullable(Of Double), ByVal EE14 As Global.System.Nullable(Of Double), ByVal EE15 As Global.System.Nullable(Of Double), ByVal EE16 As Global.System.Nullable(Of Double), ByVal EE17 As Global.System.Nullable(Of Double), ByVal EE18 As Global.System.Nullable(Of Double), ByVal EE19 As Global.System.Nullable(Of Double), ByVal EE20 As Global.System.Nullable(Of Double), ByVal EE21 As Global.System.Nullable(Of Double), ByVal EE22 As Global.System.Nullable(Of Double), ByVal EE23 As Global.System.Nullable(Of Double), ByVal EE24 As Global.System.Nullable(Of Double), ByVal EE25 As Global.System.Nullable(Of Double), ByVal EE26 As Global.System.Nullable(Of Double), ByVal EE27 As Global.System.Nullable(Of Double), ByVal EE28 As Global.System.Nullable(Of Double), ByVal EE29 As Global.System.Nullable(Of Double), ByVal EE30 As Global.System.Nullable(Of Double), ByVal ER1 As Global.System.Nullable(Of Double), ByVal ER2 As Global.System.Nullable(Of Double), ByVal ER3 As Global.System.Nullable(Of Double), ByVal ER4 As Global.System.Nullable(Of Double), ByVal ER5 As Global.System.Nullable(Of Double), ByVal ER6 As Global.System.Nullable(Of Double), ByVal ER7 As Global.System.Nullable(Of Double), ByVal ER8 As Global.System.Nullable(Of Double), ByVal ER9 As Global.System.Nullable(Of Double), ByVal ER10 As Global.System.Nullable(Of Double), ByVal Unused As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Quarter,Short)
            If (HoursLevel1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HoursLevel1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HoursLevel2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(HoursLevel3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(HoursLevel4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(HoursLevel5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HoursLevel6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(HoursLevel7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HoursLevel8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(HoursLevel9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(HoursLevel10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(HoursLevel11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(HoursLevel12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(HoursLevel13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(HoursLevel14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HoursLevel15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(HoursLevel16.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(HoursLevel17.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(HoursLevel18.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(HoursLevel19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (HoursLevel20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(HoursLevel20.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (PayLevel1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(PayLevel1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PayLevel2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PayLevel2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (PayLevel3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PayLevel3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PayLevel4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PayLevel4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PayLevel5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PayLevel5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PayLevel6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PayLevel6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PayLevel7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PayLevel7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PayLevel8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PayLevel8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (PayLevel9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PayLevel9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PayLevel10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PayLevel10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PayLevel11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PayLevel11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PayLevel12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PayLevel12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PayLevel13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PayLevel13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PayLevel14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PayLevel14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PayLevel15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PayLevel15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PayLevel16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PayLevel16.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PayLevel17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PayLevel17.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PayLevel18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PayLevel18.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PayLevel19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(PayLevel19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PayLevel20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PayLevel20.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Weeks.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Weeks.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (EE1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(EE1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (EE2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EE2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (EE3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EE3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (EE4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(EE4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (EE5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EE5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (EE6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(EE6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (EE7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(EE7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (EE8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(EE8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (EE9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(EE9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (EE10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(EE10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (EE11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(EE11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (EE12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(EE12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (EE13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(EE13.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (EE14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EE14.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (EE15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(EE15.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (EE16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(EE16.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (EE17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EE17.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (EE18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(EE18.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (EE19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(EE19.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (EE20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(EE20.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (EE21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(EE21.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (EE22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(EE22.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (EE23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(EE23.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (EE24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(EE24.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (EE25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(EE25.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (EE26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(EE26.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (EE27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(EE27.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (EE28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(EE28.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (EE29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(EE29.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (EE30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(EE30.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ER1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ER1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ER2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ER2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (ER3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(ER3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ER4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(ER4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ER5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ER5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ER6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(ER6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (ER7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(ER7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ER8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(ER8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (ER9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(ER9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (ER10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(ER10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Unused.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Unused.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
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
