''' <summary>
''' Mirrors a Btrieve chart file into the Chart, ChartHistory and ChartPurgeData tables of the
''' mirror database, either for every record or for a single account. ExportCharts opens the file
''' and picks a path from sAccountID. On the all-accounts path it first calls RunImportSteps, which
''' reports through the module flag bClearFailed whether its statements ran, and then reads records
''' in sequence and bulk copies them in batches. On the single-account path it reads one record by
''' key and updates or inserts its rows through the table adapters. CopyChartFields,
''' AddChartHistoryRows and AddChartPurgeDataRows turn one Chart record into rows for both paths,
''' and LookupAccountId returns one record's AccountID by its integer index.
''' </summary>
Module ChartExporter

    ''' <summary>
    ''' Shared between RunImportSteps and ExportCharts: RunImportSteps resets it to False on entry
    ''' and sets it to True when any of its statements throws. ExportCharts reads it straight after
    ''' that call and abandons the run, without bulk copying or stamping the update time, when it is
    ''' True.
    ''' </summary>
    Private bClearFailed As Boolean

    ''' <summary>
    ''' The three statements use the same lookup keys as the three table names bulk copied in
    ''' ExportCharts. A failure in one skips the rest, is logged and sets bClearFailed.
    ''' </summary>
    Public Sub RunImportSteps()
        Dim SqlHelper As New SqlTableHelper
        StatusReporter.SetStatusBarText(StringLookup.GetString(676682773))
        bClearFailed = False
        ' The three statements run in order inside one Try, so an exception from the second leaves
        ' the first one's effect in place and the third never runs. The exception is logged, not
        ' rethrown.
        Try
            SqlHelper.ExecuteSqlStatement(StringLookup.GetString(676568185))
            SqlHelper.ExecuteSqlStatement(StringLookup.GetString(676463007))
            SqlHelper.ExecuteSqlStatement(StringLookup.GetString(676463375))
        Catch ex As Exception
            AddLineToLog(StringLookup.GetString(676682800) & ex.Message)
            bClearFailed = True
        End Try
        StatusReporter.SetStatusBarText("")
    End Sub

    ''' <summary>
    ''' Returns the AccountID of the record whose integer key equals iChartIndex. It returns an
    ''' empty string when the file is marked not to update, cannot be opened, or has no matching
    ''' record.
    ''' </summary>
    Public Function LookupAccountId(ByVal iChartIndex As Integer) As String
        Dim ChartBtrieve As New Btrieve
        Dim iStatusCode As Short
        Dim oChart As New Chart
        Dim sAccountID As String
        Dim objbts As New PublicDefinitions.BtrieveStatus
        iStatusCode = 0
        sAccountID = String.Empty
        Dim sFullFilename As String = String.Empty
        Dim sFilename As String = StringLookup.GetString(676682955)
        ' Don't look up anything if indicated by the master companies file
        If UpdateMirroredFile(sFilename) = False Then Return String.Empty
        sFullFilename = BuildFullFilename(sFilename)
        iStatusCode = ChartBtrieve.btOpen(sFullFilename, -2)
        If iStatusCode = objbts.OK Then
            oChart.Initialize(ChartBtrieve.ThreadIndex)
            ' The index goes into the key buffer as a 32-bit integer before btGetEqual. oChart was
            ' initialized with this file's ThreadIndex and is read only after an OK status.
            ChartBtrieve.SetKeyInt32(iChartIndex, 0)
            iStatusCode = ChartBtrieve.btGetEqual(3, 0)
            If iStatusCode = objbts.OK Then
                sAccountID = oChart.AccountID
            End If
        End If
        ' btClose runs even when the open failed; its status overwrites iStatusCode and is not
        ' checked.
        iStatusCode = ChartBtrieve.btClose
        ChartBtrieve = Nothing
        oChart = Nothing
        Return sAccountID
    End Function

    ''' <summary>
    ''' When sAccountID equals the looked-up value, every record in the file is mirrored by bulk
    ''' copy. Otherwise only the record whose key matches sAccountID is updated or inserted.
    ''' </summary>
    Public Sub ExportCharts(ByVal sAccountID As String)
        Dim iStatusCode As Short
        Dim ChartBtrieve As Btrieve
        Dim oChart As Chart
        Dim dtChart As MirroredDataDataSet.ChartDataTable
        Dim objbts As PublicDefinitions.BtrieveStatus
        Dim iRecordCount As Integer
        Dim drChart As MirroredDataDataSet.ChartRow
        Dim dtChartHistory As MirroredDataDataSet.ChartHistoryDataTable
        Dim dtChartPurgeData As MirroredDataDataSet.ChartPurgeDataDataTable
        Dim ChartHistoryTableAdapter As MirroredDataDataSetTableAdapters.ChartHistoryTableAdapter
        Dim ChartPurgeDataTableAdapter As MirroredDataDataSetTableAdapters.ChartPurgeDataTableAdapter
        Dim iBatchCount As Integer
        Dim ChartTableAdapter As New MirroredDataDataSetTableAdapters.ChartTableAdapter
        ChartTableAdapter.Connection.ConnectionString = MirrorConnectionString
        ChartHistoryTableAdapter = New MirroredDataDataSetTableAdapters.ChartHistoryTableAdapter
        ChartHistoryTableAdapter.Connection.ConnectionString = MirrorConnectionString
        ChartPurgeDataTableAdapter = New MirroredDataDataSetTableAdapters.ChartPurgeDataTableAdapter
        ChartPurgeDataTableAdapter.Connection.ConnectionString = MirrorConnectionString
        ChartBtrieve = New Btrieve
        oChart = New Chart
        objbts = New PublicDefinitions.BtrieveStatus
        iStatusCode = 0
        Dim iProgressStep, iRowCount As Integer
        Dim sFullFilename As String = String.Empty
        iRecordCount = 0
        iBatchCount = 0
        Dim iRecordsPerStep As Integer
        Dim sFilename As String
        Dim iProgressValue As Integer = 0
        ' Becomes False only when the sequential read stops on a status other than EndOfFile. It
        ' decides whether SetLastUpdateTime runs at the end.
        Dim bComplete As Boolean = True
        iProgressStep = 0
        iRecordsPerStep = 0
        iRowCount = 0

        sFilename = StringLookup.GetString(676593162)
        ' Don't update file if indicated by the master companies file
        If UpdateMirroredFile(sFilename) = False Then Exit Sub
        sFullFilename = BuildFullFilename(sFilename)

        iStatusCode = ChartBtrieve.btOpen(sFullFilename, -2)

        ' Check that the file exists.
        If iStatusCode <> objbts.OK Then
            ' No file. Graceful return.
            ChartBtrieve = Nothing
            AddLineToLog("Failed to locate " & sFullFilename & StringLookup.GetString(676671441) & iStatusCode)
            Exit Sub
        End If

        ' Very important to pass the ThreadIndex
        oChart.Initialize(ChartBtrieve.ThreadIndex)

        If sAccountID = StringLookup.GetString(676564958) Then
            ' Mirror every account in the chart
            iStatusCode = ChartBtrieve.btStepFirst(0)
            ' An empty file (EndOfFile on the first step) exits without a log line, and any other
            ' status is logged. Both cases close the file and skip the update-time stamp.
            ' RunImportSteps has not run yet, so the mirror tables are untouched.
            If iStatusCode <> objbts.OK Then
                If iStatusCode <> objbts.EndOfFile Then
                    AddLineToLog(StringLookup.GetString(676683003) & iStatusCode)
                End If
                iStatusCode = ChartBtrieve.btClose
                ChartBtrieve = Nothing
                oChart = Nothing
                Exit Sub
            End If

            StatusReporter.SetStatusBarText(StringLookup.GetString(676682880))
            ' Runs only once a first record is known to exist and before any rows are copied. A
            ' failure here ends the run through bClearFailed.
            RunImportSteps()
            If bClearFailed Then
                iStatusCode = ChartBtrieve.btClose
                ChartBtrieve = Nothing
                oChart = Nothing
                StatusReporter.SetStatusBarText("")
                Exit Sub
            End If
            iRecordCount = ChartBtrieve.NumberOfRecords
            StatusReporter.SetStatusBarText("Processing " & iRecordCount & StringLookup.GetString(676683091))
            ' Large files map onto a 0–100 bar: with 5000 records, iRecordsPerStep is 50, so the
            ' bar advances once per 50 records and reaches 100 at the last one. With 100 or fewer
            ' records, each record is one step and the maximum is the record count.
            If iRecordCount > 100 Then
                iRecordsPerStep = CInt(iRecordCount / 100)
                StatusReporter.SetProgressMaximum(100)
            Else
                iRecordsPerStep = 1
                StatusReporter.SetProgressMaximum(iRecordCount)
            End If
            ' Reset so that it counts the records actually read, which the closing log line
            ' reports.
            iRecordCount = 0

            dtChart = New MirroredDataDataSet.ChartDataTable
            dtChartHistory = New MirroredDataDataSet.ChartHistoryDataTable
            dtChartPurgeData = New MirroredDataDataSet.ChartPurgeDataDataTable
            Dim SqlHelper As New SqlTableHelper

            ' Step thru and process all records
            While iStatusCode = objbts.OK
                ' Lets the application process pending window messages during the long loop.
                Application.DoEvents()
                drChart = dtChart.NewChartRow
                CopyChartFields(drChart, oChart)
                dtChart.Rows.Add(drChart)
                iRecordCount += 1
                iProgressStep += 1
                If iProgressStep >= iRecordsPerStep Then
                    iProgressStep = 0
                    iProgressValue += 1
                    StatusReporter.SetProgressValue(iProgressValue)
                End If
                ' Counts chart records, not rows. Each record can add 56 history rows and 15 purge
                ' rows, so a batch of 1000 records can hold 56,000 history rows.
                iBatchCount += 1
                If MirrorChartHistory Then
                    AddChartHistoryRows(dtChartHistory, oChart)
                End If
                If MirrorChartPurgeData Then
                    AddChartPurgeDataRows(dtChartPurgeData, oChart)
                End If
                ' The next read happens before the flush check, so its status shows whether the
                ' record just added was the last one. That record is copied with the batch it
                ' completes.
                iStatusCode = ChartBtrieve.btStepNext(0)

                ' Write the rows in batches of 1000 and at the end of the file or a failed read
                If iStatusCode <> objbts.OK Or iBatchCount >= 1000 Then
                    StatusReporter.SetStatusBarText(StringLookup.GetString(676683124))
                    iBatchCount = 0
                    ' Each flush copies whatever the tables currently hold. Unless the read hit
                    ' EndOfFile, the tables are emptied afterwards so the next batch does not copy
                    ' the same rows again. At EndOfFile the loop ends and the rows simply stay in
                    ' memory.
                    SqlHelper.BulkCopyTable(StringLookup.GetString(676568185), dtChart)
                    If iStatusCode <> objbts.EndOfFile Then
                        dtChart.Clear()
                    End If
                    If MirrorChartHistory Then
                        SqlHelper.BulkCopyTable(StringLookup.GetString(676463007), dtChartHistory)
                        If iStatusCode <> objbts.EndOfFile Then
                            dtChartHistory.Clear()
                        End If
                    End If
                    If MirrorChartPurgeData Then
                        SqlHelper.BulkCopyTable(StringLookup.GetString(676463375), dtChartPurgeData)
                    End If
                    If iStatusCode <> objbts.EndOfFile Then
                        dtChart.Clear()
                        dtChartHistory.Clear()
                        dtChartPurgeData.Clear()
                    End If
                    ' Restores the processing message after the message shown during the flush.
                    StatusReporter.SetStatusBarText("Processing " & ChartBtrieve.NumberOfRecords & StringLookup.GetString(676683091))
                End If
            End While
            StatusReporter.ResetProgress()
            ' A loop that ended on any status other than EndOfFile was a failed read. It is logged
            ' and bComplete is cleared, but the batches read before it have already been bulk
            ' copied.
            If iStatusCode <> objbts.EndOfFile Then
                AddLineToLog(StringLookup.GetString(676683013) & iStatusCode.ToString)
                bComplete = False
            End If
            AddLineToLog("Processing " & iRecordCount & StringLookup.GetString(676683220))
        Else
            ' Mirror a single account
            ChartBtrieve.SetKeyString(sAccountID & StringLookup.GetString(676585492), CShort(sAccountID.Length + 1), 0)
            ' The key buffer holds sAccountID with a looked-up string appended, and its length is
            ' given as the ID length plus one; for "1000" that is 5. btGetEqual then fetches the
            ' matching record into oChart.
            iStatusCode = ChartBtrieve.btGetEqual(0, 0)
            ' A missing account is logged and ends the run without touching the mirror tables or
            ' stamping the update time.
            If iStatusCode <> objbts.OK Then
                ChartBtrieve.btClose()
                ChartBtrieve = Nothing
                oChart = Nothing
                AddLineToLog(StringLookup.GetString(676683257) & sAccountID & StringLookup.GetString(676683166) & iStatusCode)
                Exit Sub
            End If

            StatusReporter.SetStatusBarText(StringLookup.GetString(676683190) & sAccountID)
            AddLineToLog(StringLookup.GetString(676683190) & sAccountID)
            dtChart = New MirroredDataDataSet.ChartDataTable
            Try
                ' An existing row for this index is updated in place. When none exists, or the
                ' query throws, a new row is built and added below so that Update inserts it. If
                ' the query throws, dtChart is still the empty table created just before.
                dtChart = ChartTableAdapter.GetChartByIndex(oChart.Index)
                iRowCount = dtChart.Rows.Count
                If iRowCount = 0 Then
                    drChart = dtChart.NewChartRow
                Else
                    drChart = CType(dtChart.Rows(0), MirroredDataDataSet.ChartRow)
                End If
            Catch ex As Exception
                drChart = dtChart.NewChartRow
                iRowCount = 0
            End Try

            CopyChartFields(drChart, oChart)
            If iRowCount = 0 Then
                dtChart.Rows.Add(drChart)
            End If
            ' Update sends an update for a row that came from the database and an insert for a row
            ' that was added.
            ChartTableAdapter.Update(dtChart)

            If MirrorChartHistory Then
                ' Old history rows for this index are deleted first, so the 56 rebuilt rows
                ' replace them rather than add to them.
                ChartHistoryTableAdapter.DeleteChartHistoryByIndex(oChart.Index)
                dtChartHistory = ChartHistoryTableAdapter.GetChartHistoryByIndex(oChart.Index)
                AddChartHistoryRows(dtChartHistory, oChart)
                ChartHistoryTableAdapter.Update(dtChartHistory)
            End If
            If MirrorChartPurgeData Then
                ' Same delete, reload and insert sequence, applied to the 15 purge-data rows.
                ChartPurgeDataTableAdapter.DeleteChartPurgeDataByIndex(oChart.Index)
                dtChartPurgeData = ChartPurgeDataTableAdapter.GetChartPurgeDataByIndex(oChart.Index)
                AddChartPurgeDataRows(dtChartPurgeData, oChart)
                ChartPurgeDataTableAdapter.Update(dtChartPurgeData)
            End If
        End If

        ' Cleanup shared by both branches. The update time is recorded only when this point is
        ' reached and every record was read.
        iStatusCode = ChartBtrieve.btClose
        ChartBtrieve = Nothing
        oChart = Nothing
        ' All three adapter connections are closed on both paths, even though the all-accounts
        ' path writes through SqlTableHelper.
        ChartTableAdapter.Connection.Close()
        ChartHistoryTableAdapter.Connection.Close()
        ChartPurgeDataTableAdapter.Connection.Close()
        StatusReporter.SetStatusBarText("")
        If bComplete Then
            SetLastUpdateTime(sFilename)
        End If
    End Sub

    ''' <summary>
    ''' Copies the fourteen mirrored fields of a record into the given row. The caller decides
    ''' whether the row is then added to the table or is already part of it.
    ''' </summary>
    Private Sub CopyChartFields(ByVal drChart As MirroredDataDataSet.ChartRow, ByVal oChart As Chart)
        With oChart
            drChart.AccountDescription = .AccountDescription
            drChart.AccountID = .AccountID
            drChart.AccountType = .AccountType
            drChart.eCheckID = .eCheckID
            drChart.GL1099Index = .GL1099Index
            drChart.GUID = .GUID
            drChart.Inactive = .Inactive
            drChart.Index = .Index
            drChart.LastDepositTicket = .LastDepositTicket
            drChart.LastUpdateCounter = .LastUpdateCounter
            drChart.NextEmailReceipt = .NextEmailReceipt
            drChart.NextRef = .NextRef
            drChart.ReceiptNum = .ReceiptNum
            drChart.TaxCode = .TaxCode
        End With
    End Sub

    ''' <summary>
    ''' Adds 56 rows for one record, periods 0 to 55. Periods 0 to 41 take Activity, Credit and
    ''' Debit from the record's arrays at that period, and periods 42 to 55 are written as zeros.
    ''' Revised is 0 on every row.
    ''' </summary>
    Private Sub AddChartHistoryRows(ByVal dtChartHistory As MirroredDataDataSet.ChartHistoryDataTable, ByVal oChart As Chart)
        Dim drChartHistory As MirroredDataDataSet.ChartHistoryRow
        Dim iPeriod As Short
        With oChart
            For iPeriod = 0 To 55
                drChartHistory = dtChartHistory.NewChartHistoryRow
                drChartHistory.Index = .Index
                drChartHistory.Period = iPeriod
                If iPeriod <= 41 Then
                    drChartHistory.Activity = .Activity(iPeriod)
                    drChartHistory.Credit = .Credit(iPeriod)
                    drChartHistory.Debit = .Debit(iPeriod)
                Else
                    drChartHistory.Activity = 0
                    drChartHistory.Credit = 0
                    drChartHistory.Debit = 0
                End If
                drChartHistory.Revised = 0
                dtChartHistory.Rows.Add(drChartHistory)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Adds 15 rows, journals 0 to 14. Each row holds the credit, debit and net purged balances
    ''' read from the record at that journal index.
    ''' </summary>
    Private Sub AddChartPurgeDataRows(ByVal dtChartPurgeData As MirroredDataDataSet.ChartPurgeDataDataTable, ByVal oChart As Chart)
        Dim drChartPurgeData As MirroredDataDataSet.ChartPurgeDataRow
        Dim iJournal As Short
        With oChart
            For iJournal = 0 To 14
                drChartPurgeData = dtChartPurgeData.NewChartPurgeDataRow
                drChartPurgeData.Index = .Index
                drChartPurgeData.JournalID = iJournal
                drChartPurgeData.PurgedBalanceCredit = .PurgedBalanceCredit(iJournal)
                drChartPurgeData.PurgedBalanceDebit = .PurgedBalanceDebit(iJournal)
                drChartPurgeData.PurgedBalanceNet = .PurgedBalanceNet(iJournal)
                dtChartPurgeData.Rows.Add(drChartPurgeData)
            Next
        End With
    End Sub

End Module
