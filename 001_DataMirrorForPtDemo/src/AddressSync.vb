''' <summary>
''' Copies address records from a Btrieve file into the Addresses table of a mirrored SQL database,
''' either as a full rebuild or one record at a time. A full rebuild (SyncAddressRecord with 0)
''' empties the SQL table through ClearAddressTableWithRetry, walks the Btrieve file in order and
''' bulk-inserts rows in batches. A nonzero number reads that one record by key and inserts or
''' updates its SQL row. SyncCustomerAddresses and SyncVendorAddresses walk a secondary key for one
''' owner and call SyncAddressRecord for each address they find, and every write uses
''' MapAddressesToDB as its field mapping. The module-level clearFailed flag is how the clear step
''' reports failure back to the full rebuild.
''' </summary>
Module AddressSync
    ''' <summary>
    ''' Holds the result of the most recent ClearAddressTableWithRetry call; it is reset at the
    ''' start of each call, so it must be read right after the call that set it.
    ''' </summary>
    Private clearFailed As Boolean

    Public Sub ClearAddressTableWithRetry()
        Dim adapter As New MirroredDataDataSetTableAdapters.AddressesTableAdapter()
        adapter.Connection.ConnectionString = Globals.gMirroredDatabaseConnectionString

        Dim RetryCount As Integer = 0
        ' Reset here so a failure left over from an earlier call cannot stop a later rebuild.
        clearFailed = False
        StatusReporter.UpdateOperationStatus(StringLookup.GetString(676671301))
        ' Up to five attempts. After the fifth failure the error is logged and clearFailed is set,
        ' so SyncAddressRecord does not go on as if the table were cleared.
        While RetryCount <= 4
            Try
                adapter.ClearAddresses()
                Exit While
            Catch ex As Exception
                RetryCount += 1
                If RetryCount > 4 Then
                    AppFunctions.AddLineToLog(StringLookup.GetString(676671342) + ex.Message)
                    clearFailed = True
                Else
                    ' Shows the attempt count after each of the first four failures (1 to 4); the
                    ' fifth failure takes the logging branch instead, and RetryCount 5 then ends
                    ' the loop.
                    StatusReporter.UpdateOperationStatus(StringLookup.GetString(676671239) + CType(RetryCount, String))
                End If
            End Try
        End While
        StatusReporter.UpdateOperationStatus(String.Empty)

        ' Every exception is caught inside the loop, so this close is reached on success and on
        ' failure.
        adapter.Connection.Close()
        adapter = Nothing
    End Sub

    ''' <summary>
    ''' AddressRecNum 0 means a full rebuild of the mirrored table; any other value syncs only that
    ''' record. Both paths open the Btrieve file first and close it at the end, and the last update
    ''' time is only written when nothing failed.
    ''' </summary>
    Public Sub SyncAddressRecord(ByVal AddressRecNum As Integer)
        Dim mirrorAdapter As New MirroredDataDataSetTableAdapters.AddressesTableAdapter()
        mirrorAdapter.Connection.ConnectionString = Globals.gMirroredDatabaseConnectionString

        Dim B As New PublicDefinitions.BtrieveStatus
        Dim BT As New Btrieve
        Dim BTS As Addresses = New Addresses
        Dim StatusCode As Short = 0
        Dim SavedData As String = String.Empty

        Dim MirrorTable As MirroredDataDataSet.AddressesDataTable
        Dim MirrorRow As MirroredDataDataSet.AddressesRow
        Dim numRecsWritten As Integer = 0
        Dim batchCounter As Integer = 0
        Dim BulkCopy As SqlClient.SqlBulkCopy

        Dim subTotals As Integer = 0
        Dim counter As Integer = 0
        Dim eCounter As Integer = 0
        Dim btName As String
        Dim syncFailed As Boolean = False

        btName = StringLookup.GetString(676670193)
        ' A False result ends the sync before the Btrieve file is opened, so nothing is read or
        ' written and no timestamp is set.
        If Not AppFunctions.UpdateMirroredFile(btName) Then Exit Sub

        SavedData = AppFunctions.BuildFullFilename(btName)
        StatusCode = BT.btOpen(SavedData, -2)

        ' On a failed open the path and status code are logged and the method returns without
        ' touching the mirror or the timestamp.
        If Not StatusCode = B.OK Then
            BT = Nothing
            AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & SavedData & StringLookup.GetString(676671441) & StatusCode)
            Exit Sub
        End If

        ' BTS is tied to BT through its ThreadIndex; the loops below read BTS after each step with
        ' no other copy, so its fields follow BT's current record.
        BTS.Initialize(BT.ThreadIndex)

        If AddressRecNum = 0 Then

            ' The first record is read before the table is cleared, so an empty file (EndOfFile)
            ' leaves the existing SQL rows in place and is not logged as an error.
            StatusCode = BT.btStepFirst(0)

            If Not StatusCode = B.OK Then
                If Not StatusCode = B.EndOfFile Then
                    AppFunctions.AddLineToLog(StringLookup.GetString(676671428) + StatusCode.ToString)
                End If

                StatusCode = BT.btClose()
                BTS = Nothing
                Exit Sub
            End If

            StatusReporter.UpdateOperationStatus(StringLookup.GetString(676671374))

            ''CLear out all Data in Address Table
            ClearAddressTableWithRetry()
            ' Inserting on top of rows that could not be removed is avoided by stopping here.
            If clearFailed Then
                StatusCode = BT.btClose()
                BTS = Nothing
                Exit Sub
            End If

            ' The record count only sizes the progress bar; numRecsWritten is reset below and
            ' reused as the count of rows actually added.
            numRecsWritten = BT.NumberOfRecords
            StatusReporter.UpdateOperationStatus(StringLookup.GetString(676529512) + CType(numRecsWritten, String) + StringLookup.GetString(676667466))
            ' The bar never has more than 100 steps. For 2,550 records, subTotals is CInt(25.5) =
            ' 26 and one step is taken every 26 rows; for 80 records, the bar has 80 steps, one
            ' per row.
            If numRecsWritten > 100 Then
                subTotals = CInt(numRecsWritten / 100)
                StatusReporter.AddProgressBar(100)
            Else
                subTotals = 1
                StatusReporter.AddProgressBar(numRecsWritten)
            End If

            numRecsWritten = 0
            MirrorTable = New MirroredDataDataSet.AddressesDataTable
            ' Each pass maps the record already read and then steps, so the record from
            ' btStepFirst becomes the first row.
            While StatusCode = B.OK

                ' Lets the UI process messages during what can be a long loop.
                Application.DoEvents()

                MirrorRow = MirrorTable.NewAddressesRow
                MapAddressesToDB(MirrorRow, BTS)
                MirrorTable.Rows.Add(MirrorRow)

                numRecsWritten += 1
                counter += 1

                If counter >= subTotals Then
                    counter = 0
                    eCounter += 1
                    StatusReporter.IncrementOperationProgress(eCounter)
                End If

                batchCounter += 1
                StatusCode = BT.btStepNext(0)

                ' A batch is written every 1,000 rows and once more when the read stops. For 2,500
                ' records the writes carry 1,000, 1,000 and then the last 500 rows when the step
                ' returns end of file.
                If (Not StatusCode = B.OK) Or (batchCounter >= 1000) Then
                    StatusReporter.UpdateOperationStatus(StringLookup.GetString(676667516))
                    batchCounter = 0
                    ' Each batch gets its own connection, separate from the table adapter's.
                    Dim mirrorConnection As New SqlClient.SqlConnection(Globals.gMirroredDatabaseConnectionString)
                    BulkCopy = Nothing
                    Try
                        mirrorConnection.Open()

                        BulkCopy = New SqlClient.SqlBulkCopy(mirrorConnection)
                        BulkCopy.DestinationTableName = StringLookup.GetString(676567966)

                        ' Each DataTable column is mapped to a destination column of the same
                        ' name, so matching is by name and not by position.
                        For Each col As DataColumn In MirrorTable.Columns
                            Dim columnName As String = col.ColumnName
                            BulkCopy.ColumnMappings.Add(columnName, columnName)
                        Next

                        BulkCopy.WriteToServer(MirrorTable)
                        BulkCopy.Close()

                        mirrorConnection.Close()

                        ' When the read stops the loop exits right after this, so the table is only
                        ' cleared when more records follow.
                        If StatusCode = B.OK Then
                            MirrorTable.Clear()
                        End If
                    Catch ex As Exception
                        ' Only a failure of the final batch sets syncFailed; a failure of an
                        ' earlier batch is logged and the loop goes on.
                        AppFunctions.AddLineToLog(StringLookup.GetString(676667398) + ex.Message)
                        If Not StatusCode = B.OK Then syncFailed = True
                    Finally
                        ' Runs after a successful write too, so the close calls are reached on
                        ' both paths.
                        If BulkCopy IsNot Nothing Then BulkCopy.Close()
                        mirrorConnection.Close()
                    End Try
                    StatusReporter.UpdateOperationStatus(StringLookup.GetString(676529512) + CType(BT.NumberOfRecords, String) + StringLookup.GetString(676667601))
                End If

            End While

            StatusReporter.RemoveProgressBar()
            ' The loop stops on any non-OK status; only EndOfFile counts as a complete read, and
            ' any other status marks the sync as failed.
            If Not StatusCode = B.EndOfFile Then
                syncFailed = True
                AppFunctions.AddLineToLog(StringLookup.GetString(676667591) + StatusCode.ToString)
            End If

            AppFunctions.AddLineToLog(StringLookup.GetString(676529512) + CType(numRecsWritten, String) + StringLookup.GetString(676667532))

        Else
            ' AddressRecNum is loaded as the search key before the exact-match read below.
            BT.SetKeyInt32(AddressRecNum, 0)

            StatusCode = BT.btGetEqual(0, 0)

            ' When the record is not found, the mirror row is left as it is and no timestamp is
            ' written.
            If Not StatusCode = B.OK Then
                BT.btClose()
                BTS = Nothing
                AppFunctions.AddLineToLog(StringLookup.GetString(676667571) + CType(AddressRecNum, String) + StringLookup.GetString(676529450))
                Exit Sub
            End If

            StatusReporter.UpdateOperationStatus(StringLookup.GetString(676667720) + CType(AddressRecNum, String))
            AppFunctions.AddLineToLog(StringLookup.GetString(676667720) + CType(AddressRecNum, String))

            MirrorTable = New MirroredDataDataSet.AddressesDataTable()

            Try
                ' This replaces the empty table created above. Zero rows leads to a new row being
                ' added for an insert; otherwise row 0 is overwritten in place.
                MirrorTable = mirrorAdapter.GetAddressByAddressRecordNumber(CType(AddressRecNum, Integer))

                If MirrorTable.Rows.Count = 0 Then
                    MirrorRow = MirrorTable.NewAddressesRow

                    MapAddressesToDB(MirrorRow, BTS)

                    MirrorTable.Rows.Add(MirrorRow)
                Else
                    MirrorRow = CType(MirrorTable.Rows(0), MirroredDataDataSet.AddressesRow)

                    MapAddressesToDB(MirrorRow, BTS)
                End If

                ' Update issues an insert for a newly added row or an update for a modified one,
                ' according to each row's state.
                mirrorAdapter.Update(MirrorTable)

            Catch ex As Exception
                AppFunctions.AddLineToLog(StringLookup.GetString(676667766) + CType(AddressRecNum, String) + StringLookup.GetString(676667676) + ex.Message)
                syncFailed = True
            End Try

        End If

        StatusReporter.UpdateOperationStatus(String.Empty)

        StatusCode = BT.btClose()
        BTS = Nothing

        mirrorAdapter.Connection.Close()
        ' Not set when a read, the final batch or a row write failed.
        If Not syncFailed Then AppFunctions.SetLastUpdateTime(btName)
    End Sub

    ''' <summary>
    ''' Removes the mirrored addresses for one customer by a single adapter query without reading
    ''' the Btrieve file; exceptions are not caught here.
    ''' </summary>
    Friend Sub DeleteCustomerAddresses(ByVal CustomerRecNum As Integer)
        Dim mirrorAdapter As New MirroredDataDataSetTableAdapters.AddressesTableAdapter()
        mirrorAdapter.Connection.ConnectionString = Globals.gMirroredDatabaseConnectionString

        mirrorAdapter.DeleteAddressesByCustomerIDX(CType(CustomerRecNum, Integer))

        mirrorAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' PathKey appears only in the log line written when the customer has no address.
    ''' </summary>
    Public Sub SyncCustomerAddresses(ByVal CustomerRecordNumber As Integer, ByVal PathKey As String)
        Dim bt As New Btrieve
        Dim StatusCode As Short
        Dim bts As Addresses = New Addresses
        StatusCode = 0
        Dim q As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus()

        Dim fullFilename As String = AppFunctions.BuildFullFilename(StringLookup.GetString(676670193))

        Try
            StatusCode = bt.btOpen(fullFilename, -2)

            If Not StatusCode = q.OK Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & fullFilename & StringLookup.GetString(676671441) & StatusCode)
                Exit Sub
            End If

            bts.Initialize(bt.ThreadIndex)

            ''set and get key2 to get the customer record

            bt.SetKeyInt32(CustomerRecordNumber, 0)
            ' With the second key part set to zero, the greater-or-equal read on key 2 starts at
            ' the first entry for this customer, or past it when the customer has none.
            bt.SetKeyInt32(0, 4)
            StatusCode = bt.btGetGreaterThanOrEqual(2, 0) ' gets first address with key = CustomerNumber
            If Not StatusCode = q.OK Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676667689) + PathKey + StringLookup.GetString(676529450))
                Exit Sub
            End If

            While (StatusCode = q.OK)

                ' Key order keeps one customer's addresses together, so the first record of
                ' another customer ends the walk.
                If bts.CustomerRecordNumber <> CustomerRecordNumber Then
                    Exit While
                End If

                ' SyncAddressRecord opens its own Btrieve handle, so this handle keeps its place
                ' on key 2 and btGetNext continues from it.
                SyncAddressRecord(bts.AddressRecordNumber)

                StatusCode = bt.btGetNext(2, 0)

            End While

        Catch ex As Exception
            ' Only the message is logged; the Finally block still closes the file.
            AppFunctions.AddLineToLog(ex.Message)
        Finally

            ' Runs on the early Exit Sub paths as well, and is also reached when the open failed;
            ' any exception in the Try is logged first.
            bt.btClose()
            bts = Nothing
            bt = Nothing
        End Try

    End Sub

    'Vendor routine
    Friend Sub DeleteVendorAddresses(ByVal VendorRecNum As Integer)
        Dim mirrorAdapter As New MirroredDataDataSetTableAdapters.VendorsTableAdapter()
        mirrorAdapter.Connection.ConnectionString = Globals.gMirroredDatabaseConnectionString

        mirrorAdapter.DeleteAddressesByVendorIDX(CType(VendorRecNum, Integer))

        mirrorAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Works like SyncCustomerAddresses but walks key 1 and matches the vendor number.
    ''' </summary>
    Public Sub SyncVendorAddresses(ByVal VendorRecordNumber As Integer, ByVal PathKey As String)
        Dim bt As New Btrieve
        Dim StatusCode As Short
        Dim bts As Addresses = New Addresses
        StatusCode = 0
        Dim q As PublicDefinitions.BtrieveStatus = New PublicDefinitions.BtrieveStatus()

        Dim fullFilename As String = AppFunctions.BuildFullFilename(StringLookup.GetString(676670193))

        Try
            StatusCode = bt.btOpen(fullFilename, -2)

            If Not StatusCode = q.OK Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676529306) & fullFilename & StringLookup.GetString(676671441) & StatusCode)
                Exit Sub
            End If

            bts.Initialize(bt.ThreadIndex)

            ''set and get key1 to get the vendor record

            bt.SetKeyInt32(VendorRecordNumber, 0)
            ' A zero second key part makes the key-1 read start at this vendor's first address.
            bt.SetKeyInt32(0, 4)
            StatusCode = bt.btGetGreaterThanOrEqual(1, 0) ' gets first address with key = VendorNumber
            If Not StatusCode = q.OK Then
                AppFunctions.AddLineToLog(StringLookup.GetString(676667842) + PathKey + StringLookup.GetString(676529450))
                Exit Sub
            End If

            While (StatusCode = q.OK)

                ' The first record of another vendor ends the walk, because key 1 keeps a vendor's
                ' addresses together.
                If bts.VendorRecordNumber <> VendorRecordNumber Then
                    Exit While
                End If

                SyncAddressRecord(bts.AddressRecordNumber)

                StatusCode = bt.btGetNext(1, 0)

            End While

        Catch ex As Exception
            AppFunctions.AddLineToLog(ex.Message)
        Finally

            ' Runs on every exit, including the early returns after a failed open or lookup.
            bt.btClose()
            bts = Nothing
            bt = Nothing
        End Try

    End Sub

    'End of Vendor routine

    'copies all info from btrieve object to DB object
    Private Sub MapAddressesToDB(ByVal MirrorRow As MirroredDataDataSet.AddressesRow, ByVal f As Addresses)
        ' Copies each field one to one with no conversion. The row is a reference, so changes made
        ' here through the ByVal parameter reach the caller's row, which may be a new row in
        ' either path or an existing row in the single-record path.
        With f
            MirrorRow.AddressRecordNumber = .AddressRecordNumber
            MirrorRow.CustomerRecordNumber = .CustomerRecordNumber
            MirrorRow.VendorRecordNumber = .VendorRecordNumber
            MirrorRow.AddressTypeNumber = .AddressTypeNumber
            MirrorRow.AddressTypeDesc = .AddressTypeDesc
            MirrorRow.Name = .Name
            MirrorRow.AddressLine1 = .AddressLine1
            MirrorRow.AddressLine2 = .AddressLine2
            MirrorRow.City = .City
            MirrorRow.State = .State
            MirrorRow.ZIP = .ZIP
            MirrorRow.Country = .Country
            MirrorRow.GUID = .GUID
            MirrorRow.TaxCode = .TaxCode
            MirrorRow.LastUpdateCounter = .LastUpdateCounter
        End With
    End Sub

End Module
