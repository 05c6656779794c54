''' <summary>
''' Copies every record of a Btrieve budget file into a SQL Server table. ExportBudgetsToServer
''' checks AppFunctions.UpdateMirroredFile, opens the file and reads its first record, and only then
''' calls ClearBudgetTable on the destination table. The module-level flag bClearFailed carries the
''' result of that clear back to the export, which stops if the clear failed. Records are then
''' stepped into a typed BudgetsDataTable and written in one SqlBulkCopy, after which the file's
''' last update time is stored.
''' </summary>
Module BudgetSync

    ''' <summary>
    ''' Module-level so ClearBudgetTable can report a failure to ExportBudgetsToServer. It is reset
    ''' to False at the start of each clear, so a failure in an earlier run does not block a later
    ''' export.
    ''' </summary>
    Private bClearFailed As Boolean

    ''' <summary>
    ''' A failure while clearing is logged, not rethrown, and sets bClearFailed, so the export
    ''' stops when the old rows were not removed.
    ''' </summary>
    Public Sub ClearBudgetTable()

        StatusReporter.StaticLogText(StringLookup.GetString(676682559))
        bClearFailed = False
        Try
            AppFunctions.ClearTable(StringLookup.GetString(676568152))
        Catch ex As Exception
            AppFunctions.AddLineToLog(StringLookup.GetString(676563201) & ex.Message)
            bClearFailed = True
        End Try
        ' Runs after the Try/Catch, so the status line is blanked whether or not the clear failed.
        StatusReporter.StaticLogText(String.Empty)

    End Sub ' ClearBudgetTable

    Public Sub ExportBudgetsToServer()

        Dim iRow As BudgetsDataSet.BudgetsRow
        Dim iTableBudgets As BudgetsDataSet.BudgetsDataTable
        Dim iBudgetsTA As New BudgetsDataSetTableAdapters.BudgetsTableAdapter
        ' The adapter gets the same connection string as the bulk-copy connection below, so
        ' FillBudgets and WriteToServer reach the same server.
        iBudgetsTA.Connection.ConnectionString = Globals.sSQLConnectionString
        Dim iBt As New Btrieve
        Dim iBudgetBTR As New Budget
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim status As Short = 0
        Dim iPath As String = String.Empty
        Dim iRecCounter As Integer = 0

        Dim sFileName As String = StringLookup.GetString(676682718)
        ' When this returns False the export ends before anything is opened, so no table is
        ' cleared and no update time is stored.
        If AppFunctions.UpdateMirroredFile(sFileName) = False Then
            Return
        End If
        ' The file is looked up in either the works-on folder or the data files folder, chosen by
        ' the global flag. The file name is joined to the folder with the same looked-up separator
        ' string in both cases.
        If Globals.bUseWorksOnPath Then
            iPath = Globals.sWorksOnPath & StringLookup.GetString(676564225) & sFileName
        Else
            iPath = Globals.sDataFilesPath & StringLookup.GetString(676564225) & sFileName
        End If

        status = iBt.btOpen(iPath, -2)
        If status <> bts.OK Then
            iBt = Nothing
            ' An open status of 51 ends the export without a log line. Every other open failure is
            ' logged together with the path and the code.
            If status <> 51 Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & iPath & StringLookup.GetString(676671441) & status)
            End If
            Return

        End If

        ' The loop reads iBudgetBTR's properties right after each btStepFirst/btStepNext with no
        ' other call. It relies on this link to iBt's ThreadIndex to see the current record's
        ' values.
        iBudgetBTR.Initialize(iBt.ThreadIndex)
        iTableBudgets = New BudgetsDataSet.BudgetsDataTable
        iRow = iTableBudgets.NewBudgetsRow

        status = iBt.btStepFirst(0)

        If status <> bts.OK Then
            If status <> bts.EndOfFile Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676682683) & status.ToString)
            End If
            status = iBt.btClose()
            iBt = Nothing
            iBudgetBTR = Nothing
            iBudgetsTA.Connection.Close()
            Return
        End If
        ' The clear runs only after the first record was read. An empty file (EndOfFile on the
        ' first step) or a failed read has already returned above and leaves the server table as
        ' it was.
        ClearBudgetTable()
        If bClearFailed Then
            status = iBt.btClose()
            Return
        End If
        StatusReporter.StaticLogText(StringLookup.GetString(676529512) & iBt.NumberOfRecords & StringLookup.GetString(676682703))
        AppFunctions.AddLineToLog(StringLookup.GetString(676529512) & iBt.NumberOfRecords & StringLookup.GetString(676682703))
        ' Declared outside the Try so that the Finally can close whichever of them was created
        ' before an exception or early return.
        Dim iSQLConnection1 As SqlClient.SqlConnection = Nothing
        Dim bulkCopy As SqlClient.SqlBulkCopy = Nothing
        Try
        iBudgetsTA.FillBudgets(iTableBudgets)

        Dim iFirstRun As Boolean = True

        ' Progress is zero-based. With 10 records the maximum is 9, and the tenth record reports
        ' iRecCounter - 1 = 9.
        StatusReporter.SetProgressBarMaxValue((iBt.NumberOfRecords) - 1)

        If status = bts.OK Then

            While status = bts.OK
                ' iFirstRun is never set to False, so every record gets a fresh row that is added
                ' to iTableBudgets.
                If iFirstRun Then
                    iRow = iTableBudgets.NewBudgetsRow
                End If

                With iBudgetBTR
                    iRow.BudgetGUID = .BudgetGUID
                    iRow.BudgetID = .BudgetID
                    iRow.BudgetDescription = .BudgetDescription
                    iRow.LastUpdateCounter = .LastUpdateCounter
                    iRow.Notes = .Notes
                End With
                If iFirstRun Then
                    iTableBudgets.Rows.Add(iRow)
                End If
                iRecCounter = iRecCounter + 1
                StatusReporter.UpdateProgressBar(iRecCounter - 1)
                status = iBt.btStepNext(0)

            End While
            ' The loop stops on any status other than OK. Only EndOfFile means the whole file was
            ' read; other codes are logged and end the export before the bulk copy.
            If status <> bts.EndOfFile Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676682741) & status.ToString)
                StatusReporter.StaticLogText(String.Empty)
                ' This Return still passes through the Finally, so the Btrieve file is closed.
                ' SetLastUpdateTime is skipped, so this run is not recorded as done.
                Return
            End If
        Else
            ' A first step that returns neither OK nor EndOfFile has already returned above, so
            ' this branch is not reached.
            AppFunctions.AddLineToLog(StringLookup.GetString(676682683) & status.ToString)
        End If

        StatusReporter.StaticLogText()
        StatusReporter.StaticLogText(StringLookup.GetString(676682819))
        iSQLConnection1 = New SqlClient.SqlConnection(Globals.sSQLConnectionString)
        iSQLConnection1.Open()

        ' Given the opened iSQLConnection1, SqlBulkCopy writes through it.
        bulkCopy = New SqlClient.SqlBulkCopy(iSQLConnection1)

        bulkCopy.DestinationTableName = StringLookup.GetString(676568152)
        Dim column As DataColumn
        Dim colName As String
        ' Each column is mapped to a destination column of the same name. The server table must
        ' have every column of iTableBudgets under that name for WriteToServer to succeed.
        For Each column In iTableBudgets.Columns
            colName = column.ColumnName
            bulkCopy.ColumnMappings.Add(colName, colName)
        Next
        ' The Try has no Catch. An exception here or earlier runs the Finally, which closes the
        ' bulk copy, the SQL connection and the Btrieve file, and then reaches the caller without
        ' SetLastUpdateTime.
        bulkCopy.WriteToServer(iTableBudgets)
        If status <> bts.EndOfFile Then
            iTableBudgets.Clear()
        End If

        Finally
            If bulkCopy IsNot Nothing Then
                bulkCopy.Close()
            End If
            If iSQLConnection1 IsNot Nothing Then
                iSQLConnection1.Close()
            End If
            status = iBt.btClose()
        End Try
        iBt = Nothing
        iBudgetBTR = Nothing
        StatusReporter.StaticLogText(String.Empty)
        iBudgetsTA.Connection.Close()
        ' Reached only after the file was read to EndOfFile and the bulk copy finished, so the
        ' stored time marks a complete export.
        AppFunctions.SetLastUpdateTime(sFileName)
        Return

    End Sub ' ExportBudgetsToServer
End Module
