' Mirrors two Btrieve files, JrnlSNo and EventLog, into SQL Server tables using one pattern: open
' the file, read its records into a typed DataTable, and write them in bulk for a full load or
' through a table adapter for a single record. The journal serial import clears its table and
' copies everything to JobSerialNo only if the clear left the table empty. The event log import
' copies either the whole file or, once rows exist, only records within a four-month cutoff,
' flushing every 1,000 rows through UpdateEventLogQuery. Each import records the last update time
' only when no copy step failed, and every early exit skips it.
Imports System.Data.SqlClient

Module JournalSerialImporter


    ''' <summary>
    ''' A failed clear is only logged; the import that called it then finds the rows still there and
    ''' stops.
    ''' </summary>
    Public Sub ClearJournalSerialNumbers()

        ' A new adapter is made on each call, and its connection is closed whether or not the
        ' clear succeeded.
        Dim jsnTad As MirroredDataDataSetTableAdapters.JrnlSNoTableAdapter = New MirroredDataDataSetTableAdapters.JrnlSNoTableAdapter
        jsnTad.Connection.ConnectionString = Globals.msSqlConnString

        StatusReporter.SetMDFStatusLabel("Clearing JrnlSNo Files")
        Try
            jsnTad.ClearJrnlSNo()

        Catch ex As Exception
            AppFunctions.AddLineToLog("Unable to clear JrnlSNo Files")
        End Try
        jsnTad.Connection.Close()
        jsnTad = Nothing
        StatusReporter.SetMDFStatusLabel(String.Empty)

    End Sub


    ''' <summary>
    ''' jsnum -1 means a full reload; any other value refreshes the one record found by key 0.
    ''' </summary>
    Public Sub ImportJournalSerialNumbers(ByVal jsnum As Integer)

        Dim jsnTad As MirroredDataDataSetTableAdapters.JrnlSNoTableAdapter = New MirroredDataDataSetTableAdapters.JrnlSNoTableAdapter()
        jsnTad.Connection.ConnectionString = Globals.msSqlConnString
        Dim btrJSN As Btrieve = New Btrieve
        Dim stat As Short
        Dim newjsnRow As MirroredDataDataSet.JrnlSNoRow
        Dim jsnRecord As JrnlSNo = New JrnlSNo
        Dim qdata As MirroredDataDataSet.JrnlSNoDataTable
        Dim bt As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus
        Dim fullFN As String = String.Empty

        Dim addnew As Boolean
        Dim fn As String
        fn = "JrnlSNo"
        Dim updRcdCt As Integer
        Dim copyFailed As Boolean = False

        stat = 0
        updRcdCt = 0
        If AppFunctions.UpdateMirroredFile(fn) = False Then Exit Sub

        If Globals.gbIsTest = True Then
            fullFN = Globals.gsCompanyDataPath & "\" & fn
        Else
            fullFN = Globals.gsLocalCompanyDirectory & "\" & fn
        End If


        ' A failed open is only logged, not thrown. The adapter connection is closed before
        ' leaving and no update time is recorded.
        stat = btrJSN.btOpen(fullFN, -2)
        If stat <> bt.OK Then
            btrJSN = Nothing
            jsnRecord = Nothing
            jsnTad.Connection.Close()
            AppFunctions.AddLineToLog("JrnlSNo File Open Error " & fn & " " & CStr(stat))
            Exit Sub
        End If
        jsnRecord.Initialize(btrJSN.ThreadIndex)
        qdata = New MirroredDataDataSet.JrnlSNoDataTable

        ' Gives newjsnRow a row before either branch. In single-record mode it is replaced when an
        ' SQL row already exists.
        newjsnRow = qdata.NewJrnlSNoRow

        If jsnum = -1 Then
            stat = btrJSN.btStepFirst(0)
            If stat = bt.EndOfFile Then
                stat = btrJSN.btClose
                btrJSN = Nothing
                jsnRecord = Nothing
                jsnTad.Connection.Close()
                Exit Sub
            End If
            ' ClearJournalSerialNumbers uses its own adapter. jsnTad only reads the table
            ' afterward to check whether it is empty.
            ClearJournalSerialNumbers()
            AppFunctions.AddLineToLog("Cleared JrnlSNo Files " & btrJSN.NumberOfRecords & " Recs")
            StatusReporter.SetMDFStatusLabel("Cleared JrnlSNo Files " & btrJSN.NumberOfRecords & " Recs")
            Try
                jsnTad.FillJrnlSNo(qdata)
            Catch ex As Exception
                AppFunctions.AddLineToLog("fill error: " & ex.Message)
            End Try
            ' Rows still present mean the clear did not happen, so nothing is copied.
            If qdata.Rows.Count > 0 Then
                stat = btrJSN.btClose
                btrJSN = Nothing
                jsnRecord = Nothing
                jsnTad.Connection.Close()
                StatusReporter.SetMDFStatusLabel(String.Empty)
                Exit Sub
            End If

            addnew = True
            StatusReporter.SetProgressBarMaximum(btrJSN.NumberOfRecords - 1)
        Else
            ' The key is the number as text followed by "*", with a length one longer than the
            ' text: jsnum 42 gives "42*" with length 3. GetEqual on key 0 needs an exact match, or
            ' the import ends with a log line.
            btrJSN.SetKeyString(CStr(jsnum) & "*", Len(CStr(jsnum)) + 1, 0)
            stat = btrJSN.btGetEqual(0, 0)
            If stat <> bt.OK Then
                btrJSN.btClose()
                btrJSN = Nothing
                jsnRecord = Nothing
                jsnTad.Connection.Close()
                AppFunctions.AddLineToLog("JrnlSNo Record Not Found " & CStr(jsnum))
                Exit Sub
            End If
            AppFunctions.AddLineToLog("Updating JrnlSNo  " & CStr(jsnum))
            StatusReporter.SetMDFStatusLabel("Updating JrnlSNo  " & CStr(jsnum))
            addnew = True
            Try


                ' GetJrnlSNoByNumber returns a new table that replaces qdata.
                qdata = jsnTad.GetJrnlSNoByNumber(jsnum)

                ' newjsnRow is declared outside the loop, so For Each leaves it holding the first
                ' SQL row. With addnew False, that row's fields are overwritten instead of a new
                ' row being added.
                For Each newjsnRow In qdata
                    addnew = False
                    Exit For
                Next

            Catch ex As Exception
                ' If the load fails, the record is treated as new, so Update attempts an insert.
                addnew = True
                AppFunctions.AddLineToLog("JrnlSNo data load error " & CStr(jsnum) & " " & ex.Message)


            End Try
        End If


        Do While stat = bt.OK


            If addnew = True Then newjsnRow = qdata.NewJrnlSNoRow

            With jsnRecord

                newjsnRow.SerialRecordNumber = .SerialRecordNumber
                newjsnRow.GUID = .GUID
                newjsnRow.ItemRecordNumber = .ItemRecordNumber
                newjsnRow.JrnlPostorder = .JrnlPostOrder
                newjsnRow.JrnlRowIndex = .JrnlRowIndex
                newjsnRow.LastUpdateCounter = .LastUpdateCounter
                newjsnRow.SerialNumber = .SerialNumber
                newjsnRow.TransactionClass = .TransactionClass
                newjsnRow.TransactionCost = .TransactionCost
                newjsnRow.TransactionDate = .TransactionDate
                newjsnRow.WorkTktReferenceNumber = .WorkTktReferenceNumber
            End With

            If addnew = True Then
                Try
                    ' A failed add is logged with the running count and the loop goes on. That
                    ' record is then missing from the bulk copy.
                    qdata.Rows.Add(newjsnRow)
                Catch ex As Exception
                    AppFunctions.AddLineToLog("Add Error " & CStr(updRcdCt) & " " & ex.Message)

                End Try
            End If
            updRcdCt += 1

            If jsnum = -1 Then
                StatusReporter.UpdateProgressBar(updRcdCt - 1)
                stat = btrJSN.btStepNext(0)
            Else
                ' Single mode handles only the record found by GetEqual, so forcing EndOfFile ends
                ' the loop after one pass.
                stat = bt.EndOfFile
            End If
        Loop
        ' Any status other than EndOfFile means stepping stopped partway. The records read so far
        ' are still written.
        If stat <> bt.EndOfFile Then
            AppFunctions.AddLineToLog("getnext stat = " & stat.ToString)

        End If


        If jsnum = -1 Then
            StatusReporter.ClearProgressBar()
            StatusReporter.SetMDFStatusLabel("Updating JrnlSNo")

            Dim sourceConnectionString As String = Globals.msSqlConnString
            ' This connection is separate from jsnTad's. If it cannot open, the file and adapter
            ' are closed and the exception is rethrown to the caller.
            Dim connection As SqlConnection = New SqlConnection(sourceConnectionString)
            Try
                connection.Open()
            Catch
                stat = btrJSN.btClose
                btrJSN = Nothing
                jsnRecord = Nothing
                jsnTad.Connection.Close()
                StatusReporter.SetMDFStatusLabel(String.Empty)
                Throw
            End Try
            Dim bulkCopy As SqlBulkCopy = New SqlBulkCopy(connection)
            ' The full load writes to JobSerialNo, mapping each DataTable column to the
            ' destination column of the same name.
            bulkCopy.DestinationTableName = "JobSerialNo"

            For Each column As DataColumn In qdata.Columns

                Dim colName As String = column.ColumnName
                bulkCopy.ColumnMappings.Add(colName, colName)
            Next

            Try
                ' A failed bulk copy is logged, and the last update time below is then not recorded.
                bulkCopy.WriteToServer(qdata)
            Catch ex As Exception
                AppFunctions.AddLineToLog(ex.Message)
                copyFailed = True
            End Try

            If stat <> bt.EndOfFile Then
                qdata.Clear()
            End If
            bulkCopy.Close()
            connection.Close()
        Else
            ' Update sends the single row according to its state: a modified row when an SQL row
            ' was reused, an added row otherwise.
            jsnTad.Update(qdata)
        End If


        stat = btrJSN.btClose
        btrJSN = Nothing
        jsnRecord = Nothing
        jsnTad.Connection.Close()

        StatusReporter.SetMDFStatusLabel(String.Empty)
        If Not copyFailed Then AppFunctions.SetLastUpdateTime(fn)
    End Sub

End Module
Module EventLogImporter

    ''' <summary>
    ''' Set by ImportEventLog and by UpdateEventLogQuery when a write fails, and reset at the start
    ''' of each import. It decides whether SetLastUpdateTime runs at the end.
    ''' </summary>
    Private eventLogCopyFailed As Boolean

    Public Sub ClearEventLog()

        Dim evLgTad As MirroredDataDataSetTableAdapters.EventLogTableAdapter = New MirroredDataDataSetTableAdapters.EventLogTableAdapter
        evLgTad.Connection.ConnectionString = Globals.msSqlConnString

        StatusReporter.SetMDFStatusLabel("Clearing EventLog Files")
        Dim cleared As Boolean = False
        Dim ct As Integer = 0
        ' Up to nine attempts with no pause between them. Each failure raises ct, the first eight
        ' show a retry message, and the ninth failure is logged and ends the loop without a clear.
        Do While ct <= 8 And cleared = False
            Try
                evLgTad.ClearEventLog()
                cleared = True
            Catch ex As Exception
                ct += 1
                If ct > 8 Then
                    AppFunctions.AddLineToLog("Unable to clear EventLog Files" + ex.Message)

                Else
                    StatusReporter.SetMDFStatusLabel("Unable to clear EventLog Files retry " & CStr(ct))
                End If
            End Try
        Loop
        evLgTad.Connection.Close()
        evLgTad = Nothing
        StatusReporter.SetMDFStatusLabel(String.Empty)

    End Sub

    ''' <summary>
    ''' index "-1" means a full or incremental load; any other value is a GUID string looked up on
    ''' key 4.
    ''' </summary>
    Public Sub ImportEventLog(ByVal index As String)

        Dim EvLgTad As MirroredDataDataSetTableAdapters.EventLogTableAdapter = New MirroredDataDataSetTableAdapters.EventLogTableAdapter()
        EvLgTad.Connection.ConnectionString = Globals.msSqlConnString

        Dim btrEvtLg As Btrieve = New Btrieve
        Dim stat As Short
        Dim newEvLogRow As MirroredDataDataSet.EventLogRow
        Dim EvLog As DataMirrorForPt_Demo.EventLog = New DataMirrorForPt_Demo.EventLog
        Dim qdata As MirroredDataDataSet.EventLogDataTable
        Dim bt As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus
        Dim fullFN As String = String.Empty
        Dim updRecs As Boolean
        Dim loadCutoffDate As Date
        Dim rcdcnt As Integer
        rcdcnt = 0
        Dim fn As String

        stat = 0
        Dim updRcdCt As Integer = 0
        Dim prgIncr As Integer = 0
        Dim tickCt As Integer = 0
        Dim prgCtr As Integer = 0
        Dim addnew As Boolean

        rcdcnt = 0
        prgCtr = 0
        tickCt = 0
        prgIncr = 0
        updRcdCt = 0
        fn = "EventLog"
        updRecs = False
        ' Reset here because the flag is module-level and would otherwise carry a failure over
        ' from the previous run.
        eventLogCopyFailed = False
        If AppFunctions.UpdateMirroredFile(fn) = False Then Exit Sub

        fullFN = AppFunctions.BuildFullFilename(fn)

        stat = btrEvtLg.btOpen(fullFN, -2)
        If stat <> bt.OK Then
            btrEvtLg = Nothing
            EvLog = Nothing

            EvLgTad.Connection.Close()
            AppFunctions.AddLineToLog("EventLog File Open Error " & fn & " " & CStr(stat))
            Exit Sub
        End If
        EvLog.Initialize(btrEvtLg.ThreadIndex)
        qdata = New MirroredDataDataSet.EventLogDataTable

        newEvLogRow = qdata.NewEventLogRow
        If index = "-1" Then
            ' Rows already in EventLogCutoffMonths switch to incremental mode. ClearEventLogByDate
            ' is run with a cutoff four months before today, and only records with CompletionDate
            ' or EventDate on or after the cutoff are copied again.
            rcdcnt = SqlTableHelper.CountRows("EventLogCutoffMonths")
            If rcdcnt > 0 Then
                updRecs = True
                Dim ut As Date = Today
                loadCutoffDate = DateAdd(DateInterval.Month, -4, ut)
                EvLgTad.ClearEventLogByDate(loadCutoffDate)
                Dim rcdcnt2 As Integer
                rcdcnt2 = SqlTableHelper.CountRows("EventLogCutoffMonths")
                ' rcdcnt becomes the number of rows the clear removed, and that number sizes the
                ' progress bar. With 5,000 rows before the clear and 4,200 after, it is 800.
                rcdcnt = rcdcnt - rcdcnt2
                StatusReporter.SetMDFStatusLabel("Updating " & CStr(rcdcnt) & " EventLog records after  " & CStr(loadCutoffDate))
                AppFunctions.AddLineToLog("Updating " & CStr(rcdcnt) & " EventLog records after  " & CStr(loadCutoffDate))
            Else
                rcdcnt = btrEvtLg.NumberOfRecords
                StatusReporter.SetMDFStatusLabel("Updating " & CStr(rcdcnt) & " EventLog records")
                AppFunctions.AddLineToLog("Updating " & CStr(rcdcnt) & " EventLog records")
            End If
            ' An empty file or a failed first step ends the import with no update time recorded.
            ' Only a status other than EndOfFile is logged.
            stat = btrEvtLg.btStepFirst(0)
            If stat <> bt.OK Then
                If stat <> bt.EndOfFile Then
                    AppFunctions.AddLineToLog("Step First Stat = " & CStr(stat))
                End If
                stat = btrEvtLg.btClose
                btrEvtLg = Nothing
                EvLog = Nothing
                EvLgTad.Connection.Close()
                Exit Sub
            End If
            AppFunctions.WaitForEventTimerTick()
            addnew = True
            ' Large loads are scaled to 100 progress steps. With 2,540 records prgIncr is
            ' CInt(25.4) = 25, so the bar moves one step per 25 copied records. rcdcnt is then
            ' reset so it counts the records actually copied.
            If rcdcnt > 100 Then
                prgIncr = CInt(rcdcnt / 100)
                StatusReporter.SetProgressBarMaximum(100)

            Else
                prgIncr = 1
                StatusReporter.SetProgressBarMaximum(rcdcnt)
            End If
            rcdcnt = 0
        Else
            ' The GUID is put in the key buffer and matched exactly on key 4. No match is logged
            ' and the import ends.
            btrEvtLg.SetKeyGUID(index, 0)
            stat = btrEvtLg.btGetEqual(4, 0)

            If stat <> bt.OK Then
                btrEvtLg.btClose()
                btrEvtLg = Nothing
                EvLog = Nothing

                EvLgTad.Connection.Close()
                AppFunctions.AddLineToLog("EventLog Record Not Found  " & index)
                Exit Sub
            End If
            StatusReporter.SetMDFStatusLabel("Updating EventLog  " & index)
            AppFunctions.AddLineToLog("Updating EventLog  " & index)
            addnew = True

            Try
                qdata = EvLgTad.GetEventLogByGUID(index)
                ' For Each assigns the outer newEvLogRow, so the first SQL row stays in it and is
                ' updated in place rather than added.
                For Each newEvLogRow In qdata
                    addnew = False
                    Exit For
                Next
            Catch ex As Exception
                AppFunctions.AddLineToLog("Error retrieving record for " & index & " " & ex.Message)
                addnew = True
            End Try
        End If

        ' get/process records
GetNextRcd:
        Do While stat = bt.OK
            ' And binds tighter than OrElse. Every record qualifies when updRecs is False;
            ' otherwise a record qualifies only if its CompletionDate or EventDate is on or after
            ' the cutoff.
            If updRecs = False OrElse updRecs = True And (EvLog.CompletionDate >= loadCutoffDate Or EvLog.EventDate >= loadCutoffDate) Then


                Try
                    If addnew = True Then newEvLogRow = qdata.NewEventLogRow
                    With EvLog
                        newEvLogRow.Index = .Index
                        newEvLogRow.BeforeAfter = .BeforeAfter
                        newEvLogRow.Completed = .Completed
                        newEvLogRow.CompletionDate = .CompletionDate
                        newEvLogRow.Display = .Display
                        newEvLogRow.EventCategory = .EventCategory
                        newEvLogRow.EventDate = .EventDate
                        newEvLogRow.EventDaysType = .EventDaysType
                        newEvLogRow.EventRecurFreq = .EventRecurFreq
                        newEvLogRow.EventSource = .EventSource
                        newEvLogRow.EventType = .EventType
                        newEvLogRow.GUID = .GUID
                        newEvLogRow.JournalId = .JournalID
                        newEvLogRow.LastUpdateCounter = .LastUpdateCounter
                        newEvLogRow.LineNumber = .LineNumber
                        newEvLogRow.Note = .Note
                        newEvLogRow.Period = .Period
                        newEvLogRow.RecurringSeriesNum = .RecurringSeriesNum
                        newEvLogRow.Subindex1 = .Subindex1
                        newEvLogRow.Subindex2 = .Subindex2
                        newEvLogRow.TrxNumberL = .TrxNumberL
                        newEvLogRow.NRecord = .NRecord

                        newEvLogRow.LastUpdateCounter = .LastUpdateCounter
                    End With
                Catch ex As Exception
                    ' A failure partway through the field copy is only logged. When addnew is
                    ' True, the partly filled row is still added below.
                    AppFunctions.AddLineToLog("Error filling new evlogrow " & ex.Message)

                End Try

                If addnew = True Then
                    Try
                        qdata.Rows.Add(newEvLogRow)
                    Catch ex As Exception
                        AppFunctions.AddLineToLog("Add Error " & ex.Message)

                    End Try
                End If

                rcdcnt = rcdcnt + 1
                updRcdCt = updRcdCt + 1

            End If
            Try

                ' Every 1,000 copied records the batch is bulk written and the table cleared, and
                ' DoEvents lets the UI refresh. Inside the loop stat is still OK, so the clear
                ' always runs. In single mode updRcdCt never passes 1, so this never fires.
                If updRcdCt >= 1000 Then
                    UpdateEventLogQuery(qdata)
                    If stat <> bt.EndOfFile Then
                        qdata.Clear()
                    End If
                    updRcdCt = 0
                    Application.DoEvents()
                End If


                If index = "-1" Then
                    If updRecs = False OrElse updRecs = True And (EvLog.CompletionDate >= loadCutoffDate Or EvLog.EventDate >= loadCutoffDate) Then


                        ' Progress applies the same date filter as the copy, so skipped older
                        ' records do not move the bar.
                        tickCt = tickCt + 1
                        If tickCt >= prgIncr Then
                            tickCt = 0
                            prgCtr = prgCtr + 1
                            StatusReporter.UpdateProgressBar(prgCtr)
                        End If
                    End If
                    stat = btrEvtLg.btStepNext(0)
                    ' Jumping to the label re-tests stat, which acts as the next loop pass.
                    GoTo GetNextRcd
                Else
                    stat = bt.EndOfFile
                End If

            Catch ex As Exception
                AppFunctions.AddLineToLog("Update Error  " & ex.Message)
                eventLogCopyFailed = True
                ' After an error the loop still moves to the next record, so a failing record or
                ' batch does not repeat forever.
                If index = "-1" Then stat = btrEvtLg.btStepNext(0) Else stat = bt.EndOfFile
            End Try
        Loop

        Try
            ' Writes the final batch of fewer than 1,000 rows. In single mode the row goes through
            ' the adapter below instead.
            If updRcdCt > 0 AndAlso index = "-1" Then
                UpdateEventLogQuery(qdata)
            End If
        Catch ex As Exception
            AppFunctions.AddLineToLog("Last Update Error " & ex.Message)
            eventLogCopyFailed = True
        End Try

        If stat <> bt.EndOfFile Then
            AppFunctions.AddLineToLog("getnext stat = " & stat.ToString)

        End If
        If index = "-1" Then
            StatusReporter.ClearProgressBar()
            AppFunctions.AddLineToLog("Updated " & CStr(rcdcnt) & " EventLog Records")
        Else
            EvLgTad.Update(qdata)

        End If
        stat = btrEvtLg.btClose
        btrEvtLg = Nothing
        EvLog = Nothing
        EvLgTad.Connection.Close()
        StatusReporter.SetMDFStatusLabel(String.Empty)
        ' The update time is recorded only when no batch or write failed during this run.
        If Not eventLogCopyFailed Then AppFunctions.SetLastUpdateTime(fn)
    End Sub

    ''' <summary>
    ''' Bulk copies a batch into EventLogCutoffMonths. A BatchSize of 500 sends a 1,000-row batch as
    ''' two server batches, and the timeout is 120 seconds. Errors are logged, not rethrown, so the
    ''' caller clears the batch either way; the last update time is then not recorded.
    ''' </summary>
    Private Sub UpdateEventLogQuery(ByVal qdata As MirroredDataDataSet.EventLogDataTable)
        Dim sourceConnectionString As String = Globals.msSqlConnString
        Dim connection As SqlConnection = New SqlConnection(sourceConnectionString)
        ' Each batch opens its own connection. An open failure is not caught here, so it reaches
        ' the caller's Catch, which also sets eventLogCopyFailed.
        connection.Open()
        Dim bulkCopy As SqlBulkCopy = New SqlBulkCopy(connection)

        bulkCopy.DestinationTableName = "EventLogCutoffMonths"

        For Each column As DataColumn In qdata.Columns

            Dim colName As String = column.ColumnName
            bulkCopy.ColumnMappings.Add(colName, colName)
        Next
        bulkCopy.BatchSize = 500
        bulkCopy.BulkCopyTimeout = 120
        Try
            bulkCopy.WriteToServer(qdata)
        Catch ex As Exception
            AppFunctions.AddLineToLog("Error bulk writing to server " + ex.Message)
            eventLogCopyFailed = True
        End Try
        bulkCopy.Close()
        connection.Close()
        connection = Nothing
        bulkCopy = Nothing
    End Sub
End Module
