Option Strict Off
Option Explicit On

Namespace JrnlDataSetTableAdapters
    
    Partial Public Class JrnlHdrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commands() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeCommands()
            Me._commands = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commands(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(0).Connection = Me.Connection
            Me._commands(0).CommandText = "SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"JrnlHdr.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"JrnlHdr LEFT OUTER JOIN OutputParamTable On Outpu"& _
                "tParamTable.JournalID = JrnlHdr.JournalID "
            Me._commands(0).CommandType = Global.System.Data.CommandType.Text
            Me._commands(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(1).Connection = Me.Connection
            Me._commands(1).CommandText = "dbo.usp_AutoExecuteSP_DMM_tblI_JrnlHdr"
            Me._commands(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(2).Connection = Me.Connection
            Me._commands(2).CommandText = "dbo.usp_AutoExecuteSP_DMM_FillJrnlHdr_JID_nCDateM30"
            Me._commands(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalID_Parameter", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(3).Connection = Me.Connection
            Me._commands(3).CommandText = "dbo.usp_AutoExecuteSP_DMM_GetJrnlHdr_JID_nCDateM30"
            Me._commands(3).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalID_Parameter", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrentDate", Global.System.Data.SqlDbType.Date, 3, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(4).Connection = Me.Connection
            Me._commands(4).CommandText = "dbo.usp_AutoExecuteSP_DMM_GetJrnlHdrByNRecord"
            Me._commands(4).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JournalID_Parameter", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(5).Connection = Me.Connection
            Me._commands(5).CommandText = "dbo.usp_AutoExecuteSP_DMM_GetJrnlHdrNRecords"
            Me._commands(5).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(6).Connection = Me.Connection
            Me._commands(6).CommandText = "dbo.usp_AutoExecuteSP_DMM_udtblI_JrnlHdr"
            Me._commands(6).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commands(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillJrnlHdr(ByVal dataTable As JrnlDataSet.JrnlHdrDataTable) As Integer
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
        Public Overloads Overridable Function GetJrnlHdr() As JrnlDataSet.JrnlHdrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JrnlDataSet.JrnlHdrDataTable = New JrnlDataSet.JrnlHdrDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByJHdr_JID_nCDateM30(ByVal dataTable As JrnlDataSet.JrnlHdrDataTable, ByVal JournalID As Global.System.Nullable(Of Integer), ByVal CurrentDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (JournalID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(JournalID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CurrentDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CurrentDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetJrnlHdrByNRecord(ByVal NRecord As Global.System.Nullable(Of Integer)) As JrnlDataSet.JrnlHdrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (NRecord.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NRecord.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As JrnlDataSet.JrnlHdrDataTable = New JrnlDataSet.JrnlHdrDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetJrnlHdrNRecords() As JrnlDataSet.JrnlHdrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As JrnlDataSet.JrnlHdrDataTable = New JrnlDataSet.JrnlHdrDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As JrnlDataSet.JrnlHdrDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As JrnlDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "JrnlHdr")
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
    End Class
    
End Namespace
