Namespace MirroredDataDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD" & _
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class Default_Vendor_DataTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Vendor"
            tableMapping.DataSetTable = "Default_Vendor_Data"
            tableMapping.ColumnMappings.Add("Index", "Index")
            tableMapping.ColumnMappings.Add("AgeByDueDate", "AgeByDueDate")
            tableMapping.ColumnMappings.Add("AgingDays1", "AgingDays1")
            tableMapping.ColumnMappings.Add("AgingDays2", "AgingDays2")
            tableMapping.ColumnMappings.Add("AgingDays3", "AgingDays3")
            tableMapping.ColumnMappings.Add("AgingDays4", "AgingDays4")
            tableMapping.ColumnMappings.Add("AgingHeading1", "AgingHeading1")
            tableMapping.ColumnMappings.Add("AgingHeading2", "AgingHeading2")
            tableMapping.ColumnMappings.Add("AgingHeading3", "AgingHeading3")
            tableMapping.ColumnMappings.Add("AgingHeading4", "AgingHeading4")
            tableMapping.ColumnMappings.Add("APAccountIndex", "APAccountIndex")
            tableMapping.ColumnMappings.Add("CashAccountIndex", "CashAccountIndex")
            tableMapping.ColumnMappings.Add("COD", "COD")
            tableMapping.ColumnMappings.Add("CreditLimit", "CreditLimit")
            tableMapping.ColumnMappings.Add("DiscountDays", "DiscountDays")
            tableMapping.ColumnMappings.Add("DiscountGLAccountIndex", "DiscountGLAccountIndex")
            tableMapping.ColumnMappings.Add("DiscountPercent", "DiscountPercent")
            tableMapping.ColumnMappings.Add("DueAtEndOfMonth", "DueAtEndOfMonth")
            tableMapping.ColumnMappings.Add("DueOnDayOfNextMonth", "DueOnDayOfNextMonth")
            tableMapping.ColumnMappings.Add("GUID", "GUID")
            tableMapping.ColumnMappings.Add("LastPONumber", "LastPONumber")
            tableMapping.ColumnMappings.Add("LastUpdateCounter", "LastUpdateCounter")
            tableMapping.ColumnMappings.Add("NetDueDays", "NetDueDays")
            tableMapping.ColumnMappings.Add("NLabels", "NLabels")
            tableMapping.ColumnMappings.Add("Prepaid", "Prepaid")
            tableMapping.ColumnMappings.Add("PurchaseAccountIndex", "PurchaseAccountIndex")
            tableMapping.ColumnMappings.Add("TermsChargeInterest", "TermsChargeInterest")
            tableMapping.ColumnMappings.Add("WriteCheckCashAccountIndex", "WriteCheckCashAccountIndex")
            tableMapping.ColumnMappings.Add("NextCheck", "NextCheck")
            tableMapping.ColumnMappings.Add("NextTicket", "NextTicket")
            tableMapping.ColumnMappings.Add("NextEmailPO", "NextEmailPO")
            tableMapping.ColumnMappings.Add("CustomFieldLabel1", "CustomFieldLabel1")
            tableMapping.ColumnMappings.Add("CustomFieldLabel2", "CustomFieldLabel2")
            tableMapping.ColumnMappings.Add("CustomFieldLabel3", "CustomFieldLabel3")
            tableMapping.ColumnMappings.Add("CustomFieldLabel4", "CustomFieldLabel4")
            tableMapping.ColumnMappings.Add("CustomFieldLabel5", "CustomFieldLabel5")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled1", "CustomFieldEnabled1")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled2", "CustomFieldEnabled2")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled3", "CustomFieldEnabled3")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled4", "CustomFieldEnabled4")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled5", "CustomFieldEnabled5")
            tableMapping.ColumnMappings.Add("RecentMethod", "RecentMethod")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Vendor] WHERE (([Index] = @Original_Index) AND ((@IsNull_AgeByDueDat"& _
                "e = 1 AND [AgeByDueDate] IS NULL) OR ([AgeByDueDate] = @Original_AgeByDueDate)) "& _
                "AND ((@IsNull_AgingDays1 = 1 AND [AgingDays1] IS NULL) OR ([AgingDays1] = @Origi"& _
                "nal_AgingDays1)) AND ((@IsNull_AgingDays2 = 1 AND [AgingDays2] IS NULL) OR ([Agi"& _
                "ngDays2] = @Original_AgingDays2)) AND ((@IsNull_AgingDays3 = 1 AND [AgingDays3] "& _
                "IS NULL) OR ([AgingDays3] = @Original_AgingDays3)) AND ((@IsNull_AgingDays4 = 1 "& _
                "AND [AgingDays4] IS NULL) OR ([AgingDays4] = @Original_AgingDays4)) AND ((@IsNul"& _
                "l_AgingHeading1 = 1 AND [AgingHeading1] IS NULL) OR ([AgingHeading1] = @Original"& _
                "_AgingHeading1)) AND ((@IsNull_AgingHeading2 = 1 AND [AgingHeading2] IS NULL) OR"& _
                " ([AgingHeading2] = @Original_AgingHeading2)) AND ((@IsNull_AgingHeading3 = 1 AN"& _
                "D [AgingHeading3] IS NULL) OR ([AgingHeading3] = @Original_AgingHeading3)) AND ("& _
                "(@IsNull_AgingHeading4 = 1 AND [AgingHeading4] IS NULL) OR ([AgingHeading4] = @O"& _
                "riginal_AgingHeading4)) AND ((@IsNull_APAccountIndex = 1 AND [APAccountIndex] IS"& _
                " NULL) OR ([APAccountIndex] = @Original_APAccountIndex)) AND ((@IsNull_CashAccou"& _
                "ntIndex = 1 AND [CashAccountIndex] IS NULL) OR ([CashAccountIndex] = @Original_C"& _
                "ashAccountIndex)) AND ((@IsNull_COD = 1 AND [COD] IS NULL) OR ([COD] = @Original"& _
                "_COD)) AND ((@IsNull_CreditLimit = 1 AND [CreditLimit] IS NULL) OR ([CreditLimit"& _
                "] = @Original_CreditLimit)) AND ((@IsNull_CustomFieldLabel1 = 1 AND [CustomField"& _
                "Label1] IS NULL) OR ([CustomFieldLabel1] = @Original_CustomFieldLabel1)) AND ((@"& _
                "IsNull_CustomFieldLabel2 = 1 AND [CustomFieldLabel2] IS NULL) OR ([CustomFieldLa"& _
                "bel2] = @Original_CustomFieldLabel2)) AND ((@IsNull_CustomFieldLabel3 = 1 AND [C"& _
                "ustomFieldLabel3] IS NULL) OR ([CustomFieldLabel3] = @Original_CustomFieldLabel3"& _
                ")) AND ((@IsNull_CustomFieldLabel4 = 1 AND [CustomFieldLabel4] IS NULL) OR ([Cus"& _
                "tomFieldLabel4] = @Original_CustomFieldLabel4)) AND ((@IsNull_CustomFieldLabel5 "& _
                "= 1 AND [CustomFieldLabel5] IS NULL) OR ([CustomFieldLabel5] = @Original_CustomF"& _
                "ieldLabel5)) AND ((@IsNull_CustomFieldEnabled1 = 1 AND [CustomFieldEnabled1] IS "& _
                "NULL) OR ([CustomFieldEnabled1] = @Original_CustomFieldEnabled1)) AND ((@IsNull_"& _
                "CustomFieldEnabled2 = 1 AND [CustomFieldEnabled2] IS NULL) OR ([CustomFieldEnabl"& _
                "ed2] = @Original_CustomFieldEnabled2)) AND ((@IsNull_CustomFieldEnabled3 = 1 AND"& _
                " [CustomFieldEnabled3] IS NULL) OR ([CustomFieldEnabled3] = @Original_CustomFiel"& _
                "dEnabled3)) AND ((@IsNull_CustomFieldEnabled4 = 1 AND [CustomFieldEnabled4] IS N"& _
                "ULL) OR ([CustomFieldEnabled4] = @Original_CustomFieldEnabled4)) AND ((@IsNull_C"& _
                "ustomFieldEnabled5 = 1 AND [CustomFieldEnabled5] IS NULL) OR ([CustomFieldEnable"& _
                "d5] = @Original_CustomFieldEnabled5)) AND ((@IsNull_DiscountDays = 1 AND [Discou"& _
                "ntDays] IS NULL) OR ([DiscountDays] = @Original_DiscountDays)) AND ((@IsNull_Dis"& _
                "countGLAccountIndex = 1 AND [DiscountGLAccountIndex] IS NULL) OR ([DiscountGLAcc"& _
                "ountIndex] = @Original_DiscountGLAccountIndex)) AND ((@IsNull_DiscountPercent = "& _
                "1 AND [DiscountPercent] IS NULL) OR ([DiscountPercent] = @Original_DiscountPerce"& _
                "nt)) AND ((@IsNull_DueAtEndOfMonth = 1 AND [DueAtEndOfMonth] IS NULL) OR ([DueAt"& _
                "EndOfMonth] = @Original_DueAtEndOfMonth)) AND ((@IsNull_DueOnDayOfNextMonth = 1 "& _
                "AND [DueOnDayOfNextMonth] IS NULL) OR ([DueOnDayOfNextMonth] = @Original_DueOnDa"& _
                "yOfNextMonth)) AND ((@IsNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] = @Original"& _
                "_GUID)) AND ((@IsNull_LastPONumber = 1 AND [LastPONumber] IS NULL) OR ([LastPONu"& _
                "mber] = @Original_LastPONumber)) AND ((@IsNull_LastUpdateCounter = 1 AND [LastUp"& _
                "dateCounter] IS NULL) OR ([LastUpdateCounter] = @Original_LastUpdateCounter)) AN"& _
                "D ((@IsNull_NetDueDays = 1 AND [NetDueDays] IS NULL) OR ([NetDueDays] = @Origina"& _
                "l_NetDueDays)) AND ((@IsNull_NLabels = 1 AND [NLabels] IS NULL) OR ([NLabels] = "& _
                "@Original_NLabels)) AND ((@IsNull_Prepaid = 1 AND [Prepaid] IS NULL) OR ([Prepai"& _
                "d] = @Original_Prepaid)) AND ((@IsNull_PurchaseAccountIndex = 1 AND [PurchaseAcc"& _
                "ountIndex] IS NULL) OR ([PurchaseAccountIndex] = @Original_PurchaseAccountIndex)"& _
                ") AND ((@IsNull_TermsChargeInterest = 1 AND [TermsChargeInterest] IS NULL) OR (["& _
                "TermsChargeInterest] = @Original_TermsChargeInterest)) AND ((@IsNull_WriteCheckC"& _
                "ashAccountIndex = 1 AND [WriteCheckCashAccountIndex] IS NULL) OR ([WriteCheckCas"& _
                "hAccountIndex] = @Original_WriteCheckCashAccountIndex)) AND ((@IsNull_NextCheck "& _
                "= 1 AND [NextCheck] IS NULL) OR ([NextCheck] = @Original_NextCheck)) AND ((@IsNu"& _
                "ll_NextTicket = 1 AND [NextTicket] IS NULL) OR ([NextTicket] = @Original_NextTic"& _
                "ket)) AND ((@IsNull_NextEmailPO = 1 AND [NextEmailPO] IS NULL) OR ([NextEmailPO]"& _
                " = @Original_NextEmailPO)) AND ((@IsNull_RecentMethod = 1 AND [RecentMethod] IS "& _
                "NULL) OR ([RecentMethod] = @Original_RecentMethod)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgeByDueDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgeByDueDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditLimit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditLimit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountPercent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountPercent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DueAtEndOfMonth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueAtEndOfMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastPONumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastPONumber", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NetDueDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NetDueDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NLabels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Prepaid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prepaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TermsChargeInterest", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TermsChargeInterest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextCheck", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextCheck", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextTicket", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextTicket", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextEmailPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextEmailPO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Vendor] ([Index], [AgeByDueDate], [AgingDays1], [AgingDays2], [Aging"& _
                "Days3], [AgingDays4], [AgingHeading1], [AgingHeading2], [AgingHeading3], [AgingH"& _
                "eading4], [APAccountIndex], [CashAccountIndex], [COD], [CreditLimit], [CustomFie"& _
                "ldLabel1], [CustomFieldLabel2], [CustomFieldLabel3], [CustomFieldLabel4], [Custo"& _
                "mFieldLabel5], [CustomFieldEnabled1], [CustomFieldEnabled2], [CustomFieldEnabled"& _
                "3], [CustomFieldEnabled4], [CustomFieldEnabled5], [DiscountDays], [DiscountGLAcc"& _
                "ountIndex], [DiscountPercent], [DueAtEndOfMonth], [DueOnDayOfNextMonth], [GUID],"& _
                " [LastPONumber], [LastUpdateCounter], [NetDueDays], [NLabels], [Prepaid], [Purch"& _
                "aseAccountIndex], [TermsChargeInterest], [WriteCheckCashAccountIndex], [NextChec"& _
                "k], [NextTicket], [NextEmailPO], [RecentMethod]) VALUES (@Index, @AgeByDueDate, "& _
                "@AgingDays1, @AgingDays2, @AgingDays3, @AgingDays4, @AgingHeading1, @AgingHeadin"& _
                "g2, @AgingHeading3, @AgingHeading4, @APAccountIndex, @CashAccountIndex, @COD, @C"& _
                "reditLimit, @CustomFieldLabel1, @CustomFieldLabel2, @CustomFieldLabel3, @CustomFi"& _
                "eldLabel4, @CustomFieldLabel5, @CustomFieldEnabled1, @CustomFieldEnabled2, @Custo"& _
                "mFieldEnabled3, @CustomFieldEnabled4, @CustomFieldEnabled5, @DiscountDays, @Disc"& _
                "ountGLAccountIndex, @DiscountPercent, @DueAtEndOfMonth, @DueOnDayOfNextMonth, @G"& _
                "UID, @LastPONumber, @LastUpdateCounter, @NetDueDays, @NLabels, @Prepaid, @Purcha"& _
                "seAccountIndex, @TermsChargeInterest, @WriteCheckCashAccountIndex, @NextCheck, @"& _
                "NextTicket, @NextEmailPO, @RecentMethod)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgeByDueDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditLimit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPercent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueAtEndOfMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastPONumber", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetDueDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prepaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TermsChargeInterest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextCheck", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextTicket", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextEmailPO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Vendor] SET [Index] = @Index, [AgeByDueDate] = @AgeByDueDate, [AgingDays1"& _
                "] = @AgingDays1, [AgingDays2] = @AgingDays2, [AgingDays3] = @AgingDays3, [AgingD"& _
                "ays4] = @AgingDays4, [AgingHeading1] = @AgingHeading1, [AgingHeading2] = @AgingH"& _
                "eading2, [AgingHeading3] = @AgingHeading3, [AgingHeading4] = @AgingHeading4, [AP"& _
                "AccountIndex] = @APAccountIndex, [CashAccountIndex] = @CashAccountIndex, [COD] ="& _
                " @COD, [CreditLimit] = @CreditLimit, [CustomFieldLabel1] = @CustomFieldLabel1, [C"& _
                "ustomFieldLabel2] = @CustomFieldLabel2, [CustomFieldLabel3] = @CustomFieldLabel3,"& _
                " [CustomFieldLabel4] = @CustomFieldLabel4, [CustomFieldLabel5] = @CustomFieldLabe"& _
                "l5, [CustomFieldEnabled1] = @CustomFieldEnabled1, [CustomFieldEnabled2] = @Custom"& _
                "FieldEnabled2, [CustomFieldEnabled3] = @CustomFieldEnabled3, [CustomFieldEnabled4"& _
                "] = @CustomFieldEnabled4, [CustomFieldEnabled5] = @CustomFieldEnabled5, [Discount"& _
                "Days] = @DiscountDays, [DiscountGLAccountIndex] = @DiscountGLAccountIndex, [Disco"& _
                "untPercent] = @DiscountPercent, [DueAtEndOfMonth] = @DueAtEndOfMonth, [DueOnDayO"& _
                "fNextMonth] = @DueOnDayOfNextMonth, [GUID] = @GUID, [LastPONumber] = @LastPONumb"& _
                "er, [LastUpdateCounter] = @LastUpdateCounter, [NetDueDays] = @NetDueDays, [NLabel"& _
                "s] = @NLabels, [Prepaid] = @Prepaid, [PurchaseAccountIndex] = @PurchaseAccountInd"& _
                "ex, [TermsChargeInterest] = @TermsChargeInterest, [WriteCheckCashAccountIndex] = "& _
                "@WriteCheckCashAccountIndex, [NextCheck] = @NextCheck, [NextTicket] = @NextTicke"& _
                "t, [NextEmailPO] = @NextEmailPO, [RecentMethod] = @RecentMethod WHERE (([Index] "& _
                "= @Original_Index) AND ((@IsNull_AgeByDueDate = 1 AND [AgeByDueDate] IS NULL) OR"& _
                " ([AgeByDueDate] = @Original_AgeByDueDate)) AND ((@IsNull_AgingDays1 = 1 AND [Ag"& _
                "ingDays1] IS NULL) OR ([AgingDays1] = @Original_AgingDays1)) AND ((@IsNull_Aging"& _
                "Days2 = 1 AND [AgingDays2] IS NULL) OR ([AgingDays2] = @Original_AgingDays2)) AN"& _
                "D ((@IsNull_AgingDays3 = 1 AND [AgingDays3] IS NULL) OR ([AgingDays3] = @Origina"& _
                "l_AgingDays3)) AND ((@IsNull_AgingDays4 = 1 AND [AgingDays4] IS NULL) OR ([AgingD"& _
                "ays4] = @Original_AgingDays4)) AND ((@IsNull_AgingHeading1 = 1 AND [AgingHeading"& _
                "1] IS NULL) OR ([AgingHeading1] = @Original_AgingHeading1)) AND ((@IsNull_AgingHe"& _
                "ading2 = 1 AND [AgingHeading2] IS NULL) OR ([AgingHeading2] = @Original_AgingHead"& _
                "ing2)) AND ((@IsNull_AgingHeading3 = 1 AND [AgingHeading3] IS NULL) OR ([AgingHe"& _
                "ading3] = @Original_AgingHeading3)) AND ((@IsNull_AgingHeading4 = 1 AND [AgingHe"& _
                "ading4] IS NULL) OR ([AgingHeading4] = @Original_AgingHeading4)) AND ((@IsNull_AP"& _
                "AccountIndex = 1 AND [APAccountIndex] IS NULL) OR ([APAccountIndex] = @Original_A"& _
                "PAccountIndex)) AND ((@IsNull_CashAccountIndex = 1 AND [CashAccountIndex] IS NULL"& _
                ") OR ([CashAccountIndex] = @Original_CashAccountIndex)) AND ((@IsNull_COD = 1 AND"& _
                " [COD] IS NULL) OR ([COD] = @Original_COD)) AND ((@IsNull_CreditLimit = 1 AND [Cr"& _
                "editLimit] IS NULL) OR ([CreditLimit] = @Original_CreditLimit)) AND ((@IsNull_Cus"& _
                "tomFieldLabel1 = 1 AND [CustomFieldLabel1] IS NULL) OR ([CustomFieldLabel1] = @Or"& _
                "iginal_CustomFieldLabel1)) AND ((@IsNull_CustomFieldLabel2 = 1 AND [CustomFieldLa"& _
                "bel2] IS NULL) OR ([CustomFieldLabel2] = @Original_CustomFieldLabel2)) AND ((@IsN"& _
                "ull_CustomFieldLabel3 = 1 AND [CustomFieldLabel3] IS NULL) OR ([CustomFieldLabel3"& _
                "] = @Original_CustomFieldLabel3)) AND ((@IsNull_CustomFieldLabel4 = 1 AND [Custom"& _
                "FieldLabel4] IS NULL) OR ([CustomFieldLabel4] = @Original_CustomFieldLabel4)) AND"& _
                " ((@IsNull_CustomFieldLabel5 = 1 AND [CustomFieldLabel5] IS NULL) OR ([CustomFiel"& _
                "dLabel5] = @Original_CustomFieldLabel5)) AND ((@IsNull_CustomFieldEnabled1 = 1 AN"& _
                "D [CustomFieldEnabled1] IS NULL) OR ([CustomFieldEnabled1] = @Original_CustomFiel"& _
                "dEnabled1)) AND ((@IsNull_CustomFieldEnabled2 = 1 AND [CustomFieldEnabled2] IS NU"& _
                "LL) OR ([CustomFieldEnabled2] = @Original_CustomFieldEnabled2)) AND ((@IsNull_Cus"& _
                "tomFieldEnabled3 = 1 AND [CustomFieldEnabled3] IS NULL) OR ([CustomFieldEnabled3]"& _
                " = @Original_CustomFieldEnabled3)) AND ((@IsNull_CustomFieldEnabled4 = 1 AND [Cus"& _
                "tomFieldEnabled4] IS NULL) OR ([CustomFieldEnabled4] = @Original_CustomFieldEnabl"& _
                "ed4)) AND ((@IsNull_CustomFieldEnabled5 = 1 AND [CustomFieldEnabled5] IS NULL) OR"& _
                " ([CustomFieldEnabled5] = @Original_CustomFieldEnabled5)) AND ((@IsNull_DiscountD"& _
                "ays = 1 AND [DiscountDays] IS NULL) OR ([DiscountDays] = @Original_DiscountDays))"& _
                " AND ((@IsNull_DiscountGLAccountIndex = 1 AND [DiscountGLAccountIndex] IS NULL) O"& _
                "R ([DiscountGLAccountIndex] = @Original_DiscountGLAccountIndex)) AND ((@IsNull_Di"& _
                "scountPercent = 1 AND [DiscountPercent] IS NULL) OR ([DiscountPercent] = @Origina"& _
                "l_DiscountPercent)) AND ((@IsNull_DueAtEndOfMonth = 1 AND [DueAtEndOfMonth] IS NU"& _
                "LL) OR ([DueAtEndOfMonth] = @Original_DueAtEndOfMonth)) AND ((@IsNull_DueOnDayOfN"& _
                "extMonth = 1 AND [DueOnDayOfNextMonth] IS NULL) OR ([DueOnDayOfNextMonth] = @Orig"& _
                "inal_DueOnDayOfNextMonth)) AND ((@IsNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] "& _
                "= @Original_GUID)) AND ((@IsNull_LastPONumber = 1 AND [LastPONumber] IS NULL) OR "& _
                "([LastPONumber] = @Original_LastPONumber)) AND ((@IsNull_LastUpdateCounter = 1 AN"& _
                "D [LastUpdateCounter] IS NULL) OR ([LastUpdateCounter] = @Original_LastUpdateCoun"& _
                "ter)) AND ((@IsNull_NetDueDays = 1 AND [NetDueDays] IS NULL) OR ([NetDueDays] = @"& _
                "Original_NetDueDays)) AND ((@IsNull_NLabels = 1 AND [NLabels] IS NULL) OR ([NLabe"& _
                "ls] = @Original_NLabels)) AND ((@IsNull_Prepaid = 1 AND [Prepaid] IS NULL) OR ([P"& _
                "repaid] = @Original_Prepaid)) AND ((@IsNull_PurchaseAccountIndex = 1 AND [Purchas"& _
                "eAccountIndex] IS NULL) OR ([PurchaseAccountIndex] = @Original_PurchaseAccountInd"& _
                "ex)) AND ((@IsNull_TermsChargeInterest = 1 AND [TermsChargeInterest] IS NULL) OR "& _
                "([TermsChargeInterest] = @Original_TermsChargeInterest)) AND ((@IsNull_WriteCheck"& _
                "CashAccountIndex = 1 AND [WriteCheckCashAccountIndex] IS NULL) OR ([WriteCheckCas"& _
                "hAccountIndex] = @Original_WriteCheckCashAccountIndex)) AND ((@IsNull_NextCheck ="& _
                " 1 AND [NextCheck] IS NULL) OR ([NextCheck] = @Original_NextCheck)) AND ((@IsNull"& _
                "_NextTicket = 1 AND [NextTicket] IS NULL) OR ([NextTicket] = @Original_NextTicket"& _
                ")) AND ((@IsNull_NextEmailPO = 1 AND [NextEmailPO] IS NULL) OR ([NextEmailPO] = @"& _
                "Original_NextEmailPO)) AND ((@IsNull_RecentMethod = 1 AND [RecentMethod] IS NULL)"& _
                " OR ([RecentMethod] = @Original_RecentMethod)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgeByDueDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingDays4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgingHeading4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditLimit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPercent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueAtEndOfMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastPONumber", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetDueDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prepaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TermsChargeInterest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextCheck", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextTicket", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextEmailPO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgeByDueDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgeByDueDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgeByDueDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays2", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingDays4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingDays4", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingDays4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgingHeading4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgingHeading4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgingHeading4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_APAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "APAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_COD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_COD", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COD", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditLimit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditLimit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditLimit", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountDays", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountGLAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountGLAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DiscountPercent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiscountPercent", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountPercent", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DueAtEndOfMonth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueAtEndOfMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueAtEndOfMonth", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueOnDayOfNextMonth", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueOnDayOfNextMonth", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastPONumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastPONumber", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastPONumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NetDueDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NetDueDays", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NetDueDays", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NLabels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Prepaid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prepaid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prepaid", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PurchaseAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TermsChargeInterest", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TermsChargeInterest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermsChargeInterest", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WriteCheckCashAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WriteCheckCashAccountIndex", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextCheck", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextCheck", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextCheck", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextTicket", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextTicket", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextTicket", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextEmailPO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextEmailPO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextEmailPO", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecentMethod", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecentMethod", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Index], [AgeByDueDate], [AgingDays1], [AgingDays2], [AgingDays3], [AgingD"& _
                "ays4], [AgingHeading1], [AgingHeading2], [AgingHeading3], [AgingHeading4], [APAc"& _
                "countIndex], [CashAccountIndex], [COD], [CreditLimit], [CustomFieldLabel1], [Cus"& _
                "tomFieldLabel2], [CustomFieldLabel3], [CustomFieldLabel4], [CustomFieldLabel5], "& _
                "[CustomFieldEnabled1], [CustomFieldEnabled2], [CustomFieldEnabled3], [CustomFiel"& _
                "dEnabled4], [CustomFieldEnabled5], [DiscountDays], [DiscountGLAccountIndex], [Di"& _
                "scountPercent], [DueAtEndOfMonth], [DueOnDayOfNextMonth], [GUID], [LastPONumber]"& _
                ", [LastUpdateCounter], [NetDueDays], [NLabels], [Prepaid], [PurchaseAccountIndex"& _
                "], [TermsChargeInterest], [WriteCheckCashAccountIndex], [NextCheck], [NextTicket"& _
                "], [NextEmailPO], [RecentMethod] FROM [Vendor] WHERE ([Index] = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "pt_ClearDefaultVendorData"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Return_Value", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function FillDefaultVendorData(ByVal dataTable As MirroredDataDataSet.Default_Vendor_DataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetDefaultVendorData() As MirroredDataDataSet.Default_Vendor_DataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MirroredDataDataSet.Default_Vendor_DataDataTable = New MirroredDataDataSet.Default_Vendor_DataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.Default_Vendor_DataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Default_Vendor_Data")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_Index As Short, ByVal Original_AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal Original_AgingDays1 As Global.System.Nullable(Of Short), ByVal Original_AgingDays2 As Global.System.Nullable(Of Short), ByVal Original_AgingDays3 As Global.System.Nullable(Of Short), ByVal Original_AgingDays4 As Global.System.Nullable(Of Short), ByVal Original_AgingHeading1 As String, ByVal Original_AgingHeading2 As String, ByVal Original_AgingHeading3 As String, ByVal Original_AgingHeading4 As String, ByVal Original_APAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_COD As Global.System.Nullable(Of Boolean), ByVal Original_CreditLimit As Global.System.Nullable(Of Double), ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_DiscountDays As Global.System.Nullable(Of Short), ByVal Original_DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_DiscountPercent As Global.System.Nullable(Of Double), ByVal Original_DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Original_GUID As String, ByVal Original_LastPONumber As String, ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_NetDueDays As Global.System.Nullable(Of Short), ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_Prepaid As Global.System.Nullable(Of Boolean), ByVal Original_PurchaseAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_TermsChargeInterest As Global.System.Nullable(Of Boolean), ByVal Original_WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_NextCheck As String, ByVal Original_NextTicket As String, ByVal Original_NextEmailPO As String, ByVal Original_RecentMethod As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Index, Short)
            If (Original_AgeByDueDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AgeByDueDate.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AgingDays1.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AgingDays2.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_AgingDays3.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays4.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_AgingDays4.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingHeading1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_AgingHeading1, String)
            End If
            If (Original_AgingHeading2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_AgingHeading2, String)
            End If
            If (Original_AgingHeading3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AgingHeading3, String)
            End If
            If (Original_AgingHeading4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AgingHeading4, String)
            End If
            If (Original_APAccountIndex.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_APAccountIndex.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_CashAccountIndex.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CashAccountIndex.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_COD.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_COD.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditLimit.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_CreditLimit.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_CustomFieldLabel1, String)
            End If
            If (Original_CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_CustomFieldLabel2, String)
            End If
            If (Original_CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_CustomFieldLabel3, String)
            End If
            If (Original_CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_CustomFieldLabel4, String)
            End If
            If (Original_CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_CustomFieldLabel5, String)
            End If
            If (Original_CustomFieldEnabled1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_CustomFieldEnabled1.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_CustomFieldEnabled2.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_CustomFieldEnabled3.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled4.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_CustomFieldEnabled4.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled5.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_CustomFieldEnabled5.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountDays.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_DiscountDays.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountGLAccountIndex.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_DiscountGLAccountIndex.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountPercent.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_DiscountPercent.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_DueAtEndOfMonth.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_DueAtEndOfMonth.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_DueOnDayOfNextMonth.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_DueOnDayOfNextMonth.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_GUID, String)
            End If
            If (Original_LastPONumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_LastPONumber, String)
            End If
            If (Original_LastUpdateCounter.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_LastUpdateCounter.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_NetDueDays.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_NetDueDays.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_NLabels.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_NLabels.Value, Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Prepaid.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Prepaid.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_PurchaseAccountIndex.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_PurchaseAccountIndex.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_TermsChargeInterest.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_TermsChargeInterest.Value, Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_WriteCheckCashAccountIndex.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_WriteCheckCashAccountIndex.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_NextCheck Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_NextCheck, String)
            End If
            If (Original_NextTicket Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_NextTicket, String)
            End If
            If (Original_NextEmailPO Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_NextEmailPO, String)
            End If
            If (Original_RecentMethod.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_RecentMethod.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal Index As Short, ByVal AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal AgingDays1 As Global.System.Nullable(Of Short), ByVal AgingDays2 As Global.System.Nullable(Of Short), ByVal AgingDays3 As Global.System.Nullable(Of Short), ByVal AgingDays4 As Global.System.Nullable(Of Short), ByVal AgingHeading1 As String, ByVal AgingHeading2 As String, ByVal AgingHeading3 As String, ByVal AgingHeading4 As String, ByVal APAccountIndex As Global.System.Nullable(Of Integer), ByVal CashAccountIndex As Global.System.Nullable(Of Integer), ByVal COD As Global.System.Nullable(Of Boolean), ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal DiscountDays As Global.System.Nullable(Of Short), ByVal DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal GUID As String, ByVal LastPONumber As String, ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NLabels As Global.System.Nullable(Of Short), ByVal Prepaid As Global.System.Nullable(Of Boolean), ByVal PurchaseAccountIndex As Global.System.Nullable(Of Integer), ByVal TermsChargeInterest As Global.System.Nullable(Of Boolean), ByVal WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer), ByVal NextCheck As String, ByVal NextTicket As String, ByVal NextEmailPO As String, ByVal RecentMethod As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index, Short)
            If (AgeByDueDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AgeByDueDate.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AgingDays1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AgingDays1.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AgingDays2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AgingDays2.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AgingDays3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AgingDays3.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (AgingDays4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AgingDays4.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AgingHeading1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AgingHeading1, String)
            End If
            If (AgingHeading2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AgingHeading2, String)
            End If
            If (AgingHeading3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AgingHeading3, String)
            End If
            If (AgingHeading4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AgingHeading4, String)
            End If
            If (APAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(APAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CashAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (COD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(COD.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CreditLimit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CreditLimit.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CustomFieldLabel1, String)
            End If
            If (CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CustomFieldLabel2, String)
            End If
            If (CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CustomFieldLabel3, String)
            End If
            If (CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CustomFieldLabel4, String)
            End If
            If (CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CustomFieldLabel5, String)
            End If
            If (CustomFieldEnabled1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CustomFieldEnabled1.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CustomFieldEnabled2.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CustomFieldEnabled3.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CustomFieldEnabled4.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CustomFieldEnabled5.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DiscountDays.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiscountGLAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DiscountGLAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiscountPercent.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndOfMonth.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DueAtEndOfMonth.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DueOnDayOfNextMonth.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(GUID, String)
            End If
            If (LastPONumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LastPONumber, String)
            End If
            If (LastUpdateCounter.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(LastUpdateCounter.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NetDueDays.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NLabels.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NLabels.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Prepaid.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PurchaseAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PurchaseAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TermsChargeInterest.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TermsChargeInterest.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (WriteCheckCashAccountIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(WriteCheckCashAccountIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (NextCheck Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(NextCheck, String)
            End If
            If (NextTicket Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(NextTicket, String)
            End If
            If (NextEmailPO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(NextEmailPO, String)
            End If
            If (RecentMethod.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RecentMethod.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Index As Short, ByVal AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal AgingDays1 As Global.System.Nullable(Of Short), ByVal AgingDays2 As Global.System.Nullable(Of Short), ByVal AgingDays3 As Global.System.Nullable(Of Short), ByVal AgingDays4 As Global.System.Nullable(Of Short), ByVal AgingHeading1 As String, ByVal AgingHeading2 As String, ByVal AgingHeading3 As String, ByVal AgingHeading4 As String, ByVal APAccountIndex As Global.System.Nullable(Of Integer), ByVal CashAccountIndex As Global.System.Nullable(Of Integer), ByVal COD As Global.System.Nullable(Of Boolean), ByVal CreditLimit As Global.System.Nullable(Of Double), ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal DiscountDays As Global.System.Nullable(Of Short), ByVal DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal DiscountPercent As Global.System.Nullable(Of Double), ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal GUID As String, ByVal LastPONumber As String, ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal NetDueDays As Global.System.Nullable(Of Short), ByVal NLabels As Global.System.Nullable(Of Short), ByVal Prepaid As Global.System.Nullable(Of Boolean), ByVal PurchaseAccountIndex As Global.System.Nullable(Of Integer), ByVal TermsChargeInterest As Global.System.Nullable(Of Boolean), ByVal WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer), ByVal NextCheck As String, ByVal NextTicket As String, ByVal NextEmailPO As String, ByVal RecentMethod As Global.System.Nullable(Of Integer), ByVal Original_Index As Short, ByVal Original_AgeByDueDate As Global.System.Nullable(Of Boolean), ByVal Original_AgingDays1 As Global.System.Nullable(Of Short), ByVal Original_AgingDays2 As Global.System.Nullable(Of Short), ByVal Original_AgingDays3 As Global.System.Nullable(Of Short), ByVal Original_AgingDays4 As Global.System.Nullable(Of Short), ByVal Original_AgingHeading1 As String, ByVal Original_AgingHeading2 As String, ByVal Original_AgingHeading3 As String, ByVal Original_AgingHeading4 As String, ByVal Original_APAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_COD As Global.System.Nullable(Of Boolean), ByVal Original_CreditLimit As Global.System.Nullable(Of Double), ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_DiscountDays As Global.System.Nullable(Of Short), ByVal Original_DiscountGLAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_DiscountPercent As Global.System.Nullable(Of Double), ByVal Original_DueAtEndOfMonth As Global.System.Nullable(Of Boolean), ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean), ByVal Original_GUID As String, ByVal Original_LastPONumber As String, ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_NetDueDays As Global.System.Nullable(Of Short), ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_Prepaid As Global.System.Nullable(Of Boolean), ByVal Original_PurchaseAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_TermsChargeInterest As Global.System.Nullable(Of Boolean), ByVal Original_WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_NextCheck As String, ByVal Original_NextTicket As String, ByVal Original_NextEmailPO As String, ByVal Original_RecentMethod As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index, Short)
            If (AgeByDueDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AgeByDueDate.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AgingDays1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AgingDays1.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (AgingDays2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AgingDays2.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (AgingDays3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AgingDays3.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (AgingDays4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AgingDays4.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AgingHeading1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AgingHeading1, String)
            End If
            If (AgingHeading2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AgingHeading2, String)
            End If
            If (AgingHeading3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AgingHeading3, String)
            End If
            If (AgingHeading4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AgingHeading4, String)
            End If
            If (APAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(APAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CashAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CashAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (COD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(COD.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CreditLimit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CreditLimit.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CustomFieldLabel1, String)
            End If
            If (CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CustomFieldLabel2, String)
            End If
            If (CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CustomFieldLabel3, String)
            End If
            If (CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CustomFieldLabel4, String)
            End If
            If (CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CustomFieldLabel5, String)
            End If
            If (CustomFieldEnabled1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CustomFieldEnabled1.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CustomFieldEnabled2.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CustomFieldEnabled3.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CustomFieldEnabled4.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CustomFieldEnabled5.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DiscountDays.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(DiscountDays.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DiscountGLAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DiscountGLAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DiscountPercent.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiscountPercent.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DueAtEndOfMonth.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DueAtEndOfMonth.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DueOnDayOfNextMonth.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DueOnDayOfNextMonth.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(GUID, String)
            End If
            If (LastPONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LastPONumber, String)
            End If
            If (LastUpdateCounter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(LastUpdateCounter.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (NetDueDays.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(NetDueDays.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (NLabels.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NLabels.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Prepaid.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Prepaid.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (PurchaseAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PurchaseAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TermsChargeInterest.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(TermsChargeInterest.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (WriteCheckCashAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(WriteCheckCashAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (NextCheck Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(NextCheck, String)
            End If
            If (NextTicket Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(NextTicket, String)
            End If
            If (NextEmailPO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(NextEmailPO, String)
            End If
            If (RecentMethod.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RecentMethod.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Index, Short)
            If (Original_AgeByDueDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_AgeByDueDate.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_AgingDays1.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_AgingDays2.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_AgingDays3.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingDays4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_AgingDays4.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_AgingHeading1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_AgingHeading1, String)
            End If
            If (Original_AgingHeading2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_AgingHeading2, String)
            End If
            If (Original_AgingHeading3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_AgingHeading3, String)
            End If
            If (Original_AgingHeading4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_AgingHeading4, String)
            End If
            If (Original_APAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_APAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_CashAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CashAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_COD.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_COD.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditLimit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CreditLimit.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CustomFieldLabel1, String)
            End If
            If (Original_CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CustomFieldLabel2, String)
            End If
            If (Original_CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CustomFieldLabel3, String)
            End If
            If (Original_CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CustomFieldLabel4, String)
            End If
            If (Original_CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CustomFieldLabel5, String)
            End If
            If (Original_CustomFieldEnabled1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_CustomFieldEnabled1.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_CustomFieldEnabled2.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_CustomFieldEnabled3.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CustomFieldEnabled4.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_CustomFieldEnabled5.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountDays.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DiscountDays.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountGLAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DiscountGLAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_DiscountPercent.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DiscountPercent.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_DueAtEndOfMonth.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DueAtEndOfMonth.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_DueOnDayOfNextMonth.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DueOnDayOfNextMonth.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_GUID, String)
            End If
            If (Original_LastPONumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_LastPONumber, String)
            End If
            If (Original_LastUpdateCounter.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_LastUpdateCounter.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_NetDueDays.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_NetDueDays.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_NLabels.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_NLabels.Value, Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Prepaid.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Prepaid.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_PurchaseAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_PurchaseAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_TermsChargeInterest.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_TermsChargeInterest.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_WriteCheckCashAccountIndex.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_WriteCheckCashAccountIndex.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_NextCheck Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_NextCheck, String)
            End If
            If (Original_NextTicket Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_NextTicket, String)
            End If
            If (Original_NextEmailPO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_NextEmailPO, String)
            End If
            If (Original_RecentMethod.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_RecentMethod.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal AgeByDueDate As Global.System.Nullable(Of Boolean),  _
                    ByVal AgingDays1 As Global.System.Nullable(Of Short),  _
                    ByVal AgingDays2 As Global.System.Nullable(Of Short),  _
                    ByVal AgingDays3 As Global.System.Nullable(Of Short),  _
                    ByVal AgingDays4 As Global.System.Nullable(Of Short),  _
                    ByVal AgingHeading1 As String,  _
                    ByVal AgingHeading2 As String,  _
                    ByVal AgingHeading3 As String,  _
                    ByVal AgingHeading4 As String,  _
                    ByVal APAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal COD As Global.System.Nullable(Of Boolean),  _
                    ByVal CreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal CustomFieldLabel1 As String,  _
                    ByVal CustomFieldLabel2 As String,  _
                    ByVal CustomFieldLabel3 As String,  _
                    ByVal CustomFieldLabel4 As String,  _
                    ByVal CustomFieldLabel5 As String,  _
                    ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean),  _
                    ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean),  _
                    ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean),  _
                    ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean),  _
                    ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean),  _
                    ByVal DiscountDays As Global.System.Nullable(Of Short),  _
                    ByVal DiscountGLAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal DiscountPercent As Global.System.Nullable(Of Double),  _
                    ByVal DueAtEndOfMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal GUID As String,  _
                    ByVal LastPONumber As String,  _
                    ByVal LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal NetDueDays As Global.System.Nullable(Of Short),  _
                    ByVal NLabels As Global.System.Nullable(Of Short),  _
                    ByVal Prepaid As Global.System.Nullable(Of Boolean),  _
                    ByVal PurchaseAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal TermsChargeInterest As Global.System.Nullable(Of Boolean),  _
                    ByVal WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal NextCheck As String,  _
                    ByVal NextTicket As String,  _
                    ByVal NextEmailPO As String,  _
                    ByVal RecentMethod As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Index As Short,  _
                    ByVal Original_AgeByDueDate As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AgingDays1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_AgingDays2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_AgingDays3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_AgingDays4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_AgingHeading1 As String,  _
                    ByVal Original_AgingHeading2 As String,  _
                    ByVal Original_AgingHeading3 As String,  _
                    ByVal Original_AgingHeading4 As String,  _
                    ByVal Original_APAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_COD As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CreditLimit As Global.System.Nullable(Of Double),  _
                    ByVal Original_CustomFieldLabel1 As String,  _
                    ByVal Original_CustomFieldLabel2 As String,  _
                    ByVal Original_CustomFieldLabel3 As String,  _
                    ByVal Original_CustomFieldLabel4 As String,  _
                    ByVal Original_CustomFieldLabel5 As String,  _
                    ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DiscountDays As Global.System.Nullable(Of Short),  _
                    ByVal Original_DiscountGLAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DiscountPercent As Global.System.Nullable(Of Double),  _
                    ByVal Original_DueAtEndOfMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DueOnDayOfNextMonth As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_GUID As String,  _
                    ByVal Original_LastPONumber As String,  _
                    ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NetDueDays As Global.System.Nullable(Of Short),  _
                    ByVal Original_NLabels As Global.System.Nullable(Of Short),  _
                    ByVal Original_Prepaid As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PurchaseAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TermsChargeInterest As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_WriteCheckCashAccountIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NextCheck As String,  _
                    ByVal Original_NextTicket As String,  _
                    ByVal Original_NextEmailPO As String,  _
                    ByVal Original_RecentMethod As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_Index, AgeByDueDate, AgingDays1, AgingDays2, AgingDays3, AgingDays4, AgingHeading1, AgingHeading2, AgingHeading3, AgingHeading4, APAccountIndex, CashAccountIndex, COD, CreditLimit, CustomFieldLabel1, CustomFieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, CustomFieldEnabled1, CustomFieldEnabled2, CustomFieldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, DiscountDays, DiscountGLAccountIndex, DiscountPercent, DueAtEndOfMonth, DueOnDayOfNextMonth, GUID, LastPONumber, LastUpdateCounter, NetDueDays, NLabels, Prepaid, PurchaseAccountIndex, TermsChargeInterest, WriteCheckCashAccountIndex, NextCheck, NextTicket, NextEmailPO, RecentMethod, Original_Index, Original_AgeByDueDate, Original_AgingDays1, Original_AgingDays2, Original_AgingDays3, Original_AgingDays4, Original_AgingHeading1, Original_AgingHeading2, Original_AgingHeading3, Original_AgingHeading4, Original_APAccountIndex, Original_CashAccountIndex, Original_COD, Original_CreditLimit, Original_CustomFieldLabel1, Original_CustomFieldLabel2, Original_CustomFieldLabel3, Original_CustomFieldLabel4, Original_CustomFieldLabel5, Original_CustomFieldEnabled1, Original_CustomFieldEnabled2, Original_CustomFieldEnabled3, Original_CustomFieldEnabled4, Original_CustomFieldEnabled5, Original_DiscountDays, Original_DiscountGLAccountIndex, Original_DiscountPercent, Original_DueAtEndOfMonth, Original_DueOnDayOfNextMonth, Original_GUID, Original_LastPONumber, Original_LastUpdateCounter, Original_NetDueDays, Original_NLabels, Original_Prepaid, Original_PurchaseAccountIndex, Original_TermsChargeInterest, Original_WriteCheckCashAccountIndex, Original_NextCheck, Original_NextTicket, Original_NextEmailPO, Original_RecentMethod)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overloads Overridable Function ClearDefaultVendorData() As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
