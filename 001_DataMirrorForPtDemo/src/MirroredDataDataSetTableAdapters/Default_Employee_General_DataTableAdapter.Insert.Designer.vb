Option Strict Off
Option Explicit On


Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class Default_Employee_General_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Index As Short, ByVal NLabels As Global.System.Nullable(Of Short), ByVal Enabled1 As Global.System.Nullable(Of Boolean), ByVal Enabled2 As Global.System.Nullable(Of Boolean), ByVal Enabled3 As Global.System.Nullable(Of Boolean), ByVal Enabled4 As Global.System.Nullable(Of Boolean), ByVal Enabled5 As Global.System.Nullable(Of Boolean), ByVal Label1 As String, ByVal Label2 As String, ByVal Label3 As String, ByVal Label4 As String, ByVal Label5 As String, ByVal DisplayLastNameFirst As Global.System.Nullable(Of Boolean), ByVal FederalFields1 As Global.System.Nullable(Of Byte), ByVal FederalFields2 As Global.System.Nullable(Of Byte), ByVal FederalFields3 As Global.System.Nullable(Of Byte), ByVal FederalFields4 As Global.System.Nullable(Of Byte), ByVal FederalFields5 As Global.System.Nullable(Of Byte), ByVal StateFields1 As Global.System.Nullable(Of Byte), ByVal StateFields2 As Global.System.Nullable(Of Byte), ByVal StateFields3 As Global.System.Nullable(Of Byte), ByVal StateFields4 As Global.System.Nullable(Of Byte), ByVal StateFields5 As Global.System.Nullable(Of Byte), ByVal GUID_PR As String, ByVal LastUpdateCounter_PR As Global.System.Nullable(Of Integer), ByVal State As String, ByVal Locality As String, ByVal OriginalState As String, ByVal OriginalLocality As String, ByVal FUTA_ER As Global.System.Nullable(Of Short), ByVal SUI_ER As Global.System.Nullable(Of Short), ByVal SDI As Global.System.Nullable(Of Short), ByVal StateTrainingTax As Global.System.Nullable(Of Short), ByVal StateSpecialA As Global.System.Nullable(Of Short), ByVal StateSpecialB As Global.System.Nullable(Of Short), ByVal EEDisability As Global.System.Nullable(Of Short), ByVal EEStateUnemployment As Global.System.Nullable(Of Short), ByVal EETrainingTax As Global.System.Nullable(Of Short), ByVal GUID_W2 As String, ByVal LastUpdateCounter_W2 As Global.System.Nullable(Of Integer), ByVal W2Field2 As Global.System.Nullable(Of Short), ByVal W2Field4 As Global.System.Nullable(Of Short), ByVal W2Field6 As Global.System.Nullable(Of Short), ByVal W2Field7 As Global.System.Nullable(Of Short), ByVal W2Field8 As Global.System.Nullable(Of Short), ByVal W2Field9 As Global.System.Nullable(Of Short), ByVal W2Field10 As Global.System.Nullable(Of Short), ByVal W2Field11 As Global.System.Nullable(Of Short), ByVal W2Field12 As Global.System.Nullable(Of Short), ByVal W2Field13C1 As String, ByVal W2Field13C2 As String, ByVal W2Field13C3 As String, ByVal W2Field13C4 As String, ByVal W2Field13F1 As Global.System.Nullable(Of Short), ByVal W2Field13F2 As Global.System.Nullable(Of Short), ByVal W2Field13F3 As Global.System.Nullable(Of Short), ByVal W2Field13F4 As Global.System.Nullable(Of Short), ByVal W2Field14 As Global.System.Nullable(Of Short), ByVal W2Field14B As Global.System.Nullable(Of Short), ByVal W2Field18 As Global.System.Nullable(Of Short), ByVal W2Field21 As Global.System.Nullable(Of Short), ByVal W2Text As String, ByVal W2Text2 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index,Short)
            If (NLabels.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Enabled1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Enabled1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Enabled2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Enabled2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Enabled3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Enabled3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Enabled4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Enabled4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Enabled5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Enabled5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Label1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Label1,String)
            End If
            If (Label2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Label2,String)
            End If
            If (Label3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Label3,String)
            End If
            If (Label4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Label4,String)
            End If
            If (Label5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Label5,String)
            End If
            If (DisplayLastNameFirst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DisplayLastNameFirst.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (FederalFields1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FederalFields1.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (FederalFields2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FederalFields2.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FederalFields3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FederalFields3.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FederalFields4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FederalFields4.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FederalFields5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FederalFields5.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (StateFields1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(StateFields1.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (StateFields2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(StateFields2.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (StateFields3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(StateFields3.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (StateFields4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(StateFields4.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (StateFields5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(StateFields5.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (GUID_PR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(GUID_PR,String)
            End If
            If (LastUpdateCounter_PR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LastUpdateCounter_PR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(State,String)
            End If
            If (Locality Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Locality,String)
            End If
            If (OriginalState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(OriginalState,String)
            End If
            If (OriginalLocality Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(OriginalLocality,String)
            End If
            If (FUTA_ER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FUTA_ER.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SUI_ER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SUI_ER.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SDI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SDI.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (StateTrainingTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(StateTrainingTax.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (StateSpecialA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(StateSpecialA.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (StateSpecialB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(StateSpecialB.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (EEDisability.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(EEDisability.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (EEStateUnemployment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(EEStateUnemployment.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (EETrainingTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(EETrainingTax.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (GUID_W2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(GUID_W2,String)
            End If
            If (LastUpdateCounter_W2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LastUpdateCounter_W2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (W2Field2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(W2Field2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (W2Field4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(W2Field4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (W2Field6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(W2Field6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (W2Field7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(W2Field7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (W2Field8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(W2Field8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (W2Field9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(W2Field9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (W2Field10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(W2Field10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (W2Field11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(W2Field11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (W2Field12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(W2Field12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (W2Field13C1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(W2Field13C1,String)
            End If
            If (W2Field13C2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(W2Field13C2,String)
            End If
            If (W2Field13C3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(W2Field13C3,String)
            End If
            If (W2Field13C4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(W2Field13C4,String)
            End If
            If (W2Field13F1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(W2Field13F1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(W2Field13F2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(W2Field13F3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(W2Field13F4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (W2Field14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(W2Field14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (W2Field14B.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(W2Field14B.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (W2Field18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(W2Field18.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (W2Field21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(W2Field21.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (W2Text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(W2Text,String)
            End If
            If (W2Text2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(W2Text2,String)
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
