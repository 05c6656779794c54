' Copies the INVCOST Btrieve file into the SQL InventoryCost table, either as a rolling refresh of
' recent entries or as a rebuild of one item's records. With -1 and SQL already holding rows,
' ImportInventoryCosts calls ClearInventoryCostByDate with a date 60 days back. It then walks the
' whole file, keeping records entered on or after that date (or every record when SQL was empty),
' and sends them by SqlBulkCopy in batches of 1000. With an item index, it positions on that
' item's first key, deletes the item's SQL rows and re-inserts each of its records through the
' adapter's Update. The read loop is built from labels: HasStatus returns to Attrib while the last
' Btrieve status is OK, and Attrib copies the current record and reads the next.
Imports System.Text

Module InventoryCostSync

    ''' <summary>
    ''' Holds the Btrieve status values that ImportInventoryCosts compares each return code against.
    ''' </summary>
    Private bts As New PublicDefinitions.BtrieveStatus

    ''' <summary>
    ''' Clear All InventoryCost data from SQL
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearInventoryCosts()
        Dim invCostTsVc As New MirroredDataDataSetTableAdapters.InventoryCostTableAdapter
        invCostTsVc.Connection.ConnectionString = Globals.sqlServerConnectionString
        Dim RetriesLeft As Integer = 0

        StatusReporter.PrintToMainStatusLine("Clearing Table")
        ' RetriesLeft counts failures upward. The clear is tried up to five times, and only the
        ' fifth failure is logged. After that the loop condition fails and the sub returns without
        ' raising.
        While RetriesLeft <= 4
            Try
                invCostTsVc.ClearInventoryCost()
            Catch ex As Exception
                RetriesLeft = RetriesLeft + 1
                If RetriesLeft > 4 Then
                    AppFunctions.AddLineToLog("Error Clearing InventoryCost Table: " & ex.Message)
                Else
                    StatusReporter.PrintToMainStatusLine("Retrying Clearing Table - RetriesLeft: " & RetriesLeft)
                End If
                Continue While
            End Try
            ' Reached only when the clear succeeded.
            Exit While
        End While
        invCostTsVc.Connection.Close()
        invCostTsVc = Nothing
        StatusReporter.PrintToMainStatusLine(String.Empty)
    End Sub

    ''' <summary>
    ''' Sync InventoryCost data to SQL by Item Index
    ''' The Book file sorts by date entered (asc) but for this, we'll go by item index
    ''' -1 indicates to sync everything
    ''' Anything else should indicate a specific item index to sync costs for.
    ''' </summary>
    ''' <param name="indexToClean"></param>
    ''' <remarks></remarks>
    Public Sub ImportInventoryCosts(ByVal indexToClean As Integer)
        Dim invCostTsVc As New MirroredDataDataSetTableAdapters.InventoryCostTableAdapter
        invCostTsVc.Connection.ConnectionString = Globals.sqlServerConnectionString
        Dim btr As New Btrieve
        Dim ic As New InventoryCost
        Dim it As Short
        Dim KeepGoing As Boolean
        Dim TotalRecordCount As Integer = 0
        Dim StatusCount As Integer = 0
        Dim StatusIncrement As Integer = 0
        Dim CurrentStatusIncrement As Integer = 0
        Dim RecordCount As Integer = 0
        Dim chosenDate As DateTime
        Dim TableFilename As String = "INVCOST"
        Dim NewIndex As Boolean = False
        Dim CostsCode As String = String.Empty
        ' Becomes True once btGetNext has been issued for the current record, so the Catch can
        ' tell whether a failure came before or after moving on.
        Dim readIssued As Boolean = False
        ' Set when a record threw before the next read. The following pass then skips copying it
        ' and issues the read, instead of failing on the same record again.
        Dim skipRecord As Boolean = False
        ' Set only when the loop ends on a status other than OK or end of file. It blocks
        ' SetLastUpdateTime at the end.
        Dim readFailed As Boolean = False
        If AppFunctions.UpdateMirroredFile(TableFilename) = False Then
            Exit Sub
        End If
        CostsCode = AppFunctions.BuildFullFilename(TableFilename)
        it = btr.btOpen(CostsCode, -2)
        If it <> bts.OK Then
            btr = Nothing
            AppFunctions.AddLineToLog("Error opening file " & TableFilename & ": " & it)
            Exit Sub
        End If
        ic.Initialize(btr.ThreadIndex)
        Dim costTable As New MirroredDataDataSet.InventoryCostDataTable
        Dim costRow As MirroredDataDataSet.InventoryCostRow = costTable.NewInventoryCostRow()

        If indexToClean = -1 Then
            ' A non-empty SQL table turns on NewIndex, the incremental mode that keeps only recent
            ' records.
            Dim itemCount As Integer = SqlTableHelper.CountRows("InventoryCost")
            If itemCount > 0 Then
                NewIndex = True
                'Chose this 60 day date as we ignore saledate sometimes!
                chosenDate = DateAdd(DateInterval.Day, -60, Today)
                invCostTsVc.ClearInventoryCostByDate(chosenDate)
                Dim remainingCount As Integer = SqlTableHelper.CountRows("InventoryCost")
                ' The number of rows removed by the date-based clear becomes the expected count.
                ' For example, 5000 rows before and 4200 after means 800 records are expected.
                TotalRecordCount = itemCount - remainingCount
                StatusReporter.PrintToMainStatusLine("Adding " & TotalRecordCount & " InventoryCost records since " & chosenDate)
                AppFunctions.AddLineToLog("Adding " & TotalRecordCount & " InventoryCost records since " & chosenDate)
            Else 'We need them all if no entries were made previously...
                ' With SQL empty, every record is copied, so the file's record count is the total.
                TotalRecordCount = btr.NumberOfRecords
                StatusReporter.PrintToMainStatusLine("Adding " & TotalRecordCount & " InventoryCost records.")
                AppFunctions.AddLineToLog("Adding " & TotalRecordCount & " InventoryCost records.")
            End If
            ' An empty file ends the import here without storing a last update time. In
            ' incremental mode the date-based delete above has already run.
            it = btr.btGetFirst(0, 0)
            If it = bts.EndOfFile Then
                it = btr.btClose()
                btr = Nothing
                ic = Nothing
                invCostTsVc.Connection.Close()
                Exit Sub
            End If

            ' For 1234 expected records, 1234 / 100 = 12.34 becomes 12, so the bar moves one of
            ' its 100 steps every 12 kept records. At 100 records or fewer it moves once per
            ' record.
            If TotalRecordCount > 100 Then
                StatusIncrement = TotalRecordCount / 100 'We should tell the user how far we are 100 times
                StatusReporter.SetTotalProgressBarSteps(100)
            Else
                StatusIncrement = 1
                StatusReporter.SetTotalProgressBarSteps(TotalRecordCount)
            End If
            ' From here on, TotalRecordCount counts kept records since the last bulk copy and
            ' triggers a batch at 1000.
            TotalRecordCount = 0
            KeepGoing = True
            ' Entering through the status check means a first read that failed with anything other
            ' than end of file is logged and sets readFailed.
            GoTo HasStatus
        Else
            ' Key 0 is filled with the item index, then the lowest date and zero values, so the
            ' greater-or-equal search lands on that item's first record if one exists.
            btr.SetKeyInt32(indexToClean, 0)
            btr.SetKeyBTDate(#1/1/1900#, 4)
            btr.SetKeyByte(0, 8)
            btr.SetKeyInt32(0, 9)
            it = btr.btGetGreaterThanOrEqual(0, 0)
            ' A miss, or landing on another item's record, means the item has no cost records, and
            ' SQL is left unchanged.
            If it <> bts.OK Or Not ic.Index = indexToClean Then  'unable to find specified item or pointer is beyond that item
                btr.btClose()
                btr = Nothing
                ic = Nothing
                invCostTsVc.Connection.Close()
                AppFunctions.AddLineToLog("Didn't find the item: " & CType(indexToClean, String) & ".")
                Exit Sub
            End If
            StatusReporter.PrintToMainStatusLine("Adding Item: " & CType(indexToClean, String))
            AppFunctions.AddLineToLog("Adding Item: " & CType(indexToClean, String))
            KeepGoing = True
            Try
                ' The item's SQL rows are deleted and all of its records are re-added. costTable is
                ' cleared so Update only inserts. If the lookup throws, nothing is deleted.
                costTable = invCostTsVc.GetInventoryCostByIndex(indexToClean) 'Check to see if we have any records for it
                If costTable.Rows.Count <> 0 Then
                    KeepGoing = True
                    invCostTsVc.DeleteInventoryCostByIndex(indexToClean) 'We deleted everything for this item's costs, we'll add them below
                    costTable.Clear()
                End If
            Catch ex2 As Exception
                ' With a failed lookup, costTable is still the empty table built above, so the
                ' item's records are still read and inserted.
                KeepGoing = True
            End Try
            GoTo HasStatus
        End If
Attrib:
        Try
            readIssued = False

            ' KeepGoing is set to True on both paths into the loop, so each pass starts a new row.
            If KeepGoing = True Then
                costRow = costTable.NewInventoryCostRow()
            End If
            ' In incremental mode, a record older than chosenDate is read past without being
            ' copied. When SQL was empty, or a single item is synced, every record is copied.
            ' RecordCount counts only copied rows.
            If Not skipRecord AndAlso (NewIndex = False OrElse (NewIndex = True And (ic.EntryDate >= chosenDate))) Then
                With ic
                    costRow.BeginningBalanceFlag = .BeginningBalanceFlag
                    costRow.Code = .Code
                    costRow.Cost1 = .Cost1
                    costRow.Cost2 = .Cost2
                    costRow.EntryDate = .EntryDate
                    costRow.GUID = .GUID
                    costRow.HasAvailableItem = .HasAvailableItem
                    costRow.Index = .Index
                    costRow.InventoryAccountIndex = .InventoryAccountIndex
                    costRow.LastUpdateCounter = .LastUpdateCounter
                    costRow.MajorType = .MajorType
                    costRow.Number = .Number
                    costRow.Quantity1 = .Quantity1
                    costRow.Quantity2 = .Quantity2
                    costRow.QuantitySold = .QuantitySold
                    costRow.RecordCode = .RecordCode
                    costRow.RecordType = .RecordType
                    costRow.SaleFlag = .SaleFlag
                    costRow.SalesAccountIndex = .SalesAccountindex

                End With
                If KeepGoing = True Then
                    costTable.Rows.Add(costRow)
                End If
                RecordCount = RecordCount + 1
            End If
            ' For a skipped record, chosenDate is used in place of its EntryDate. It passes the
            ' date test below, so the record still counts toward progress and the batch size.
            Dim dv As DateTime = If(skipRecord, chosenDate, ic.EntryDate)
            ' Cleared before the read, so only the one failing record is skipped.
            skipRecord = False
            readIssued = True

            it = btr.btGetNext(0, 0)
            If indexToClean = -1 Then
                ' The date tested is the one captured before btGetNext, because ic already holds
                ' the next record at this point.
                If (NewIndex = False) OrElse (NewIndex = True And (dv >= chosenDate)) Then
                    StatusCount = StatusCount + 1 'Do this to kill a pricey visual effect
                    If StatusCount >= StatusIncrement Then
                        StatusCount = 0
                        CurrentStatusIncrement = CurrentStatusIncrement + 1
                        StatusReporter.AdvanceTotalProgressBar(CurrentStatusIncrement)
                    End If
                    TotalRecordCount = TotalRecordCount + 1
                End If
                ' Rows are flushed every 1000 kept records and at end of file. costTable is cleared
                ' after a mid-run flush so those rows are not sent again.
                If it = bts.EndOfFile Or TotalRecordCount >= 1000 Then

                    TotalRecordCount = 0
                    ' Each batch opens its own connection and bulk copy with a 120-second timeout,
                    ' with columns mapped by identical name.
                    Dim sourceConnection As New Data.SqlClient.SqlConnection(Globals.sqlServerConnectionString)
                    sourceConnection.Open()
                    Dim bulkCopy As New Data.SqlClient.SqlBulkCopy(sourceConnection)
                    bulkCopy.DestinationTableName = "InventoryCost"
                    For Each cCol As Data.DataColumn In costTable.Columns
                        Dim col As String = cCol.ColumnName
                        bulkCopy.ColumnMappings.Add(col, col)
                    Next
                    bulkCopy.BulkCopyTimeout = 120
                    Try
                        bulkCopy.WriteToServer(costTable)
                    Catch sqle As Data.SqlClient.SqlException
                        Dim sb As New StringBuilder
                        Dim i As Integer
                        i = 0
                        ' Only the first error in the SqlException's collection goes into the
                        ' notification detail, together with the status of the last Btrieve read.
                        sb.AppendLine("Index #" & sqle.Errors(i).Number)
                        sb.AppendLine("Message: " & sqle.Errors(i).Message)
                        sb.AppendLine("Btrieve status: " & it.ToString)
                        AppFunctions.AddLineToLog("Last record data: " & sqle.Message)
                        AppFunctions.AddLineToLog("There is an error in the bulk copy.")
                        LogWriter.WriteLogAndNotify("Bulk Copy Error: ", sqle.Message, False, sb.ToString, sqle.ToString)
                        ' This jumps to the end of the sub. The remaining records and
                        ' SetLastUpdateTime are skipped.
                        bulkCopy.Close()
                        sourceConnection.Close()
                        btr.btClose()
                        invCostTsVc.Connection.Close()
                        GoTo nuthin
                    Catch ex As Exception
                        ' Other errors are logged and the sync stops without being marked
                        ' complete.
                        AppFunctions.AddLineToLog("Error copying a record to SQL: " & ex.Message)
                        bulkCopy.Close()
                        sourceConnection.Close()
                        btr.btClose()
                        invCostTsVc.Connection.Close()
                        GoTo nuthin
                    End Try

                    bulkCopy.Close()
                    If it <> bts.EndOfFile Then
                        costTable.Clear()
                    End If

                    sourceConnection.Close()

                    ' Leaves the Try and returns to the status check, which continues the loop or
                    ' ends it at end of file.
                    GoTo HasStatus
                End If
            Else
                ' Single-item mode ends as soon as a read lands on a different item, by treating
                ' the status as end of file.
                If Not ic.Index = indexToClean Then
                    it = bts.EndOfFile
                End If
            End If
        Catch processEx As Exception
            AppFunctions.AddLineToLog("Error in processing: " & processEx.Message)
            ' A failure before the read leaves the status OK from the previous read, so HasStatus
            ' would return to the same record; skipRecord makes that pass skip the copy and move
            ' on. A failure after the read leaves the new record to be processed normally.
            If Not readIssued Then skipRecord = True
        End Try

HasStatus:
        ' OK returns to Attrib for the record just read. End of file falls through quietly. Any
        ' other status is logged and sets readFailed.
        If it = bts.OK Then
            GoTo Attrib
        Else
            If it <> bts.EndOfFile Then
                AppFunctions.AddLineToLog("Error fetching InventoryCost record: " & it.ToString)
                readFailed = True
            End If
        End If
        ' At end of file the rows were already sent by bulk copy, so Update is skipped.
        If indexToClean = -1 Then
            StatusReporter.ClearTotalProgressBar()
            AppFunctions.AddLineToLog("Added " & RecordCount & " InventoryCost records.")
            If it = bts.EndOfFile Then GoTo CustDone
        End If
        Try
            ' In single-item mode this inserts the rows added in the loop. In incremental mode it
            ' runs only when the loop ended on an error status, sending the rows gathered since
            ' the last batch.
            invCostTsVc.Update(costTable)
        Catch ex As Exception
            AppFunctions.AddLineToLog("error updating SQL InventoryCost Table: " & ex.Message)
        End Try
CustDone:
        ' Not reached after a bulk copy failure, which closes the file itself and jumps to nuthin.
        it = btr.btClose()
        btr = Nothing
        ic = Nothing
        invCostTsVc.Connection.Close()
        StatusReporter.PrintToMainStatusLine(String.Empty)

        ' A read that stopped before end of file leaves the last update time unchanged.
        If Not readFailed Then AppFunctions.SetLastUpdateTime(TableFilename)
nuthin:
    End Sub

    Public Sub CountInventoryCosts()
        Dim invCostTsVc As New MirroredDataDataSetTableAdapters.InventoryCostTableAdapter
        invCostTsVc.Connection.ConnectionString = Globals.sqlServerConnectionString
        ' Loads every InventoryCost row into memory only to log how many there are.
        Dim bv As MirroredDataDataSet.InventoryCostDataTable = invCostTsVc.GetInventoryCost()
        AppFunctions.AddLineToLog("Retrieved based upon itemID: " & bv.Count.ToString)
        invCostTsVc.Connection.Close()
        bv = Nothing
        invCostTsVc = Nothing
    End Sub

End Module
