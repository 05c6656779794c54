' Reads and writes the CompanyInformation table of a SQL Server database through a typed data
' table. InitConnection builds a connection from an application setting. InitCommands builds three
' commands on it: a text SELECT at index 0 and two stored-procedure commands at indexes 1 and 2.
' The fill and get methods point the adapter's select command at index 0 before filling. The four
' Update overloads pass tables, data sets or rows straight to the adapter and return the count of
' rows it reports as updated.
Namespace MirroredDataDataSetTableAdapters
    
    Partial Public Class CompanyInformationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Set only by InitConnection in the code here.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the three commands at indexes 0 to 2. Index 0 is the only one the fill and get
        ''' methods use.
        ''' </summary>
        Private _commands() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Only the connection string is set here; the connection is not opened.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = SettingsAccess.AppSettings.MirroredDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommands()
            ' In Visual Basic the 2 is the upper index, not the length, so this array holds three
            ' commands, at indexes 0, 1 and 2.
            Me._commands = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commands(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' All three commands are given the same Connection value in turn.
            Me._commands(0).Connection = Me.Connection
            ' The string pieces join into one query, so "Post" plus "Code" reads PostCode and
            ' "CompanyI" plus "nformation" reads CompanyInformation. ChrW(13) and ChrW(10) put a
            ' CR LF line break before FROM. With no WHERE clause, the query returns every row of
            ' the table.
            Me._commands(0).CommandText = "SELECT        Name, SerialNumber, AddressLine1, AddressLine2, AddressLine3, Post" & _
                "Code, ConfirmationFooter, VATNo, ModifiedDate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            CompanyI" & _
                "nformation"
            Me._commands(0).CommandType = Global.System.Data.CommandType.Text
            Me._commands(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(1).Connection = Me.Connection
            Me._commands(1).CommandText = "spCompanyInformation_Insert"
            Me._commands(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            ' The insert command's only parameter is an Int return value (size 4, precision 10,
            ' scale 0), so callers can read the procedure's RETURN status after it runs.
            Me._commands(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, CType(10, Byte), CType(0, Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commands(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commands(2).Connection = Me.Connection
            Me._commands(2).CommandText = "spCompanyInformation_Update"
            Me._commands(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            ' Carries the same lone return-value parameter as the insert command at index 1.
            Me._commands(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnValue", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, CType(10, Byte), CType(0, Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillCompanyInformation(ByVal dataTable As MirroredDataDataSet.CompanyInformationDataTable) As Integer
            ' The select command is set on each call, so command 0 is used even if the adapter's
            ' select command was changed elsewhere.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is false, existing rows stay and the fetched rows are added to
            ' them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DataAdapter.Fill returns the number of rows added or refreshed. For example, a table
            ' holding a single company record gives 1.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetCompanyInformation() As MirroredDataDataSet.CompanyInformationDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A fresh table is built on each call, so ClearBeforeFill has no effect here and
            ' earlier results are never mixed in.
            Dim dataTable As MirroredDataDataSet.CompanyInformationDataTable = New MirroredDataDataSet.CompanyInformationDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MirroredDataDataSet.CompanyInformationDataTable) As Integer
            ' DataAdapter.Update sends each added, modified or deleted row through the adapter's
            ' matching command. It returns how many rows it updated, so a table with no changes
            ' returns 0.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MirroredDataDataSet) As Integer
            ' Only the table mapped under the name "CompanyInformation" in the data set is
            ' written.
            Return Me.Adapter.Update(dataSet, "CompanyInformation")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array, so it goes through the same
            ' adapter overload as the method below.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows with no pending change are skipped by the adapter and add nothing to the
            ' returned count.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
