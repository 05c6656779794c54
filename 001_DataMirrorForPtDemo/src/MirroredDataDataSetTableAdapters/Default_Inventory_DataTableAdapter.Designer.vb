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
    Public Class Default_Inventory_DataTableAdapter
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
            tableMapping.SourceTable = "Default_Inventory_Data"
            tableMapping.DataSetTable = "Default_Inventory_Data"
            tableMapping.ColumnMappings.Add("Index", "Index")
            tableMapping.ColumnMappings.Add("AllowDupUpcSkuVal", "AllowDupUpcSkuVal")
            tableMapping.ColumnMappings.Add("AlwDupPtNoForVend", "AlwDupPtNoForVend")
            tableMapping.ColumnMappings.Add("ATCrtPODropShip", "ATCrtPODropShip")
            tableMapping.ColumnMappings.Add("ATCrtPONonDropShip", "ATCrtPONonDropShip")
            tableMapping.ColumnMappings.Add("ATCrtPOWorkTickets", "ATCrtPOWorkTickets")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled1", "CustomFieldEnabled1")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled2", "CustomFieldEnabled2")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled3", "CustomFieldEnabled3")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled4", "CustomFieldEnabled4")
            tableMapping.ColumnMappings.Add("CustomFieldEnabled5", "CustomFieldEnabled5")
            tableMapping.ColumnMappings.Add("CustomFieldLabel1", "CustomFieldLabel1")
            tableMapping.ColumnMappings.Add("CustomFieldLabel2", "CustomFieldLabel2")
            tableMapping.ColumnMappings.Add("CustomFieldLabel3", "CustomFieldLabel3")
            tableMapping.ColumnMappings.Add("CustomFieldLabel4", "CustomFieldLabel4")
            tableMapping.ColumnMappings.Add("CustomFieldLabel5", "CustomFieldLabel5")
            tableMapping.ColumnMappings.Add("DefaultClass", "DefaultClass")
            tableMapping.ColumnMappings.Add("GLFreightAccountIndex", "GLFreightAccountIndex")
            tableMapping.ColumnMappings.Add("GUID", "GUID")
            tableMapping.ColumnMappings.Add("IncPOOnQtyAvail", "IncPOOnQtyAvail")
            tableMapping.ColumnMappings.Add("IncWkTkOnQtyAvail", "IncWkTkOnQtyAvail")
            tableMapping.ColumnMappings.Add("LastUpdateCounter", "LastUpdateCounter")
            tableMapping.ColumnMappings.Add("NextWorkTicketNo", "NextWorkTicketNo")
            tableMapping.ColumnMappings.Add("NLabels", "NLabels")
            tableMapping.ColumnMappings.Add("OutStkWarnSalInv", "OutStkWarnSalInv")
            tableMapping.ColumnMappings.Add("OutStkWarnSalOrder", "OutStkWarnSalOrder")
            tableMapping.ColumnMappings.Add("UserDoesNotWantUM", "UserDoesNotWantUM")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Default_Inventory_Data] WHERE (([Index] = @Original_Index) AND ((@I"& _ 
                "sNull_AllowDupUpcSkuVal = 1 AND [AllowDupUpcSkuVal] IS NULL) OR ([AllowDupUpcSku"& _ 
                "Val] = @Original_AllowDupUpcSkuVal)) AND ((@IsNull_AlwDupPtNoForVend = 1 AND [Al"& _ 
                "wDupPtNoForVend] IS NULL) OR ([AlwDupPtNoForVend] = @Original_AlwDupPtNoForVend)"& _ 
                ") AND ((@IsNull_ATCrtPODropShip = 1 AND [ATCrtPODropShip] IS NULL) OR ([ATCrtPOD"& _ 
                "ropShip] = @Original_ATCrtPODropShip)) AND ((@IsNull_ATCrtPONonDropShip = 1 AND "& _ 
                "[ATCrtPONonDropShip] IS NULL) OR ([ATCrtPONonDropShip] = @Original_ATCrtPONonDro"& _ 
                "pShip)) AND ((@IsNull_ATCrtPOWorkTickets = 1 AND [ATCrtPOWorkTickets] IS NULL) O"& _ 
                "R ([ATCrtPOWorkTickets] = @Original_ATCrtPOWorkTickets)) AND ((@IsNull_CustomFie"& _ 
                "ldEnabled1 = 1 AND [CustomFieldEnabled1] IS NULL) OR ([CustomFieldEnabled1] = @O"& _ 
                "riginal_CustomFieldEnabled1)) AND ((@IsNull_CustomFieldEnabled2 = 1 AND [CustomF"& _ 
                "ieldEnabled2] IS NULL) OR ([CustomFieldEnabled2] = @Original_CustomFieldEnabled2"& _ 
                ")) AND ((@IsNull_CustomFieldEnabled3 = 1 AND [CustomFieldEnabled3] IS NULL) OR (["& _ 
                "CustomFieldEnabled3] = @Original_CustomFieldEnabled3)) AND ((@IsNull_CustomField"& _ 
                "Enabled4 = 1 AND [CustomFieldEnabled4] IS NULL) OR ([CustomFieldEnabled4] = @Ori"& _ 
                "ginal_CustomFieldEnabled4)) AND ((@IsNull_CustomFieldEnabled5 = 1 AND [CustomFie"& _ 
                "ldEnabled5] IS NULL) OR ([CustomFieldEnabled5] = @Original_CustomFieldEnabled5)) "& _ 
                "AND ((@IsNull_CustomFieldLabel1 = 1 AND [CustomFieldLabel1] IS NULL) OR ([Custom"& _ 
                "FieldLabel1] = @Original_CustomFieldLabel1)) AND ((@IsNull_CustomFieldLabel2 = 1"& _ 
                " AND [CustomFieldLabel2] IS NULL) OR ([CustomFieldLabel2] = @Original_CustomFiel"& _ 
                "dLabel2)) AND ((@IsNull_CustomFieldLabel3 = 1 AND [CustomFieldLabel3] IS NULL) O"& _ 
                "R ([CustomFieldLabel3] = @Original_CustomFieldLabel3)) AND ((@IsNull_CustomField"& _ 
                "Label4 = 1 AND [CustomFieldLabel4] IS NULL) OR ([CustomFieldLabel4] = @Original_"& _ 
                "CustomFieldLabel4)) AND ((@IsNull_CustomFieldLabel5 = 1 AND [CustomFieldLabel5] I"& _ 
                "S NULL) OR ([CustomFieldLabel5] = @Original_CustomFieldLabel5)) AND ((@IsNull_De"& _ 
                "faultClass = 1 AND [DefaultClass] IS NULL) OR ([DefaultClass] = @Original_Defaul"& _ 
                "tClass)) AND ((@IsNull_GLFreightAccountIndex = 1 AND [GLFreightAccountIndex] IS "& _ 
                "NULL) OR ([GLFreightAccountIndex] = @Original_GLFreightAccountIndex)) AND ((@IsN"& _ 
                "ull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] = @Original_GUID)) AND ((@IsNull_Inc"& _ 
                "POOnQtyAvail = 1 AND [IncPOOnQtyAvail] IS NULL) OR ([IncPOOnQtyAvail] = @Origina"& _ 
                "l_IncPOOnQtyAvail)) AND ((@IsNull_IncWkTkOnQtyAvail = 1 AND [IncWkTkOnQtyAvail] "& _ 
                "IS NULL) OR ([IncWkTkOnQtyAvail] = @Original_IncWkTkOnQtyAvail)) AND ((@IsNull_L"& _ 
                "astUpdateCounter = 1 AND [LastUpdateCounter] IS NULL) OR ([LastUpdateCounter] = "& _ 
                "@Original_LastUpdateCounter)) AND ((@IsNull_NextWorkTicketNo = 1 AND [NextWorkTi"& _ 
                "cketNo] IS NULL) OR ([NextWorkTicketNo] = @Original_NextWorkTicketNo)) AND ((@IsN"& _ 
                "ull_NLabels = 1 AND [NLabels] IS NULL) OR ([NLabels] = @Original_NLabels)) AND (("& _ 
                "@IsNull_OutStkWarnSalInv = 1 AND [OutStkWarnSalInv] IS NULL) OR ([OutStkWarnSalI"& _ 
                "nv] = @Original_OutStkWarnSalInv)) AND ((@IsNull_OutStkWarnSalOrder = 1 AND [Out"& _ 
                "StkWarnSalOrder] IS NULL) OR ([OutStkWarnSalOrder] = @Original_OutStkWarnSalOrde"& _ 
                "r)) AND ((@IsNull_UserDoesNotWantUM = 1 AND [UserDoesNotWantUM] IS NULL) OR ([Us"& _ 
                "erDoesNotWantUM] = @Original_UserDoesNotWantUM)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AlwDupPtNoForVend", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlwDupPtNoForVend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPODropShip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPODropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPONonDropShip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPONonDropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncPOOnQtyAvail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncPOOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextWorkTicketNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextWorkTicketNo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NLabels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OutStkWarnSalInv", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutStkWarnSalInv", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OutStkWarnSalOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutStkWarnSalOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserDoesNotWantUM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserDoesNotWantUM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Default_Inventory_Data] ([Index], [AllowDupUpcSkuVal], [AlwDupPtNoFo"& _ 
                "rVend], [ATCrtPODropShip], [ATCrtPONonDropShip], [ATCrtPOWorkTickets], [CustomFi"& _ 
                "eldEnabled1], [CustomFieldEnabled2], [CustomFieldEnabled3], [CustomFieldEnabled4"& _ 
                "], [CustomFieldEnabled5], [CustomFieldLabel1], [CustomFieldLabel2], [CustomField"& _ 
                "Label3], [CustomFieldLabel4], [CustomFieldLabel5], [DefaultClass], [GLFreightAcc"& _ 
                "ountIndex], [GUID], [IncPOOnQtyAvail], [IncWkTkOnQtyAvail], [LastUpdateCounter],"& _ 
                " [NextWorkTicketNo], [NLabels], [OutStkWarnSalInv], [OutStkWarnSalOrder], [UserD"& _ 
                "oesNotWantUM]) VALUES (@Index, @AllowDupUpcSkuVal, @AlwDupPtNoForVend, @ATCrtPOD"& _ 
                "ropShip, @ATCrtPONonDropShip, @ATCrtPOWorkTickets, @CustomFieldEnabled1, @Custom"& _ 
                "FieldEnabled2, @CustomFieldEnabled3, @CustomFieldEnabled4, @CustomFieldEnabled5,"& _ 
                " @CustomFieldLabel1, @CustomFieldLabel2, @CustomFieldLabel3, @CustomFieldLabel4,"& _ 
                " @CustomFieldLabel5, @DefaultClass, @GLFreightAccountIndex, @GUID, @IncPOOnQtyAv"& _ 
                "ail, @IncWkTkOnQtyAvail, @LastUpdateCounter, @NextWorkTicketNo, @NLabels, @OutSt"& _ 
                "kWarnSalInv, @OutStkWarnSalOrder, @UserDoesNotWantUM)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlwDupPtNoForVend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPODropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPONonDropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncPOOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextWorkTicketNo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutStkWarnSalInv", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutStkWarnSalOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserDoesNotWantUM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Default_Inventory_Data] SET [Index] = @Index, [AllowDupUpcSkuVal] = @Allo"& _ 
                "wDupUpcSkuVal, [AlwDupPtNoForVend] = @AlwDupPtNoForVend, [ATCrtPODropShip] = @AT"& _ 
                "CrtPODropShip, [ATCrtPONonDropShip] = @ATCrtPONonDropShip, [ATCrtPOWorkTickets] "& _ 
                "= @ATCrtPOWorkTickets, [CustomFieldEnabled1] = @CustomFieldEnabled1, [CustomFiel"& _ 
                "dEnabled2] = @CustomFieldEnabled2, [CustomFieldEnabled3] = @CustomFieldEnabled3,"& _ 
                " [CustomFieldEnabled4] = @CustomFieldEnabled4, [CustomFieldEnabled5] = @CustomFi"& _ 
                "eldEnabled5, [CustomFieldLabel1] = @CustomFieldLabel1, [CustomFieldLabel2] = @Cu"& _ 
                "stomFieldLabel2, [CustomFieldLabel3] = @CustomFieldLabel3, [CustomFieldLabel4] ="& _ 
                " @CustomFieldLabel4, [CustomFieldLabel5] = @CustomFieldLabel5, [DefaultClass] = @"& _ 
                "DefaultClass, [GLFreightAccountIndex] = @GLFreightAccountIndex, [GUID] = @GUID, "& _ 
                "[IncPOOnQtyAvail] = @IncPOOnQtyAvail, [IncWkTkOnQtyAvail] = @IncWkTkOnQtyAvail, "& _ 
                "[LastUpdateCounter] = @LastUpdateCounter, [NextWorkTicketNo] = @NextWorkTicketNo"& _ 
                ", [NLabels] = @NLabels, [OutStkWarnSalInv] = @OutStkWarnSalInv, [OutStkWarnSalOr"& _ 
                "der] = @OutStkWarnSalOrder, [UserDoesNotWantUM] = @UserDoesNotWantUM WHERE (([In"& _ 
                "dex] = @Original_Index) AND ((@IsNull_AllowDupUpcSkuVal = 1 AND [AllowDupUpcSkuV"& _ 
                "al] IS NULL) OR ([AllowDupUpcSkuVal] = @Original_AllowDupUpcSkuVal)) AND ((@IsNu"& _ 
                "ll_AlwDupPtNoForVend = 1 AND [AlwDupPtNoForVend] IS NULL) OR ([AlwDupPtNoForVend"& _ 
                "] = @Original_AlwDupPtNoForVend)) AND ((@IsNull_ATCrtPODropShip = 1 AND [ATCrtPO"& _ 
                "DropShip] IS NULL) OR ([ATCrtPODropShip] = @Original_ATCrtPODropShip)) AND ((@Is"& _ 
                "Null_ATCrtPONonDropShip = 1 AND [ATCrtPONonDropShip] IS NULL) OR ([ATCrtPONonDro"& _ 
                "pShip] = @Original_ATCrtPONonDropShip)) AND ((@IsNull_ATCrtPOWorkTickets = 1 AND"& _ 
                " [ATCrtPOWorkTickets] IS NULL) OR ([ATCrtPOWorkTickets] = @Original_ATCrtPOWorkT"& _ 
                "ickets)) AND ((@IsNull_CustomFieldEnabled1 = 1 AND [CustomFieldEnabled1] IS NULL"& _ 
                ") OR ([CustomFieldEnabled1] = @Original_CustomFieldEnabled1)) AND ((@IsNull_Cust"& _ 
                "omFieldEnabled2 = 1 AND [CustomFieldEnabled2] IS NULL) OR ([CustomFieldEnabled2]"& _ 
                " = @Original_CustomFieldEnabled2)) AND ((@IsNull_CustomFieldEnabled3 = 1 AND [Cu"& _ 
                "stomFieldEnabled3] IS NULL) OR ([CustomFieldEnabled3] = @Original_CustomFieldEna"& _ 
                "bled3)) AND ((@IsNull_CustomFieldEnabled4 = 1 AND [CustomFieldEnabled4] IS NULL)"& _ 
                " OR ([CustomFieldEnabled4] = @Original_CustomFieldEnabled4)) AND ((@IsNull_Custo"& _ 
                "mFieldEnabled5 = 1 AND [CustomFieldEnabled5] IS NULL) OR ([CustomFieldEnabled5] "& _ 
                "= @Original_CustomFieldEnabled5)) AND ((@IsNull_CustomFieldLabel1 = 1 AND [Custo"& _ 
                "mFieldLabel1] IS NULL) OR ([CustomFieldLabel1] = @Original_CustomFieldLabel1)) A"& _ 
                "ND ((@IsNull_CustomFieldLabel2 = 1 AND [CustomFieldLabel2] IS NULL) OR ([CustomF"& _ 
                "ieldLabel2] = @Original_CustomFieldLabel2)) AND ((@IsNull_CustomFieldLabel3 = 1 "& _ 
                "AND [CustomFieldLabel3] IS NULL) OR ([CustomFieldLabel3] = @Original_CustomField"& _ 
                "Label3)) AND ((@IsNull_CustomFieldLabel4 = 1 AND [CustomFieldLabel4] IS NULL) OR "& _ 
                "([CustomFieldLabel4] = @Original_CustomFieldLabel4)) AND ((@IsNull_CustomFieldLa"& _ 
                "bel5 = 1 AND [CustomFieldLabel5] IS NULL) OR ([CustomFieldLabel5] = @Original_Cu"& _ 
                "stomFieldLabel5)) AND ((@IsNull_DefaultClass = 1 AND [DefaultClass] IS NULL) OR "& _ 
                "([DefaultClass] = @Original_DefaultClass)) AND ((@IsNull_GLFreightAccountIndex ="& _ 
                " 1 AND [GLFreightAccountIndex] IS NULL) OR ([GLFreightAccountIndex] = @Original_"& _ 
                "GLFreightAccountIndex)) AND ((@IsNull_GUID = 1 AND [GUID] IS NULL) OR ([GUID] = "& _ 
                "@Original_GUID)) AND ((@IsNull_IncPOOnQtyAvail = 1 AND [IncPOOnQtyAvail] IS NULL"& _ 
                ") OR ([IncPOOnQtyAvail] = @Original_IncPOOnQtyAvail)) AND ((@IsNull_IncWkTkOnQty"& _ 
                "Avail = 1 AND [IncWkTkOnQtyAvail] IS NULL) OR ([IncWkTkOnQtyAvail] = @Original_I"& _ 
                "ncWkTkOnQtyAvail)) AND ((@IsNull_LastUpdateCounter = 1 AND [LastUpdateCounter] I"& _ 
                "S NULL) OR ([LastUpdateCounter] = @Original_LastUpdateCounter)) AND ((@IsNull_Ne"& _ 
                "xtWorkTicketNo = 1 AND [NextWorkTicketNo] IS NULL) OR ([NextWorkTicketNo] = @Ori"& _ 
                "ginal_NextWorkTicketNo)) AND ((@IsNull_NLabels = 1 AND [NLabels] IS NULL) OR ([N"& _ 
                "Labels] = @Original_NLabels)) AND ((@IsNull_OutStkWarnSalInv = 1 AND [OutStkWarn"& _ 
                "SalInv] IS NULL) OR ([OutStkWarnSalInv] = @Original_OutStkWarnSalInv)) AND ((@Is"& _ 
                "Null_OutStkWarnSalOrder = 1 AND [OutStkWarnSalOrder] IS NULL) OR ([OutStkWarnSal"& _ 
                "Order] = @Original_OutStkWarnSalOrder)) AND ((@IsNull_UserDoesNotWantUM = 1 AND "& _ 
                "[UserDoesNotWantUM] IS NULL) OR ([UserDoesNotWantUM] = @Original_UserDoesNotWant"& _ 
                "UM)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlwDupPtNoForVend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPODropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPONonDropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncPOOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NextWorkTicketNo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutStkWarnSalInv", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutStkWarnSalOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserDoesNotWantUM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Index", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Index", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AllowDupUpcSkuVal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowDupUpcSkuVal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AlwDupPtNoForVend", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlwDupPtNoForVend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlwDupPtNoForVend", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPODropShip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPODropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPODropShip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPONonDropShip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPONonDropShip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPONonDropShip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ATCrtPOWorkTickets", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATCrtPOWorkTickets", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldEnabled5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldEnabled5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldEnabled5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel2", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel3", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel4", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CustomFieldLabel5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomFieldLabel5", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomFieldLabel5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultClass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultClass", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GLFreightAccountIndex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GLFreightAccountIndex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncPOOnQtyAvail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncPOOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncPOOnQtyAvail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncWkTkOnQtyAvail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncWkTkOnQtyAvail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LastUpdateCounter", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdateCounter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NextWorkTicketNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NextWorkTicketNo", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NextWorkTicketNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NLabels", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NLabels", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NLabels", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OutStkWarnSalInv", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutStkWarnSalInv", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalInv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OutStkWarnSalOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutStkWarnSalOrder", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OutStkWarnSalOrder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserDoesNotWantUM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserDoesNotWantUM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserDoesNotWantUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Index], AllowDupUpcSkuVal, AlwDupPtNoForVend, ATCrtPODropShip, ATCrtPONon"& _ 
                "DropShip, ATCrtPOWorkTickets, CustomFieldEnabled1, CustomFieldEnabled2, CustomFi"& _ 
                "eldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, CustomFieldLabel1, Custom"& _ 
                "FieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, DefaultCla"& _ 
                "ss, GLFreightAccountIndex, GUID, IncPOOnQtyAvail, IncWkTkOnQtyAvail, LastUpdateC"& _ 
                "ounter, NextWorkTicketNo, NLabels, OutStkWarnSalInv, OutStkWarnSalOrder, UserDoe"& _ 
                "sNotWantUM FROM Default_Inventory_Data"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM Default_Inventory_Data"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillDefaultInventoryData(ByVal dataTable As MirroredDataDataSet.Default_Inventory_DataDataTable) As Integer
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
        Public Overloads Overridable Function GetDefaultInventoryData() As MirroredDataDataSet.Default_Inventory_DataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MirroredDataDataSet.Default_Inventory_DataDataTable = New MirroredDataDataSet.Default_Inventory_DataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.Default_Inventory_DataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Default_Inventory_Data")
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
        Public Overloads Overridable Function Delete(ByVal Original_Index As Short, ByVal Original_AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal Original_AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_DefaultClass As Global.System.Nullable(Of Integer), ByVal Original_GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_NextWorkTicketNo As String, ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal Original_UserDoesNotWantUM As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Index,Short)
            If (Original_AllowDupUpcSkuVal.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AllowDupUpcSkuVal.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_AlwDupPtNoForVend.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AlwDupPtNoForVend.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPODropShip.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ATCrtPODropShip.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPONonDropShip.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ATCrtPONonDropShip.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPOWorkTickets.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ATCrtPOWorkTickets.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CustomFieldLabel1,String)
            End If
            If (Original_CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_CustomFieldLabel2,String)
            End If
            If (Original_CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_CustomFieldLabel3,String)
            End If
            If (Original_CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_CustomFieldLabel4,String)
            End If
            If (Original_CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_CustomFieldLabel5,String)
            End If
            If (Original_DefaultClass.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_DefaultClass.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_GLFreightAccountIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_GLFreightAccountIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_GUID,String)
            End If
            If (Original_IncPOOnQtyAvail.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_IncPOOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_IncWkTkOnQtyAvail.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_IncWkTkOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_NextWorkTicketNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_NextWorkTicketNo,String)
            End If
            If (Original_NLabels.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_NLabels.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_OutStkWarnSalInv.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_OutStkWarnSalInv.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_OutStkWarnSalOrder.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_OutStkWarnSalOrder.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_UserDoesNotWantUM.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_UserDoesNotWantUM.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal Index As Short, ByVal AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal DefaultClass As Global.System.Nullable(Of Integer), ByVal GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal NextWorkTicketNo As String, ByVal NLabels As Global.System.Nullable(Of Short), ByVal OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal UserDoesNotWantUM As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Index,Short)
            If (AllowDupUpcSkuVal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AllowDupUpcSkuVal.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AlwDupPtNoForVend.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AlwDupPtNoForVend.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPODropShip.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ATCrtPODropShip.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPONonDropShip.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ATCrtPONonDropShip.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPOWorkTickets.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ATCrtPOWorkTickets.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CustomFieldLabel1,String)
            End If
            If (CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CustomFieldLabel2,String)
            End If
            If (CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CustomFieldLabel3,String)
            End If
            If (CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CustomFieldLabel4,String)
            End If
            If (CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CustomFieldLabel5,String)
            End If
            If (DefaultClass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DefaultClass.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GLFreightAccountIndex.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(GLFreightAccountIndex.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(GUID,String)
            End If
            If (IncPOOnQtyAvail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IncPOOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (IncWkTkOnQtyAvail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(IncWkTkOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (NextWorkTicketNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(NextWorkTicketNo,String)
            End If
            If (NLabels.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OutStkWarnSalInv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(OutStkWarnSalInv.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OutStkWarnSalOrder.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(OutStkWarnSalOrder.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (UserDoesNotWantUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(UserDoesNotWantUM.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Index As Short, ByVal AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal DefaultClass As Global.System.Nullable(Of Integer), ByVal GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal NextWorkTicketNo As String, ByVal NLabels As Global.System.Nullable(Of Short), ByVal OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal UserDoesNotWantUM As Global.System.Nullable(Of Boolean), ByVal Original_Index As Short, ByVal Original_AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal Original_AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_DefaultClass As Global.System.Nullable(Of Integer), ByVal Original_GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_NextWorkTicketNo As String, ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal Original_UserDoesNotWantUM As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Index,Short)
            If (AllowDupUpcSkuVal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AllowDupUpcSkuVal.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (AlwDupPtNoForVend.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AlwDupPtNoForVend.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPODropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ATCrtPODropShip.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPONonDropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ATCrtPONonDropShip.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ATCrtPOWorkTickets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ATCrtPOWorkTickets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CustomFieldLabel1,String)
            End If
            If (CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CustomFieldLabel2,String)
            End If
            If (CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CustomFieldLabel3,String)
            End If
            If (CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CustomFieldLabel4,String)
            End If
            If (CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CustomFieldLabel5,String)
            End If
            If (DefaultClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DefaultClass.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (GLFreightAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(GLFreightAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(GUID,String)
            End If
            If (IncPOOnQtyAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IncPOOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (IncWkTkOnQtyAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IncWkTkOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (NextWorkTicketNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(NextWorkTicketNo,String)
            End If
            If (NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OutStkWarnSalInv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(OutStkWarnSalInv.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OutStkWarnSalOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OutStkWarnSalOrder.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (UserDoesNotWantUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(UserDoesNotWantUM.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Index,Short)
            If (Original_AllowDupUpcSkuVal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_AllowDupUpcSkuVal.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_AlwDupPtNoForVend.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_AlwDupPtNoForVend.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPODropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ATCrtPODropShip.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPONonDropShip.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ATCrtPONonDropShip.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_ATCrtPOWorkTickets.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_ATCrtPOWorkTickets.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_CustomFieldEnabled1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_CustomFieldEnabled2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_CustomFieldEnabled3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_CustomFieldEnabled4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldEnabled5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_CustomFieldEnabled5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomFieldLabel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_CustomFieldLabel1,String)
            End If
            If (Original_CustomFieldLabel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_CustomFieldLabel2,String)
            End If
            If (Original_CustomFieldLabel3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_CustomFieldLabel3,String)
            End If
            If (Original_CustomFieldLabel4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_CustomFieldLabel4,String)
            End If
            If (Original_CustomFieldLabel5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_CustomFieldLabel5,String)
            End If
            If (Original_DefaultClass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_DefaultClass.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_GLFreightAccountIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_GLFreightAccountIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_GUID,String)
            End If
            If (Original_IncPOOnQtyAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_IncPOOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_IncWkTkOnQtyAvail.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_IncWkTkOnQtyAvail.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_LastUpdateCounter.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_LastUpdateCounter.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_NextWorkTicketNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_NextWorkTicketNo,String)
            End If
            If (Original_NLabels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_NLabels.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_OutStkWarnSalInv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_OutStkWarnSalInv.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_OutStkWarnSalOrder.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_OutStkWarnSalOrder.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_UserDoesNotWantUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_UserDoesNotWantUM.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal CustomFieldLabel1 As String, ByVal CustomFieldLabel2 As String, ByVal CustomFieldLabel3 As String, ByVal CustomFieldLabel4 As String, ByVal CustomFieldLabel5 As String, ByVal DefaultClass As Global.System.Nullable(Of Integer), ByVal GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal GUID As String, ByVal IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal NextWorkTicketNo As String, ByVal NLabels As Global.System.Nullable(Of Short), ByVal OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal UserDoesNotWantUM As Global.System.Nullable(Of Boolean), ByVal Original_Index As Short, ByVal Original_AllowDupUpcSkuVal As Global.System.Nullable(Of Boolean), ByVal Original_AlwDupPtNoForVend As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPODropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPONonDropShip As Global.System.Nullable(Of Boolean), ByVal Original_ATCrtPOWorkTickets As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled1 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled2 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled3 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled4 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldEnabled5 As Global.System.Nullable(Of Boolean), ByVal Original_CustomFieldLabel1 As String, ByVal Original_CustomFieldLabel2 As String, ByVal Original_CustomFieldLabel3 As String, ByVal Original_CustomFieldLabel4 As String, ByVal Original_CustomFieldLabel5 As String, ByVal Original_DefaultClass As Global.System.Nullable(Of Integer), ByVal Original_GLFreightAccountIndex As Global.System.Nullable(Of Integer), ByVal Original_GUID As String, ByVal Original_IncPOOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_IncWkTkOnQtyAvail As Global.System.Nullable(Of Boolean), ByVal Original_LastUpdateCounter As Global.System.Nullable(Of Integer), ByVal Original_NextWorkTicketNo As String, ByVal Original_NLabels As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalInv As Global.System.Nullable(Of Short), ByVal Original_OutStkWarnSalOrder As Global.System.Nullable(Of Short), ByVal Original_UserDoesNotWantUM As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_Index, AllowDupUpcSkuVal, AlwDupPtNoForVend, ATCrtPODropShip, ATCrtPONonDropShip, ATCrtPOWorkTickets, CustomFieldEnabled1, CustomFieldEnabled2, CustomFieldEnabled3, CustomFieldEnabled4, CustomFieldEnabled5, CustomFieldLabel1, CustomFieldLabel2, CustomFieldLabel3, CustomFieldLabel4, CustomFieldLabel5, DefaultClass, GLFreightAccountIndex, GUID, IncPOOnQtyAvail, IncWkTkOnQtyAvail, LastUpdateCounter, NextWorkTicketNo, NLabels, OutStkWarnSalInv, OutStkWarnSalOrder, UserDoesNotWantUM, Original_Index, Original_AllowDupUpcSkuVal, Original_AlwDupPtNoForVend, Original_ATCrtPODropShip, Original_ATCrtPONonDropShip, Original_ATCrtPOWorkTickets, Original_CustomFieldEnabled1, Original_CustomFieldEnabled2, Original_CustomFieldEnabled3, Original_CustomFieldEnabled4, Original_CustomFieldEnabled5, Original_CustomFieldLabel1, Original_CustomFieldLabel2, Original_CustomFieldLabel3, Original_CustomFieldLabel4, Original_CustomFieldLabel5, Original_DefaultClass, Original_GLFreightAccountIndex, Original_GUID, Original_IncPOOnQtyAvail, Original_IncWkTkOnQtyAvail, Original_LastUpdateCounter, Original_NextWorkTicketNo, Original_NLabels, Original_OutStkWarnSalInv, Original_OutStkWarnSalOrder, Original_UserDoesNotWantUM)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ClearDefaultInventoryData() As Integer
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
