Namespace AttachmentsDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AttachmentTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents __adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private __connection As Global.System.Data.SqlClient.SqlConnection
        
        Private __transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private __commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
                If (Me.__adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me.__adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me.__connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me.__connection
            End Get
            Set
                Me.__connection = value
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
                Return Me.__transaction
            End Get
            Set
                Me.__transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me.__transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me.__transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me.__transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me.__transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me.__commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me.__commandCollection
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
            Me.__adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = StringLookup.GetString(676567292)
            tableMapping.DataSetTable = StringLookup.GetString(676562482)
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676562467), StringLookup.GetString(676562467))
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676562644), StringLookup.GetString(676562644))
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676561584), StringLookup.GetString(676561584))
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676562627), StringLookup.GetString(676562627))
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676561737), StringLookup.GetString(676561737))
            tableMapping.ColumnMappings.Add(StringLookup.GetString(676562678), StringLookup.GetString(676562678))
            Me.__adapter.TableMappings.Add(tableMapping)
            Me.__adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.__adapter.DeleteCommand.Connection = Me.Connection
            Me.__adapter.DeleteCommand.CommandText = StringLookup.GetString(676577265)
            Me.__adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573343), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562467), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573370), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573345), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575713), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561584), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573514), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573557), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575862), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575766), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573458), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573501), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.__adapter.InsertCommand.Connection = Me.Connection
            Me.__adapter.InsertCommand.CommandText = StringLookup.GetString(676573658)
            Me.__adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573914), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562467), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573900), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676576262), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561584), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573948), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676576466), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573920), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.__adapter.UpdateCommand.Connection = Me.Connection
            Me.__adapter.UpdateCommand.CommandText = StringLookup.GetString(676573844)
            Me.__adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573914), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562467), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573900), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676576262), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561584), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573948), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676576466), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573920), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573343), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562467), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573370), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573345), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562644), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575713), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561584), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573514), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573557), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562627), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575862), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676575766), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676561737), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573458), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
            Me.__adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676573501), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), StringLookup.GetString(676562678), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me.__connection = New Global.System.Data.SqlClient.SqlConnection()
            Me.__connection.ConnectionString = SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me.__commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me.__commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me.__commandCollection(0).Connection = Me.Connection
            Me.__commandCollection(0).CommandText = StringLookup.GetString(676574216)
            Me.__commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me.__commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me.__commandCollection(1).Connection = Me.Connection
            Me.__commandCollection(1).CommandText = StringLookup.GetString(676574365)
            Me.__commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me.__commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(StringLookup.GetString(676577073), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, CType(10,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillAttachments(ByVal dataTable As AttachmentsDataSet.AttachmentDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetAttachments() As AttachmentsDataSet.AttachmentDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AttachmentsDataSet.AttachmentDataTable = New AttachmentsDataSet.AttachmentDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AttachmentsDataSet.AttachmentDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AttachmentsDataSet) As Integer
            Return Me.Adapter.Update(dataSet, StringLookup.GetString(676562482))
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
        Public Overloads Overridable Function Delete(ByVal Original_BundleGUID As String, ByVal Original_Filename As String, ByVal Original_GUID As String, ByVal Original_LastModified As String, ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_OriginalSize As Global.System.Nullable(Of Integer)) As Integer
            If (Original_BundleGUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574392))
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_BundleGUID,String)
            End If
            If (Original_Filename Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Filename,String)
            End If
            If (Original_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574387))
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_GUID,String)
            End If
            If (Original_LastModified Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_LastModified,String)
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_OriginalSize.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_OriginalSize.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal BundleGUID As String, ByVal Filename As String, ByVal GUID As String, ByVal LastModified As String, ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal OriginalSize As Global.System.Nullable(Of Integer)) As Integer
            If (BundleGUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574382))
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BundleGUID,String)
            End If
            If (Filename Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Filename,String)
            End If
            If (GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574553))
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(GUID,String)
            End If
            If (LastModified Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LastModified,String)
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OriginalSize.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OriginalSize.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal BundleGUID As String, ByVal Filename As String, ByVal GUID As String, ByVal LastModified As String, ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal OriginalSize As Global.System.Nullable(Of Integer), ByVal Original_BundleGUID As String, ByVal Original_Filename As String, ByVal Original_GUID As String, ByVal Original_LastModified As String, ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_OriginalSize As Global.System.Nullable(Of Integer)) As Integer
            If (BundleGUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574548))
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(BundleGUID,String)
            End If
            If (Filename Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Filename,String)
            End If
            If (GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574543))
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(GUID,String)
            End If
            If (LastModified Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LastModified,String)
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OriginalSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OriginalSize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_BundleGUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574586))
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_BundleGUID,String)
            End If
            If (Original_Filename Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Filename,String)
            End If
            If (Original_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException(StringLookup.GetString(676574581))
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_GUID,String)
            End If
            If (Original_LastModified Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_LastModified,String)
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_OriginalSize.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_OriginalSize.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal BundleGUID As String, ByVal Filename As String, ByVal LastModified As String, ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal OriginalSize As Global.System.Nullable(Of Integer), ByVal Original_BundleGUID As String, ByVal Original_Filename As String, ByVal Original_GUID As String, ByVal Original_LastModified As String, ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_OriginalSize As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(BundleGUID, Filename, Original_GUID, LastModified, LastUpdateCounter, OriginalSize, Original_BundleGUID, Original_Filename, Original_GUID, Original_LastModified, Original_LastUpdateCounter, Original_OriginalSize)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete)>  _
        Public Overloads Overridable Function ClearAttachments() As Integer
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
    End Class
    
End Namespace
