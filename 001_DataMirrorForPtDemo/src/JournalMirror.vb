' Copies journal row records from the Btrieve file JrnlRow.DAT into the SQL Server JrnlRow table,
' in one of two modes chosen by MirrorJournal's argument. With -1 it empties the SQL table through
' ClearJournalRows. Then, for each journal flagged Mirror, it walks the matching JrnlHdr rows,
' reads every Btrieve row sharing each header's NRecord, and bulk-inserts them through WriteToSql
' in groups of up to 1000. Any other value re-mirrors just the rows of that one NRecord, deleting
' its SQL rows and inserting fresh ones through the table adapter. CopyJrnlRowFields maps a
' Btrieve record onto a typed DataRow for both modes, and the module-level clearFailed flag
' carries the result of clearing back to MirrorJournal.
Imports System.Data.SqlClient
Imports DataMirrorForPt_Demo.JrnlDataSetTableAdapters

Module JournalMirror
    ''' <summary>
    ''' Shared between the two public methods: ClearJournalRows resets and sets it, and
    ''' MirrorJournal reads it straight after calling ClearJournalRows to decide whether to go on.
    ''' </summary>
    Private clearFailed As Boolean

    ''' <summary>
    ''' Deletes every row from the SQL JrnlRow table, retrying after errors. On final failure it
    ''' logs and sets clearFailed.
    ''' </summary>
    Public Sub ClearJournalRows()
        Dim taJrnlRow As New JrnlRowTableAdapter
        Dim iRetryCount As Integer = 0
        Dim Ex As Exception
        ' Reset on each call so a failure from an earlier run cannot stop a later rebuild.
        clearFailed = False
        taJrnlRow.Connection.ConnectionString = Globals.ConnectionString
        StatusReporter.ShowStatus("Emptying JrnlRow")

        'ensure table cleared
        Do While iRetryCount <= 4

            Try

                taJrnlRow.ClearJrnlRow()

            Catch ex1 As Exception
                Ex = ex1
                iRetryCount += 1
                ' Attempts run back to back with no wait; on the fifth failure iRetryCount becomes
                ' 5, the error is logged and the flag set, and Continue Do then finds 5 <= 4 false
                ' and leaves the loop, so at most five attempts are made.
                If iRetryCount > 4 Then
                    AddLineToLog("Could not clear JrnlRow because " & Ex.Message)
                    clearFailed = True
                Else
                    StatusReporter.ShowStatus("Retrying - Attempt # " & CStr(iRetryCount))
                End If
                Continue Do
            End Try
            ' Reached only when ClearJrnlRow returned without throwing.
            Exit Do
        Loop

        taJrnlRow.Connection.Close()
        taJrnlRow = Nothing

        StatusReporter.ShowStatus(String.Empty)
    End Sub

    ''' <summary>
    ''' iFromRowNumber selects the mode: -1 rebuilds the whole SQL table journal by journal, and any
    ''' other value is treated as one NRecord to refresh. The not-found exit, the delete/update
    ''' failure and the normal end each close the Btrieve file and the adapter connection before
    ''' leaving.
    ''' </summary>
    Public Sub MirrorJournal(ByVal iFromRowNumber As Integer)
        Dim sProcName As String = StringLookup.GetString(676690892)
        Dim taJrnlRow As New JrnlRowTableAdapter
        taJrnlRow.Connection.ConnectionString = Globals.ConnectionString
        Dim dtJrnlRow As New JrnlDataSet.JrnlRowDataTable
        Dim btr As New Btrieve
        Dim rJrnlRow As New JrnlRow
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim iStatus As Short = 0
        Dim sPath As String = String.Empty
        Dim iLoopCount As Integer = 0
        Dim iCounter As Integer = 0
        Dim iInsertCount As Integer = 0
        Dim sFileName As String = "JrnlRow.DAT"
        Dim bMirrorFailed As Boolean = False

        ' When UpdateMirroredFile returns False the method ends before opening anything, so
        ' neither the Btrieve file nor SQL is touched.
        If UpdateMirroredFile(sFileName) = False Then Exit Sub

        sPath = BuildFullFilename(sFileName)

        iStatus = btr.btOpen(sPath, -2)

        If iStatus <> bts.OK Then
            btr = Nothing
            AddLineToLog("Failed to Open " & sFileName & " with status " & iStatus)
            Exit Sub
        End If

        'Initialise JrnlRow buffer
        rJrnlRow.Initialize(btr.ThreadIndex)

        Dim rowCounter As Integer = 0
        Dim iBatchSize As Integer = 0
        Dim iRecsInBatch As Integer = 0

        If iFromRowNumber = -1 Then

            StatusReporter.ShowStatus("Mirroring JrnlRow rows that are marked Mirror True, and Active, in Journals to be mirrored")

            Dim options As JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter

            WaitForEventTimerTick()

            Try
                ' The whole table is emptied first, so this mode rebuilds JrnlRow from scratch. If
                ' clearing fails five times, no journal is mirrored.
                ClearJournalRows()
                If clearFailed Then
                    bMirrorFailed = True
                    Exit Try
                End If

                options = New JrnlDataSetTableAdapters.DataToMirrorJournalsTableAdapter
                options.Connection.ConnectionString = Globals.ConnectionString

                Dim rowOptions As JrnlDataSet.DataToMirrorJournalsDataTable = options.GetJournalOptions
                Dim taJrnlHdr As New JrnlDataSetTableAdapters.JrnlHdrTableAdapter
                taJrnlHdr.Connection.ConnectionString = Globals.ConnectionString

                Dim dtJrnlHdr As New JrnlDataSet.JrnlHdrDataTable

                For Each rowOption As JrnlDataSet.DataToMirrorJournalsRow In rowOptions.Rows

                    If rowOption.Mirror = True Then

                        ' dtJrnlHdr is filled per journal with that journal's headers, filtered by
                        ' the entity start date; its count drives both the progress bar and the
                        ' outer loop.
                        taJrnlHdr.FillByJHdr_JID_nCDateM30(dtJrnlHdr, rowOption.JournalID, AppSettings.StartProcessingDateByEntity)

                        ' A fresh table per journal, so rows left over from the previous journal
                        ' are not written twice.
                        dtJrnlRow = New JrnlDataSet.JrnlRowDataTable

                        StatusReporter.ShowStatus("Mirroring JrnlRow rows for " & dtJrnlHdr.Count.ToString & _
                                     " entries in JrnlHdr table for JournalID " & rowOption.JournalID.ToString)

                        Application.DoEvents()

                        iInsertCount = 0

                        If dtJrnlHdr.Count > 0 Then

                            ' Progress is shown in 100 steps. For 250 headers, 250 / 100 = 2.5,
                            ' which CInt rounds to the even 2, so the bar advances every second
                            ' header; under 50 headers the size is 0 and it advances on every
                            ' header.
                            iBatchSize = CInt(dtJrnlHdr.Count / 100)

                            StatusReporter.StartWaitAndShowProgress(100)

                            iCounter = 0
                            iLoopCount = 0

                            'loop thru each entry from JrnlHdr, and update rows from JrnlRow
                            For Each rJrnlHdr As JrnlDataSet.JrnlHdrRow In dtJrnlHdr

                                rowCounter += 1
                                iRecsInBatch += 1
                                If iRecsInBatch >= iBatchSize Then
                                    iRecsInBatch = 0
                                    iLoopCount += 1
                                    StatusReporter.WaitAndShowProgress(iLoopCount)
                                End If

                                Dim iNRecord As Integer = rJrnlHdr.NRecord

                                btr.SetKeyInt32(rJrnlHdr.NRecord, 0)

                                'Find first JrnlRow entry matching JrnlHdr
                                '    If btGetGreaterThanOrEqual fails, or the NRecord returned
                                '    is different, we've fetched a row that's for another trx
                                iStatus = btr.btGetGreaterThanOrEqual(0, 0)
                                Dim bStopLooping As Boolean = False

                                ' Key lookup finds the first record at or above the header's
                                ' NRecord; if that record has a different NRecord, this header has
                                ' no rows and the inner loop is skipped.
                                If (rJrnlRow.NRecord <> rJrnlHdr.NRecord) Or (iStatus <> bts.OK) Then
                                    'no match
                                    bStopLooping = True
                                End If

                                Do While bStopLooping = False

                                    Application.DoEvents()

                                    iInsertCount += 1
                                    iCounter += 1
                                    Dim rNewJrnlRow As JrnlDataSet.JrnlRowRow = dtJrnlRow.NewJrnlRowRow
                                    CopyJrnlRowFields(rNewJrnlRow, rJrnlRow)
                                    dtJrnlRow.Rows.Add(rNewJrnlRow)

                                    'Continue to next JrnlRow entry matching JrnlHdr
                                    '    If btGetNext fails, or the NRecord returned
                                    '    is different, we've hit the end of this transaction's rows
                                    iStatus = btr.btGetNext(0, 0)

                                    If (rJrnlRow.NRecord <> rJrnlHdr.NRecord) Or (iStatus <> bts.OK) Then
                                        bStopLooping = True
                                    End If

                                    ' Rows from several headers pile up in dtJrnlRow until 1000
                                    ' are held or a Btrieve read fails; only then is the batch
                                    ' sent and cleared, so one SQL write usually spans many
                                    ' headers.
                                    If iStatus <> bts.OK Or iCounter >= 1000 Then
                                        'update in groups of 1000
                                        Try
                                            WriteToSql(dtJrnlRow)
                                        Catch ex As Exception
                                            ' The rethrow is caught by the outer handler, which
                                            ' ends the whole rebuild, so the remaining journals
                                            ' are not mirrored.
                                            Throw New Exception(ex.ToString)
                                        End Try
                                        dtJrnlRow.Clear()
                                        iCounter = 0
                                        Application.DoEvents()
                                    End If
                                Loop
                            Next
                            ' Sends the last partial batch of this journal; without it up to 999
                            ' rows per journal would never reach SQL.
                            If iCounter > 0 Then
                                WriteToSql(dtJrnlRow)
                            End If
                            StatusReporter.EndWaitAndShowProgress()
                        End If
                        AddLineToLog("Mirrored " & iInsertCount & _
                                     " rows for JrnlRow rows for JournalID " & CStr(rowOption.JournalID))
                    End If
                Next
            Catch ex2 As Exception
                ' Setting bMirrorFailed prevents the last-update time from being recorded, while
                ' the code below still closes the file and connection.
                bMirrorFailed = True
                LogWriter.WriteLogAndNotify(sProcName, StringLookup.GetString(676690976) & ex2.Message, False, String.Empty, ex2.ToString)
            End Try

        Else
            ' Single-NRecord mode: position on the first record whose key is at or above
            ' iFromRowNumber, then read forward while the NRecord still matches.
            btr.SetKeyInt32(iFromRowNumber, 0)

            iStatus = btr.btGetGreaterThanOrEqual(0, 0)

            If iStatus <> bts.OK Then
                'record not found
                StatusReporter.ShowStatus(StringLookup.GetString(676691137))
                iStatus = btr.btClose
                btr = Nothing
                rJrnlRow = Nothing
                taJrnlRow.Connection.Close()
                AddLineToLog("Could not find NRecord " & iFromRowNumber & " in JrnlRow.DAT with status " & iStatus)
                Exit Sub
            End If

            StatusReporter.ShowStatus("Mirroring JrnlRow rows from NRecord " & iFromRowNumber)
            WaitForEventTimerTick()

            'Loop while status = OK and the row belongs to iFromRowNumber
            Do Until (iStatus <> bts.OK) Or (rJrnlRow.NRecord <> iFromRowNumber)
                iInsertCount += 1
                Try
                    ' A record whose fields cannot be copied or added is logged and skipped, and
                    ' the loop still moves on to the next record.
                    Dim rNewJrnlRow As JrnlDataSet.JrnlRowRow = dtJrnlRow.NewJrnlRowRow

                    CopyJrnlRowFields(rNewJrnlRow, rJrnlRow)
                    Try
                        dtJrnlRow.Rows.Add(rNewJrnlRow)
                    Catch ex As Exception
                        AddLineToLog("Ignoring JrnlRow record " & CStr(rJrnlRow.NRecord) & " because " & ex.Message)
                    End Try

                Catch ex1 As Exception
                    AddLineToLog("Could not set row values for JrnlRow record " & CStr(rJrnlRow.NRecord) & " because " & ex1.Message)
                End Try

                iStatus = btr.btGetNext(0, 0)
            Loop

            'Delete existing rows for NRecord iFromRowNumber before writing the new ones
            Try
                ' Delete and insert run as two adapter calls; rows gathered above are all in Added
                ' state, so Update inserts them. On failure the file and connection are closed and
                ' the exception is passed to the caller unchanged.
                taJrnlRow.DeleteJrnlRowByNRecord(iFromRowNumber)

                taJrnlRow.Update(dtJrnlRow)
            Catch
                iStatus = btr.btClose
                taJrnlRow.Connection.Close()
                Throw
            End Try

        End If

        'Set the last update file time
        If Not bMirrorFailed Then SetLastUpdateTime(sFileName)
        'close the file
        iStatus = btr.btClose
        btr = Nothing
        rJrnlRow = Nothing

        taJrnlRow.Connection.Close()
        taJrnlRow = Nothing

        ' Forces a collection after the Btrieve object, buffer and adapter references have been
        ' dropped.
        GC.Collect()

        StatusReporter.ShowStatus(String.Empty)

    End Sub

    ''' <summary>
    ''' Opens its own SqlConnection for each call and bulk-inserts every row of dtSource into the
    ''' SQL JrnlRow table.
    ''' </summary>
    Private Sub WriteToSql(ByVal dtSource As JrnlDataSet.JrnlRowDataTable)
        'copy the table to SQL using bulk insert
        Dim sqlCon As New SqlConnection(Globals.ConnectionString)
        sqlCon.Open()
        Dim sqlBulk As New SqlBulkCopy(sqlCon)
        sqlBulk.DestinationTableName = "JrnlRow"
        'build column mapping
        Dim column As DataColumn
        Dim colName As String
        ' Columns are mapped by identical name, so each DataTable column must exist under the same
        ' name in the SQL table or the copy fails.
        For Each column In dtSource.Columns
            colName = column.ColumnName
            sqlBulk.ColumnMappings.Add(colName, colName)
        Next

        ' Rows go to the server in batches of 500, and each WriteToServer call may run for up to
        ' 60 seconds.
        sqlBulk.BatchSize = 500
        sqlBulk.BulkCopyTimeout = 60

        'SQL bulk copy
        Try
            sqlBulk.WriteToServer(dtSource)
        Catch ex As Exception
            ' The error is logged and both objects closed before a new exception carrying only the
            ' message is thrown to the caller.
            AddLineToLog("error copying to SQL server " & ex.Message)
            sqlBulk.Close()
            sqlCon.Close()
            Throw New Exception("error copying to SQL server " & ex.Message)
        End Try
        sqlBulk.Close()
        sqlCon.Close()

        sqlCon = Nothing
        sqlBulk = Nothing
    End Sub

    ''' <summary>
    ''' Copies each field of the Btrieve record one to one onto the typed DataRow; a column added to
    ''' the SQL table needs a line here as well, since WriteToSql maps columns by name.
    ''' </summary>
    Public Sub CopyJrnlRowFields(ByVal rowJrnlRow As JrnlDataSet.JrnlRowRow, ByVal rBtrJr As JrnlRow)

        With rBtrJr
            rowJrnlRow.AccountIndex = .AccountIndex
            rowJrnlRow.Amount = .Amount

            rowJrnlRow.AmountShipped = .AmountShipped
            rowJrnlRow.CloseOrder = .CloseOrder
            rowJrnlRow.CostIndex = .CostIndex

            rowJrnlRow.CostOfSalesTrx = .CostOfSalesTrx
            rowJrnlRow.CustomerIndex = .CustomerIndex
            rowJrnlRow.DateCleared = .DateCleared
            rowJrnlRow.Description = .Description
            rowJrnlRow.EmployeeIndex = .EmployeeIndex
            rowJrnlRow.Extension = .Extension
            rowJrnlRow.HasSerialNumbers = .HasSerialNumbers
            rowJrnlRow.InvoiceNumber = .InvoiceNumber
            rowJrnlRow.IncludeInGL = .IncludeInGL
            rowJrnlRow.GUID = .GUID
            rowJrnlRow.ItemIndex = .ItemIndex
            rowJrnlRow.JobIndex = .JobIndex
            rowJrnlRow.JournalID = .JournalID
            rowJrnlRow.JournalRowEx = .JournalRowEx

            rowJrnlRow.LaborBurdenPercent = .LaborBurdenPercent
            rowJrnlRow.LastUpdateCounter = .LastUpdateCounter
            rowJrnlRow.LineNo = .LineNo
            rowJrnlRow.LinkJournalRowEx = .LinkJournalRowEx
            rowJrnlRow.LinkToOtherTrxIndex = .LinkToOtherTrxIndex
            rowJrnlRow.NRecord = .NRecord
            rowJrnlRow.OrderLine = .OrderLine
            rowJrnlRow.OtherNRecord = .OtherNRecord
            rowJrnlRow.PayrollItemIndex = .PayrollItemIndex
            rowJrnlRow.PhaseIndex = .PhaseIndex
            rowJrnlRow.POCreated = .POCreated

            rowJrnlRow.Quantity = .Quantity
            rowJrnlRow.QuantityOrdered = .QuantityOrdered
            rowJrnlRow.QuantityShipped = .QuantityShipped
            rowJrnlRow.RetainagePercent = .RetainagePercent
            rowJrnlRow.ReimbursableExpense = .ReimbursableExpense
            rowJrnlRow.StockingQuantity = .StockingQuantity
            rowJrnlRow.StockingQuantityOrdered = .StockingQuantityOrdered
            rowJrnlRow.StockingQuantityShipped = .StockingQuantityShipped
            rowJrnlRow.StockingUnitPrice = .StockingUnitPrice

            rowJrnlRow.TaxCode = .TaxCode
            rowJrnlRow.TaxType = .TaxType
            rowJrnlRow.TrxDate = .TrxDate
            rowJrnlRow.TrxType = .TrxType

            rowJrnlRow.UMGUID = .UMGUID
            rowJrnlRow.UnitPrice = .UnitPrice

            rowJrnlRow.VendorIndex = .VendorIndex

        End With

    End Sub

End Module
