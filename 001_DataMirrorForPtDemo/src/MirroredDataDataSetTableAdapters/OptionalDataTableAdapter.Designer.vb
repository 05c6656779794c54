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
    Public Class OptionalDataTableAdapter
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
            tableMapping.SourceTable = "OptionalData"
            tableMapping.DataSetTable = "OptionalData"
            tableMapping.ColumnMappings.Add("Index", "Index")
            tableMapping.ColumnMappings.Add("IncludeCustomerHistory", "IncludeCustomerHistory")
            tableMapping.ColumnMappings.Add("IncludeJrnlHdrDirectDeposit", "IncludeJrnlHdrDirectDeposit")
            tableMapping.ColumnMappings.Add("IncludeVendorHistory", "IncludeVendorHistory")
            tableMapping.ColumnMappings.Add("StartingPeriod", "StartingPeriod")
            tableMapping.ColumnMappings.Add("IncludeLineItemAttributes", "IncludeLineItemAttributes")
            tableMapping.ColumnMappings.Add("IncludeLineItemComponents", "IncludeLineItemComponents")
            tableMapping.ColumnMappings.Add("IncludeLineItemHistory", "IncludeLineItemHistory")
            tableMapping.ColumnMappings.Add("IncludeLineItemPriceLevels", "IncludeLineItemPriceLevels")
            tableMapping.ColumnMappings.Add("IncludeChartHistory", "IncludeChartHistory")
            tableMapping.ColumnMappings.Add("IncludeChartPurgeData", "IncludeChartPurgeData")
            tableMapping.ColumnMappings.Add("IncludeEmployeeEEDetail", "IncludeEmployeeEEDetail")
            tableMapping.ColumnMappings.Add("IncludeEmployeeERDetail", "IncludeEmployeeERDetail")
            tableMapping.ColumnMappings.Add("IncludeEmployeePayInfo", "IncludeEmployeePayInfo")
            tableMapping.ColumnMappings.Add("IncludeEmployeePayrollDetail", "IncludeEmployeePayrollDetail")
            tableMapping.ColumnMappings.Add("IncludeEmployeeDirectDepositData", "IncludeEmployeeDirectDepositData")
            tableMapping.ColumnMappings.Add("IncludeAttachments", "IncludeAttachments")
            tableMapping.ColumnMappings.Add("IncludeBudgets", "IncludeBudgets")
            tableMapping.ColumnMappings.Add("JournalStartDate", "JournalStartDate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[OptionalData] WHERE (([Index] = @Original_Index) AND ((@IsNull_"& _ 
                "IncludeChartHistory = 1 AND [IncludeChartHistory] IS NULL) OR ([IncludeChartHist"& _ 
                "ory] = @Original_IncludeChartHistory)) AND ((@IsNull_IncludeChartPurgeData = 1 A"& _ 
                "ND [IncludeChartPurgeData] IS NULL) OR ([IncludeChartPurgeData] = @Original_Incl"& _ 
                "udeChartPurgeData)) AND ((@IsNull_IncludeCustomerHistory = 1 AND [IncludeCustome"& _ 
                "rHistory] IS NULL) OR ([IncludeCustomerHistory] = @Original_IncludeCustomerHisto"& _ 
                "ry)) AND ((@IsNull_IncludeEmployeeDirectDepositData = 1 AND [IncludeEmployeeDire"& _ 
                "ctDepositData] IS NULL) OR ([IncludeEmployeeDirectDepositData] = @Original_Inclu"& _ 
                "deEmployeeDirectDepositData)) AND ((@IsNull_IncludeEmployeeEEDetail = 1 AND [Incl"& _ 
                "udeEmployeeEEDetail] IS NULL) OR ([IncludeEmployeeEEDetail] = @Original_IncludeE"& _ 
                "mployeeEEDetail)) AND ((@IsNull_IncludeEmployeeERDetail = 1 AND [IncludeEmployeeE"& _ 
                "RDetail] IS NULL) OR ([IncludeEmployeeERDetail] = @Original_IncludeEmployeeERDet"& _ 
                "ail)) AND ((@IsNull_IncludeEmployeePayInfo = 1 AND [IncludeEmployeePayInfo] IS NU"& _ 
                "LL) OR ([IncludeEmployeePayInfo] = @Original_IncludeEmployeePayInfo)) AND ((@IsNu"& _ 
                "ll_IncludeEmployeePayrollDetail = 1 AND [IncludeEmployeePayrollDetail] IS NULL) O"& _ 
                "R ([IncludeEmployeePayrollDetail] = @Original_IncludeEmployeePayrollDetail)) AND "& _ 
                "((@IsNull_IncludeJrnlHdrDirectDeposit = 1 AND [IncludeJrnlHdrDirectDeposit] IS NU"& _ 
                "LL) OR ([IncludeJrnlHdrDirectDeposit] = @Original_IncludeJrnlHdrDirectDeposit)) A"& _ 
                "ND ((@IsNull_IncludeLineItemAttributes = 1 AND [IncludeLineItemAttributes] IS NUL"& _ 
                "L) OR ([IncludeLineItemAttributes] = @Original_IncludeLineItemAttributes)) AND (("& _ 
                "@IsNull_IncludeLineItemComponents = 1 AND [IncludeLineItemComponents] IS NULL) OR"& _ 
                " ([IncludeLineItemComponents] = @Original_IncludeLineItemComponents)) AND ((@IsNu"& _ 
                "ll_IncludeLineItemHistory = 1 AND [IncludeLineItemHistory] IS NULL) OR ([IncludeL"& _ 
                "ineItemHistory] = @Original_IncludeLineItemHistory)) AND ((@IsNull_IncludeLineIte"& _ 
                "mPriceLevels = 1 AND [IncludeLineItemPriceLevels] IS NULL) OR ([IncludeLineItemPr"& _ 
                "iceLevels] = @Original_IncludeLineItemPriceLevels)) AND ((@IsNull_IncludeVendorHi"& _ 
                "story = 1 AND [IncludeVendorHistory] IS NULL) OR ([IncludeVendorHistory] = @Origi"& _ 
                "nal_IncludeVendorHistory)) AND ((@IsNull_IncludeAttachments = 1 AND [IncludeAttac"& _ 
                "hments] IS NULL) OR ([IncludeAttachments] = @Original_IncludeAttachments)) AND (("& _ 
                "@IsNull_IncludeBudgets = 1 AND [IncludeBudgets] IS NULL) OR ([IncludeBudgets] = @"& _ 
                "Original_IncludeBudgets)) AND ((@IsNull_StartingPeriod = 1 AND [StartingPeriod] I"& _ 
                "S NULL) OR ([StartingPeriod] = @Original_StartingPeriod)) AND ((@IsNull_JournalS"& _ 
                "tartDate = 1 AND [JournalStartDate] IS NULL) OR ([JournalStartDate] = @Original_J"& _ 
                "ournalStartDate)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeChartHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeChartHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeChartPurgeData", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeChartPurgeData", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeCustomerHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeCustomerHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeERDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeERDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeePayInfo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeePayInfo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemAttributes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemAttributes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemComponents", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemComponents", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeVendorHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeVendorHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeAttachments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeAttachments", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeBudgets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeBudgets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartingPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartingPeriod", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JournalStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JournalStartDate", Global.System.Data.SqlDbType.Date, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[OptionalData] ([Index], [IncludeChartHistory], [IncludeChartPur"& _ 
                "geData], [IncludeCustomerHistory], [IncludeEmployeeDirectDepositData], [IncludeEm"& _ 
                "ployeeEEDetail], [IncludeEmployeeERDetail], [IncludeEmployeePayInfo], [IncludeEm"& _ 
                "ployeePayrollDetail], [IncludeJrnlHdrDirectDeposit], [IncludeLineItemAttributes]"& _ 
                ", [IncludeLineItemComponents], [IncludeLineItemHistory], [IncludeLineItemPriceLev"& _ 
                "els], [IncludeVendorHistory], [IncludeAttachments], [IncludeBudgets], [StartingPe"& _ 
                "riod], [JournalStartDate]) VALUES (@Index, @IncludeChartHistory, @IncludeChartPur"& _ 
                "geData, @IncludeCustomerHistory, @IncludeEmployeeDirectDepositData, @IncludeEmplo"& _ 
                "yeeEEDetail, @IncludeEmployeeERDetail, @IncludeEmployeePayInfo, @IncludeEmployeeP"& _ 
                "ayrollDetail, @IncludeJrnlHdrDirectDeposit, @IncludeLineItemAttributes, @IncludeL"& _ 
                "ineItemComponents, @IncludeLineItemHistory, @IncludeLineItemPriceLevels, @Include"& _ 
                "VendorHistory, @IncludeAttachments, @IncludeBudgets, @StartingPeriod, @JournalSta"& _ 
                "rtDate)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeChartHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeChartPurgeData", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeCustomerHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeERDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeePayInfo", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemAttributes", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemComponents", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeVendorHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeAttachments", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeBudgets", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartingPeriod", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalStartDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[OptionalData] SET [Index] = @Index, [IncludeChartHistory] = @Includ"& _ 
                "eChartHistory, [IncludeChartPurgeData] = @IncludeChartPurgeData, [IncludeCustome"& _ 
                "rHistory] = @IncludeCustomerHistory, [IncludeEmployeeDirectDepositData] = @Includ"& _ 
                "eEmployeeDirectDepositData, [IncludeEmployeeEEDetail] = @IncludeEmployeeEEDetail,"& _ 
                " [IncludeEmployeeERDetail] = @IncludeEmployeeERDetail, [IncludeEmployeePayInfo] ="& _ 
                " @IncludeEmployeePayInfo, [IncludeEmployeePayrollDetail] = @IncludeEmployeePayrol"& _ 
                "lDetail, [IncludeJrnlHdrDirectDeposit] = @IncludeJrnlHdrDirectDeposit, [IncludeLi"& _ 
                "neItemAttributes] = @IncludeLineItemAttributes, [IncludeLineItemComponents] = @In"& _ 
                "cludeLineItemComponents, [IncludeLineItemHistory] = @IncludeLineItemHistory, [Inc"& _ 
                "ludeLineItemPriceLevels] = @IncludeLineItemPriceLevels, [IncludeVendorHistory] = "& _ 
                "@IncludeVendorHistory, [IncludeAttachments] = @IncludeAttachments, [IncludeBudget"& _ 
                "s] = @IncludeBudgets, [StartingPeriod] = @StartingPeriod, [JournalStartDate] = @J"& _ 
                "ournalStartDate WHERE (([Index] = @Original_Index) AND ((@IsNull_IncludeChartHist"& _ 
                "ory = 1 AND [IncludeChartHistory] IS NULL) OR ([IncludeChartHistory] = @Original"& _ 
                "_IncludeChartHistory)) AND ((@IsNull_IncludeChartPurgeData = 1 AND [IncludeChartP"& _ 
                "urgeData] IS NULL) OR ([IncludeChartPurgeData] = @Original_IncludeChartPurgeData)"& _ 
                ") AND ((@IsNull_IncludeCustomerHistory = 1 AND [IncludeCustomerHistory] IS NULL) "& _ 
                "OR ([IncludeCustomerHistory] = @Original_IncludeCustomerHistory)) AND ((@IsNull_I"& _ 
                "ncludeEmployeeDirectDepositData = 1 AND [IncludeEmployeeDirectDepositData] IS NUL"& _ 
                "L) OR ([IncludeEmployeeDirectDepositData] = @Original_IncludeEmployeeDirectDeposi"& _ 
                "tData)) AND ((@IsNull_IncludeEmployeeEEDetail = 1 AND [IncludeEmployeeEEDetail] I"& _ 
                "S NULL) OR ([IncludeEmployeeEEDetail] = @Original_IncludeEmployeeEEDetail)) AND ("& _ 
                "(@IsNull_IncludeEmployeeERDetail = 1 AND [IncludeEmployeeERDetail] IS NULL) OR (["& _ 
                "IncludeEmployeeERDetail] = @Original_IncludeEmployeeERDetail)) AND ((@IsNull_Incl"& _ 
                "udeEmployeePayInfo = 1 AND [IncludeEmployeePayInfo] IS NULL) OR ([IncludeEmployee"& _ 
                "PayInfo] = @Original_IncludeEmployeePayInfo)) AND ((@IsNull_IncludeEmployeePayrol"& _ 
                "lDetail = 1 AND [IncludeEmployeePayrollDetail] IS NULL) OR ([IncludeEmployeePayro"& _ 
                "llDetail] = @Original_IncludeEmployeePayrollDetail)) AND ((@IsNull_IncludeJrnlHdr"& _ 
                "DirectDeposit = 1 AND [IncludeJrnlHdrDirectDeposit] IS NULL) OR ([IncludeJrnlHdrD"& _ 
                "irectDeposit] = @Original_IncludeJrnlHdrDirectDeposit)) AND ((@IsNull_IncludeLine"& _ 
                "ItemAttributes = 1 AND [IncludeLineItemAttributes] IS NULL) OR ([IncludeLineItemA"& _ 
                "ttributes] = @Original_IncludeLineItemAttributes)) AND ((@IsNull_IncludeLineItemC"& _ 
                "omponents = 1 AND [IncludeLineItemComponents] IS NULL) OR ([IncludeLineItemCompon"& _ 
                "ents] = @Original_IncludeLineItemComponents)) AND ((@IsNull_IncludeLineItemHistor"& _ 
                "y = 1 AND [IncludeLineItemHistory] IS NULL) OR ([IncludeLineItemHistory] = @Origi"& _ 
                "nal_IncludeLineItemHistory)) AND ((@IsNull_IncludeLineItemPriceLevels = 1 AND [In"& _ 
                "cludeLineItemPriceLevels] IS NULL) OR ([IncludeLineItemPriceLevels] = @Original_I"& _ 
                "ncludeLineItemPriceLevels)) AND ((@IsNull_IncludeVendorHistory = 1 AND [IncludeVe"& _ 
                "ndorHistory] IS NULL) OR ([IncludeVendorHistory] = @Original_IncludeVendorHistory"& _ 
                ")) AND ((@IsNull_IncludeAttachments = 1 AND [IncludeAttachments] IS NULL) OR ([In"& _ 
                "cludeAttachments] = @Original_IncludeAttachments)) AND ((@IsNull_IncludeBudgets ="& _ 
                " 1 AND [IncludeBudgets] IS NULL) OR ([IncludeBudgets] = @Original_IncludeBudgets)"& _ 
                ") AND ((@IsNull_StartingPeriod = 1 AND [StartingPeriod] IS NULL) OR ([StartingPer"& _ 
                "iod] = @Original_StartingPeriod)) AND ((@IsNull_JournalStartDate = 1 AND [Journal"& _ 
                "StartDate] IS NULL) OR ([JournalStartDate] = @Original_JournalStartDate)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeChartHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeChartPurgeData", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeCustomerHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeeERDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeePayInfo", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemAttributes", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemComponents", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeVendorHistory", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeAttachments", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncludeBudgets", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartingPeriod", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalStartDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeChartHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeChartHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeChartPurgeData", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeChartPurgeData", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeChartPurgeData", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeCustomerHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeCustomerHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeCustomerHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeDirectDepositData", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeDirectDepositData", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeEEDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeEEDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeeERDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeeERDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeeERDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeePayInfo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeePayInfo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeEmployeePayrollDetail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeEmployeePayrollDetail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeJrnlHdrDirectDeposit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeJrnlHdrDirectDeposit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemAttributes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemAttributes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemAttributes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemComponents", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemComponents", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemComponents", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeLineItemPriceLevels", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeLineItemPriceLevels", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeVendorHistory", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeVendorHistory", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeVendorHistory", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeAttachments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeAttachments", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeAttachments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncludeBudgets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncludeBudgets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncludeBudgets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartingPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartingPeriod", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JournalStartDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JournalStartDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JournalStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Index], IncludeChartHistory, IncludeChartPurgeData, IncludeCustomerHistor"& _ 
                "y, IncludeEmployeeDirectDepositData, IncludeEmployeeEEDetail, IncludeEmployeeERD"& _ 
                "etail, IncludeEmployeePayInfo, IncludeEmployeePayrollDetail, IncludeJrnlHdrDirect"& _ 
                "Deposit, IncludeLineItemAttributes, IncludeLineItemComponents, IncludeLineItemHis"& _ 
                "tory, IncludeLineItemPriceLevels, IncludeVendorHistory, IncludeAttachments, Inclu"& _ 
                "deBudgets, StartingPeriod, JournalStartDate FROM dbo.OptionalData"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillOptionalData(ByVal dataTable As MirroredDataDataSet.OptionalDataDataTable) As Integer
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
        Public Overloads Overridable Function GetOptionalData() As MirroredDataDataSet.OptionalDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MirroredDataDataSet.OptionalDataDataTable = New MirroredDataDataSet.OptionalDataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.OptionalDataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "OptionalData")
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
        Public Overloads Overridable Function Delete(ByVal Original_Index As Integer, ByVal Original_IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal Original_IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal Original_IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal Original_StartingPeriod As Global.System.Nullable(Of Byte), ByVal Original_JournalStartDate As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Index,Integer)
            If (Original_IncludeChartHistory.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IncludeChartHistory.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeChartPurgeData.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_IncludeChartPurgeData.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeCustomerHistory.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IncludeCustomerHistory.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeDirectDepositData.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_IncludeEmployeeDirectDepositData.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeEEDetail.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IncludeEmployeeEEDetail.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeERDetail.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_IncludeEmployeeERDetail.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeePayInfo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_IncludeEmployeePayInfo.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeePayrollDetail.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_IncludeEmployeePayrollDetail.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeJrnlHdrDirectDeposit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_IncludeJrnlHdrDirectDeposit.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemAttributes.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_IncludeLineItemAttributes.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemComponents.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_IncludeLineItemComponents.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemHistory.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IncludeLineItemHistory.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemPriceLevels.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_IncludeLineItemPriceLevels.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeVendorHistory.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_IncludeVendorHistory.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeAttachments.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_IncludeAttachments.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeBudgets.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_IncludeBudgets.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_StartingPeriod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_StartingPeriod.Value,Byte)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_JournalStartDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal Index As Integer, ByVal IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal StartingPeriod As Global.System.Nullable(Of Byte), ByVal JournalStartDate As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index,Integer)
            If (IncludeChartHistory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(IncludeChartHistory.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (IncludeChartPurgeData.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IncludeChartPurgeData.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IncludeCustomerHistory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IncludeCustomerHistory.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeDirectDepositData.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IncludeEmployeeDirectDepositData.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeEEDetail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IncludeEmployeeEEDetail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeERDetail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IncludeEmployeeERDetail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeePayInfo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IncludeEmployeePayInfo.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeePayrollDetail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IncludeEmployeePayrollDetail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IncludeJrnlHdrDirectDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IncludeJrnlHdrDirectDeposit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemAttributes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IncludeLineItemAttributes.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemComponents.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IncludeLineItemComponents.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemHistory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(IncludeLineItemHistory.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemPriceLevels.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IncludeLineItemPriceLevels.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (IncludeVendorHistory.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(IncludeVendorHistory.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IncludeAttachments.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IncludeAttachments.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (IncludeBudgets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(IncludeBudgets.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (StartingPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(StartingPeriod.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(JournalStartDate,Date)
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
        Public Overloads Overridable Function Update(ByVal Index As Integer, ByVal IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal StartingPeriod As Global.System.Nullable(Of Byte), ByVal JournalStartDate As Date, ByVal Original_Index As Integer, ByVal Original_IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal Original_IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal Original_IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal Original_StartingPeriod As Global.System.Nullable(Of Byte), ByVal Original_JournalStartDate As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index,Integer)
            If (IncludeChartHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IncludeChartHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (IncludeChartPurgeData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IncludeChartPurgeData.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IncludeCustomerHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IncludeCustomerHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeDirectDepositData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IncludeEmployeeDirectDepositData.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeEEDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IncludeEmployeeEEDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeeERDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IncludeEmployeeERDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeePayInfo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IncludeEmployeePayInfo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IncludeEmployeePayrollDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IncludeEmployeePayrollDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IncludeJrnlHdrDirectDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IncludeJrnlHdrDirectDeposit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IncludeLineItemAttributes.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IncludeLineItemComponents.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IncludeLineItemHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IncludeLineItemPriceLevels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IncludeLineItemPriceLevels.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (IncludeVendorHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(IncludeVendorHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IncludeAttachments.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IncludeAttachments.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (IncludeBudgets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(IncludeBudgets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (StartingPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(StartingPeriod.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(JournalStartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Index,Integer)
            If (Original_IncludeChartHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_IncludeChartHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeChartPurgeData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_IncludeChartPurgeData.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeCustomerHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_IncludeCustomerHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeDirectDepositData.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_IncludeEmployeeDirectDepositData.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeEEDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_IncludeEmployeeEEDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeeERDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_IncludeEmployeeERDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeePayInfo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_IncludeEmployeePayInfo.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeEmployeePayrollDetail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_IncludeEmployeePayrollDetail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeJrnlHdrDirectDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_IncludeJrnlHdrDirectDeposit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemAttributes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_IncludeLineItemAttributes.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemComponents.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_IncludeLineItemComponents.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_IncludeLineItemHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeLineItemPriceLevels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_IncludeLineItemPriceLevels.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeVendorHistory.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_IncludeVendorHistory.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeAttachments.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_IncludeAttachments.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_IncludeBudgets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_IncludeBudgets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_StartingPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_StartingPeriod.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_JournalStartDate,Date)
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
        Public Overloads Overridable Function Update(ByVal IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal StartingPeriod As Global.System.Nullable(Of Byte), ByVal JournalStartDate As Date, ByVal Original_Index As Integer, ByVal Original_IncludeChartHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeChartPurgeData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeCustomerHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeDirectDepositData As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeEEDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeeERDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayInfo As Global.System.Nullable(Of Boolean), ByVal Original_IncludeEmployeePayrollDetail As Global.System.Nullable(Of Boolean), ByVal Original_IncludeJrnlHdrDirectDeposit As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemAttributes As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemComponents As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeLineItemPriceLevels As Global.System.Nullable(Of Boolean), ByVal Original_IncludeVendorHistory As Global.System.Nullable(Of Boolean), ByVal Original_IncludeAttachments As Global.System.Nullable(Of Boolean), ByVal Original_IncludeBudgets As Global.System.Nullable(Of Boolean), ByVal Original_StartingPeriod As Global.System.Nullable(Of Byte), ByVal Original_JournalStartDate As Date) As Integer
            Return Me.Update(Original_Index, IncludeChartHistory, IncludeChartPurgeData, IncludeCustomerHistory, IncludeEmployeeDirectDepositData, IncludeEmployeeEEDetail, IncludeEmployeeERDetail, IncludeEmployeePayInfo, IncludeEmployeePayrollDetail, IncludeJrnlHdrDirectDeposit, IncludeLineItemAttributes, IncludeLineItemComponents, IncludeLineItemHistory, IncludeLineItemPriceLevels, IncludeVendorHistory, IncludeAttachments, IncludeBudgets, StartingPeriod, JournalStartDate, Original_Index, Original_IncludeChartHistory, Original_IncludeChartPurgeData, Original_IncludeCustomerHistory, Original_IncludeEmployeeDirectDepositData, Original_IncludeEmployeeEEDetail, Original_IncludeEmployeeERDetail, Original_IncludeEmployeePayInfo, Original_IncludeEmployeePayrollDetail, Original_IncludeJrnlHdrDirectDeposit, Original_IncludeLineItemAttributes, Original_IncludeLineItemComponents, Original_IncludeLineItemHistory, Original_IncludeLineItemPriceLevels, Original_IncludeVendorHistory, Original_IncludeAttachments, Original_IncludeBudgets, Original_StartingPeriod, Original_JournalStartDate)
        End Function
    End Class
    
End Namespace
