Option Strict Off
Option Explicit On

Namespace MirroredDataDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As MirroredDataDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._auditTrailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._auditTrailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._companyInformationAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companyInformationAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._companySetupFlagsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._companySetupFlagsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customerHistoryAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customerHistoryAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._customersAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customersAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._transactionLogAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._transactionLogAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._currentCompanyAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._currentCompanyAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._vendorsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._vendorHistoryAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorHistoryAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dataToMirrorAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dataToMirrorAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._addressesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._addressesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._optionalDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._optionalDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lineItemsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lineItemsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lineItemAttributesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lineItemAttributesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lineItemComponentsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lineItemComponentsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lineItemHistoryAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lineItemHistoryAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lineItemPriceLevelsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lineItemPriceLevelsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._chartAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chartAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._chartHistoryAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chartHistoryAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._chartPurgeDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chartPurgeDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeeEEDetailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeeEEDetailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeeERDetailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeeERDetailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeePayInfoAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeePayInfoAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeePayrollDetailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeePayrollDetailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._employeeDirectDepositAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._employeeDirectDepositAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxAuthoritiesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxAuthoritiesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxCodesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxCodesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taxTableDetailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxTableDetailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._costAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._costAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._phaseAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._phaseAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._jrnlSNoAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._jrnlSNoAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultItemTaxTypesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultItemTaxTypesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultPayMethodAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultPayMethodAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultStatementDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultStatementDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultVendorDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultVendorDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeeEEFieldsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeeEEFieldsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeePayLevelAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeePayLevelAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeePayrollLookupAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeePayrollLookupAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeeERFieldsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeeERFieldsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeeGeneralDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeeGeneralDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeeW2BoxesAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeeW2BoxesAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultEmployeeW2FieldsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultEmployeeW2FieldsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._generalDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._generalDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._generalData2Adapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._generalData2Adapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._batchPostingDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._batchPostingDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._periodsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._periodsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._accountSegmentsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._accountSegmentsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultPriceLevelsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultPriceLevelsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultShipMethodAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultShipMethodAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultGLAccountsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultGLAccountsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultInventoryDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultInventoryDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bomHistoryAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bomHistoryAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bomItemsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bomItemsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._bomHistoryComponentsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bomHistoryComponentsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._workTicketHeaderAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workTicketHeaderAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._workTicketDetailAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workTicketDetailAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._contactsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._contactsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._eventLogAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eventLogAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ticketRegisterAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ticketRegisterAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._inventoryCostAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._inventoryCostAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._currentCompany1Adapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._currentCompany1Adapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._versionAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._versionAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultCustomerDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultCustomerDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._defaultJobDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defaultJobDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._jobDataAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._jobDataAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            If ((Not (Me._optionsAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._optionsAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connectio"& _ 
                        "n s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger"& _ 
                        "Selection to the same connection.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctio"& _ 
                        "ns or the connection is not in an open state.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._auditTrailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._auditTrailAdapter, Me._auditTrailAdapter.Connection)
                    Me._auditTrailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._auditTrailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._auditTrailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._auditTrailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._auditTrailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companyInformationAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companyInformationAdapter, Me._companyInformationAdapter.Connection)
                    Me._companyInformationAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._companyInformationAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._companyInformationAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companyInformationAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companyInformationAdapter.Adapter)
                    End If
                End If
                If (Not (Me._companySetupFlagsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._companySetupFlagsAdapter, Me._companySetupFlagsAdapter.Connection)
                    Me._companySetupFlagsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._companySetupFlagsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._companySetupFlagsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._companySetupFlagsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._companySetupFlagsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customerHistoryAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customerHistoryAdapter, Me._customerHistoryAdapter.Connection)
                    Me._customerHistoryAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customerHistoryAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customerHistoryAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customerHistoryAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customerHistoryAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customersAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customersAdapter, Me._customersAdapter.Connection)
                    Me._customersAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customersAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customersAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customersAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customersAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transactionLogAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transactionLogAdapter, Me._transactionLogAdapter.Connection)
                    Me._transactionLogAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionLogAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._transactionLogAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transactionLogAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transactionLogAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currentCompanyAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currentCompanyAdapter, Me._currentCompanyAdapter.Connection)
                    Me._currentCompanyAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currentCompanyAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currentCompanyAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currentCompanyAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currentCompanyAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorsAdapter, Me._vendorsAdapter.Connection)
                    Me._vendorsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorHistoryAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorHistoryAdapter, Me._vendorHistoryAdapter.Connection)
                    Me._vendorHistoryAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorHistoryAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorHistoryAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorHistoryAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorHistoryAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dataToMirrorAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dataToMirrorAdapter, Me._dataToMirrorAdapter.Connection)
                    Me._dataToMirrorAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dataToMirrorAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dataToMirrorAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dataToMirrorAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dataToMirrorAdapter.Adapter)
                    End If
                End If
                If (Not (Me._addressesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._addressesAdapter, Me._addressesAdapter.Connection)
                    Me._addressesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._addressesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._addressesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._addressesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._addressesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._optionalDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._optionalDataAdapter, Me._optionalDataAdapter.Connection)
                    Me._optionalDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._optionalDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._optionalDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._optionalDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._optionalDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lineItemsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lineItemsAdapter, Me._lineItemsAdapter.Connection)
                    Me._lineItemsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lineItemsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lineItemsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lineItemsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lineItemAttributesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lineItemAttributesAdapter, Me._lineItemAttributesAdapter.Connection)
                    Me._lineItemAttributesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemAttributesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lineItemAttributesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lineItemAttributesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lineItemAttributesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lineItemComponentsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lineItemComponentsAdapter, Me._lineItemComponentsAdapter.Connection)
                    Me._lineItemComponentsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemComponentsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lineItemComponentsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lineItemComponentsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lineItemComponentsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lineItemHistoryAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lineItemHistoryAdapter, Me._lineItemHistoryAdapter.Connection)
                    Me._lineItemHistoryAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemHistoryAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lineItemHistoryAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lineItemHistoryAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lineItemHistoryAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lineItemPriceLevelsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lineItemPriceLevelsAdapter, Me._lineItemPriceLevelsAdapter.Connection)
                    Me._lineItemPriceLevelsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemPriceLevelsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lineItemPriceLevelsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lineItemPriceLevelsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lineItemPriceLevelsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chartAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chartAdapter, Me._chartAdapter.Connection)
                    Me._chartAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chartAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chartAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chartAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chartAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chartHistoryAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chartHistoryAdapter, Me._chartHistoryAdapter.Connection)
                    Me._chartHistoryAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chartHistoryAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chartHistoryAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chartHistoryAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chartHistoryAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chartPurgeDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chartPurgeDataAdapter, Me._chartPurgeDataAdapter.Connection)
                    Me._chartPurgeDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chartPurgeDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chartPurgeDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chartPurgeDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chartPurgeDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeesAdapter, Me._employeesAdapter.Connection)
                    Me._employeesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeeEEDetailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeeEEDetailAdapter, Me._employeeEEDetailAdapter.Connection)
                    Me._employeeEEDetailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeEEDetailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeeEEDetailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeeEEDetailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeeEEDetailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeeERDetailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeeERDetailAdapter, Me._employeeERDetailAdapter.Connection)
                    Me._employeeERDetailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeERDetailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeeERDetailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeeERDetailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeeERDetailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeePayInfoAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeePayInfoAdapter, Me._employeePayInfoAdapter.Connection)
                    Me._employeePayInfoAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeePayInfoAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeePayInfoAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeePayInfoAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeePayInfoAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeePayrollDetailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeePayrollDetailAdapter, Me._employeePayrollDetailAdapter.Connection)
                    Me._employeePayrollDetailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeePayrollDetailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeePayrollDetailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeePayrollDetailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeePayrollDetailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._employeeDirectDepositAdapter) Is Nothing) Then
                    revertConnections.Add(Me._employeeDirectDepositAdapter, Me._employeeDirectDepositAdapter.Connection)
                    Me._employeeDirectDepositAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeDirectDepositAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._employeeDirectDepositAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._employeeDirectDepositAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._employeeDirectDepositAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxAuthoritiesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxAuthoritiesAdapter, Me._taxAuthoritiesAdapter.Connection)
                    Me._taxAuthoritiesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxAuthoritiesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxAuthoritiesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxAuthoritiesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxAuthoritiesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxCodesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxCodesAdapter, Me._taxCodesAdapter.Connection)
                    Me._taxCodesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxCodesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxCodesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxCodesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxCodesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxTableAdapter, Me._taxTableAdapter.Connection)
                    Me._taxTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxTableDetailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxTableDetailAdapter, Me._taxTableDetailAdapter.Connection)
                    Me._taxTableDetailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTableDetailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxTableDetailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxTableDetailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxTableDetailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._costAdapter) Is Nothing) Then
                    revertConnections.Add(Me._costAdapter, Me._costAdapter.Connection)
                    Me._costAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._costAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._costAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._costAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._costAdapter.Adapter)
                    End If
                End If
                If (Not (Me._phaseAdapter) Is Nothing) Then
                    revertConnections.Add(Me._phaseAdapter, Me._phaseAdapter.Connection)
                    Me._phaseAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._phaseAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._phaseAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._phaseAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._phaseAdapter.Adapter)
                    End If
                End If
                If (Not (Me._jrnlSNoAdapter) Is Nothing) Then
                    revertConnections.Add(Me._jrnlSNoAdapter, Me._jrnlSNoAdapter.Connection)
                    Me._jrnlSNoAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._jrnlSNoAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._jrnlSNoAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._jrnlSNoAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._jrnlSNoAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultItemTaxTypesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultItemTaxTypesAdapter, Me._defaultItemTaxTypesAdapter.Connection)
                    Me._defaultItemTaxTypesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultItemTaxTypesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultItemTaxTypesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultItemTaxTypesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultItemTaxTypesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultPayMethodAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultPayMethodAdapter, Me._defaultPayMethodAdapter.Connection)
                    Me._defaultPayMethodAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultPayMethodAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultPayMethodAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultPayMethodAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultPayMethodAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultStatementDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultStatementDataAdapter, Me._defaultStatementDataAdapter.Connection)
                    Me._defaultStatementDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultStatementDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultStatementDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultStatementDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultStatementDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultVendorDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultVendorDataAdapter, Me._defaultVendorDataAdapter.Connection)
                    Me._defaultVendorDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultVendorDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultVendorDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultVendorDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultVendorDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeeEEFieldsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeeEEFieldsAdapter, Me._defaultEmployeeEEFieldsAdapter.Connection)
                    Me._defaultEmployeeEEFieldsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeEEFieldsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeeEEFieldsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeeEEFieldsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeeEEFieldsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeePayLevelAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeePayLevelAdapter, Me._defaultEmployeePayLevelAdapter.Connection)
                    Me._defaultEmployeePayLevelAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeePayLevelAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeePayLevelAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeePayLevelAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeePayLevelAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeePayrollLookupAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeePayrollLookupAdapter, Me._defaultEmployeePayrollLookupAdapter.Connection)
                    Me._defaultEmployeePayrollLookupAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeePayrollLookupAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeePayrollLookupAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeePayrollLookupAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeePayrollLookupAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeeERFieldsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeeERFieldsAdapter, Me._defaultEmployeeERFieldsAdapter.Connection)
                    Me._defaultEmployeeERFieldsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeERFieldsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeeERFieldsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeeERFieldsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeeERFieldsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeeGeneralDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeeGeneralDataAdapter, Me._defaultEmployeeGeneralDataAdapter.Connection)
                    Me._defaultEmployeeGeneralDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeGeneralDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeeGeneralDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeeGeneralDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeeGeneralDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeeW2BoxesAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeeW2BoxesAdapter, Me._defaultEmployeeW2BoxesAdapter.Connection)
                    Me._defaultEmployeeW2BoxesAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeW2BoxesAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeeW2BoxesAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeeW2BoxesAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeeW2BoxesAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultEmployeeW2FieldsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultEmployeeW2FieldsAdapter, Me._defaultEmployeeW2FieldsAdapter.Connection)
                    Me._defaultEmployeeW2FieldsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeW2FieldsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultEmployeeW2FieldsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultEmployeeW2FieldsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultEmployeeW2FieldsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._generalDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._generalDataAdapter, Me._generalDataAdapter.Connection)
                    Me._generalDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._generalDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._generalDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._generalDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._generalDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._generalData2Adapter) Is Nothing) Then
                    revertConnections.Add(Me._generalData2Adapter, Me._generalData2Adapter.Connection)
                    Me._generalData2Adapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._generalData2Adapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._generalData2Adapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._generalData2Adapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._generalData2Adapter.Adapter)
                    End If
                End If
                If (Not (Me._batchPostingDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._batchPostingDataAdapter, Me._batchPostingDataAdapter.Connection)
                    Me._batchPostingDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._batchPostingDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._batchPostingDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._batchPostingDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._batchPostingDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._periodsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._periodsAdapter, Me._periodsAdapter.Connection)
                    Me._periodsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._periodsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._periodsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._periodsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._periodsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._accountSegmentsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._accountSegmentsAdapter, Me._accountSegmentsAdapter.Connection)
                    Me._accountSegmentsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._accountSegmentsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._accountSegmentsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._accountSegmentsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._accountSegmentsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultPriceLevelsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultPriceLevelsAdapter, Me._defaultPriceLevelsAdapter.Connection)
                    Me._defaultPriceLevelsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultPriceLevelsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultPriceLevelsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultPriceLevelsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultPriceLevelsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultShipMethodAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultShipMethodAdapter, Me._defaultShipMethodAdapter.Connection)
                    Me._defaultShipMethodAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultShipMethodAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultShipMethodAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultShipMethodAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultShipMethodAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultGLAccountsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultGLAccountsAdapter, Me._defaultGLAccountsAdapter.Connection)
                    Me._defaultGLAccountsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultGLAccountsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultGLAccountsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultGLAccountsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultGLAccountsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultInventoryDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultInventoryDataAdapter, Me._defaultInventoryDataAdapter.Connection)
                    Me._defaultInventoryDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultInventoryDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultInventoryDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultInventoryDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultInventoryDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bomHistoryAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bomHistoryAdapter, Me._bomHistoryAdapter.Connection)
                    Me._bomHistoryAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bomHistoryAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bomHistoryAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bomHistoryAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bomHistoryAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bomItemsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bomItemsAdapter, Me._bomItemsAdapter.Connection)
                    Me._bomItemsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bomItemsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bomItemsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bomItemsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bomItemsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bomHistoryComponentsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bomHistoryComponentsAdapter, Me._bomHistoryComponentsAdapter.Connection)
                    Me._bomHistoryComponentsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bomHistoryComponentsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bomHistoryComponentsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bomHistoryComponentsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bomHistoryComponentsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workTicketHeaderAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workTicketHeaderAdapter, Me._workTicketHeaderAdapter.Connection)
                    Me._workTicketHeaderAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._workTicketHeaderAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._workTicketHeaderAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workTicketHeaderAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workTicketHeaderAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workTicketDetailAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workTicketDetailAdapter, Me._workTicketDetailAdapter.Connection)
                    Me._workTicketDetailAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._workTicketDetailAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._workTicketDetailAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workTicketDetailAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workTicketDetailAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contactsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contactsAdapter, Me._contactsAdapter.Connection)
                    Me._contactsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._contactsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._contactsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._contactsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contactsAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eventLogAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eventLogAdapter, Me._eventLogAdapter.Connection)
                    Me._eventLogAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._eventLogAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._eventLogAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eventLogAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eventLogAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ticketRegisterAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ticketRegisterAdapter, Me._ticketRegisterAdapter.Connection)
                    Me._ticketRegisterAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketRegisterAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ticketRegisterAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ticketRegisterAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ticketRegisterAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inventoryCostAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inventoryCostAdapter, Me._inventoryCostAdapter.Connection)
                    Me._inventoryCostAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryCostAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inventoryCostAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inventoryCostAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inventoryCostAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currentCompany1Adapter) Is Nothing) Then
                    revertConnections.Add(Me._currentCompany1Adapter, Me._currentCompany1Adapter.Connection)
                    Me._currentCompany1Adapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currentCompany1Adapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currentCompany1Adapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currentCompany1Adapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currentCompany1Adapter.Adapter)
                    End If
                End If
                If (Not (Me._versionAdapter) Is Nothing) Then
                    revertConnections.Add(Me._versionAdapter, Me._versionAdapter.Connection)
                    Me._versionAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._versionAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._versionAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._versionAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._versionAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultCustomerDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultCustomerDataAdapter, Me._defaultCustomerDataAdapter.Connection)
                    Me._defaultCustomerDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultCustomerDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultCustomerDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultCustomerDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultCustomerDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defaultJobDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defaultJobDataAdapter, Me._defaultJobDataAdapter.Connection)
                    Me._defaultJobDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultJobDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._defaultJobDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defaultJobDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defaultJobDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._jobDataAdapter) Is Nothing) Then
                    revertConnections.Add(Me._jobDataAdapter, Me._jobDataAdapter.Connection)
                    Me._jobDataAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._jobDataAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._jobDataAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._jobDataAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._jobDataAdapter.Adapter)
                    End If
                End If
                If (Not (Me._optionsAdapter) Is Nothing) Then
                    revertConnections.Add(Me._optionsAdapter, Me._optionsAdapter.Connection)
                    Me._optionsAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._optionsAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._optionsAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._optionsAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._optionsAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateModifiedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateAddedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateAddedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateModifiedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._auditTrailAdapter) Is Nothing) Then
                    Me._auditTrailAdapter.Connection = CType(revertConnections(Me._auditTrailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._auditTrailAdapter.Transaction = Nothing
                End If
                If (Not (Me._companyInformationAdapter) Is Nothing) Then
                    Me._companyInformationAdapter.Connection = CType(revertConnections(Me._companyInformationAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._companyInformationAdapter.Transaction = Nothing
                End If
                If (Not (Me._companySetupFlagsAdapter) Is Nothing) Then
                    Me._companySetupFlagsAdapter.Connection = CType(revertConnections(Me._companySetupFlagsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._companySetupFlagsAdapter.Transaction = Nothing
                End If
                If (Not (Me._customerHistoryAdapter) Is Nothing) Then
                    Me._customerHistoryAdapter.Connection = CType(revertConnections(Me._customerHistoryAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customerHistoryAdapter.Transaction = Nothing
                End If
                If (Not (Me._customersAdapter) Is Nothing) Then
                    Me._customersAdapter.Connection = CType(revertConnections(Me._customersAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customersAdapter.Transaction = Nothing
                End If
                If (Not (Me._transactionLogAdapter) Is Nothing) Then
                    Me._transactionLogAdapter.Connection = CType(revertConnections(Me._transactionLogAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._transactionLogAdapter.Transaction = Nothing
                End If
                If (Not (Me._currentCompanyAdapter) Is Nothing) Then
                    Me._currentCompanyAdapter.Connection = CType(revertConnections(Me._currentCompanyAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currentCompanyAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorsAdapter) Is Nothing) Then
                    Me._vendorsAdapter.Connection = CType(revertConnections(Me._vendorsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorsAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorHistoryAdapter) Is Nothing) Then
                    Me._vendorHistoryAdapter.Connection = CType(revertConnections(Me._vendorHistoryAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorHistoryAdapter.Transaction = Nothing
                End If
                If (Not (Me._dataToMirrorAdapter) Is Nothing) Then
                    Me._dataToMirrorAdapter.Connection = CType(revertConnections(Me._dataToMirrorAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dataToMirrorAdapter.Transaction = Nothing
                End If
                If (Not (Me._addressesAdapter) Is Nothing) Then
                    Me._addressesAdapter.Connection = CType(revertConnections(Me._addressesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._addressesAdapter.Transaction = Nothing
                End If
                If (Not (Me._optionalDataAdapter) Is Nothing) Then
                    Me._optionalDataAdapter.Connection = CType(revertConnections(Me._optionalDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._optionalDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._lineItemsAdapter) Is Nothing) Then
                    Me._lineItemsAdapter.Connection = CType(revertConnections(Me._lineItemsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemsAdapter.Transaction = Nothing
                End If
                If (Not (Me._lineItemAttributesAdapter) Is Nothing) Then
                    Me._lineItemAttributesAdapter.Connection = CType(revertConnections(Me._lineItemAttributesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemAttributesAdapter.Transaction = Nothing
                End If
                If (Not (Me._lineItemComponentsAdapter) Is Nothing) Then
                    Me._lineItemComponentsAdapter.Connection = CType(revertConnections(Me._lineItemComponentsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemComponentsAdapter.Transaction = Nothing
                End If
                If (Not (Me._lineItemHistoryAdapter) Is Nothing) Then
                    Me._lineItemHistoryAdapter.Connection = CType(revertConnections(Me._lineItemHistoryAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemHistoryAdapter.Transaction = Nothing
                End If
                If (Not (Me._lineItemPriceLevelsAdapter) Is Nothing) Then
                    Me._lineItemPriceLevelsAdapter.Connection = CType(revertConnections(Me._lineItemPriceLevelsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lineItemPriceLevelsAdapter.Transaction = Nothing
                End If
                If (Not (Me._chartAdapter) Is Nothing) Then
                    Me._chartAdapter.Connection = CType(revertConnections(Me._chartAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chartAdapter.Transaction = Nothing
                End If
                If (Not (Me._chartHistoryAdapter) Is Nothing) Then
                    Me._chartHistoryAdapter.Connection = CType(revertConnections(Me._chartHistoryAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chartHistoryAdapter.Transaction = Nothing
                End If
                If (Not (Me._chartPurgeDataAdapter) Is Nothing) Then
                    Me._chartPurgeDataAdapter.Connection = CType(revertConnections(Me._chartPurgeDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chartPurgeDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeesAdapter) Is Nothing) Then
                    Me._employeesAdapter.Connection = CType(revertConnections(Me._employeesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeesAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeeEEDetailAdapter) Is Nothing) Then
                    Me._employeeEEDetailAdapter.Connection = CType(revertConnections(Me._employeeEEDetailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeEEDetailAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeeERDetailAdapter) Is Nothing) Then
                    Me._employeeERDetailAdapter.Connection = CType(revertConnections(Me._employeeERDetailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeERDetailAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeePayInfoAdapter) Is Nothing) Then
                    Me._employeePayInfoAdapter.Connection = CType(revertConnections(Me._employeePayInfoAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeePayInfoAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeePayrollDetailAdapter) Is Nothing) Then
                    Me._employeePayrollDetailAdapter.Connection = CType(revertConnections(Me._employeePayrollDetailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeePayrollDetailAdapter.Transaction = Nothing
                End If
                If (Not (Me._employeeDirectDepositAdapter) Is Nothing) Then
                    Me._employeeDirectDepositAdapter.Connection = CType(revertConnections(Me._employeeDirectDepositAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._employeeDirectDepositAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxAuthoritiesAdapter) Is Nothing) Then
                    Me._taxAuthoritiesAdapter.Connection = CType(revertConnections(Me._taxAuthoritiesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxAuthoritiesAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxCodesAdapter) Is Nothing) Then
                    Me._taxCodesAdapter.Connection = CType(revertConnections(Me._taxCodesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxCodesAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxTableAdapter) Is Nothing) Then
                    Me._taxTableAdapter.Connection = CType(revertConnections(Me._taxTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxTableDetailAdapter) Is Nothing) Then
                    Me._taxTableDetailAdapter.Connection = CType(revertConnections(Me._taxTableDetailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxTableDetailAdapter.Transaction = Nothing
                End If
                If (Not (Me._costAdapter) Is Nothing) Then
                    Me._costAdapter.Connection = CType(revertConnections(Me._costAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._costAdapter.Transaction = Nothing
                End If
                If (Not (Me._phaseAdapter) Is Nothing) Then
                    Me._phaseAdapter.Connection = CType(revertConnections(Me._phaseAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._phaseAdapter.Transaction = Nothing
                End If
                If (Not (Me._jrnlSNoAdapter) Is Nothing) Then
                    Me._jrnlSNoAdapter.Connection = CType(revertConnections(Me._jrnlSNoAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._jrnlSNoAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultItemTaxTypesAdapter) Is Nothing) Then
                    Me._defaultItemTaxTypesAdapter.Connection = CType(revertConnections(Me._defaultItemTaxTypesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultItemTaxTypesAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultPayMethodAdapter) Is Nothing) Then
                    Me._defaultPayMethodAdapter.Connection = CType(revertConnections(Me._defaultPayMethodAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultPayMethodAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultStatementDataAdapter) Is Nothing) Then
                    Me._defaultStatementDataAdapter.Connection = CType(revertConnections(Me._defaultStatementDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultStatementDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultVendorDataAdapter) Is Nothing) Then
                    Me._defaultVendorDataAdapter.Connection = CType(revertConnections(Me._defaultVendorDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultVendorDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeeEEFieldsAdapter) Is Nothing) Then
                    Me._defaultEmployeeEEFieldsAdapter.Connection = CType(revertConnections(Me._defaultEmployeeEEFieldsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeEEFieldsAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeePayLevelAdapter) Is Nothing) Then
                    Me._defaultEmployeePayLevelAdapter.Connection = CType(revertConnections(Me._defaultEmployeePayLevelAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeePayLevelAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeePayrollLookupAdapter) Is Nothing) Then
                    Me._defaultEmployeePayrollLookupAdapter.Connection = CType(revertConnections(Me._defaultEmployeePayrollLookupAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeePayrollLookupAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeeERFieldsAdapter) Is Nothing) Then
                    Me._defaultEmployeeERFieldsAdapter.Connection = CType(revertConnections(Me._defaultEmployeeERFieldsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeERFieldsAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeeGeneralDataAdapter) Is Nothing) Then
                    Me._defaultEmployeeGeneralDataAdapter.Connection = CType(revertConnections(Me._defaultEmployeeGeneralDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeGeneralDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeeW2BoxesAdapter) Is Nothing) Then
                    Me._defaultEmployeeW2BoxesAdapter.Connection = CType(revertConnections(Me._defaultEmployeeW2BoxesAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeW2BoxesAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultEmployeeW2FieldsAdapter) Is Nothing) Then
                    Me._defaultEmployeeW2FieldsAdapter.Connection = CType(revertConnections(Me._defaultEmployeeW2FieldsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultEmployeeW2FieldsAdapter.Transaction = Nothing
                End If
                If (Not (Me._generalDataAdapter) Is Nothing) Then
                    Me._generalDataAdapter.Connection = CType(revertConnections(Me._generalDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._generalDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._generalData2Adapter) Is Nothing) Then
                    Me._generalData2Adapter.Connection = CType(revertConnections(Me._generalData2Adapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._generalData2Adapter.Transaction = Nothing
                End If
                If (Not (Me._batchPostingDataAdapter) Is Nothing) Then
                    Me._batchPostingDataAdapter.Connection = CType(revertConnections(Me._batchPostingDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._batchPostingDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._periodsAdapter) Is Nothing) Then
                    Me._periodsAdapter.Connection = CType(revertConnections(Me._periodsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._periodsAdapter.Transaction = Nothing
                End If
                If (Not (Me._accountSegmentsAdapter) Is Nothing) Then
                    Me._accountSegmentsAdapter.Connection = CType(revertConnections(Me._accountSegmentsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._accountSegmentsAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultPriceLevelsAdapter) Is Nothing) Then
                    Me._defaultPriceLevelsAdapter.Connection = CType(revertConnections(Me._defaultPriceLevelsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultPriceLevelsAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultShipMethodAdapter) Is Nothing) Then
                    Me._defaultShipMethodAdapter.Connection = CType(revertConnections(Me._defaultShipMethodAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultShipMethodAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultGLAccountsAdapter) Is Nothing) Then
                    Me._defaultGLAccountsAdapter.Connection = CType(revertConnections(Me._defaultGLAccountsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultGLAccountsAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultInventoryDataAdapter) Is Nothing) Then
                    Me._defaultInventoryDataAdapter.Connection = CType(revertConnections(Me._defaultInventoryDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultInventoryDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._bomHistoryAdapter) Is Nothing) Then
                    Me._bomHistoryAdapter.Connection = CType(revertConnections(Me._bomHistoryAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bomHistoryAdapter.Transaction = Nothing
                End If
                If (Not (Me._bomItemsAdapter) Is Nothing) Then
                    Me._bomItemsAdapter.Connection = CType(revertConnections(Me._bomItemsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bomItemsAdapter.Transaction = Nothing
                End If
                If (Not (Me._bomHistoryComponentsAdapter) Is Nothing) Then
                    Me._bomHistoryComponentsAdapter.Connection = CType(revertConnections(Me._bomHistoryComponentsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bomHistoryComponentsAdapter.Transaction = Nothing
                End If
                If (Not (Me._workTicketHeaderAdapter) Is Nothing) Then
                    Me._workTicketHeaderAdapter.Connection = CType(revertConnections(Me._workTicketHeaderAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._workTicketHeaderAdapter.Transaction = Nothing
                End If
                If (Not (Me._workTicketDetailAdapter) Is Nothing) Then
                    Me._workTicketDetailAdapter.Connection = CType(revertConnections(Me._workTicketDetailAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._workTicketDetailAdapter.Transaction = Nothing
                End If
                If (Not (Me._contactsAdapter) Is Nothing) Then
                    Me._contactsAdapter.Connection = CType(revertConnections(Me._contactsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._contactsAdapter.Transaction = Nothing
                End If
                If (Not (Me._eventLogAdapter) Is Nothing) Then
                    Me._eventLogAdapter.Connection = CType(revertConnections(Me._eventLogAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._eventLogAdapter.Transaction = Nothing
                End If
                If (Not (Me._ticketRegisterAdapter) Is Nothing) Then
                    Me._ticketRegisterAdapter.Connection = CType(revertConnections(Me._ticketRegisterAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketRegisterAdapter.Transaction = Nothing
                End If
                If (Not (Me._inventoryCostAdapter) Is Nothing) Then
                    Me._inventoryCostAdapter.Connection = CType(revertConnections(Me._inventoryCostAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryCostAdapter.Transaction = Nothing
                End If
                If (Not (Me._currentCompany1Adapter) Is Nothing) Then
                    Me._currentCompany1Adapter.Connection = CType(revertConnections(Me._currentCompany1Adapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currentCompany1Adapter.Transaction = Nothing
                End If
                If (Not (Me._versionAdapter) Is Nothing) Then
                    Me._versionAdapter.Connection = CType(revertConnections(Me._versionAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._versionAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultCustomerDataAdapter) Is Nothing) Then
                    Me._defaultCustomerDataAdapter.Connection = CType(revertConnections(Me._defaultCustomerDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultCustomerDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._defaultJobDataAdapter) Is Nothing) Then
                    Me._defaultJobDataAdapter.Connection = CType(revertConnections(Me._defaultJobDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._defaultJobDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._jobDataAdapter) Is Nothing) Then
                    Me._jobDataAdapter.Connection = CType(revertConnections(Me._jobDataAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._jobDataAdapter.Transaction = Nothing
                End If
                If (Not (Me._optionsAdapter) Is Nothing) Then
                    Me._optionsAdapter.Connection = CType(revertConnections(Me._optionsAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._optionsAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
