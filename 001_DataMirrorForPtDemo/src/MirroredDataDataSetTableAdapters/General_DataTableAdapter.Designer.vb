Namespace MirroredDataDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class General_DataTableAdapter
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
            tableMapping.SourceTable = "General_Data"
            tableMapping.DataSetTable = "General_Data"
            tableMapping.ColumnMappings.Add("Index", "Index")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("CurrentPeriod", "CurrentPeriod")
            tableMapping.ColumnMappings.Add("NumberOfPeriods", "NumberOfPeriods")
            tableMapping.ColumnMappings.Add("LastActRecAccntIndex", "LastActRecAccntIndex")
            tableMapping.ColumnMappings.Add("RoundingAccountIndex", "RoundingAccountIndex")
            tableMapping.ColumnMappings.Add("YearlyGLPrintedThisYear", "YearlyGLPrintedThisYear")
            tableMapping.ColumnMappings.Add("YearlyGLPrintedNextYear", "YearlyGLPrintedNextYear")
            tableMapping.ColumnMappings.Add("PriorPeriod", "PriorPeriod")
            tableMapping.ColumnMappings.Add("Calendaryear", "Calendaryear")
            tableMapping.ColumnMappings.Add("W2UnprintedThisYear", "W2UnprintedThisYear")
            tableMapping.ColumnMappings.Add("W2UnprintedNextYear", "W2UnprintedNextYear")
            tableMapping.ColumnMappings.Add("Ten99UnprintedThisYear", "Ten99UnprintedThisYear")
            tableMapping.ColumnMappings.Add("Ten99UnprintedNextYear", "Ten99UnprintedNextYear")
            tableMapping.ColumnMappings.Add("OldestUnpostedTrx", "OldestUnpostedTrx")
            tableMapping.ColumnMappings.Add("OldestQuote", "OldestQuote")
            tableMapping.ColumnMappings.Add("OldestPO", "OldestPO")
            tableMapping.ColumnMappings.Add("BankRecAccountIndex", "BankRecAccountIndex")
            tableMapping.ColumnMappings.Add("DateLastPurge", "DateLastPurge")
            tableMapping.ColumnMappings.Add("BBEquityAccountIndex", "BBEquityAccountIndex")
            tableMapping.ColumnMappings.Add("JrnlsPreserved", "JrnlsPreserved")
            tableMapping.ColumnMappings.Add("LastRecurNum", "LastRecurNum")
            tableMapping.ColumnMappings.Add("RunBatchCosting", "RunBatchCosting")
            tableMapping.ColumnMappings.Add("ContainsInvCostItems", "ContainsInvCostItems")
            tableMapping.ColumnMappings.Add("CashAccountIndex", "CashAccountIndex")
            tableMapping.ColumnMappings.Add("RegisterFilter", "RegisterFilter")
            tableMapping.ColumnMappings.Add("SortType", "SortType")
            tableMapping.ColumnMappings.Add("LastAcntCashAcntRegIndex", "LastAcntCashAcntRegIndex")
            tableMapping.ColumnMappings.Add("GUID", "GUID")
            tableMapping.ColumnMappings.Add("LastUpdateCounter", "LastUpdateCounter")
            tableMapping.ColumnMappings.Add("GLNeedsPrint1", "GLNeedsPrint1")
            tableMapping.ColumnMappings.Add("ArchDateLastPurge", "ArchDateLastPurge")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[General_Data] WHERE (([Index] = @Original_Index) AND ((@IsNull_"& _ 
                "Version = 1 AND [Version] IS NULL) OR ([Version] = @Original_Version)) AND ((@Is"& _ 
                "Null_CurrentPeriod = 1 AND [CurrentPeriod] IS NULL) OR ([CurrentPeriod] = @Origi"& _ 
                "nal_CurrentPeriod)) AND ((@IsNull_NumberOfPeriods = 1 AND [NumberOfPeriods] IS N"& _ 
                "ULL) OR ([NumberOfPeriods] = @Original_NumberOfPeriods)) AND ((@IsNull_LastActRe"& _ 
                "cAccntIndex = 1 AND [LastActRecAccntIndex] IS NULL) OR ([LastActRecAccntIndex] ="& _ 
                " @Original_LastActRecAccntIndex)) AND ((@IsNull_RoundingAccountIndex = 1 AND [Ro"& _ 
                "undingAccountIndex] IS NULL) OR ([RoundingAccountIndex] = @Original_RoundingAcco"& _ 
                "untIndex)) AND ((@IsNull_YearlyGLPrintedThisYear = 1 AND [YearlyGLPrintedThisYea"& _ 
                "r] IS NULL) OR ([YearlyGLPrintedThisYear] = @Original_YearlyGLPrintedThisYear)) "& _ 
                "AND ((@IsNull_YearlyGLPrintedNextYear = 1 AND [YearlyGLPrintedNextYear] IS NULL)"& _ 
                " OR ([YearlyGLPrintedNextYear] = @Original_YearlyGLPrintedNextYear)) AND ((@IsNu"& _ 
                "ll_PriorPeriod = 1 AND [PriorPeriod] IS NULL) OR ([PriorPeriod] = @Original_Prio"& _ 
                "rPeriod)) AND ((@IsNull_Calendaryear = 1 AND [Calendaryear] IS NULL) OR ([Calend"& _ 
                "aryear] = @Original_Calendaryear)) AND ((@IsNull_W2UnprintedThisYear = 1 AND [W2"& _ 
                "UnprintedThisYear] IS NULL) OR ([W2UnprintedThisYear] = @Original_W2UnprintedThi"& _ 
                "sYear)) AND ((@IsNull_W2UnprintedNextYear = 1 AND [W2UnprintedNextYear] IS NULL)"& _ 
                " OR ([W2UnprintedNextYear] = @Original_W2UnprintedNextYear)) AND ((@IsNull_Ten99"& _ 
                "UnprintedThisYear = 1 AND [Ten99UnprintedThisYear] IS NULL) OR ([Ten99Unprinted"& _ 
                "ThisYear] = @Original_Ten99UnprintedThisYear)) AND ((@IsNull_Ten99UnprintedNextY"& _ 
                "ear = 1 AND [Ten99UnprintedNextYear] IS NULL) OR ([Ten99UnprintedNextYear] = @Or"& _ 
                "iginal_Ten99UnprintedNextYear)) AND ((@IsNull_OldestUnpostedTrx = 1 AND [OldestU"& _ 
                "npostedTrx] IS NULL) OR ([OldestUnpostedTrx] = @Original_OldestUnpostedTrx)) AND"& _ 
                " ((@IsNull_OldestQuote = 1 AND [OldestQuote] IS NULL) OR ([OldestQuote] = @Origi"& _ 
                "nal_OldestQuote)) AND ((@IsNull_OldestPO = 1 AND [OldestPO] IS NULL) OR ([Oldest"& _ 
                "PO] = @Original_OldestPO)) AND ((@IsNull_BankRecAccountIndex = 1 AND [BankRecAcc"& _ 
                "ountIndex] IS NULL) OR ([BankRecAccountIndex] = @Original_BankRecAccountIndex)) "& _ 
                "AND ((@IsNull_DateLastPurge = 1 AND [DateLastPurge] IS NULL) OR ([DateLastPurge]"& _ 
                " = @Original_DateLastPurge)) AND ((@IsNull_BBEquityAccountIndex = 1 AND [BBEquit"& _ 
                "yAccountIndex] IS NULL) OR ([BBEquityAccountIndex] = @Original_BBEquityAccountIn"& _ 
                "dex)) AND ((@IsNull_JrnlsPreserved = 1 AND [JrnlsPreserved] IS NULL) OR ([JrnlsP"& _ 
                "reserved] = @Original_JrnlsPreserved)) AND ((@IsNull_LastRecurNum = 1 AND [LastR"& _ 
                "ecurNum] IS NULL) OR ([LastRecurNum] = @Original_LastRecurNum)) AND ((@IsNull_Ru"& _ 
                "nBatchCosting = 1 AND [RunBatchCosting] IS NULL) OR ([RunBatchCosting] = @Origin"& _ 
                "al_RunBatchCosting)) AND ((@IsNull_ContainsInvCostItems = 1 AND [ContainsInvCost"& _ 
                "Items] IS NULL) OR ([ContainsInvCostItems] = @Original_ContainsInvCostItems)) AN"& _ 
                "D ((@IsNull_CashAccountIndex = 1 AND [CashAccountIndex] IS NULL) OR ([CashAccoun"& _ 
                "tIndex] = @Original_CashAccountIndex)) AND ((@IsNull_RegisterFilter = 1 AND [Regi"& _ 
                "sterFilter] IS NULL) OR ([RegisterFilter] = @Original_RegisterFilter)) AND ((@Is"& _ 
                "Null_SortType = 1 AND [SortType] IS NULL) OR ([SortType] = @Original_SortType)) "& _ 
                "AND ((@IsNull_LastAcntCashAcntRegIndex = 1 AND [LastAcntCashAcntRegIndex] IS NULL"& _ 
                ") OR ([LastAcntCashAcntRegIndex] = @Original_LastAcntCashAcntRegIndex)) AND ((@I"& _ 
                "sNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] = @Original_GUID)) AND ((@IsNull_L"& _ 
                "astUpdateCounter = 1 AND [LastUpdateCounter] IS NULL) OR ([LastUpdateCounter] = @"& _ 
                "Original_LastUpdateCounter)) AND ((@IsNull_GLNeedsPrint1 = 1 AND [GLNeedsPrint1]"& _ 
                " IS NULL) OR ([GLNeedsPrint1] = @Original_GLNeedsPrint1)) AND ((@IsNull_ArchDate"& _ 
                "LastPurge = 1 AND [ArchDateLastPurge] IS NULL) OR ([ArchDateLastPurge] = @Origin"& _ 
                "al_ArchDateLastPurge)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Version", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CurrentPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NumberOfPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumberOfPeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PriorPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriorPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Calendaryear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Calendaryear", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_W2UnprintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_W2UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_W2UnprintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_W2UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestUnpostedTrx", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestUnpostedTrx", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestQuote", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestQuote", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestPO", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateLastPurge", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JrnlsPreserved", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JrnlsPreserved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RunBatchCosting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RunBatchCosting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContainsInvCostItems", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContainsInvCostItems", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisterFilter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterFilter", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SortType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SortType", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GLNeedsPrint1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GLNeedsPrint1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ArchDateLastPurge", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArchDateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[General_Data] ([Index], [Version], [CurrentPeriod], [NumberOfP"& _ 
                "eriods], [LastActRecAccntIndex], [RoundingAccountIndex], [YearlyGLPrintedThisYea"& _ 
                "r], [YearlyGLPrintedNextYear], [PriorPeriod], [Calendaryear], [W2UnprintedThisYe"& _ 
                "ar], [W2UnprintedNextYear], [Ten99UnprintedThisYear], [Ten99UnprintedNextYear], "& _ 
                "[OldestUnpostedTrx], [OldestQuote], [OldestPO], [BankRecAccountIndex], [DateLast"& _ 
                "Purge], [BBEquityAccountIndex], [JrnlsPreserved], [LastRecurNum], [RunBatchCosti"& _ 
                "ng], [ContainsInvCostItems], [CashAccountIndex], [RegisterFilter], [SortType], [L"& _ 
                "astAcntCashAcntRegIndex], [GUID], [LastUpdateCounter], [GLNeedsPrint1], [ArchDate"& _ 
                "LastPurge]) VALUES (@Index, @Version, @CurrentPeriod, @NumberOfPeriods, @LastAct"& _ 
                "RecAccntIndex, @RoundingAccountIndex, @YearlyGLPrintedThisYear, @YearlyGLPrinted"& _ 
                "NextYear, @PriorPeriod, @Calendaryear, @W2UnprintedThisYear, @W2UnprintedNextYea"& _ 
                "r, @Ten99UnprintedThisYear, @Ten99UnprintedNextYear, @OldestUnpostedTrx, @OldestQ"& _ 
                "uote, @OldestPO, @BankRecAccountIndex, @DateLastPurge, @BBEquityAccountIndex, @J"& _ 
                "rnlsPreserved, @LastRecurNum, @RunBatchCosting, @ContainsInvCostItems, @CashAccou"& _ 
                "ntIndex, @RegisterFilter, @SortType, @LastAcntCashAcntRegIndex, @GUID, @LastUpda"& _ 
                "teCounter, @GLNeedsPrint1, @ArchDateLastPurge)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrentPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumberOfPeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Calendaryear", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@W2UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@W2UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestUnpostedTrx", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestQuote", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestPO", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JrnlsPreserved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RunBatchCosting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContainsInvCostItems", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterFilter", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SortType", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLNeedsPrint1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArchDateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[General_Data] SET [Index] = @Index, [Version] = @Version, [CurrentP"& _ 
                "eriod] = @CurrentPeriod, [NumberOfPeriods] = @NumberOfPeriods, [LastActRecAccntI"& _ 
                "ndex] = @LastActRecAccntIndex, [RoundingAccountIndex] = @RoundingAccountIndex, ["& _ 
                "YearlyGLPrintedThisYear] = @YearlyGLPrintedThisYear, [YearlyGLPrintedNextYear] = "& _ 
                "@YearlyGLPrintedNextYear, [PriorPeriod] = @PriorPeriod, [Calendaryear] = @Calend"& _ 
                "aryear, [W2UnprintedThisYear] = @W2UnprintedThisYear, [W2UnprintedNextYear] = @W2"& _ 
                "UnprintedNextYear, [Ten99UnprintedThisYear] = @Ten99UnprintedThisYear, [Ten99Unp"& _ 
                "rintedNextYear] = @Ten99UnprintedNextYear, [OldestUnpostedTrx] = @OldestUnposted"& _ 
                "Trx, [OldestQuote] = @OldestQuote, [OldestPO] = @OldestPO, [BankRecAccountIndex]"& _ 
                " = @BankRecAccountIndex, [DateLastPurge] = @DateLastPurge, [BBEquityAccountIndex"& _ 
                "] = @BBEquityAccountIndex, [JrnlsPreserved] = @JrnlsPreserved, [LastRecurNum] = "& _ 
                "@LastRecurNum, [RunBatchCosting] = @RunBatchCosting, [ContainsInvCostItems] = @C"& _ 
                "ontainsInvCostItems, [CashAccountIndex] = @CashAccountIndex, [RegisterFilter] = "& _ 
                "@RegisterFilter, [SortType] = @SortType, [LastAcntCashAcntRegIndex] = @LastAcntC"& _ 
                "ashAcntRegIndex, [GUID] = @GUID, [LastUpdateCounter] = @LastUpdateCounter, [GLNe"& _ 
                "edsPrint1] = @GLNeedsPrint1, [ArchDateLastPurge] = @ArchDateLastPurge WHERE (([I"& _ 
                "ndex] = @Original_Index) AND ((@IsNull_Version = 1 AND [Version] IS NULL) OR ([V"& _ 
                "ersion] = @Original_Version)) AND ((@IsNull_CurrentPeriod = 1 AND [CurrentPeriod"& _ 
                "] IS NULL) OR ([CurrentPeriod] = @Original_CurrentPeriod)) AND ((@IsNull_NumberO"& _ 
                "fPeriods = 1 AND [NumberOfPeriods] IS NULL) OR ([NumberOfPeriods] = @Original_Nu"& _ 
                "mberOfPeriods)) AND ((@IsNull_LastActRecAccntIndex = 1 AND [LastActRecAccntIndex"& _ 
                "] IS NULL) OR ([LastActRecAccntIndex] = @Original_LastActRecAccntIndex)) AND ((@"& _ 
                "IsNull_RoundingAccountIndex = 1 AND [RoundingAccountIndex] IS NULL) OR ([Roundin"& _ 
                "gAccountIndex] = @Original_RoundingAccountIndex)) AND ((@IsNull_YearlyGLPrintedT"& _ 
                "hisYear = 1 AND [YearlyGLPrintedThisYear] IS NULL) OR ([YearlyGLPrintedThisYear]"& _ 
                " = @Original_YearlyGLPrintedThisYear)) AND ((@IsNull_YearlyGLPrintedNextYear = 1"& _ 
                " AND [YearlyGLPrintedNextYear] IS NULL) OR ([YearlyGLPrintedNextYear] = @Origina"& _ 
                "l_YearlyGLPrintedNextYear)) AND ((@IsNull_PriorPeriod = 1 AND [PriorPeriod] IS N"& _ 
                "ULL) OR ([PriorPeriod] = @Original_PriorPeriod)) AND ((@IsNull_Calendaryear = 1 "& _ 
                "AND [Calendaryear] IS NULL) OR ([Calendaryear] = @Original_Calendaryear)) AND (("& _ 
                "@IsNull_W2UnprintedThisYear = 1 AND [W2UnprintedThisYear] IS NULL) OR ([W2Unprin"& _ 
                "tedThisYear] = @Original_W2UnprintedThisYear)) AND ((@IsNull_W2UnprintedNextYear"& _ 
                " = 1 AND [W2UnprintedNextYear] IS NULL) OR ([W2UnprintedNextYear] = @Original_W2"& _ 
                "UnprintedNextYear)) AND ((@IsNull_Ten99UnprintedThisYear = 1 AND [Ten99Unprinted"& _ 
                "ThisYear] IS NULL) OR ([Ten99UnprintedThisYear] = @Original_Ten99UnprintedThisYe"& _ 
                "ar)) AND ((@IsNull_Ten99UnprintedNextYear = 1 AND [Ten99UnprintedNextYear] IS NU"& _ 
                "LL) OR ([Ten99UnprintedNextYear] = @Original_Ten99UnprintedNextYear)) AND ((@IsN"& _ 
                "ull_OldestUnpostedTrx = 1 AND [OldestUnpostedTrx] IS NULL) OR ([OldestUnpostedTr"& _ 
                "x] = @Original_OldestUnpostedTrx)) AND ((@IsNull_OldestQuote = 1 AND [OldestQuot"& _ 
                "e] IS NULL) OR ([OldestQuote] = @Original_OldestQuote)) AND ((@IsNull_OldestPO ="& _ 
                " 1 AND [OldestPO] IS NULL) OR ([OldestPO] = @Original_OldestPO)) AND ((@IsNull_Ba"& _ 
                "nkRecAccountIndex = 1 AND [BankRecAccountIndex] IS NULL) OR ([BankRecAccountIndex"& _ 
                "] = @Original_BankRecAccountIndex)) AND ((@IsNull_DateLastPurge = 1 AND [DateLas"& _ 
                "tPurge] IS NULL) OR ([DateLastPurge] = @Original_DateLastPurge)) AND ((@IsNull_B"& _ 
                "BEquityAccountIndex = 1 AND [BBEquityAccountIndex] IS NULL) OR ([BBEquityAccountI"& _ 
                "ndex] = @Original_BBEquityAccountIndex)) AND ((@IsNull_JrnlsPreserved = 1 AND [J"& _ 
                "rnlsPreserved] IS NULL) OR ([JrnlsPreserved] = @Original_JrnlsPreserved)) AND (("& _ 
                "@IsNull_LastRecurNum = 1 AND [LastRecurNum] IS NULL) OR ([LastRecurNum] = @Origi"& _ 
                "nal_LastRecurNum)) AND ((@IsNull_RunBatchCosting = 1 AND [RunBatchCosting] IS NU"& _ 
                "LL) OR ([RunBatchCosting] = @Original_RunBatchCosting)) AND ((@IsNull_ContainsIn"& _ 
                "vCostItems = 1 AND [ContainsInvCostItems] IS NULL) OR ([ContainsInvCostItems] = "& _ 
                "@Original_ContainsInvCostItems)) AND ((@IsNull_CashAccountIndex = 1 AND [CashAcc"& _ 
                "ountIndex] IS NULL) OR ([CashAccountIndex] = @Original_CashAccountIndex)) AND (("& _ 
                "@IsNull_RegisterFilter = 1 AND [RegisterFilter] IS NULL) OR ([RegisterFilter] = "& _ 
                "@Original_RegisterFilter)) AND ((@IsNull_SortType = 1 AND [SortType] IS NULL) OR "& _ 
                "([SortType] = @Original_SortType)) AND ((@IsNull_LastAcntCashAcntRegIndex = 1 AND"& _ 
                " [LastAcntCashAcntRegIndex] IS NULL) OR ([LastAcntCashAcntRegIndex] = @Original_L"& _ 
                "astAcntCashAcntRegIndex)) AND ((@IsNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] "& _ 
                "= @Original_GUID)) AND ((@IsNull_LastUpdateCounter = 1 AND [LastUpdateCounter] I"& _ 
                "S NULL) OR ([LastUpdateCounter] = @Original_LastUpdateCounter)) AND ((@IsNull_GL"& _ 
                "NeedsPrint1 = 1 AND [GLNeedsPrint1] IS NULL) OR ([GLNeedsPrint1] = @Original_GLN"& _ 
                "eedsPrint1)) AND ((@IsNull_ArchDateLastPurge = 1 AND [ArchDateLastPurge] IS NULL"& _ 
                ") OR ([ArchDateLastPurge] = @Original_ArchDateLastPurge)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrentPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumberOfPeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Calendaryear", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@W2UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@W2UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestUnpostedTrx", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestQuote", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OldestPO", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JrnlsPreserved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RunBatchCosting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContainsInvCostItems", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegisterFilter", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SortType", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLNeedsPrint1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArchDateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Version", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CurrentPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CurrentPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrentPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NumberOfPeriods", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumberOfPeriods", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumberOfPeriods", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastActRecAccntIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastActRecAccntIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RoundingAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RoundingAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_YearlyGLPrintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_YearlyGLPrintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YearlyGLPrintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PriorPeriod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriorPeriod", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorPeriod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Calendaryear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Calendaryear", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Calendaryear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_W2UnprintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_W2UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_W2UnprintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_W2UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "W2UnprintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ten99UnprintedThisYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedThisYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ten99UnprintedNextYear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ten99UnprintedNextYear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestUnpostedTrx", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestUnpostedTrx", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestUnpostedTrx", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestQuote", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestQuote", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestQuote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OldestPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OldestPO", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OldestPO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankRecAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankRecAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateLastPurge", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateLastPurge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BBEquityAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BBEquityAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JrnlsPreserved", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JrnlsPreserved", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JrnlsPreserved", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastRecurNum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastRecurNum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RunBatchCosting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RunBatchCosting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RunBatchCosting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContainsInvCostItems", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContainsInvCostItems", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainsInvCostItems", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisterFilter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterFilter", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterFilter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SortType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SortType", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SortType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastAcntCashAcntRegIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAcntCashAcntRegIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GLNeedsPrint1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GLNeedsPrint1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLNeedsPrint1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ArchDateLastPurge", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArchDateLastPurge", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArchDateLastPurge", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Index], [Version], [CurrentPeriod], [NumberOfPeriods], [LastActRecAccntIn"& _ 
                "dex], [RoundingAccountIndex], [YearlyGLPrintedThisYear], [YearlyGLPrintedNextYea"& _ 
                "r], [PriorPeriod], [Calendaryear], [W2UnprintedThisYear], [W2UnprintedNextYear],"& _ 
                " [Ten99UnprintedThisYear], [Ten99UnprintedNextYear], [OldestUnpostedTrx], [Oldes"& _ 
                "tQuote], [OldestPO], [BankRecAccountIndex], [DateLastPurge], [BBEquityAccountInd"& _ 
                "ex], [JrnlsPreserved], [LastRecurNum], [RunBatchCosting], [ContainsInvCostItems]"& _ 
                ", [CashAccountIndex], [RegisterFilter], [SortType], [LastAcntCashAcntRegIndex], "& _ 
                "[GUID], [LastUpdateCounter], [GLNeedsPrint1], [ArchDateLastPurge] FROM [dbo].[Ge"& _ 
                "neral_Data]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE [dbo].[General_Data]
"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT dbo.Number_Of_Periods()"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillGeneralData(ByVal dataTable As MirroredDataDataSet.General_DataDataTable) As Integer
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
        Public Overloads Overridable Function GetGeneralData() As MirroredDataDataSet.General_DataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MirroredDataDataSet.General_DataDataTable = New MirroredDataDataSet.General_DataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.General_DataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "General_Data")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Index As Short,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal Original_BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal Original_BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal Original_SortType As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GLNeedsPrint1 As String,  _
                    ByVal Original_ArchDateLastPurge As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Index,Short)
            If (Original_Version Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Version,String)
            End If
            If (Original_CurrentPeriod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CurrentPeriod.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_NumberOfPeriods.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_NumberOfPeriods.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_LastActRecAccntIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_LastActRecAccntIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_RoundingAccountIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_RoundingAccountIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_YearlyGLPrintedThisYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_YearlyGLPrintedThisYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_YearlyGLPrintedNextYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_YearlyGLPrintedNextYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_PriorPeriod.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_PriorPeriod.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Calendaryear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Calendaryear.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_W2UnprintedThisYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_W2UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_W2UnprintedNextYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_W2UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_Ten99UnprintedThisYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Ten99UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Ten99UnprintedNextYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Ten99UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestUnpostedTrx.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_OldestUnpostedTrx.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestQuote.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_OldestQuote.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestPO.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_OldestPO.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_BankRecAccountIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_BankRecAccountIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_DateLastPurge.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_DateLastPurge.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_BBEquityAccountIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_BBEquityAccountIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_JrnlsPreserved.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_JrnlsPreserved.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_LastRecurNum.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_LastRecurNum.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_RunBatchCosting.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_RunBatchCosting.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_ContainsInvCostItems.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_ContainsInvCostItems.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_CashAccountIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_RegisterFilter.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_RegisterFilter.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_SortType.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_SortType.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_LastAcntCashAcntRegIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_LastAcntCashAcntRegIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_GUID,String)
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_GLNeedsPrint1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_GLNeedsPrint1,String)
            End If
            If (Original_ArchDateLastPurge.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_ArchDateLastPurge.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert( _
                    ByVal Index As Short,  _
                    ByVal Version As String,  _
                    ByVal CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal SortType As Global.System.Nullable(Of Short),  _
                    ByVal LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GUID As String,  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal GLNeedsPrint1 As String,  _
                    ByVal ArchDateLastPurge As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index,Short)
            If (Version Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Version,String)
            End If
            If (CurrentPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CurrentPeriod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NumberOfPeriods.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(NumberOfPeriods.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LastActRecAccntIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LastActRecAccntIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RoundingAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RoundingAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (YearlyGLPrintedThisYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(YearlyGLPrintedThisYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (YearlyGLPrintedNextYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(YearlyGLPrintedNextYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PriorPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PriorPeriod.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Calendaryear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Calendaryear.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (W2UnprintedThisYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(W2UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (W2UnprintedNextYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(W2UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Ten99UnprintedThisYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Ten99UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Ten99UnprintedNextYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Ten99UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OldestUnpostedTrx.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(OldestUnpostedTrx.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OldestQuote.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(OldestQuote.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OldestPO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(OldestPO.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BankRecAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BankRecAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DateLastPurge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DateLastPurge.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BBEquityAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BBEquityAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (JrnlsPreserved.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(JrnlsPreserved.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LastRecurNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LastRecurNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (RunBatchCosting.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(RunBatchCosting.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ContainsInvCostItems.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ContainsInvCostItems.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RegisterFilter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(RegisterFilter.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SortType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SortType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LastAcntCashAcntRegIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LastAcntCashAcntRegIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(GUID,String)
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (GLNeedsPrint1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(GLNeedsPrint1,String)
            End If
            If (ArchDateLastPurge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ArchDateLastPurge.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update( _
                    ByVal Index As Short,  _
                    ByVal Version As String,  _
                    ByVal CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal SortType As Global.System.Nullable(Of Short),  _
                    ByVal LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GUID As String,  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal GLNeedsPrint1 As String,  _
                    ByVal ArchDateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal Original_Index As Short,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal Original_BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal Original_BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal Original_SortType As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GLNeedsPrint1 As String,  _
                    ByVal Original_ArchDateLastPurge As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index,Short)
            If (Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Version,String)
            End If
            If (CurrentPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CurrentPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (NumberOfPeriods.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(NumberOfPeriods.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LastActRecAccntIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LastActRecAccntIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (RoundingAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RoundingAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (YearlyGLPrintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(YearlyGLPrintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (YearlyGLPrintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(YearlyGLPrintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PriorPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PriorPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Calendaryear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Calendaryear.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (W2UnprintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(W2UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (W2UnprintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(W2UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Ten99UnprintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Ten99UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Ten99UnprintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Ten99UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OldestUnpostedTrx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OldestUnpostedTrx.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OldestQuote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OldestQuote.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OldestPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(OldestPO.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BankRecAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BankRecAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DateLastPurge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DateLastPurge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BBEquityAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(BBEquityAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (JrnlsPreserved.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(JrnlsPreserved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LastRecurNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LastRecurNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (RunBatchCosting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(RunBatchCosting.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ContainsInvCostItems.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ContainsInvCostItems.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (RegisterFilter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RegisterFilter.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SortType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SortType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LastAcntCashAcntRegIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(LastAcntCashAcntRegIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(GUID,String)
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (GLNeedsPrint1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(GLNeedsPrint1,String)
            End If
            If (ArchDateLastPurge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ArchDateLastPurge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Index,Short)
            If (Original_Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Version,String)
            End If
            If (Original_CurrentPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CurrentPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_NumberOfPeriods.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_NumberOfPeriods.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_LastActRecAccntIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_LastActRecAccntIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_RoundingAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_RoundingAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_YearlyGLPrintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_YearlyGLPrintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_YearlyGLPrintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_YearlyGLPrintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_PriorPeriod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_PriorPeriod.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_Calendaryear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Calendaryear.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_W2UnprintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_W2UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_W2UnprintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_W2UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_Ten99UnprintedThisYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Ten99UnprintedThisYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_Ten99UnprintedNextYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Ten99UnprintedNextYear.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestUnpostedTrx.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_OldestUnpostedTrx.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestQuote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_OldestQuote.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_OldestPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_OldestPO.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_BankRecAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_BankRecAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_DateLastPurge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_DateLastPurge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_BBEquityAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_BBEquityAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_JrnlsPreserved.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_JrnlsPreserved.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_LastRecurNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_LastRecurNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_RunBatchCosting.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_RunBatchCosting.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_ContainsInvCostItems.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_ContainsInvCostItems.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_CashAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_CashAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_RegisterFilter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RegisterFilter.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_SortType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_SortType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_LastAcntCashAcntRegIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_LastAcntCashAcntRegIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_GUID,String)
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_GLNeedsPrint1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_GLNeedsPrint1,String)
            End If
            If (Original_ArchDateLastPurge.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ArchDateLastPurge.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update( _
                    ByVal Version As String,  _
                    ByVal CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal SortType As Global.System.Nullable(Of Short),  _
                    ByVal LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal GUID As String,  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal GLNeedsPrint1 As String,  _
                    ByVal ArchDateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal Original_Index As Short,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_CurrentPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_NumberOfPeriods As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastActRecAccntIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RoundingAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_YearlyGLPrintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_YearlyGLPrintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PriorPeriod As Global.System.Nullable(Of Short),  _
                    ByVal Original_Calendaryear As Global.System.Nullable(Of Short),  _
                    ByVal Original_W2UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_W2UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedThisYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Ten99UnprintedNextYear As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_OldestUnpostedTrx As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestQuote As Global.System.Nullable(Of Date),  _
                    ByVal Original_OldestPO As Global.System.Nullable(Of Date),  _
                    ByVal Original_BankRecAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DateLastPurge As Global.System.Nullable(Of Date),  _
                    ByVal Original_BBEquityAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_JrnlsPreserved As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_LastRecurNum As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RunBatchCosting As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ContainsInvCostItems As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RegisterFilter As Global.System.Nullable(Of Short),  _
                    ByVal Original_SortType As Global.System.Nullable(Of Short),  _
                    ByVal Original_LastAcntCashAcntRegIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_GLNeedsPrint1 As String,  _
                    ByVal Original_ArchDateLastPurge As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_Index, Version, CurrentPeriod, NumberOfPeriods, LastActRecAccntIndex, RoundingAccountIndex, YearlyGLPrintedThisYear, YearlyGLPrintedNextYear, PriorPeriod, Calendaryear, W2UnprintedThisYear, W2UnprintedNextYear, Ten99UnprintedThisYear, Ten99UnprintedNextYear, OldestUnpostedTrx, OldestQuote, OldestPO, BankRecAccountIndex, DateLastPurge, BBEquityAccountIndex, JrnlsPreserved, LastRecurNum, RunBatchCosting, ContainsInvCostItems, CashAccountIndex, RegisterFilter, SortType, LastAcntCashAcntRegIndex, GUID, LastUpdateCounter, GLNeedsPrint1, ArchDateLastPurge, Original_Index, Original_Version, Original_CurrentPeriod, Original_NumberOfPeriods, Original_LastActRecAccntIndex, Original_RoundingAccountIndex, Original_YearlyGLPrintedThisYear, Original_YearlyGLPrintedNextYear, Original_PriorPeriod, Original_Calendaryear, Original_W2UnprintedThisYear, Original_W2UnprintedNextYear, Original_Ten99UnprintedThisYear, Original_Ten99UnprintedNextYear, Original_OldestUnpostedTrx, Original_OldestQuote, Original_OldestPO, Original_BankRecAccountIndex, Original_DateLastPurge, Original_BBEquityAccountIndex, Original_JrnlsPreserved, Original_LastRecurNum, Original_RunBatchCosting, Original_ContainsInvCostItems, Original_CashAccountIndex, Original_RegisterFilter, Original_SortType, Original_LastAcntCashAcntRegIndex, Original_GUID, Original_LastUpdateCounter, Original_GLNeedsPrint1, Original_ArchDateLastPurge)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearGeneralData() As Integer
            Dim returnValue As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetNumberOfPeriods() As Object
            Dim returnValue As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
