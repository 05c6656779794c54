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
    Partial Public Class Default_Customer_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
                    Me.BuildMappingsAndCommands
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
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
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [" & StringLookup.GetString(676542370) & "], [" & StringLookup.GetString(676479654) & "], [" & StringLookup.GetString(676479816) & "], [" & StringLookup.GetString(676479867) & "], [" & StringLookup.GetString(676479852) & "], [" & StringLookup.GetString(676479773) & "], [" & StringLookup.GetString(676479758) & "], [" & StringLookup.GetString(676479807) & "], [" & StringLookup.GetString(676479779) & "], [" & StringLookup.GetString(676479959) & "], [" & StringLookup.GetString(676479995) & "], [" & StringLookup.GetString(676479983) & "], [" & StringLookup.GetString(676479892) & "], [" & StringLookup.GetString(676479921) & "], [" & StringLookup.GetString(676485806) & "], [" & StringLookup.GetString(676480088) & "], [" & StringLookup.GetString(676486008) & "], [" & StringLookup.GetString(676485994) & "], [" & StringLookup.GetString(676480082) & "], [" & StringLookup.GetString(676480122) & "], [" & StringLookup.GetString(676480098) & "], [" & StringLookup.GetString(676480010) & "], [" & StringLookup.GetString(676480050) & "], [" & StringLookup.GetString(676480218) & "], [" & StringLookup.GetString(676480196) & "], [" & StringLookup.GetString(676480238) & "], [" & StringLookup.GetString(676480136) & "], [" & StringLookup.GetString(676480178) & "], [" & StringLookup.GetString(676480348) & "], [" & StringLookup.GetString(676480323) & "], [" & StringLookup.GetString(676480365) & "], [" & StringLookup.GetString(676486257) & "], [" & StringLookup.GetString(676480278) & "], [" & StringLookup.GetString(676486244) & "], [" & StringLookup.GetString(676480307) & "], [" & StringLookup.GetString(676486192) & "], [" & StringLookup.GetString(676480473) & "], [" & StringLookup.GetString(676480452) & "], [" & StringLookup.GetString(676480502) & "], [" & StringLookup.GetString(676480413) & "], [" & StringLookup.GetString(676480394) & "], [" & StringLookup.GetString(676480433) & "], [" & StringLookup.GetString(676480423) & "], [" & StringLookup.GetString(676480599) & "], [" & StringLookup.GetString(676486519) & "], [" & StringLookup.GetString(676561584) & "], [" & StringLookup.GetString(676480636) & "], [" & StringLookup.GetString(676561737) & "], [" & StringLookup.GetString(676480610) & "], [" & StringLookup.GetString(676480532) & "], [" & StringLookup.GetString(676480519) & "], [" & StringLookup.GetString(676480552) & "], [" & StringLookup.GetString(676480735) & "], [" & StringLookup.GetString(676480705) & "], [" & StringLookup.GetString(676480745) & "], [" & StringLookup.GetString(676486629) & "], [" & StringLookup.GetString(676480656) & "], [" & StringLookup.GetString(676480654) & "], [" & StringLookup.GetString(676480689) & "], [" & StringLookup.GetString(676480678) & "], [" & StringLookup.GetString(676480845) & "], [" & StringLookup.GetString(676480885) & "], [" & StringLookup.GetString(676480792) & "], [" & StringLookup.GetString(676480782) & "], [" & StringLookup.GetString(676480817) & "], [" & StringLookup.GetString(676480815) & "], [" & StringLookup.GetString(676480989) & "], [" & StringLookup.GetString(676480963) & "], [" & StringLookup.GetString(676481002) & "], [" & StringLookup.GetString(676486980) & "] FROM [dbo].[" & StringLookup.GetString(676568679) & "]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [dbo].[" & StringLookup.GetString(676568679) & "]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillDefaultCustomerData(ByVal dataTable As MirroredDataDataSet.Default_Customer_DataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
