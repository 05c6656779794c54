Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Default_Employee_General_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitializeAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._sqlConnection Is Nothing) Then
                    Me.InitializeConnection
                End If
                Return Me._sqlConnection
            End Get
            Set
                Me._sqlConnection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commands Is Nothing) Then
                    Me.InitializeCommands
                End If
                Return Me._commands
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Index As Short,  _
                    ByVal NLabels As Global.System.Nullable(Of Short),  _
                    ByVal Enabled1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Enabled2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Enabled3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Enabled4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Enabled5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Label1 As String,  _
                    ByVal Label2 As String,  _
                    ByVal Label3 As String,  _
                    ByVal Label4 As String,  _
                    ByVal Label5 As String,  _
                    ByVal DisplayLastNameFirst As Global.System.Nullable(Of Boolean),  _
                    ByVal FederalFields1 As Global.System.Nullable(Of Byte),  _
                    ByVal FederalFields2 As Global.System.Nullable(Of Byte),  _
                    ByVal FederalFields3 As Global.System.Nullable(Of Byte),  _
                    ByVal FederalFields4 As Global.System.Nullable(Of Byte),  _
                    ByVal FederalFields5 As Global.System.Nullable(Of Byte),  _
                    ByVal StateFields1 As Global.System.Nullable(Of Byte),  _
                    ByVal StateFields2 As Global.System.Nullable(Of Byte),  _
                    ByVal StateFields3 As Global.System.Nullable(Of Byte),  _
                    ByVal StateFields4 As Global.System.Nullable(Of Byte),  _
                    ByVal StateFields5 As Global.System.Nullable(Of Byte),  _
                    ByVal GUID_PR As String,  _
                    ByVal LastUpdateCounter_PR As Global.System.Nullable(Of Integer),  _
                    ByVal State As String,  _
                    ByVal Locality As String,  _
                    ByVal OriginalState As String,  _
                    ByVal OriginalLocality As String,  _
                    ByVal FUTA_ER As Global.System.Nullable(Of Short),  _
                    ByVal SUI_ER As Global.System.Nullable(Of Short),  _
                    ByVal SDI As Global.System.Nullable(Of Short),  _
                    ByVal StateTrainingTax As Global.System.Nullable(Of Short),  _
                    ByVal StateSpecialA As Global.System.Nullable(Of Short),  _
                    ByVal StateSpecialB As Global.System.Nullable(Of Short),  _
                    ByVal EEDisability As Global.System.Nullable(Of Short),  _
                    ByVal EEStateUnemployment As Global.System.Nullable(Of Short),  _
                    ByVal EETrainingTax As Global.System.Nullable(Of Short),  _
                    ByVal GUID_W2 As String,  _
                    ByVal LastUpdateCounter_W2 As Global.System.Nullable(Of Integer),  _
                    ByVal W2Field2 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field4 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field6 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field7 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field8 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field9 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field10 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field11 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field12 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field13C1 As String,  _
                    ByVal W2Field13C2 As String,  _
                    ByVal W2Field13C3 As String,  _
                    ByVal W2Field13C4 As String,  _
                    ByVal W2Field13F1 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field13F2 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field13F3 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field13F4 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field14 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field14B As Global.System.Nullable(Of Short),  _
                    ByVal W2Field18 As Global.System.Nullable(Of Short),  _
                    ByVal W2Field21 As Global.System.Nullable(Of Short),  _
                    ByVal W2Text As String,  _
                    ByVal W2Text2 As String,  _
                    ByVal Original_Index As Short,  _
                    ByVal Original_NLabels As Global.System.Nullable(Of Short),  _
                    ByVal Original_Enabled1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Enabled2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Enabled3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Enabled4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Enabled5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Label1 As String,  _
                    ByVal Original_Label2 As String,  _
                    ByVal Original_Label3 As String,  _
                    ByVal Original_Label4 As String,  _
                    ByVal Original_Label5 As String,  _
                    ByVal Original_DisplayLastNameFirst As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FederalFields1 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_FederalFields2 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_FederalFields3 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_FederalFields4 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_FederalFields5 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_StateFields1 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_StateFields2 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_StateFields3 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_StateFields4 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_StateFields5 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_GUID_PR As String,  _
                    ByVal Original_LastUpdateCounter_PR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_State As String,  _
                    ByVal Original_Locality As String,  _
                    ByVal Original_OriginalState As String,  _
                    ByVal Original_OriginalLocality As String,  _
                    ByVal Original_FUTA_ER As Global.System.Nullable(Of Short),  _
                    ByVal Original_SUI_ER As Global.System.Nullable(Of Short),  _
                    ByVal Original_SDI As Global.System.Nullable(Of Short),  _
                    ByVal Original_StateTrainingTax As Global.System.Nullable(Of Short),  _
                    ByVal Original_StateSpecialA As Global.System.Nullable(Of Short),  _
                    ByVal Original_StateSpecialB As Global.System.Nullable(Of Short),  _
                    ByVal Original_EEDisability As Global.System.Nullable(Of Short),  _
                    ByVal Original_EEStateUnemployment As Global.System.Nullable(Of Short),  _
                    ByVal Original_EETrainingTax As Global.System.Nullable(Of Short),  _
                    ByVal Original_GUID_W2 As String,  _
                    ByVal Original_LastUpdateCounter_W2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_W2Field2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field6 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field7 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field8 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field9 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field10 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field11 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field12 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field13C1 As String,  _
                    ByVal Original_W2Field13C2 As String,  _
                    ByVal Original_W2Field13C3 As String,  _
                    ByVal Original_W2Field13C4 As String,  _
                    ByVal Original_W2Field13F1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field13F2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field13F3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field13F4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field14 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field14B As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field18 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Field21 As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2Text As String,  _
                    ByVal Original_W2Text2 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index,Short)
            If (NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Enabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Enabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Enabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Enabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Enabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Enabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Enabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Enabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Enabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Enabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Label1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Label1,String)
            End If
            If (Label2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Label2,String)
            End If
            If (Label3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Label3,String)
            End If
            If (Label4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Label4,String)
            End If
            If (Label5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Label5,String)
            End If
            If (DisplayLastNameFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DisplayLastNameFirst.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (FederalFields1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FederalFields1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (FederalFields2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FederalFields2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (FederalFields3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FederalFields3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (FederalFields4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FederalFields4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (FederalFields5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FederalFields5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (StateFields1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(StateFields1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (StateFields2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(StateFields2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (StateFields3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(StateFields3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (StateFields4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(StateFields4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (StateFields5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(StateFields5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (GUID_PR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(GUID_PR,String)
            End If
            If (LastUpdateCounter_PR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(LastUpdateCounter_PR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(State,String)
            End If
            If (Locality Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Locality,String)
            End If
            If (OriginalState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OriginalState,String)
            End If
            If (OriginalLocality Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OriginalLocality,String)
            End If
            If (FUTA_ER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FUTA_ER.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SUI_ER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SUI_ER.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SDI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SDI.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (StateTrainingTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(StateTrainingTax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (StateSpecialA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(StateSpecialA.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (StateSpecialB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(StateSpecialB.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (EEDisability.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(EEDisability.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (EEStateUnemployment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(EEStateUnemployment.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (EETrainingTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(EETrainingTax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (GUID_W2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(GUID_W2,String)
            End If
            If (LastUpdateCounter_W2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(LastUpdateCounter_W2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (W2Field2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(W2Field2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (W2Field4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(W2Field4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (W2Field6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(W2Field6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (W2Field7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(W2Field7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (W2Field8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(W2Field8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (W2Field9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(W2Field9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (W2Field10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(W2Field10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (W2Field11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(W2Field11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (W2Field12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(W2Field12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (W2Field13C1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(W2Field13C1,String)
            End If
            If (W2Field13C2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(W2Field13C2,String)
            End If
            If (W2Field13C3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(W2Field13C3,String)
            End If
            If (W2Field13C4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(W2Field13C4,String)
            End If
            If (W2Field13F1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(W2Field13F1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(W2Field13F2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(W2Field13F3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (W2Field13F4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(W2Field13F4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (W2Field14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(W2Field14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (W2Field14B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(W2Field14B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (W2Field18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(W2Field18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (W2Field21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(W2Field21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (W2Text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(W2Text,String)
            End If
            If (W2Text2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(W2Text2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Index,Short)
            If (Original_NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_Enabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Enabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_Enabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Enabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_Enabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Enabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_Enabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Enabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_Enabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Enabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_Label1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Label1,String)
            End If
            If (Original_Label2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Label2,String)
            End If
            If (Original_Label3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Label3,String)
            End If
            If (Original_Label4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Label4,String)
            End If
            If (Original_Label5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Label5,String)
            End If
            If (Original_DisplayLastNameFirst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_DisplayLastNameFirst.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFields1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_FederalFields1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFields2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_FederalFields2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFields3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_FederalFields3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFields4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_FederalFields4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_FederalFields5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_FederalFields5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFields1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_StateFields1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFields2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_StateFields2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFields3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_StateFields3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFields4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_StateFields4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_StateFields5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_StateFields5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID_PR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_GUID_PR,String)
            End If
            If (Original_LastUpdateCounter_PR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_LastUpdateCounter_PR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_State,String)
            End If
            If (Original_Locality Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Locality,String)
            End If
            If (Original_OriginalState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_OriginalState,String)
            End If
            If (Original_OriginalLocality Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_OriginalLocality,String)
            End If
            If (Original_FUTA_ER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_FUTA_ER.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_SUI_ER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_SUI_ER.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_SDI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_SDI.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_StateTrainingTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_StateTrainingTax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_StateSpecialA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_StateSpecialA.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_StateSpecialB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_StateSpecialB.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_EEDisability.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_EEDisability.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_EEStateUnemployment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_EEStateUnemployment.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_EETrainingTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_EETrainingTax.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID_W2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_GUID_W2,String)
            End If
            If (Original_LastUpdateCounter_W2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_LastUpdateCounter_W2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_W2Field2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_W2Field4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_W2Field6.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_W2Field7.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_W2Field8.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_W2Field9.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_W2Field10.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_W2Field11.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_W2Field12.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field13C1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_W2Field13C1,String)
            End If
            If (Original_W2Field13C2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_W2Field13C2,String)
            End If
            If (Original_W2Field13C3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_W2Field13C3,String)
            End If
            If (Original_W2Field13C4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_W2Field13C4,String)
            End If
            If (Original_W2Field13F1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_W2Field13F1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field13F2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_W2Field13F2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field13F3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_W2Field13F3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field13F4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_W2Field13F4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_W2Field14.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field14B.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_W2Field14B.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_W2Field18.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Field21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_W2Field21.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_W2Text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_W2Text,String)
            End If
            If (Original_W2Text2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_W2Text2,String)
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
