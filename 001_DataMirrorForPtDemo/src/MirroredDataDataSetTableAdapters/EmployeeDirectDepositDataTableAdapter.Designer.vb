Namespace MirroredDataDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EmployeeDirectDepositDataTableAdapter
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
                    Me.InitAdapter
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
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = ResourceStrings.GetString(676567292)
            tableMapping.DataSetTable = ResourceStrings.GetString(676569027)
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676545984), ResourceStrings.GetString(676545984))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446570), ResourceStrings.GetString(676446570))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676462955), ResourceStrings.GetString(676462955))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676538434), ResourceStrings.GetString(676538434))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446483), ResourceStrings.GetString(676446483))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446523), ResourceStrings.GetString(676446523))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446509), ResourceStrings.GetString(676446509))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446673), ResourceStrings.GetString(676446673))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676446713), ResourceStrings.GetString(676446713))
            tableMapping.ColumnMappings.Add(ResourceStrings.GetString(676538369), ResourceStrings.GetString(676538369))
            Me.Adapter.TableMappings.Add(tableMapping)
            Me.Adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.Adapter.DeleteCommand.Connection = Me.Connection
            Me.Adapter.DeleteCommand.CommandText = ResourceStrings.GetString(676814060)
            Me.Adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676527749), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676545984), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814348), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446570), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676388881), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676388923), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555236), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555139), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814383), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814543), Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814561), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814475), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814519), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814675), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814705), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814609), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814643), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814800), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555483), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555463), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.Adapter.InsertCommand.Connection = Me.Connection
            Me.Adapter.InsertCommand.CommandText = ResourceStrings.GetString(676814847)
            Me.Adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676522622), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676545984), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811127), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446570), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676389645), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555912), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811025), Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811066), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811053), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811218), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811259), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676556106), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.Adapter.UpdateCommand.Connection = Me.Connection
            Me.Adapter.UpdateCommand.CommandText = ResourceStrings.GetString(676811233)
            Me.Adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676522622), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676545984), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811127), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446570), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676389645), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555912), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811025), Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811066), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811053), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811218), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676811259), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676556106), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676527749), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676545984), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814348), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446570), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676388881), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676388923), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676462955), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555236), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555139), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538434), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814383), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814543), Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446483), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814561), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814475), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446523), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814519), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814675), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446509), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814705), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814609), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446673), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814643), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676814800), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676446713), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555483), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.Adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676555463), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676538369), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = ResourceStrings.GetString(676811890)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = ResourceStrings.GetString(676811780)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676577073), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = ResourceStrings.GetString(676811997)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676577073), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676522622), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = ResourceStrings.GetString(676812014)
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(676522622), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0,  _
                        ResourceStrings.GetString(676545984), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetEmployeeDirectDepositData() As MirroredDataDataSet.EmployeeDirectDepositDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MirroredDataDataSet.EmployeeDirectDepositDataDataTable = New MirroredDataDataSet.EmployeeDirectDepositDataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetEmployeeDirectDepositDataByIndex(ByVal EmployeeIndex As Integer) As MirroredDataDataSet.EmployeeDirectDepositDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            Dim dataTable As MirroredDataDataSet.EmployeeDirectDepositDataDataTable = New MirroredDataDataSet.EmployeeDirectDepositDataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.EmployeeDirectDepositDataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, ResourceStrings.GetString(676569027))
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_EmployeeIndex As Integer, ByVal Original_DirectDepositIndex As Short, ByVal Original_AccountType As Global.System.Nullable(Of Short), ByVal Original_AllocationMethod As Global.System.Nullable(Of Integer), ByVal Original_AmountPercentDist As Global.System.Nullable(Of Double), ByVal Original_PrenoteGUID As String, ByVal Original_PrenoteStatus As Global.System.Nullable(Of Short), ByVal Original_PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal Original_RoutingAccount As String, ByVal Original_RoutingNumber As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_EmployeeIndex,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DirectDepositIndex,Short)
            If (Original_AccountType.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AccountType.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Original_AllocationMethod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AllocationMethod.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountPercentDist.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AmountPercentDist.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_PrenoteGUID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PrenoteGUID,String)
            End If
            If (Original_PrenoteStatus.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PrenoteStatus.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_PrenoteStatusDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PrenoteStatusDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutingAccount Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_RoutingAccount,String)
            End If
            If (Original_RoutingNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_RoutingNumber,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EmployeeIndex As Integer, ByVal DirectDepositIndex As Short, ByVal AccountType As Global.System.Nullable(Of Short), ByVal AllocationMethod As Global.System.Nullable(Of Integer), ByVal AmountPercentDist As Global.System.Nullable(Of Double), ByVal PrenoteGUID As String, ByVal PrenoteStatus As Global.System.Nullable(Of Short), ByVal PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal RoutingAccount As String, ByVal RoutingNumber As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DirectDepositIndex,Short)
            If (AccountType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AccountType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AllocationMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AllocationMethod.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AmountPercentDist.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AmountPercentDist.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PrenoteGUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PrenoteGUID,String)
            End If
            If (PrenoteStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PrenoteStatus.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PrenoteStatusDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PrenoteStatusDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (RoutingAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RoutingAccount,String)
            End If
            If (RoutingNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RoutingNumber,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EmployeeIndex As Integer, ByVal DirectDepositIndex As Short, ByVal AccountType As Global.System.Nullable(Of Short), ByVal AllocationMethod As Global.System.Nullable(Of Integer), ByVal AmountPercentDist As Global.System.Nullable(Of Double), ByVal PrenoteGUID As String, ByVal PrenoteStatus As Global.System.Nullable(Of Short), ByVal PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal RoutingAccount As String, ByVal RoutingNumber As String, ByVal Original_EmployeeIndex As Integer, ByVal Original_DirectDepositIndex As Short, ByVal Original_AccountType As Global.System.Nullable(Of Short), ByVal Original_AllocationMethod As Global.System.Nullable(Of Integer), ByVal Original_AmountPercentDist As Global.System.Nullable(Of Double), ByVal Original_PrenoteGUID As String, ByVal Original_PrenoteStatus As Global.System.Nullable(Of Short), ByVal Original_PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal Original_RoutingAccount As String, ByVal Original_RoutingNumber As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EmployeeIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DirectDepositIndex,Short)
            If (AccountType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AccountType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AllocationMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AllocationMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AmountPercentDist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AmountPercentDist.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PrenoteGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PrenoteGUID,String)
            End If
            If (PrenoteStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PrenoteStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PrenoteStatusDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PrenoteStatusDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (RoutingAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(RoutingAccount,String)
            End If
            If (RoutingNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RoutingNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_EmployeeIndex,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_DirectDepositIndex,Short)
            If (Original_AccountType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_AccountType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_AllocationMethod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AllocationMethod.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountPercentDist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_AmountPercentDist.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PrenoteGUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_PrenoteGUID,String)
            End If
            If (Original_PrenoteStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PrenoteStatus.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_PrenoteStatusDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PrenoteStatusDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_RoutingAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_RoutingAccount,String)
            End If
            If (Original_RoutingNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_RoutingNumber,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AccountType As Global.System.Nullable(Of Short), ByVal AllocationMethod As Global.System.Nullable(Of Integer), ByVal AmountPercentDist As Global.System.Nullable(Of Double), ByVal PrenoteGUID As String, ByVal PrenoteStatus As Global.System.Nullable(Of Short), ByVal PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal RoutingAccount As String, ByVal RoutingNumber As String, ByVal Original_EmployeeIndex As Integer, ByVal Original_DirectDepositIndex As Short, ByVal Original_AccountType As Global.System.Nullable(Of Short), ByVal Original_AllocationMethod As Global.System.Nullable(Of Integer), ByVal Original_AmountPercentDist As Global.System.Nullable(Of Double), ByVal Original_PrenoteGUID As String, ByVal Original_PrenoteStatus As Global.System.Nullable(Of Short), ByVal Original_PrenoteStatusDate As Global.System.Nullable(Of Date), ByVal Original_RoutingAccount As String, ByVal Original_RoutingNumber As String) As Integer
            Return Me.Update(Original_EmployeeIndex, Original_DirectDepositIndex, AccountType, AllocationMethod, AmountPercentDist, PrenoteGUID, PrenoteStatus, PrenoteStatusDate, RoutingAccount, RoutingNumber, Original_EmployeeIndex, Original_DirectDepositIndex, Original_AccountType, Original_AllocationMethod, Original_AmountPercentDist, Original_PrenoteGUID, Original_PrenoteStatus, Original_PrenoteStatusDate, Original_RoutingAccount, Original_RoutingNumber)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearEmployeeDirectDepositData() As Integer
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
        Public Overloads Overridable Function DeleteEmployeeDirectDepositDataByIndex(ByVal EmployeeIndex As Global.System.Nullable(Of Integer)) As Integer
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
