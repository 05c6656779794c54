Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class EmployeePayrollDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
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
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_EmployeeIndex,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Quarter,Short)
            If (Original_HoursLevel1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_HoursLevel1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_HoursLevel2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_HoursLevel3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_HoursLevel4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_HoursLevel5.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_HoursLevel6.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_HoursLevel7.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_HoursLevel8.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_HoursLevel9.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_HoursLevel10.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_HoursLevel11.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_HoursLevel12.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel13.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_HoursLevel13.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel14.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_HoursLevel14.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel15.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_HoursLevel15.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel16.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_HoursLevel16.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel17.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_HoursLevel17.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel18.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_HoursLevel18.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel19.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_HoursLevel19.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = global.System.DBNull.Value
            End If
            If (Original_HoursLevel20.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_HoursLevel20.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_PayLevel1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_PayLevel2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_PayLevel3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_PayLevel4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_PayLevel5.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_PayLevel6.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_PayLevel7.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_PayLevel8.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_PayLevel9.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_PayLevel10.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_PayLevel11.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_PayLevel12.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel13.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_PayLevel13.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel14.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_PayLevel14.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel15.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_PayLevel15.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel16.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_PayLevel16.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel17.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_PayLevel17.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel18.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_PayLevel18.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel19.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_PayLevel19.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = global.System.DBNull.Value
            End If
            If (Original_PayLevel20.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_PayLevel20.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = global.System.DBNull.Value
            End If
            If (Original_Weeks.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Weeks.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = global.System.DBNull.Value
            End If
            If (Original_EE1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_EE1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = global.System.DBNull.Value
            End If
            If (Original_EE2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_EE2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = global.System.DBNull.Value
            End If
            If (Original_EE3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_EE3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = global.System.DBNull.Value
            End If
            If (Original_EE4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_EE4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = global.System.DBNull.Value
            End If
            If (Original_EE5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_EE5.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = global.System.DBNull.Value
            End If
            If (Original_EE6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_EE6.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = global.System.DBNull.Value
            End If
            If (Original_EE7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_EE7.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = global.System.DBNull.Value
            End If
            If (Original_EE8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_EE8.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = global.System.DBNull.Value
            End If
            If (Original_EE9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_EE9.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = global.System.DBNull.Value
            End If
            If (Original_EE10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_EE10.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = global.System.DBNull.Value
            End If
            If (Original_EE11.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_EE11.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = global.System.DBNull.Value
            End If
            If (Original_EE12.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_EE12.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = global.System.DBNull.Value
            End If
            If (Original_EE13.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_EE13.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = global.System.DBNull.Value
            End If
            If (Original_EE14.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_EE14.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = global.System.DBNull.Value
            End If
            If (Original_EE15.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_EE15.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = global.System.DBNull.Value
            End If
            If (Original_EE16.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_EE16.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = global.System.DBNull.Value
            End If
            If (Original_EE17.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_EE17.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = global.System.DBNull.Value
            End If
            If (Original_EE18.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_EE18.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = global.System.DBNull.Value
            End If
            If (Original_EE19.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_EE19.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = global.System.DBNull.Value
            End If
            If (Original_EE20.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_EE20.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = global.System.DBNull.Value
            End If
            If (Original_EE21.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_EE21.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = global.System.DBNull.Value
            End If
            If (Original_EE22.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_EE22.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = global.System.DBNull.Value
            End If
            If (Original_EE23.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_EE23.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = global.System.DBNull.Value
            End If
            If (Original_EE24.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_EE24.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = global.System.DBNull.Value
            End If
            If (Original_EE25.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_EE25.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = global.System.DBNull.Value
            End If
            If (Original_EE26.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_EE26.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = global.System.DBNull.Value
            End If
            If (Original_EE27.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_EE27.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = global.System.DBNull.Value
            End If
            If (Original_EE28.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_EE28.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = global.System.DBNull.Value
            End If
            If (Original_EE29.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_EE29.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = global.System.DBNull.Value
            End If
            If (Original_EE30.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_EE30.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = global.System.DBNull.Value
            End If
            If (Original_ER1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_ER1.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = global.System.DBNull.Value
            End If
            If (Original_ER2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_ER2.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = global.System.DBNull.Value
            End If
            If (Original_ER3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_ER3.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = global.System.DBNull.Value
            End If
            If (Original_ER4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_ER4.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = global.System.DBNull.Value
            End If
            If (Original_ER5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_ER5.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = global.System.DBNull.Value
            End If
            If (Original_ER6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_ER6.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = global.System.DBNull.Value
            End If
            If (Original_ER7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_ER7.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = global.System.DBNull.Value
            End If
            If (Original_ER8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_ER8.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = global.System.DBNull.Value
            End If
            If (Original_ER9.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_ER9.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = global.System.DBNull.Value
            End If
            If (Original_ER10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_ER10.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = global.System.DBNull.Value
            End If
            If (Original_Unused.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Unused.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
