' Mirrors employee records and their detail data from Btrieve files into SQL Server tables, using
' typed table adapters and SqlBulkCopy. ImportEmployee drives the work: it opens the employee file
' and, depending on the load flags, up to three side files into the module-level handles. It then
' either empties and rebuilds every mirror table in batches, or replaces the rows of one employee
' through the adapters. For each employee record, CopyEmployeeToRow fills the main row and the
' private loaders add detail rows, read from the side files when AppVersionNumeric is 19 or more
' and from arrays on the employee record below that. The side-file handles and their open flags
' are shared module state, so the populate methods depend on ImportEmployee having opened them
' first, and ImportEmployee closes and resets them before it returns.
Imports System.Data.SqlClient

Module EmployeeMirror

#Region "Global Variables"
  ''' <summary>
  ''' Handles for the three side files. They persist across calls: ImportEmployee opens them,
  ''' EEERPopulate and AcctDataPayInfoPopulate read through them in between, and ImportEmployee
  ''' closes them at its end.
  ''' </summary>
  Private btrEmployeeduckbackupfields As New Btrieve
  Private btrEmployeePayrollFields As New Btrieve
  Private btrEmployeePayInfo As New Btrieve
  ''' <summary>
  ''' Record objects paired with the handles above. After a successful open, ImportEmployee
  ''' initialises each one with its handle's ThreadIndex, and the populate methods then read the
  ''' current record's values through it after each step or get.
  ''' </summary>
  Private btrEmployeeduckbackupfieldsInfo As New DefaultPayrollFields
  Private btrEmployeePayrollFieldsInfo As New EmployeePayrollFields
  Private btrEmployeePayInfoInfo As New EmployeePayInfo
  ''' <summary>
  ''' Open flags, set only after a successful btOpen. The populate methods test them and return
  ''' early when one is False, and the end of ImportEmployee uses them to decide which handles to
  ''' close. A failed open leaves its flag False, so that kind of detail row is not produced; only
  ''' the open error is logged.
  ''' </summary>
  Private bOpenEmployeeduckbackupfields As Boolean = False
  Private bOpenEmployeePayrollFields As Boolean = False
  Private bOpenEmployeePayInfo As Boolean = False
#End Region

  '''<summary>
  ''' Clear all information from the Employee tables.  Normally called before a full system update.
  '''</summary>
  Public Sub ClearEmployeeTables()
    ' One adapter per mirrored table. Each gets the shared ConnectionString before use, and every
    ' connection is closed once all six clears have been attempted.
    Dim taEmployees As New MirroredDataDataSetTableAdapters.EmployeesTableAdapter
    Dim taEmployeeEEDetailTable As New MirroredDataDataSetTableAdapters.EmployeeEEDetailTableAdapter
    Dim taEmployeeERDetail As New MirroredDataDataSetTableAdapters.EmployeeERDetailTableAdapter
    Dim taEmployeePayInfo As New MirroredDataDataSetTableAdapters.EmployeePayInfoTableAdapter
    Dim taEmployeePayrollDetail As New MirroredDataDataSetTableAdapters.EmployeePayrollDetailTableAdapter
    Dim taEmployeeDirectDepositData As New MirroredDataDataSetTableAdapters.EmployeeDirectDepositDataTableAdapter

    taEmployees.Connection.ConnectionString = ConnectionString
    taEmployeeEEDetailTable.Connection.ConnectionString = ConnectionString
    taEmployeeERDetail.Connection.ConnectionString = ConnectionString
    taEmployeePayInfo.Connection.ConnectionString = ConnectionString
    taEmployeePayrollDetail.Connection.ConnectionString = ConnectionString
    taEmployeeDirectDepositData.Connection.ConnectionString = ConnectionString

    ' A status message is shown while the clears run and is reset to empty at the end, even when
    ' some clears failed.
    StatusReporter.SetStatusBarText(StringLookup.GetString(676680881))
    ' Each clear has its own Try, so a failure is only logged and the remaining clears still run.
    ' The connections are closed afterwards either way.
    Try
      taEmployees.ClearEmployees()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try
    Try
      taEmployeeEEDetailTable.ClearEmployeeEEDetail()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try
    Try
      taEmployeeERDetail.ClearEmployeeERDetail()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try
    Try
      taEmployeePayInfo.ClearEmployeePayInfo()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try
    Try
      taEmployeePayrollDetail.ClearEmployeePayrollDetail()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try
    Try
      taEmployeeDirectDepositData.ClearEmployeeDirectDepositData()
    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681055) & ex.Message)
    End Try

    ' The clear calls cannot throw past their Try blocks, so these closes run on every call that
    ' reaches the clears.
    taEmployees.Connection.Close()
    taEmployeeEEDetailTable.Connection.Close()
    taEmployeeERDetail.Connection.Close()
    taEmployeePayInfo.Connection.Close()
    taEmployeePayrollDetail.Connection.Close()
    taEmployeeDirectDepositData.Connection.Close()

    taEmployees = Nothing
    taEmployeeEEDetailTable = Nothing
    taEmployeeERDetail = Nothing
    taEmployeePayInfo = Nothing
    taEmployeeDirectDepositData = Nothing
    StatusReporter.SetStatusBarText(String.Empty)
  End Sub

  ''' <summary>
  ''' Return the employeeID from the index passed in.
  ''' </summary>
  ''' <returns>EmployeeID on success, empty string otherwise.</returns>
  Public Function LookupEmployeeId(ByVal employeeIndex As Integer) As String
    ' Finds one employee record by its integer index and returns its EmployeeID. The result is an
    ' empty string when UpdateMirroredFile returns False, when the open fails, or when no record
    ' matches the index.
    Dim btr As New Btrieve
    Dim btrStatus As Short = 0
    Dim resultEmployeeID As String = String.Empty
    Dim empData As New Employees
    Dim sql As New PublicDefinitions.BtrieveStatus
    Dim filename As String = String.Empty

    ' The table id feeds both the freshness check and the file path. A False result from
    ' UpdateMirroredFile returns before any file is opened.
    Dim betrieve_table_id As String = StringLookup.GetString(676681069)
    If UpdateMirroredFile(betrieve_table_id) = False Then
      Return String.Empty
    End If

    filename = BuildFullFilename(betrieve_table_id)

    ' Only an OK open leads to a read. btClose below is called whatever the open returned.
    btrStatus = btr.btOpen(filename, -2)

    If btrStatus = sql.OK Then
      ' empData is bound to this handle's ThreadIndex before the get. EmployeeID is later read
      ' from empData with no explicit transfer, so that read relies on this binding being made
      ' first.
      empData.Initialize(btr.ThreadIndex)
      ' The 32-bit index is written at key offset 0. The key number passed to btGetEqual depends
      ' on AppVersionNumeric: 4 below 26 and 3 from 26 on, so version 25.2 uses key 4 and version
      ' 26 uses key 3.
      btr.SetKeyInt32(employeeIndex, 0)
      Dim keyRaw As Integer = 4

      If AppVersionNumeric >= 26 Then
        keyRaw = 3
      End If

      ' Only an OK status fills the result. Any other status, such as no record for the index,
      ' keeps the empty string.
      btrStatus = btr.btGetEqual(CShort(keyRaw), 0)
      If btrStatus = sql.OK Then
        resultEmployeeID = empData.EmployeeID
      End If
    End If

    btrStatus = btr.btClose()

    btr = Nothing
    empData = Nothing
    sql = Nothing
    Return resultEmployeeID
  End Function

  ''' <summary>
  ''' Use the passed in employee ID to load the information from this Employee into the Mirrored Data set.  
  ''' </summary>
  ''' <param name="employeeIDX">EmployeeID to retrieve data for.</param>
  Public Sub ImportEmployee(ByVal employeeIDX As String)
    ' Both modes use the six adapters, all sharing ConnectionString. The full import uses them
    ' only to clear tables and to load the detail tables for index 0. The single-employee path
    ' also reads, deletes and updates rows through them.
    Dim btr As New Btrieve
    Dim sql As New PublicDefinitions.BtrieveStatus
    Dim btrStatus As Short = 0
    Dim fwEmployeeduckbackupfiles As New PublicDefinitions.PeachtreeTableNames
    Dim taEmployees As New MirroredDataDataSetTableAdapters.EmployeesTableAdapter
    Dim taEmployeeEEDetailTable As New MirroredDataDataSetTableAdapters.EmployeeEEDetailTableAdapter
    Dim taEmployeeERDetail As New MirroredDataDataSetTableAdapters.EmployeeERDetailTableAdapter
    Dim taEmployeePayInfo As New MirroredDataDataSetTableAdapters.EmployeePayInfoTableAdapter
    Dim taEmployeePayrollDetail As New MirroredDataDataSetTableAdapters.EmployeePayrollDetailTableAdapter
    Dim taEmployeeDirectDepositData As New MirroredDataDataSetTableAdapters.EmployeeDirectDepositDataTableAdapter

    taEmployees.Connection.ConnectionString = ConnectionString
    taEmployeeEEDetailTable.Connection.ConnectionString = ConnectionString
    taEmployeeERDetail.Connection.ConnectionString = ConnectionString
    taEmployeePayInfo.Connection.ConnectionString = ConnectionString
    taEmployeePayrollDetail.Connection.ConnectionString = ConnectionString
    taEmployeeDirectDepositData.Connection.ConnectionString = ConnectionString

    ' Counters for the full import. progSearchCount counts records read, progInc counts toward the
    ' next progress step, progFinal is the progress position shown, and batchCount counts records
    ' since the last bulk write.
    Dim fname As String = String.Empty
    Dim bulkCopy As SqlClient.SqlBulkCopy
    Dim progSearchCount As Integer = 0
    Dim progressBarIncrement As Integer = 0
    Dim progInc As Integer = 0
    Dim progFinal As Integer = 0
    Dim batchCount As Integer = 0
    Dim numberOnPayrollLoaded As Integer = 0
    Dim btrFullFilename As String = String.Empty
    Dim thisEmployee As New Employees
    ' bulkError holds a bulk-copy failure so that cleanup can run before it is rethrown at the
    ' end. readFailed marks a read that stopped on a status other than end of file.
    Dim bulkError As Exception = Nothing
    Dim readFailed As Boolean = False

    ' As in LookupEmployeeId, the mirrored-file check runs first. A False result ends the call
    ' with nothing opened and no table changed.
    Dim betrieve_table_id As String = StringLookup.GetString(676593334)
    If UpdateMirroredFile(betrieve_table_id) = False Then
      Return
    End If

    btrFullFilename = BuildFullFilename(betrieve_table_id)

    ' A failed open is logged with the table id and the status, and ends the call before any
    ' clearing or writing.
    btrStatus = btr.btOpen(btrFullFilename, -2)
    If btrStatus <> sql.OK Then
      btr = Nothing
      AddLineToLog(StringLookup.GetString(676529306) & betrieve_table_id & StringLookup.GetString(676529287) & CStr(btrStatus))
      Return
    End If

    ' thisEmployee is bound to the open handle, so after each btStepFirst, btStepNext or
    ' btGetEqual its properties describe the current employee record.
    thisEmployee.Initialize(btr.ThreadIndex)

    ' From AppVersionNumeric 27.1 on, pay types are imported first, in both modes. The argument is
    ' the same lookup string that selects the full import below.
    If AppVersionNumeric >= 27.1 Then
      Dim payTypeImporter As New PayTypeImporter
      payTypeImporter.ImportPayTypes(StringLookup.GetString(676564958))
      payTypeImporter = Nothing
    End If

    ' employeeIDX selects the mode: a value equal to this lookup string imports every record, and
    ' any other value is treated as one employee ID. In full mode the record count is taken for
    ' the progress bar. If the first step hits end of file, the call returns before any table is
    ' cleared.
    If employeeIDX = StringLookup.GetString(676564958) Then
      numberOnPayrollLoaded = btr.NumberOfRecords
      btrStatus = btr.btStepFirst(0)
      If btrStatus = sql.EndOfFile Then
        btrStatus = btr.btClose()
        btr = Nothing
        thisEmployee = Nothing
        Return
      End If
    Else
      ' The key is the ID with a lookup string appended, passed with a length of the ID's length
      ' plus one; for the ID "ABC" the length is 4. If btGetEqual on key 0 fails, the handle is
      ' closed, the miss is logged, and the call ends with no table changed.
      btr.SetKeyString(employeeIDX & StringLookup.GetString(676585492), CShort(employeeIDX.Length + 1), 0)
      btrStatus = btr.btGetEqual(0, 0)
      If btrStatus <> sql.OK Then
        btr.btClose()

        btr = Nothing
        thisEmployee = Nothing
        AddLineToLog(StringLookup.GetString(676680976) & employeeIDX & StringLookup.GetString(676529450))
        Return
      End If
    End If


    ' This row and table are placeholders. The full mode replaces both before adding rows, and the
    ' single mode replaces both from the adapter.
    Dim employeeRow As MirroredDataDataSet.EmployeesRow
    Dim employeeTable As New MirroredDataDataSet.EmployeesDataTable

    employeeRow = employeeTable.NewEmployeesRow
    ' Each detail table starts with whatever rows its adapter returns for index 0. New rows are
    ' appended to these same tables, and their column lists drive the bulk-copy mappings below.
    Dim employeeEEDetailTable As MirroredDataDataSet.EmployeeEEDetailDataTable = taEmployeeEEDetailTable.GetEmployeeEEDetailByIndex(0)
    Dim employeeERDetailTable As MirroredDataDataSet.EmployeeERDetailDataTable = taEmployeeERDetail.GetEmployeeERDetailByIndex(0)
    Dim employeePayInfoTable As MirroredDataDataSet.EmployeePayInfoDataTable = taEmployeePayInfo.GetEmployeePayInfoByIndex(0)
    Dim employeePayrollDetailTable As MirroredDataDataSet.EmployeePayrollDetailDataTable = taEmployeePayrollDetail.GetEmployeePayrollDetailByIndex(0)
    Dim employeeDirectDepositDataTable As MirroredDataDataSet.EmployeeDirectDepositDataDataTable = taEmployeeDirectDepositData.GetEmployeeDirectDepositDataByIndex(0)

    ' Side files are opened only when AppVersionNumeric is 19 or more, and only for the detail
    ' kinds the load flags enable. A failed open is logged and processing continues; the matching
    ' populate method then returns without adding rows.
    If AppVersionNumeric >= 19 Then
      If employeeDefaultLoadEmployee Or employeeDefaultLoadSupplyCompANDEmpl Then
        Dim fwDefaultPayrollFields As String
        ' Each side-file path joins ConnectBasemPath, a lookup string and the table name taken
        ' from fwEmployeeduckbackupfiles.
        fwDefaultPayrollFields = ConnectBasemPath & StringLookup.GetString(676564225) & fwEmployeeduckbackupfiles.DefaultPayrollFields
        ' The default-fields file and the payroll-fields file are opened together, because
        ' EEERPopulate walks the first and looks up per-employee overrides in the second.
        btrStatus = btrEmployeeduckbackupfields.btOpen(fwDefaultPayrollFields, -2)
        If btrStatus = sql.OK Then
          bOpenEmployeeduckbackupfields = True
          btrEmployeeduckbackupfieldsInfo.Initialize(btrEmployeeduckbackupfields.ThreadIndex)
        Else
          AddLineToLog(StringLookup.GetString(676529306) & fwEmployeeduckbackupfiles.DefaultPayrollFields & StringLookup.GetString(676681014) & CStr(btrStatus))
        End If

        fwDefaultPayrollFields = ConnectBasemPath & StringLookup.GetString(676564225) & fwEmployeeduckbackupfiles.EmployeePayrollFields
        btrStatus = btrEmployeePayrollFields.btOpen(fwDefaultPayrollFields, -2)
        If btrStatus = sql.OK Then
          bOpenEmployeePayrollFields = True
          btrEmployeePayrollFieldsInfo.Initialize(btrEmployeePayrollFields.ThreadIndex)
        Else
          AddLineToLog(StringLookup.GetString(676529306) & fwEmployeeduckbackupfiles.EmployeePayrollFields & StringLookup.GetString(676681014) & CStr(btrStatus))
        End If
      End If

      If employeeDefaultLoadPayInfo Then
        Dim fwEmployeePayInfo As String
        fwEmployeePayInfo = ConnectBasemPath & StringLookup.GetString(676564225) & fwEmployeeduckbackupfiles.EmployeePayInfo
        btrStatus = btrEmployeePayInfo.btOpen(fwEmployeePayInfo, -2)
        If btrStatus = sql.OK Then
          bOpenEmployeePayInfo = True
          btrEmployeePayInfoInfo.Initialize(btrEmployeePayInfo.ThreadIndex)
        Else
          AddLineToLog(StringLookup.GetString(676529306) & fwEmployeeduckbackupfiles.EmployeePayInfo & StringLookup.GetString(676681014) & CStr(btrStatus))
        End If
      End If

    End If



    ' In full mode the mirror tables are emptied before any row is read, so they hold only rows
    ' written by this run's batches.
    If employeeIDX = StringLookup.GetString(676564958) Then
      StatusReporter.SetStatusBarText(StringLookup.GetString(676681176))
      Call ClearEmployeeTables()

      ' The loaded-count message goes to both the status bar and the log, and is shown again after
      ' each flush.
      StatusReporter.SetStatusBarText(StringLookup.GetString(676529512) & CStr(numberOnPayrollLoaded) & StringLookup.GetString(676681198))
      AddLineToLog(StringLookup.GetString(676529512) & CStr(numberOnPayrollLoaded) & StringLookup.GetString(676681198))

      ' Progress advances once per progressBarIncrement records. For 2,500 records the increment
      ' is 25 and the maximum is 2,500 \ 25 = 100. For 250 records CInt(2.5) rounds to 2 under
      ' banker's rounding, giving a maximum of 125. At 100 records or fewer the increment is 1 and
      ' the maximum equals the count.
      If numberOnPayrollLoaded > 100 Then
        progressBarIncrement = CInt(numberOnPayrollLoaded / 100)
        StatusReporter.SetProgressBarMax(100)
      Else
        progressBarIncrement = 1
        StatusReporter.SetProgressBarMax(numberOnPayrollLoaded)
      End If


      ' This call sets the maximum that applies, replacing whichever of the two calls above ran.
      StatusReporter.SetProgressBarMax(numberOnPayrollLoaded \ progressBarIncrement)

      ' A new employee table receives the batches. The table created earlier held no added rows.
      employeeTable = New MirroredDataDataSet.EmployeesDataTable

      ' The first record is stepped to again here, since the side-file opens above reuse btrStatus.
      ' The loop runs only while that value is OK, and each pass ends by stepping to the next record.
      btrStatus = btr.btStepFirst(0)
      Do Until btrStatus <> sql.OK
        ' DoEvents runs once per record, so the user interface keeps handling messages during a
        ' long read.
        Application.DoEvents()

        employeeRow = employeeTable.NewEmployeesRow
        ' The row is filled from the current record and added to the batch table.
        ' CopyEmployeeToRow logs and swallows its own failures, so a row with a failed field is
        ' still added.
        CopyEmployeeToRow(employeeRow, thisEmployee)
        employeeTable.Rows.Add(employeeRow)

        progSearchCount = progSearchCount + 1
        progInc = progInc + 1
        ' The position advances by one for every progressBarIncrement records. With an increment
        ' of 25, the bar reaches 100 at record 2,500.
        If progInc = progressBarIncrement Then
          progInc = 0
          progFinal = progFinal + 1
          StatusReporter.UpdateProgressBar(progFinal)
        End If

        batchCount = batchCount + 1

        ' When AppVersionNumeric is 19 or more, detail rows come from the side files keyed by
        ' thisEmployee.Index, and either of the two flags produces both EE and ER rows. Below 19
        ' they come from the record's own arrays, with one flag for each table.
        If AppVersionNumeric >= 19 Then
          If employeeDefaultLoadEmployee Or employeeDefaultLoadSupplyCompANDEmpl Then
            EEERPopulate(employeeEEDetailTable, employeeERDetailTable, thisEmployee.Index)
          End If
          If employeeDefaultLoadPayInfo Then
            AcctDataPayInfoPopulate(employeePayInfoTable, thisEmployee.Index)
          End If
        Else
          If employeeDefaultLoadEmployee Then
            EELoadEEERGross(employeeEEDetailTable, thisEmployee)
          End If
          If employeeDefaultLoadSupplyCompANDEmpl Then
            ERLoadEEERGross(employeeERDetailTable, thisEmployee)
          End If
          If employeeDefaultLoadPayInfo Then
            PayInfoLoadEEERGross(employeePayInfoTable, thisEmployee)
          End If

        End If
        ' Payroll and direct-deposit rows come from the employee record whatever the version.
        If employeeDefaultLoadProcessPayroll Then
          PayrollLoadGrossWeeks(employeePayrollDetailTable, thisEmployee)
        End If
        If employeeDefaultLoadDirectDeposit Then
          DirectDepositDataLoadGrossWeeks(employeeDirectDepositDataTable, thisEmployee)
        End If

        ' The next record is fetched before the flush test so that the end of reading triggers the
        ' last, partial batch. With 2,500 employees the tables are written after records 1,000 and
        ' 2,000, and again at the end with the remaining 500.
        btrStatus = btr.btStepNext(0)

        '032610 Bulk copy every thousand employees, then close out connection.

        If btrStatus <> sql.OK Or batchCount >= 1000 Then
          StatusReporter.SetStatusBarText(StringLookup.GetString(676681119))

          batchCount = 0
          ' Each flush opens its own connection and bulk copier. Both are closed in Finally
          ' whether or not a write fails.
          Dim SqlDBConnection As New SqlClient.SqlConnection(ConnectionString)
          SqlDBConnection.Open()
          bulkCopy = New SqlClient.SqlBulkCopy(SqlDBConnection)
          Try
          ' Columns are mapped by identical names, so every column of the DataTable must exist
          ' under the same name in the destination table for WriteToServer to succeed.
          bulkCopy.DestinationTableName = StringLookup.GetString(676568082)
          For Each column As DataColumn In employeeTable.Columns
            fname = column.ColumnName
            bulkCopy.ColumnMappings.Add(fname, fname)
          Next
          bulkCopy.WriteToServer(employeeTable)
          ' Each table is cleared after its write unless the read ended at end of file. In that
          ' final flush the tables keep their rows after the loop.
          If btrStatus <> sql.EndOfFile Then employeeTable.Clear()

          ' Detail records 
          If employeeDefaultLoadEmployee Then
            ' The mappings are cleared before each detail table because the copier still holds the
            ' previous table's mappings. The EE table is written only when
            ' employeeDefaultLoadEmployee is set, and the ER table only when
            ' employeeDefaultLoadSupplyCompANDEmpl is set.
            bulkCopy.ColumnMappings.Clear()
            bulkCopy.DestinationTableName = StringLookup.GetString(676447463)
            For Each column As DataColumn In employeeEEDetailTable.Columns
              fname = column.ColumnName
              bulkCopy.ColumnMappings.Add(fname, fname)
            Next
            bulkCopy.WriteToServer(employeeEEDetailTable)
            If btrStatus <> sql.EndOfFile Then employeeEEDetailTable.Clear()
          End If
          If employeeDefaultLoadSupplyCompANDEmpl Then
            bulkCopy.ColumnMappings.Clear()
            bulkCopy.DestinationTableName = StringLookup.GetString(676460701)
            For Each column As DataColumn In employeeERDetailTable.Columns
              fname = column.ColumnName
              bulkCopy.ColumnMappings.Add(fname, fname)
            Next
            bulkCopy.WriteToServer(employeeERDetailTable)
            If btrStatus <> sql.EndOfFile Then employeeERDetailTable.Clear()
          End If
          If employeeDefaultLoadPayInfo Then
            bulkCopy.ColumnMappings.Clear()
            bulkCopy.DestinationTableName = StringLookup.GetString(676461618)
            For Each column As DataColumn In employeePayInfoTable.Columns
              fname = column.ColumnName
              bulkCopy.ColumnMappings.Add(fname, fname)
            Next
            bulkCopy.WriteToServer(employeePayInfoTable)
            If btrStatus <> sql.EndOfFile Then employeePayInfoTable.Clear()
          End If

          If employeeDefaultLoadProcessPayroll Then
            bulkCopy.ColumnMappings.Clear()
            bulkCopy.DestinationTableName = StringLookup.GetString(676462071)
            For Each column As DataColumn In employeePayrollDetailTable.Columns
              fname = column.ColumnName
              bulkCopy.ColumnMappings.Add(fname, fname)
            Next
            bulkCopy.WriteToServer(employeePayrollDetailTable)
            If btrStatus <> sql.EndOfFile Then employeePayrollDetailTable.Clear()
          End If
          If employeeDefaultLoadDirectDeposit Then
            bulkCopy.ColumnMappings.Clear()
            bulkCopy.DestinationTableName = StringLookup.GetString(676569027)
            For Each column As DataColumn In employeeDirectDepositDataTable.Columns
              fname = column.ColumnName
              bulkCopy.ColumnMappings.Add(fname, fname)
            Next
            bulkCopy.WriteToServer(employeeDirectDepositDataTable)
            If btrStatus <> sql.EndOfFile Then employeeDirectDepositDataTable.Clear()
          End If

          Catch ex As Exception
            ' The exception is held rather than rethrown here, so Finally closes the copier and
            ' connection and the outer cleanup still closes every Btrieve handle and adapter
            ' connection.
            bulkError = ex
          Finally
            bulkCopy.Close()
            SqlDBConnection.Close()
          End Try
          ' After a failed write the loop stops, the remaining records are not read, and the held
          ' exception is thrown at the end of the method.
          If bulkError IsNot Nothing Then Exit Do


          ' After a successful flush the status text goes back to the loaded-count message.
          StatusReporter.SetStatusBarText(StringLookup.GetString(676529512) & CStr(numberOnPayrollLoaded) & StringLookup.GetString(676681198))
        End If

      Loop
      ' A loop that ended on a status other than end of file, with no bulk error, is treated as a
      ' read failure. It is logged, and readFailed keeps the last-update time from being recorded.
      ' A bulk error is rethrown instead of being logged here.
      If btrStatus <> sql.EndOfFile AndAlso bulkError Is Nothing Then
        AddLineToLog("Error reading employee record: " & CStr(btrStatus))
        readFailed = True
      End If

      StatusReporter.HideProgressBar()

    Else
      ' In single mode this employee's rows are replaced through the adapters rather than bulk
      ' copied. Any exception is logged with the ID and is not rethrown.
      StatusReporter.SetStatusBarText(StringLookup.GetString(676681123) & employeeIDX)
      'write this employee back to the DB
      AddLineToLog(StringLookup.GetString(676681123) & employeeIDX)

      Try
        ' The mirror row is fetched by record index. If there is none, a new row is filled and
        ' added; otherwise the existing row is overwritten in place. Update then sends an insert
        ' for an added row or an update for a changed one.
        employeeTable = taEmployees.GetEmployeeByIDX(thisEmployee.Index)

        If employeeTable.Rows.Count = 0 Then
          employeeRow = employeeTable.NewEmployeesRow
        Else
          employeeRow = CType(employeeTable.Rows(0), MirroredDataDataSet.EmployeesRow)
        End If

        CopyEmployeeToRow(employeeRow, thisEmployee)

        If employeeTable.Rows.Count = 0 Then
          employeeTable.Rows.Add(employeeRow)
        End If
        taEmployees.Update(employeeTable)
        Dim iEmployee As Employees = thisEmployee

        If AppVersionNumeric >= 19 Then
          If employeeDefaultLoadEmployee Or employeeDefaultLoadSupplyCompANDEmpl Then
            ' Old EE and ER rows are deleted by index before the new ones are built, so the
            ' replacement does not add to them. In this branch the new rows go into the tables
            ' loaded for index 0 at the start, and Update inserts the rows added to them.
            taEmployeeEEDetailTable.DeleteEmployeeEEDetailByIndex(iEmployee.Index)
            taEmployeeERDetail.DeleteEmployeeERDetailByIndex(iEmployee.Index)
            EEERPopulate(employeeEEDetailTable, employeeERDetailTable, iEmployee.Index)
            taEmployeeEEDetailTable.Update(employeeEEDetailTable)
            taEmployeeERDetail.Update(employeeERDetailTable)
          End If
          If employeeDefaultLoadPayInfo Then
            ' As above, the pay-info rows for this index are deleted first, rebuilt from the
            ' pay-info side file, and inserted into the table loaded for index 0.
            taEmployeePayInfo.DeleteEmployeePayInfoByIndex(iEmployee.Index)
            AcctDataPayInfoPopulate(employeePayInfoTable, iEmployee.Index)
            taEmployeePayInfo.Update(employeePayInfoTable)
          End If
        Else
          If employeeDefaultLoadEmployee Then
            ' Below version 19, each table is reloaded for this index after the delete. The rows
            ' built from the employee record are appended to it and inserted by Update.
            taEmployeeEEDetailTable.DeleteEmployeeEEDetailByIndex(iEmployee.Index)
            employeeEEDetailTable = taEmployeeEEDetailTable.GetEmployeeEEDetailByIndex(iEmployee.Index)
            EELoadEEERGross(employeeEEDetailTable, thisEmployee)
            taEmployeeEEDetailTable.Update(employeeEEDetailTable)
          End If
          If employeeDefaultLoadSupplyCompANDEmpl Then
            taEmployeeERDetail.DeleteEmployeeERDetailByIndex(iEmployee.Index)
            employeeERDetailTable = taEmployeeERDetail.GetEmployeeERDetailByIndex(iEmployee.Index)
            ERLoadEEERGross(employeeERDetailTable, thisEmployee)
            taEmployeeERDetail.Update(employeeERDetailTable)
          End If
          If employeeDefaultLoadPayInfo Then
            taEmployeePayInfo.DeleteEmployeePayInfoByIndex(iEmployee.Index)
            employeePayInfoTable = taEmployeePayInfo.GetEmployeePayInfoByIndex(iEmployee.Index)
            PayInfoLoadEEERGross(employeePayInfoTable, thisEmployee)
            taEmployeePayInfo.Update(employeePayInfoTable)
          End If

        End If

        ' Payroll and direct-deposit rows follow the same delete, reload, fill and update order in
        ' every version.
        If employeeDefaultLoadProcessPayroll Then
          taEmployeePayrollDetail.DeleteEmployeePayrollDetailByIndex(iEmployee.Index)
          employeePayrollDetailTable = taEmployeePayrollDetail.GetEmployeePayrollDetailByIndex(iEmployee.Index)
          PayrollLoadGrossWeeks(employeePayrollDetailTable, thisEmployee)
          taEmployeePayrollDetail.Update(employeePayrollDetailTable)
        End If

        If employeeDefaultLoadDirectDeposit Then
          taEmployeeDirectDepositData.DeleteEmployeeDirectDepositDataByIndex(iEmployee.Index)
          employeeDirectDepositDataTable = taEmployeeDirectDepositData.GetEmployeeDirectDepositDataByIndex(iEmployee.Index)
          DirectDepositDataLoadGrossWeeks(employeeDirectDepositDataTable, thisEmployee)
          taEmployeeDirectDepositData.Update(employeeDirectDepositDataTable)
        End If

        iEmployee = Nothing

      Catch ex As Exception
        AddLineToLog(StringLookup.GetString(676681291) & employeeIDX & StringLookup.GetString(676681330) & ex.Message)

      End Try
    End If
    'clean up Btrieve
    If bOpenEmployeeduckbackupfields Then
      ' Each side file opened above is closed and its flag cleared, so the next call starts with
      ' all three closed and reopens only the ones its flags require.
      btrEmployeeduckbackupfields.btClose()
      bOpenEmployeeduckbackupfields = False
    End If
    If bOpenEmployeePayrollFields Then
      btrEmployeePayrollFields.btClose()
      bOpenEmployeePayrollFields = False
    End If
    If bOpenEmployeePayInfo Then
      btrEmployeePayInfo.btClose()
      bOpenEmployeePayInfo = False
    End If


    ' The employee file is closed on every path that reaches this point. The earlier returns that
    ' follow a successful open close it themselves.
    btrStatus = btr.btClose()

    btr = Nothing
    thisEmployee = Nothing
    sql = Nothing
    fwEmployeeduckbackupfiles = Nothing
    ' Adapter connections are closed on both paths, including after a single-employee failure that
    ' was only logged.
    taEmployees.Connection.Close()
    taEmployeeEEDetailTable.Connection.Close()
    taEmployeeERDetail.Connection.Close()
    taEmployeePayInfo.Connection.Close()
    taEmployeePayrollDetail.Connection.Close()
    taEmployeeDirectDepositData.Connection.Close()
    StatusReporter.SetStatusBarText(String.Empty)

    ' The held bulk-copy exception is rethrown only after every handle and connection is closed.
    ' Throwing it also skips SetLastUpdateTime.
    If bulkError IsNot Nothing Then Throw bulkError
    ' Reached after both paths, including a single-employee update whose errors were caught and
    ' logged; a read that stopped before end of file is not recorded.
    If Not readFailed Then SetLastUpdateTime(betrieve_table_id)
  End Sub

  ''' <summary>
  ''' Copies each mirrored property of an Employees record into an EmployeesRow without adding the
  ''' row; the caller adds it in full mode and updates it in single mode. Any exception is logged
  ''' with the EmployeeID and swallowed. Columns assigned before the failure keep their new values,
  ''' and later ones keep the row's previous values.
  ''' </summary>
  Public Sub CopyEmployeeToRow(ByVal dbrowEmployee As MirroredDataDataSet.EmployeesRow, ByVal btrEmployee As Employees)
    Dim employeeData As Employees = btrEmployee
    Dim employeeRow As MirroredDataDataSet.EmployeesRow = dbrowEmployee
    Try
      employeeRow.EmployeeIndex = employeeData.Index
      employeeRow.AdditionalFederalWithholding = employeeData.AdditionalFederalWithholding
      employeeRow.AdditionalLocalWithholding = employeeData.AdditionalLocalWithholding
      employeeRow.AdditionalStateWithholding = employeeData.AdditionalStateWithholding
      employeeRow.Address1 = employeeData.Address1
      employeeRow.Address2 = employeeData.Address2
      employeeRow.BirthDate = employeeData.BirthDate
      employeeRow.City = employeeData.City
      employeeRow.Country = employeeData.Country
      ' CustomField is read at positions 1 to 5, each going to the column with the same number.
      employeeRow.CustomField1 = employeeData.CustomField(1)
      employeeRow.CustomField2 = employeeData.CustomField(2)
      employeeRow.CustomField3 = employeeData.CustomField(3)
      employeeRow.CustomField4 = employeeData.CustomField(4)
      employeeRow.CustomField5 = employeeData.CustomField(5)
      employeeRow.DateHired = employeeData.DateHired
      employeeRow.DateLastRaise = employeeData.DateLastRaise
      employeeRow.DateTerminated = employeeData.DateTerminated
      employeeRow.Deferred = employeeData.Deferred
      employeeRow.Department = employeeData.Department
      employeeRow.DirectDepositActive = employeeData.DirectDepositActive
      employeeRow.Division = employeeData.Division
      employeeRow.DEPFSAStatus = employeeData.DEPFSAStatus
      employeeRow.Email = employeeData.EMail
      employeeRow.EmailHome = employeeData.EMailHome
      employeeRow.EmergencyName = employeeData.EmergencyName
      employeeRow.EmergencyPhone1 = employeeData.EmergencyPhone1
      employeeRow.EmergencyPhone2 = employeeData.EmergencyPhone2
      employeeRow.EmergencyRelationship = employeeData.EmergencyRelationship
      employeeRow.EmployeeID = employeeData.EmployeeID
      employeeRow.EmployeeFirstName = employeeData.EmployeeFirstName
      employeeRow.EmployeeLastName = employeeData.EmployeeLastName
      employeeRow.EmployeeMiddleInitial = employeeData.EmployeeMiddleInitial
      employeeRow.EmployeeName = employeeData.EmployeeName
      employeeRow.EmployeeSuffix = employeeData.EmployeeSuffix
      employeeRow.EmployeeType = employeeData.EmployeeType
      employeeRow.EmploymentStatus = employeeData.EmploymentStatus
      employeeRow.EthnicOrigin = employeeData.EthnicOrigin
      employeeRow.eTimeBadgeNum = employeeData.eTimeBadgeNum
      employeeRow.eTimeDept = employeeData.eTimeDept
      employeeRow.eTimeEmpID = employeeData.eTimeEmpID
      employeeRow.eTimeHomeTimeClock = employeeData.eTimeHomeTimeClock
      employeeRow.eTimePayClass = employeeData.eTimePayClass
      employeeRow.eTimeProfile = employeeData.eTimeProfile
      employeeRow.Extra401k = employeeData.Extra401k
      employeeRow.Extra403b = employeeData.Extra403b
      employeeRow.Extra408k = employeeData.Extra408k
      employeeRow.Extra457b = employeeData.Extra457b
      employeeRow.ExtraADOPTFSA = employeeData.ExtraADOPTFSA
      employeeRow.ExtraDEPFSA = employeeData.ExtraDEPFSA
      employeeRow.ExtraDEPJOINTFSA = employeeData.ExtraDEPJOINTFSA
      employeeRow.ExtraIRA = employeeData.ExtraIRA
      employeeRow.ExtraMEDFSA = employeeData.ExtraMEDFSA
      employeeRow.ExtraR401k = employeeData.ExtraR401k
      employeeRow.ExtraR403b = employeeData.ExtraR403b
      employeeRow.ExtraRIRA = employeeData.ExtraRIRA
      employeeRow.ExtraSIMPLE = employeeData.ExtraSIMPLE
      employeeRow.ExtraSpecial1 = employeeData.ExtraSpecial1
      employeeRow.ExtraSpecial2 = employeeData.ExtraSpecial2

      ' The third to fifth special extras are copied only when AppVersionNumeric is 26 or more;
      ' below that these columns keep the row's existing values.
      If AppVersionNumeric >= 26 Then
        employeeRow.ExtraSpecial3 = employeeData.ExtraSpecial3
        employeeRow.ExtraSpecial4 = employeeData.ExtraSpecial4
        employeeRow.ExtraSpecial5 = employeeData.ExtraSpecial5
      End If

      employeeRow.ExtSickAccrualMethod = employeeData.ExtSickAccrualMethod
      employeeRow.ExtVacAccrualMethod = employeeData.ExtVacAccrualMethod
      employeeRow.FederalAllowances = employeeData.FederalAllowances
      employeeRow.FederalFilingStatus = employeeData.FederalFilingStatus
      employeeRow.Gender = employeeData.Gender
      employeeRow.GUID = employeeData.GUID
      employeeRow.HourlyBillingRate = employeeData.HourlyBillingRate
      employeeRow.HoursPerPayPeriod = employeeData.HoursPerPayPeriod
      employeeRow.I9VerificationDate = employeeData.I9VerificationDate
      employeeRow.I9VerificationStatus = employeeData.I9VerificationStatus
      employeeRow.Inactive = employeeData.Inactive
      employeeRow.IsEmployee = employeeData.IsEmployee
      employeeRow.IsMedInsAvail = employeeData.IsMedInsAvail
      employeeRow.IsW2ViaEMail = employeeData.IsW2ViaEmail
      employeeRow.JobCode = employeeData.JobCode
      employeeRow.JobTitle = employeeData.JobTitle
      employeeRow.LastSickAccrualDate = employeeData.LastSickAccrualDate
      employeeRow.LastUpdateCounter = employeeData.LastUpdateCounter
      employeeRow.LastVacAccrualDate = employeeData.LastVacAccrualDate

      employeeRow.LocalAllowances = employeeData.LocalAllowances
      employeeRow.LocalFilingStatus = employeeData.LocalFilingStatus
      employeeRow.Location = employeeData.Location
      employeeRow.MaritalStatus = employeeData.MaritalStatus
      employeeRow.Name = employeeData.Name
      employeeRow.NextReviewDate = employeeData.NextReviewDate
      employeeRow.Nickname = employeeData.Nickname
      employeeRow.PayFrequency = employeeData.PayFrequency
      employeeRow.PayMethod = employeeData.PayMethod
      employeeRow.PayType = employeeData.PayType
      employeeRow.Pension = employeeData.Pension
      employeeRow.PhoneMobile = employeeData.PhoneMobile
      employeeRow.PhoneWork = employeeData.PhoneWork
      employeeRow.PhotoGUID = employeeData.PhotoGUID
      employeeRow.RehireDate = employeeData.RehireDate
      employeeRow.SalesRep = employeeData.SalesRep
      employeeRow.SickAmount = employeeData.SickAmount
      employeeRow.SickTimeAccrualCap = employeeData.SickTimeAccrualCap
      employeeRow.SocialSecurityNumber = employeeData.SocialSecurityNumber

      employeeRow.SpecialAllowances1 = employeeData.SpecialAllowance1
      employeeRow.SpecialAllowances2 = employeeData.SpecialAllowance2

      ' Same version rule as above for the third to fifth special allowances. Note that the row
      ' column names are plural and the record properties singular.
      If AppVersionNumeric >= 26 Then
        employeeRow.SpecialAllowances3 = employeeData.SpecialAllowance3
        employeeRow.SpecialAllowances4 = employeeData.SpecialAllowance4
        employeeRow.SpecialAllowances5 = employeeData.SpecialAllowance5
      End If

      employeeRow.State = employeeData.State
      employeeRow.StateAllowances = employeeData.StateAllowances
      employeeRow.StateFilingStatus = employeeData.StateFilingStatus
      employeeRow.SupervisorGUID = employeeData.SupervisorGUID
      employeeRow.Telephone = employeeData.Telephone
      employeeRow.Uses401k = employeeData.Uses401k
      employeeRow.Uses403b = employeeData.Uses403b
      employeeRow.Uses408k = employeeData.Uses408k
      employeeRow.Uses457b = employeeData.Uses457b
      employeeRow.UsesIRA = employeeData.UsesIRA
      employeeRow.UsesR401k = employeeData.UsesR401k
      employeeRow.UsesR403b = employeeData.UsesR403b
      employeeRow.UsesRIRA = employeeData.UsesRIRA
      employeeRow.UsesSIMPLE = employeeData.UsesSIMPLE

      employeeRow.VacationAccrualCap = employeeData.VacationAccrualCap
      employeeRow.VacationAmount = employeeData.VacationAmount
      employeeRow.W2IDLocal = employeeData.W2IDLocal
      employeeRow.W2IDState = employeeData.W2IDState

      employeeRow.Zipcode = employeeData.Zipcode

      ' These tax fields need 26.1 or more, so at version 26.0 the extras and allowances above are
      ' copied but FedDeductionAmt and the dependents fields are not.
      If AppVersionNumeric >= 26.1 Then
        employeeRow.BasedOnTaxDate = employeeData.BasedOnTaxDate
        employeeRow.FedDeductionAmt = employeeData.FedDeductionAmt
        employeeRow.FedDependentAmt = employeeData.FedDependentAmt
        employeeRow.FedOtherIncomeAmt = employeeData.FedOtherIncomeAmt
        employeeRow.FedUseHigherWH = employeeData.FedUseHigherWH
        employeeRow.LocalDependents = employeeData.LocalDependents
        employeeRow.StateDependents = employeeData.StateDependents
      End If

    Catch ex As Exception
      AddLineToLog(StringLookup.GetString(676681217) & employeeData.EmployeeID & StringLookup.GetString(676565607) & ex.Message)
    End Try

    employeeData = Nothing
  End Sub

#Region "Employee Detail Table Load Methods"
  ''' <summary>
  ''' Builds this employee's EE and ER detail rows by walking every record of the default-fields
  ''' file, looking up an employee-specific override for each field in the payroll-fields file.
  ''' Field numbers up to 40 become EE rows with the same index. Higher numbers become ER rows with
  ''' 40 subtracted, so field 43 gives ER index 3. Nothing is added when the default-fields file was
  ''' not opened, and the whole file is walked again for each employee.
  ''' </summary>
  Private Sub EEERPopulate(ByVal employeeEEDetailTable As MirroredDataDataSet.EmployeeEEDetailDataTable,
                           ByVal employeeERDetailTable As MirroredDataDataSet.EmployeeERDetailDataTable, ByVal employeeIndex As Integer)
    Dim thissqlBTS As New PublicDefinitions.BtrieveStatus

    If Not bOpenEmployeeduckbackupfields Then Return

    Dim btrStatus As Short = btrEmployeeduckbackupfields.btStepFirst(0)

    ' btrStatus is overwritten by the override lookup inside the body, but btStepNext resets it
    ' before the loop test, so a missing override does not end the walk.
    Do Until btrStatus <> thissqlBTS.OK
      If btrEmployeeduckbackupfieldsInfo.FieldNumber <= 40 Then
        Dim row As MirroredDataDataSet.EmployeeEEDetailRow = employeeEEDetailTable.NewEmployeeEEDetailRow
        row.EmployeeIndex = employeeIndex
        row.EEIndex = CShort(btrEmployeeduckbackupfieldsInfo.FieldNumber)

        ' The override key holds the employee index at offset 0 and the field number at offset 4.
        ' btGetEqual on key 3 looks for this employee's own record for the field.
        btrEmployeePayrollFields.SetKeyInt32(employeeIndex, 0)
        btrEmployeePayrollFields.SetKeyInt32(btrEmployeeduckbackupfieldsInfo.FieldNumber, 4)
        btrStatus = btrEmployeePayrollFields.btGetEqual(3, 0)

        ' An override is used only when the get succeeds and the found record belongs to this
        ' employee. Otherwise the row takes the file defaults with UseCustom False. And evaluates
        ' both sides here.
        If btrStatus = thissqlBTS.OK And btrEmployeePayrollFieldsInfo.EmployeeRecordNumber = employeeIndex Then
          row.UseCustom = btrEmployeePayrollFieldsInfo.UseCustom
          row.GLAccountIndex = btrEmployeePayrollFieldsInfo.AccountRecordNumber
          row.CalcOn = btrEmployeePayrollFieldsInfo.Calculatable
          row.CalcName = btrEmployeePayrollFieldsInfo.CalculationName
          row.Amount = btrEmployeePayrollFieldsInfo.DefaultAmount
          row.Adjust1 = btrEmployeePayrollFieldsInfo.FieldsForGross(1)
          row.Adjust2 = btrEmployeePayrollFieldsInfo.FieldsForGross(2)
          row.Adjust3 = btrEmployeePayrollFieldsInfo.FieldsForGross(3)
          row.Adjust4 = btrEmployeePayrollFieldsInfo.FieldsForGross(4)
          row.Adjust5 = btrEmployeePayrollFieldsInfo.FieldsForGross(5)
          row.Adjust6 = btrEmployeePayrollFieldsInfo.FieldsForGross(6)
        Else
          row.UseCustom = False
          row.GLAccountIndex = btrEmployeeduckbackupfieldsInfo.AccountRecordNumber
          row.CalcOn = btrEmployeeduckbackupfieldsInfo.Calculatable
          row.CalcName = btrEmployeeduckbackupfieldsInfo.CalculationName
          row.Amount = btrEmployeeduckbackupfieldsInfo.DefaultAmount
          row.Adjust1 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(1)
          row.Adjust2 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(2)
          row.Adjust3 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(3)
          row.Adjust4 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(4)
          row.Adjust5 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(5)
          row.Adjust6 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(6)
        End If

        ' A row the table rejects is logged with the employee and field index, and the walk
        ' continues with the next field.
        Try
          employeeEEDetailTable.Rows.Add(row)
        Catch ex As Exception
          AddLineToLog(StringLookup.GetString(676681416) & CStr(employeeIndex) & StringLookup.GetString(676470699) & CStr(row.EEIndex))
        End Try
      Else
        Dim row As MirroredDataDataSet.EmployeeERDetailRow = employeeERDetailTable.NewEmployeeERDetailRow
        row.EmployeeIndex = employeeIndex
        ' ER rows take both a liability account (AccountRecordNumber) and an expense account
        ' (ContraAcctRecNumber), and unlike EE rows they carry no Amount.
        row.ERIndex = CShort(btrEmployeeduckbackupfieldsInfo.FieldNumber - 40)

        btrEmployeePayrollFields.SetKeyInt32(employeeIndex, 0)
        btrEmployeePayrollFields.SetKeyInt32(btrEmployeeduckbackupfieldsInfo.FieldNumber, 4)
        btrStatus = btrEmployeePayrollFields.btGetEqual(3, 0)

        If btrStatus = thissqlBTS.OK And btrEmployeePayrollFieldsInfo.EmployeeRecordNumber = employeeIndex Then
          row.UseCustom = btrEmployeePayrollFieldsInfo.UseCustom
          row.LiabilityAccountIndex = btrEmployeePayrollFieldsInfo.AccountRecordNumber
          row.ExpenseAccountIndex = btrEmployeePayrollFieldsInfo.ContraAcctRecNumber
          row.CalcOn = btrEmployeePayrollFieldsInfo.Calculatable
          row.CalcName = btrEmployeePayrollFieldsInfo.CalculationName
          row.Adjust1 = btrEmployeePayrollFieldsInfo.FieldsForGross(1)
          row.Adjust2 = btrEmployeePayrollFieldsInfo.FieldsForGross(2)
          row.Adjust3 = btrEmployeePayrollFieldsInfo.FieldsForGross(3)
          row.Adjust4 = btrEmployeePayrollFieldsInfo.FieldsForGross(4)
          row.Adjust5 = btrEmployeePayrollFieldsInfo.FieldsForGross(5)
          row.Adjust6 = btrEmployeePayrollFieldsInfo.FieldsForGross(6)
        Else
          row.UseCustom = False
          row.LiabilityAccountIndex = btrEmployeeduckbackupfieldsInfo.AccountRecordNumber
          row.ExpenseAccountIndex = btrEmployeeduckbackupfieldsInfo.ContraAcctRecNumber
          row.CalcOn = btrEmployeeduckbackupfieldsInfo.Calculatable
          row.CalcName = btrEmployeeduckbackupfieldsInfo.CalculationName
          row.Adjust1 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(1)
          row.Adjust2 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(2)
          row.Adjust3 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(3)
          row.Adjust4 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(4)
          row.Adjust5 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(5)
          row.Adjust6 = btrEmployeeduckbackupfieldsInfo.FieldsForGross(6)
        End If
        Try
          employeeERDetailTable.Rows.Add(row)
        Catch ex As Exception
          AddLineToLog(StringLookup.GetString(676681440) & CStr(employeeIndex) & StringLookup.GetString(676470699) & CStr(row.ERIndex))
        End Try

      End If

      ' The walk ends at end of file or on any other non-OK step.
      btrStatus = btrEmployeeduckbackupfields.btStepNext(0)
    Loop
  End Sub
  ''' <summary>
  ''' Adds one pay-info row for each rate record of this employee in the pay-info side file, or none
  ''' when that file was not opened. It seeks the first record at or above the key (employeeIndex,
  ''' 0) on key 3, then reads forward while the status is OK and the record still belongs to this
  ''' employee. For employee 12 with rates 1 to 3, it adds three rows and stops at the first record
  ''' of the next employee or at end of file.
  ''' </summary>
  Private Sub AcctDataPayInfoPopulate(ByVal employeePayInfoTable As MirroredDataDataSet.EmployeePayInfoDataTable, ByVal employeeIndex As Integer)

    Dim thissqlBTS As New PublicDefinitions.BtrieveStatus

    If Not bOpenEmployeePayInfo Then Return

    btrEmployeePayInfo.SetKeyInt32(employeeIndex, 0)
    btrEmployeePayInfo.SetKeyInt32(0, 4)
    Dim btrStatus As Short = btrEmployeePayInfo.btGetGreaterThanOrEqual(3, 0)

    Do Until btrStatus <> thissqlBTS.OK Or btrEmployeePayInfoInfo.EmployeeRecordNumber <> employeeIndex
      Dim row As MirroredDataDataSet.EmployeePayInfoRow = employeePayInfoTable.NewEmployeePayInfoRow
      row.EmployeeIndex = employeeIndex
      ' Level comes from the file's RateNumber, so the rows follow the file's own rate numbering
      ' rather than a fixed range.
      row.Level = CShort(btrEmployeePayInfoInfo.RateNumber)
      row.UseStandard = btrEmployeePayInfoInfo.UseDefault
      row.AccountIndex = btrEmployeePayInfoInfo.AccountRecordNumber
      row.RateAmount = btrEmployeePayInfoInfo.PayRate

      Try
        employeePayInfoTable.Rows.Add(row)
      Catch ex As Exception
        ' A rejected row is logged with the employee index, the rate number and the error, and the
        ' walk moves on to the next record.
        AddLineToLog(StringLookup.GetString(676681400) & CStr(employeeIndex) & StringLookup.GetString(676470699) & CStr(btrEmployeePayInfoInfo.RateNumber) & StringLookup.GetString(676565607) & ex.Message)
      End Try

      btrStatus = btrEmployeePayInfo.btGetNext(3, 0)
    Loop

  End Sub

  ''' <summary>
  ''' Builds 42 EE detail rows, indexes 0 to 41, from the arrays on the employee record; this
  ''' replaces the side files when AppVersionNumeric is below 19. Row adds are not wrapped in Try
  ''' here, so an exception reaches the caller.
  ''' </summary>
  Private Sub EELoadEEERGross(ByVal employeeEEDetailTable As MirroredDataDataSet.EmployeeEEDetailDataTable, ByVal employeeData As Employees)
    Dim employeeRow As Employees = employeeData

    Dim i As Short = 0
    Do
      Dim row As MirroredDataDataSet.EmployeeEEDetailRow = employeeEEDetailTable.NewEmployeeEEDetailRow
      row.EmployeeIndex = employeeRow.Index
      row.EEIndex = i
      ' Each field is read at the same index i, and the six adjustment flags at positions 1 to 6
      ' for that index.
      row.UseCustom = employeeRow.EEUseCustom(i)
      row.GLAccountIndex = employeeRow.EEGLAccountIndex(i)
      row.CalcOn = employeeRow.EECalcOn(i)
      row.CalcName = employeeRow.EECalcName(i)
      row.Adjust1 = employeeRow.EEAdjust(i, 1)
      row.Adjust2 = employeeRow.EEAdjust(i, 2)
      row.Adjust3 = employeeRow.EEAdjust(i, 3)
      row.Adjust4 = employeeRow.EEAdjust(i, 4)
      row.Adjust5 = employeeRow.EEAdjust(i, 5)
      row.Adjust6 = employeeRow.EEAdjust(i, 6)
      row.Amount = employeeRow.EEAmount(i)

      employeeEEDetailTable.Rows.Add(row)
      i += 1
    Loop Until i > 41

    employeeRow = Nothing

  End Sub

  ''' <summary>
  ''' Builds 42 ER detail rows, indexes 0 to 41, from the employee record's arrays, with liability
  ''' and expense accounts and no Amount. As above, an exception from a row add reaches the caller.
  ''' </summary>
  Private Sub ERLoadEEERGross(ByVal employeeERDetailTable As MirroredDataDataSet.EmployeeERDetailDataTable, ByVal employeeData As Employees)
    Dim employeeRow As Employees = employeeData

    Dim i As Short = 0
    Do
      Dim row As MirroredDataDataSet.EmployeeERDetailRow = employeeERDetailTable.NewEmployeeERDetailRow
      row.EmployeeIndex = employeeRow.Index
      row.ERIndex = i
      row.UseCustom = employeeRow.ERUseCustom(i)
      row.LiabilityAccountIndex = employeeRow.ERLiabilityAccountIndex(i)
      row.CalcOn = employeeRow.ERCalcOn(i)
      row.CalcName = employeeRow.ERCalcName(i)
      row.Adjust1 = employeeRow.ERAdjust(i, 1)
      row.Adjust2 = employeeRow.ERAdjust(i, 2)
      row.Adjust3 = employeeRow.ERAdjust(i, 3)
      row.Adjust4 = employeeRow.ERAdjust(i, 4)
      row.Adjust5 = employeeRow.ERAdjust(i, 5)
      row.Adjust6 = employeeRow.ERAdjust(i, 6)
      row.ExpenseAccountIndex = employeeRow.ERExpenseAccountIndex(i)

      employeeERDetailTable.Rows.Add(row)

      i += 1
    Loop Until i > 41

    employeeRow = Nothing

  End Sub

  ''' <summary>
  ''' Builds 20 pay-info rows with levels 1 to 20, unlike the other loaders that count from 0. A
  ''' rejected row raises an exception to the caller.
  ''' </summary>
  Private Sub PayInfoLoadEEERGross(ByVal employeePayInfoTable As MirroredDataDataSet.EmployeePayInfoDataTable, ByVal employeeData As Employees)
    Dim employeeRow As Employees = employeeData

    Dim i As Short = 1

    Do
      Dim row As MirroredDataDataSet.EmployeePayInfoRow = employeePayInfoTable.NewEmployeePayInfoRow
      row.EmployeeIndex = employeeRow.Index
      row.Level = i
      row.UseStandard = employeeRow.AcctDataUseStandard(i)
      row.AccountIndex = employeeRow.AcctDataGLAccountIndex(i)
      row.RateAmount = employeeRow.PayRateAmount(i)

      employeePayInfoTable.Rows.Add(row)

      i += 1
    Loop Until i > 20

    employeeRow = Nothing

  End Sub
  ''' <summary>
  ''' Builds 9 payroll rows with Quarter 0 to 8. Each row holds 20 hours levels, 20 pay levels, the
  ''' weeks count, employee and employer amounts, and the unused value for that quarter.
  ''' </summary>
  Private Sub PayrollLoadGrossWeeks(ByVal employeePayrollDetailTable As MirroredDataDataSet.EmployeePayrollDetailDataTable,
                                    ByVal employeeData As Employees)
    Dim employeeRow As Employees = employeeData

    Dim i As Short = 0
    Do
      Dim row As MirroredDataDataSet.EmployeePayrollDetailRow = employeePayrollDetailTable.NewEmployeePayrollDetailRow
      row.EmployeeIndex = employeeRow.Index
      row.Quarter = i
      row.HoursLevel1 = employeeRow.PayrollHoursLevel(i, 1)
      row.HoursLevel2 = employeeRow.PayrollHoursLevel(i, 2)
      row.HoursLevel3 = employeeRow.PayrollHoursLevel(i, 3)
      row.HoursLevel4 = employeeRow.PayrollHoursLevel(i, 4)
      row.HoursLevel5 = employeeRow.PayrollHoursLevel(i, 5)
      row.HoursLevel6 = employeeRow.PayrollHoursLevel(i, 6)
      row.HoursLevel7 = employeeRow.PayrollHoursLevel(i, 7)
      row.HoursLevel8 = employeeRow.PayrollHoursLevel(i, 8)
      row.HoursLevel9 = employeeRow.PayrollHoursLevel(i, 9)
      row.HoursLevel10 = employeeRow.PayrollHoursLevel(i, 10)
      row.HoursLevel11 = employeeRow.PayrollHoursLevel(i, 11)
      row.HoursLevel12 = employeeRow.PayrollHoursLevel(i, 12)
      row.HoursLevel13 = employeeRow.PayrollHoursLevel(i, 13)
      row.HoursLevel14 = employeeRow.PayrollHoursLevel(i, 14)
      row.HoursLevel15 = employeeRow.PayrollHoursLevel(i, 15)
      row.HoursLevel16 = employeeRow.PayrollHoursLevel(i, 16)
      row.HoursLevel17 = employeeRow.PayrollHoursLevel(i, 17)
      row.HoursLevel18 = employeeRow.PayrollHoursLevel(i, 18)
      row.HoursLevel19 = employeeRow.PayrollHoursLevel(i, 19)
      row.HoursLevel20 = employeeRow.PayrollHoursLevel(i, 20)
      row.PayLevel1 = employeeRow.PayrollPayLevel(i, 1)
      row.PayLevel2 = employeeRow.PayrollPayLevel(i, 2)
      row.PayLevel3 = employeeRow.PayrollPayLevel(i, 3)
      row.PayLevel4 = employeeRow.PayrollPayLevel(i, 4)
      row.PayLevel5 = employeeRow.PayrollPayLevel(i, 5)
      row.PayLevel6 = employeeRow.PayrollPayLevel(i, 6)
      row.PayLevel7 = employeeRow.PayrollPayLevel(i, 7)
      row.PayLevel8 = employeeRow.PayrollPayLevel(i, 8)
      row.PayLevel9 = employeeRow.PayrollPayLevel(i, 9)
      row.PayLevel10 = employeeRow.PayrollPayLevel(i, 10)
      row.PayLevel11 = employeeRow.PayrollPayLevel(i, 11)
      row.PayLevel12 = employeeRow.PayrollPayLevel(i, 12)
      row.PayLevel13 = employeeRow.PayrollPayLevel(i, 13)
      row.PayLevel14 = employeeRow.PayrollPayLevel(i, 14)
      row.PayLevel15 = employeeRow.PayrollPayLevel(i, 15)
      row.PayLevel16 = employeeRow.PayrollPayLevel(i, 16)
      row.PayLevel17 = employeeRow.PayrollPayLevel(i, 17)
      row.PayLevel18 = employeeRow.PayrollPayLevel(i, 18)
      row.PayLevel19 = employeeRow.PayrollPayLevel(i, 19)
      row.PayLevel20 = employeeRow.PayrollPayLevel(i, 20)

      row.Weeks = employeeRow.PayrollWeeks(i)

      ' PayrollEE positions 1 to 10 go to the ExtraValue columns and positions 11 to 30 to the
      ' EmployeeDeduction columns with the same numbers. PayrollER positions 1 to 10 go to the
      ' EmployerContribution columns.
      row.ExtraValue1 = employeeRow.PayrollEE(i, 1)
      row.ExtraValue2 = employeeRow.PayrollEE(i, 2)
      row.ExtraValue3 = employeeRow.PayrollEE(i, 3)
      row.ExtraValue4 = employeeRow.PayrollEE(i, 4)
      row.ExtraValue5 = employeeRow.PayrollEE(i, 5)
      row.ExtraValue6 = employeeRow.PayrollEE(i, 6)
      row.ExtraValue7 = employeeRow.PayrollEE(i, 7)
      row.ExtraValue8 = employeeRow.PayrollEE(i, 8)
      row.ExtraValue9 = employeeRow.PayrollEE(i, 9)
      row.ExtraValue10 = employeeRow.PayrollEE(i, 10)
      row.EmployeeDeduction11 = employeeRow.PayrollEE(i, 11)
      row.EmployeeDeduction12 = employeeRow.PayrollEE(i, 12)
      row.EmployeeDeduction13 = employeeRow.PayrollEE(i, 13)
      row.EmployeeDeduction14 = employeeRow.PayrollEE(i, 14)
      row.EmployeeDeduction15 = employeeRow.PayrollEE(i, 15)
      row.EmployeeDeduction16 = employeeRow.PayrollEE(i, 16)
      row.EmployeeDeduction17 = employeeRow.PayrollEE(i, 17)
      row.EmployeeDeduction18 = employeeRow.PayrollEE(i, 18)
      row.EmployeeDeduction19 = employeeRow.PayrollEE(i, 19)
      row.EmployeeDeduction20 = employeeRow.PayrollEE(i, 20)
      row.EmployeeDeduction21 = employeeRow.PayrollEE(i, 21)
      row.EmployeeDeduction22 = employeeRow.PayrollEE(i, 22)
      row.EmployeeDeduction23 = employeeRow.PayrollEE(i, 23)
      row.EmployeeDeduction24 = employeeRow.PayrollEE(i, 24)
      row.EmployeeDeduction25 = employeeRow.PayrollEE(i, 25)
      row.EmployeeDeduction26 = employeeRow.PayrollEE(i, 26)
      row.EmployeeDeduction27 = employeeRow.PayrollEE(i, 27)
      row.EmployeeDeduction28 = employeeRow.PayrollEE(i, 28)
      row.EmployeeDeduction29 = employeeRow.PayrollEE(i, 29)
      row.EmployeeDeduction30 = employeeRow.PayrollEE(i, 30)
      row.EmployerContribution1 = employeeRow.PayrollER(i, 1)
      row.EmployerContribution2 = employeeRow.PayrollER(i, 2)
      row.EmployerContribution3 = employeeRow.PayrollER(i, 3)
      row.EmployerContribution4 = employeeRow.PayrollER(i, 4)
      row.EmployerContribution5 = employeeRow.PayrollER(i, 5)
      row.EmployerContribution6 = employeeRow.PayrollER(i, 6)
      row.EmployerContribution7 = employeeRow.PayrollER(i, 7)
      row.EmployerContribution8 = employeeRow.PayrollER(i, 8)
      row.EmployerContribution9 = employeeRow.PayrollER(i, 9)
      row.EmployerContribution10 = employeeRow.PayrollER(i, 10)
      row.Unused = employeeRow.PayrollUnused(i)


      employeePayrollDetailTable.Rows.Add(row)

      i += 1
    Loop Until i > 8

    employeeRow = Nothing

  End Sub

  ''' <summary>
  ''' Builds 5 direct-deposit rows with DirectDepositIndex 0 to 4 from the employee record's arrays,
  ''' one for each slot, whether or not that slot is used.
  ''' </summary>
  Private Sub DirectDepositDataLoadGrossWeeks(ByVal employeeDirectDepositDataTable As MirroredDataDataSet.EmployeeDirectDepositDataDataTable,
                                              ByVal employeeData As Employees)

    Dim employeeRow As Employees = employeeData

    Dim i As Short = 0
    Do
      Dim row As MirroredDataDataSet.EmployeeDirectDepositDataRow = employeeDirectDepositDataTable.NewEmployeeDirectDepositDataRow
      row.EmployeeIndex = employeeRow.Index
      row.DirectDepositIndex = i
      row.AccountType = employeeRow.DirDepAccountType(i)
      row.RoutingAccount = employeeRow.DirDepRoutingAccount(i)
      row.RoutingNumber = employeeRow.DirDepRoutingNumber(i)
      row.PrenoteStatus = employeeRow.DirDepPrenoteStatus(i)
      row.PrenoteGUID = employeeRow.DirDepPrenoteGUID(i)
      row.PrenoteStatusDate = employeeRow.DirDepPrenoteStatusDate(i)
      row.AmountPercentDist = employeeRow.DirDepAmountPercentDist(i)
      row.AllocationMethod = employeeRow.DirDepAllocationMethod(i)

      employeeDirectDepositDataTable.Rows.Add(row)

      i += 1
    Loop Until i > 4

    employeeRow = Nothing

  End Sub
#End Region

End Module
