' Mirrors a Btrieve audit trail file into a SQL Server table through a typed table adapter, and
' passes newly found entries to MirrorOperations.ProcessDataChange. SyncAuditTrail is the entry
' point: it opens the Btrieve file when the shared BtrieveIsOpen flag is False, then either
' rebuilds the table from scratch (ClearAuditTrailWithRetry, then batched SqlBulkCopy) or appends
' only records not yet stored. After each Btrieve positioning call the code reads the current
' entry from the module-level auditRecord, which OpenBtrieveFile initialises with the file's
' thread index. FillAuditTrailRow turns one entry into a row and keeps LastLoggedAt current, while
' PurgeOldAuditTrail and GetPurgeIndex trim the stored table.
Imports System.Data.SqlClient
Imports System.Text

Module AuditTrailSync

    ''' <summary>
    ''' LoggedAt value of the most recent row built by FillAuditTrailRow, updated for every row
    ''' filled during either kind of sync.
    ''' </summary>
    Friend LastLoggedAt As Int64

    ''' <summary>
    ''' Shared Btrieve handle used by the open, close and sync routines; OpenBtrieveFile replaces it
    ''' with a new instance after a failed open.
    ''' </summary>
    Private btrieveFile As Btrieve = New Btrieve
    ''' <summary>
    ''' Receives the current Btrieve entry; its fields are read right after each btGet/btStep call.
    ''' </summary>
    Private auditRecord As AuditTrail = New AuditTrail
    ''' <summary>
    ''' Format applied to an entry's TimeStamp before CLng; the formatted text must parse as a whole
    ''' number, and the result is what LoggedAt stores and what incremental sync compares.
    ''' </summary>
    Private timeStampFormat As String = StringLookup.GetString(676668450)
    ''' <summary>
    ''' Holds the status constants (OK, EndOfFile) that every Btrieve return code is compared
    ''' against.
    ''' </summary>
    Private btrStatus As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus
    ''' <summary>
    ''' Result flag of ClearAuditTrailWithRetry, read by SyncAuditTrail to decide whether a full
    ''' rebuild may proceed.
    ''' </summary>
    Private auditTrailCleared As Boolean

    ''' <summary>
    ''' Makes up to five attempts; after the fifth failure it only logs and returns, leaving
    ''' auditTrailCleared False so callers can tell the table was not cleared.
    ''' </summary>
    Public Sub ClearAuditTrailWithRetry()
        Dim adapter As MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter = New MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        ' The adapter's connection string must be set before any query runs.
        adapter.Connection.ConnectionString = ConString
        Dim tries As Integer = 0
        auditTrailCleared = False
        StatusReporter.ChangeOperation(StringLookup.GetString(676668631))
        Do While tries <= 4
            Try
                adapter.ClearAuditTrail()
            Catch ex As Exception
                tries = tries + 1
                If tries > 4 Then
                    AppFunctions.AddLineToLog(StringLookup.GetString(676668658) & ex.Message)
                Else
                    ' Shows the failure count so far, so the status reads 1 to 4 before the final
                    ' attempt.
                    StatusReporter.ChangeOperation(StringLookup.GetString(676668558) & CStr(tries))
                End If
                ' Skips the success lines so the flag stays False; after the fifth failure the
                ' loop condition (tries <= 4) ends the loop.
                Continue Do
            End Try
            auditTrailCleared = True
            Exit Do
        Loop
        ' Closes the connection whether or not the clear succeeded.
        adapter.Connection.Close()
        adapter = Nothing

        StatusReporter.ChangeOperation(String.Empty)
    End Sub

    Public Sub PurgeOldAuditTrail()
        Dim adapter As MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter = New MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter.Connection.ConnectionString = ConString
        StatusReporter.ChangeOperation(StringLookup.GetString(676668761))

        Try
            ' The purge runs only when the table holds more than one row; any error, including
            ' those raised inside GetPurgeIndex, is reported in a message box rather than thrown.
            Dim auditTable As MirroredDataDataSet.AuditTrailDataTable = adapter.GetAuditTrail()
            Dim rowCount As Integer = auditTable.Count
            If rowCount > 1 Then

                Dim purgeIndex As Integer = GetPurgeIndex()
                adapter.PurgeAuditTrail(purgeIndex)
            End If
        Catch ex As Exception
            MsgBox(StringLookup.GetString(676668737) & ex.Message)
        End Try

        StatusReporter.ChangeOperation(String.Empty)
    End Sub

    ''' <summary>
    ''' Reloads the table through its own adapter, takes the first row of a sorted view, and returns
    ''' the Index of the first stored row carrying that row's key value; an empty table would fail
    ''' at view.Item(0), which PurgeOldAuditTrail avoids by its row count check.
    ''' </summary>
    Private Function GetPurgeIndex() As Integer
        Dim adapter As MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter = New MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter.Connection.ConnectionString = ConString

        Dim auditTable As MirroredDataDataSet.AuditTrailDataTable = adapter.GetAuditTrail()

        Dim view As DataView = auditTable.AsDataView
        view.Sort = StringLookup.GetString(676668769)
        Dim purgeIndex As Integer
        Dim loggedAt As Int64
        Dim firstRow As DataRowView = view.Item(0)
        loggedAt = CLng(firstRow.Item(StringLookup.GetString(676468285)))

        ' Uses the same filter prefix that SyncAuditTrail builds with a LoggedAt value, so this
        ' finds the rows sharing the chosen LoggedAt; the first match's Index is returned.
        Dim rows() As MirroredDataDataSet.AuditTrailRow = auditTable.Select(StringLookup.GetString(676668692) & loggedAt.ToString)
        purgeIndex = rows(0).Index
        Return purgeIndex
    End Function

    Public Function CloseAndReleaseBtrieve() As Short
        ' Returns the btClose status; BtrieveIsOpen is reset even when the close fails, and unlike
        ' CloseBtrieve the auditRecord reference is dropped as well.
        CloseAndReleaseBtrieve = btrieveFile.btClose()

        auditRecord = Nothing
        BtrieveIsOpen = False
    End Function

    Public Function CloseBtrieve() As Short
        CloseBtrieve = btrieveFile.btClose()
        BtrieveIsOpen = False
    End Function

    Public Function OpenBtrieveFile() As Short
        Dim filePath As String
        Dim fileName As String = StringLookup.GetString(676469714)
        ' The file is opened from the user file path when the exclusive add/edit/delete option is
        ' on, otherwise from the application path.
        If OptionOpenExclusiveModeAddEditDeleteRecords = True Then
            filePath = UsersFilePath & StringLookup.GetString(676564225) & fileName
        Else
            filePath = ApplicationPath & StringLookup.GetString(676564225) & fileName
        End If
        OpenBtrieveFile = btrieveFile.btOpen(filePath, -2)  'Açar com permissão de Leitura e Escrita
        If OpenBtrieveFile = btrStatus.OK Then
            auditRecord.Initialize(btrieveFile.ThreadIndex)

            ' A failed mirrored-file check returns -1, which is not OK, so SyncAuditTrail's open
            ' loop counts it as a failed attempt.
            If Not AppFunctions.UpdateMirroredFile(fileName) Then Return -1
        Else
            ' A failed open discards the handle so the next attempt starts from a fresh Btrieve
            ' object.
            btrieveFile = New Btrieve
        End If
    End Function

    Public Sub SyncAuditTrail(ByVal fullSync As Boolean)
        Dim status As Short
        Dim lastLogged As Int64
        Dim currentLogged As Int64

        Dim adapter As MirroredDataDataSetTableAdapters.AuditTrailTableAdapter = New MirroredDataDataSetTableAdapters.AuditTrailTableAdapter
        adapter.Connection.ConnectionString = ConString
        Dim fileName As String = StringLookup.GetString(676469714)

        Dim batchCount As Integer = 0
        Dim stepSize As Integer
        Dim progress As Integer = 0
        Dim totalRecords As Integer
        Dim lastIndex As Integer
        Dim stepCount As Integer = 0
        Dim keyNumber As Short = 0
        stepSize = 0

        Dim auditTable As MirroredDataDataSet.AuditTrailDataTable
        Dim rowCount As Integer
        ' Cut-off for the full rebuild: entries older than this are skipped unless Aberto is set.
        Dim sixMonthsAgo As DateTime = Now.AddMonths(-6)

        If Not AppFunctions.UpdateMirroredFile(fileName) Then Exit Sub

        If AppSettings.DebugLog Then AppFunctions.AddLineToLog(StringLookup.GetString(676469640))

        If AppSettings.DebugLog Then AppFunctions.AddLineToLog(StringLookup.GetString(676668678) & Now.ToString)

        ' Btrieve
        If Not BtrieveIsOpen Then
            Dim isOpen As Boolean = False
            Dim tries As Short
            tries = 0
            ' Retries the open with no delay; the third failure is logged with its status and the
            ' sync is abandoned.
            Do Until isOpen
                status = OpenBtrieveFile()
                If status <> btrStatus.OK Then
                    tries = tries + 1
                    If tries = 3 Then
                        AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & fileName & StringLookup.GetString(676529287) & status)
                        Exit Sub
                    End If
                Else
                    isOpen = True
                End If
            Loop
            ' Later calls skip the open until CloseBtrieve or CloseAndReleaseBtrieve resets the
            ' flag.
            BtrieveIsOpen = True
        End If

        If fullSync Then
            'Usam registos e posições (todos)
            If Aberto Then
                status = btrieveFile.btGetFirst(0, 0)
                ' With the fixed count of 1000, stepSize is 1000 / 100 = 10, so the 100-step
                ' progress bar advances once every 10 rows added.
                totalRecords = 1000
                If totalRecords > 100 Then
                    stepSize = CInt(totalRecords / 100)
                    StatusReporter.ChangeTotalValue(100)
                Else
                    stepSize = 1
                    StatusReporter.ChangeTotalValue(totalRecords)
                End If
            Else
                StatusReporter.ChangeTotalValue(1)
                ' Without Aberto only the last Btrieve entry is read; the loop below forces
                ' EndOfFile after it, so at most one row is written.
                status = btrieveFile.btGetLast(keyNumber, 0)
            End If
            StatusReporter.ChangeOperation(StringLookup.GetString(676668893))

            ' The rebuild appends to the table, so it stops if the old rows could not be removed
            ' instead of writing a second copy beside them.
            Call ClearAuditTrailWithRetry()
            If Not auditTrailCleared Then
                StatusReporter.ChangeOperation(String.Empty)
                Exit Sub
            End If

            Dim message As String = StringLookup.GetString(676668902) & CStr(sixMonthsAgo)
            StatusReporter.ChangeOperation(message)
            AppFunctions.AddLineToLog(message)

            ' A fresh in-memory table collects each batch; rowCount is both the row total and the
            ' Index given to the next row, starting at 0.
            auditTable = New MirroredDataDataSet.AuditTrailDataTable
            rowCount = 0
            Dim writeFailed As Boolean = False
            Do While status = btrStatus.OK
                Application.DoEvents()
                Dim newRow As MirroredDataDataSet.AuditTrailRow

                ' Or evaluates both sides; an entry is kept if it is within six months, or always
                ' when Aberto is set.
                If auditRecord.TimeStamp >= sixMonthsAgo Or Aberto Then
                    newRow = auditTable.NewAuditTrailRow
                    Call FillAuditTrailRow(rowCount, newRow, auditRecord)

                    Try
                        auditTable.Rows.Add(newRow)
                    Catch ex As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676668862) & ex.Message)
                    End Try
                    rowCount = rowCount + 1
                    stepCount = stepCount + 1
                    ' Counts only rows actually added, so skipped old entries do not move the
                    ' progress bar.
                    If stepCount = stepSize Then
                        stepCount = 0
                        progress = progress + 1
                        StatusReporter.ChangeCurrentValue(progress)
                    End If

                    batchCount = batchCount + 1
                End If

                ' When only the last entry was requested, the status is set to EndOfFile so the
                ' loop ends after one pass and the flush below runs.
                If Aberto Then
                    status = btrieveFile.btStepNext(0)
                Else
                    status = btrStatus.EndOfFile
                End If

                ' Rows are flushed in batches of 1000 and once more when reading stops, so no more
                ' than one batch is held in memory.
                If status <> btrStatus.OK Or batchCount >= 1000 Then
                    batchCount = 0
                    Dim connection As SqlConnection = Nothing
                    Dim bulkCopy As SqlBulkCopy = Nothing

                    Try
                        StatusReporter.ChangeOperation(StringLookup.GetString(676669007))

                        connection = New SqlConnection(ConString)
                        connection.Open()

                        bulkCopy = New SqlBulkCopy(connection)

                        bulkCopy.DestinationTableName = StringLookup.GetString(676468236)

                        Dim columnName As String
                        ' Maps each column to a destination column of the same name, so the bulk
                        ' copy matches columns by name rather than by position.
                        For Each column As DataColumn In auditTable.Columns
                            columnName = column.ColumnName
                            bulkCopy.ColumnMappings.Add(columnName, columnName)
                        Next

                        bulkCopy.WriteToServer(auditTable)
                        ' After a full batch the table is cleared so the next batch does not
                        ' resend those rows; at EndOfFile it is left as is because nothing
                        ' follows.
                        If status <> btrStatus.EndOfFile Then auditTable.Clear()

                    Catch ex As Exception
                        ' A failed batch is logged and flagged, but reading and later batches
                        ' continue.
                        AppFunctions.AddLineToLog(StringLookup.GetString(676668941) & ex.Message)
                        writeFailed = True
                    Finally
                        If bulkCopy IsNot Nothing Then bulkCopy.Close()
                        If connection IsNot Nothing Then connection.Close()
                    End Try

                    If status = btrStatus.OK Then StatusReporter.ChangeOperation(StringLookup.GetString(676669148))

                End If

            Loop
            ' The loop ends on any non-OK status; anything other than EndOfFile is a read error,
            ' logged unless a write error was already recorded, and either way the run is treated
            ' as failed.
            If status <> btrStatus.EndOfFile AndAlso Not writeFailed Then
                AppFunctions.AddLineToLog("Error reading audit trail record: " & status.ToString)
                writeFailed = True
            End If

            StatusReporter.FinishCurrentOperation()

            Dim summary As String = StringLookup.GetString(676669182) & rowCount.ToString & StringLookup.GetString(676669163)
            ' The looked-up plural suffix is added only for more than one row.
            If rowCount > 1 Then
                summary = summary & StringLookup.GetString(676563442)
            End If
            AppFunctions.AddLineToLog(summary)
            ' A failed run exits before SetLastUpdateTime, so no update time is recorded for it.
            If writeFailed Then
                StatusReporter.ChangeOperation(String.Empty)
                Exit Sub
            End If

        Else
            auditTable = adapter.GetAuditTrail()
            rowCount = auditTable.Count

            If rowCount > 0 Then
                Try
                    ' The last row in table order gives the newest stored timestamp; if it cannot
                    ' be read, 0 marks it as unknown.
                    lastLogged = auditTable(rowCount - 1).LoggedAt
                Catch
                    lastLogged = 0
                End Try

                status = btrieveFile.btGetLast(keyNumber, 0)

                currentLogged = CLng(auditRecord.TimeStamp.ToString(timeStampFormat))

                AppFunctions.AddLineToLog(StringLookup.GetString(676469640))
                If AppSettings.DebugLog Then
                    Dim lastLoggedText As New StringBuilder(StringLookup.GetString(676669077))
                    lastLoggedText.Append(lastLogged.ToString)
                    AppFunctions.AddLineToLog(lastLoggedText.ToString)

                    Dim currentLoggedText As New StringBuilder(StringLookup.GetString(676669093))
                    currentLoggedText.Append(currentLogged.ToString)
                    AppFunctions.AddLineToLog(currentLoggedText.ToString)
                End If

                ' With no usable stored timestamp, this makes only the newest Btrieve entry count
                ' as new; for example a newest entry of 500 gives lastLogged = 499.
                If lastLogged = 0 Then lastLogged = currentLogged - 1

                ' If the newest Btrieve entry is not later than the newest stored row, nothing is
                ' new, so the update time is recorded and the sync ends.
                If currentLogged > lastLogged Then
                    ' Walks back from the last entry until one is older than lastLogged or a read
                    ' fails; GetNext then lands on the first entry at or after lastLogged.
                    ' Example: stored 100, Btrieve stamps 98, 100, 100, 103, 105 walk back from
                    ' 105 to 98, then forward to the first 100.
                    Do While currentLogged >= lastLogged
                        status = btrieveFile.btGetPrevious(keyNumber, 0)
                        currentLogged = CLng(auditRecord.TimeStamp.ToString(timeStampFormat))

                        If status <> btrStatus.OK Then Exit Do
                    Loop

                    status = btrieveFile.btGetNext(keyNumber, 0)
                    If status <> btrStatus.OK Then AppFunctions.AddLineToLog(StringLookup.GetString(676669301) & status)

                Else
                    AppFunctions.SetLastUpdateTime(fileName)
                    StatusReporter.ChangeOperation(String.Empty)
                    Exit Sub
                End If


            Else
                ' With an empty table, processing starts from the last Btrieve entry.
                status = btrieveFile.btGetLast(keyNumber, 0)
            End If

            Dim lastRows As MirroredDataDataSet.AuditTrailRow()
            lastRows = auditTable.Select(StringLookup.GetString(676669244))

            ' New rows are numbered after the Index of the last row the looked-up filter selects,
            ' or from 1 when it selects none.
            If lastRows.GetLength(0) = 0 Then
                lastIndex = 0
            Else
                lastIndex = lastRows(lastRows.GetUpperBound(0)).Index
            End If

            Dim sameTimeRows As MirroredDataDataSet.AuditTrailRow()
            Dim expectedValue As String
            Dim caption As String
            Dim allColumnsMatch As Boolean
            Dim matchFound As Boolean
            Dim rowIndex As Integer
            Dim intValue As Integer
            Dim auditColumn As DataColumn
            Dim shortValue As Short

            Do While status = btrStatus.OK
                Dim newRow As MirroredDataDataSet.AuditTrailRow
                currentLogged = CLng(auditRecord.TimeStamp.ToString(timeStampFormat))

                ' Only entries whose stamp equals lastLogged can already be stored, so only they
                ' are compared with every stored row of that stamp; later entries are new without
                ' comparison.
                If currentLogged = lastLogged Then
                    sameTimeRows = auditTable.Select(StringLookup.GetString(676668692) & currentLogged.ToString)
                    matchFound = False
                    For rowIndex = 0 To sameTimeRows.GetUpperBound(0)
                        allColumnsMatch = True
                        For Each auditColumn In auditTable.Columns

                            ' Builds the expected text for this column from the current entry,
                            ' converting numeric fields with ToString; columns not listed expect
                            ' an empty string, so their stored value must be blank to match.
                            Select Case auditColumn.Caption
                                Case StringLookup.GetString(676468268)
                                    expectedValue = auditRecord.UserID
                                Case StringLookup.GetString(676468441)
                                    expectedValue = auditRecord.TransactionReference
                                Case StringLookup.GetString(676468420)
                                    expectedValue = auditRecord.TransactionID
                                Case StringLookup.GetString(676468456)
                                    shortValue = auditRecord.ActionCode
                                    expectedValue = shortValue.ToString
                                Case StringLookup.GetString(676468377)
                                    shortValue = auditRecord.TransactionType
                                    expectedValue = shortValue.ToString
                                Case StringLookup.GetString(676543947)
                                    intValue = auditRecord.NRecord
                                    expectedValue = intValue.ToString
                                Case StringLookup.GetString(676468367)
                                    shortValue = auditRecord.TicketType
                                    expectedValue = shortValue.ToString
                                Case StringLookup.GetString(676580774)
                                    expectedValue = auditRecord.Amount.ToString
                                Case StringLookup.GetString(676468400)
                                    expectedValue = auditRecord.WindowName
                                Case Else
                                    expectedValue = String.Empty
                            End Select

                            caption = auditColumn.Caption
                            ' These two columns are left out of the comparison.
                            If caption = StringLookup.GetString(676468285) Then Continue For
                            If caption = StringLookup.GetString(676542370) Then Continue For
                            ' Stored values are trimmed and compared as text; the first differing
                            ' column rules that stored row out.
                            If Trim(sameTimeRows(rowIndex)(auditColumn.Caption).ToString) <> expectedValue Then
                                allColumnsMatch = False
                                Exit For
                            End If
                        Next

                        ' One fully matching stored row is enough to treat the entry as already
                        ' mirrored.
                        If allColumnsMatch Then
                            matchFound = True
                            Exit For
                        End If
                    Next

                Else
                    matchFound = False
                End If


                ' An unmatched entry is appended with the next Index and then passed to
                ' ProcessDataChange, which runs even if adding the row raised an error, since that
                ' error is only logged.
                If Not matchFound Then
                    newRow = auditTable.NewAuditTrailRow
                    lastIndex = lastIndex + 1

                    Call FillAuditTrailRow(lastIndex, newRow, auditRecord)
                    Try
                        auditTable.Rows.Add(newRow)
                    Catch ex As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676669218) & ex.Message)
                    End Try

                    With auditRecord
                        If AppSettings.DebugLog Then
                            Dim details As New StringBuilder(StringLookup.GetString(676669428))
                            details.AppendLine(StringLookup.GetString(676669332))
                            details.Append(.WindowName.ToString)
                            details.Append(StringLookup.GetString(676669368) & Len(.WindowName.ToString) & StringLookup.GetString(676564884))
                            details.Append(StringLookup.GetString(676669361))
                            details.Append(.ActionCode.ToString)
                            details.Append(StringLookup.GetString(676669350))
                            details.Append(.NRecord.ToString)
                            details.Append(StringLookup.GetString(676681800))
                            details.Append(.TransactionID.ToString)
                            details.Append(StringLookup.GetString(676681841))
                            details.Append(.TransactionReference.ToString)
                            details.Append(StringLookup.GetString(676681745))
                            details.Append(.UserID.ToString)

                            AppFunctions.AddLineToLog(details.ToString)
                        End If

                        Call MirrorOperations.ProcessDataChange(.WindowName, .ActionCode, .NRecord, .TransactionID, .TransactionReference, .UserID)
                    End With

                End If


                ' Moves forward along key 0; the loop ends at the first non-OK status, normally
                ' end of file.
                status = btrieveFile.btGetNext(keyNumber, 0)
            Loop

            Try
                ' Writes the rows added above; a failure is only logged, and the update time below
                ' is still recorded.
                adapter.Update(auditTable)
            Catch ex As Exception
                AppFunctions.AddLineToLog(StringLookup.GetString(676681731) & ex.Message)
            End Try

        End If

        ' Reached after a successful rebuild and after an incremental pass, marking the file as up
        ' to date.
        AppFunctions.SetLastUpdateTime(fileName)
        StatusReporter.ChangeOperation(String.Empty)
        If AppSettings.DebugLog Then AppFunctions.AddLineToLog(StringLookup.GetString(676681936) & Now.ToString)

    End Sub

    ''' <summary>
    ''' Copies one Btrieve entry into a row: the given index, the timestamp converted with
    ''' timeStampFormat into LoggedAt, and the remaining fields unchanged; each call also moves
    ''' LastLoggedAt to this row's stamp.
    ''' </summary>
    Private Sub FillAuditTrailRow(ByVal index As Integer, ByVal row As MirroredDataDataSet.AuditTrailRow, ByVal record As AuditTrail)
        With record
            row.Index = index
            row.LoggedAt = CLng(.TimeStamp.ToString(timeStampFormat))

            LastLoggedAt = row.LoggedAt

            row.UserID = .UserID
            row.TransactionReference = .TransactionReference
            row.TransactionID = .TransactionID
            row.ActionCode = .ActionCode
            row.TransactionType = .TransactionType
            row.NRecord = .NRecord
            row.TicketType = .TicketType
            row.Amount = .Amount
            row.WindowName = .WindowName
        End With
    End Sub
End Module
