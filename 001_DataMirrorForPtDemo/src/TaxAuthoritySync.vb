' Copies tax authority records from a Btrieve file into the SQL Server TaxAuthorities table.
' SyncTaxAuthority either reloads every record or refreshes one record by ID. A full reload
' empties the table through ClearTaxAuthorityTable, steps through the whole file and bulk-copies
' the filled DataTable. A single-record refresh saves its one row with the table adapter's Update.
' ClearTaxAuthorityTable reports failure only through a module-level flag, and other problems are
' logged rather than thrown, except a failed bulk copy, which is rethrown.
Imports System.Data.SqlClient

Module TaxAuthoritySync

    ''' <summary>
    ''' Reset to False at the start of each clear and set to True only when the clear throws.
    ''' SyncTaxAuthority reads it right after calling ClearTaxAuthorityTable, so nothing else may
    ''' run between the call and the check.
    ''' </summary>
    Private clearTaxAuthoritiesFailed As Boolean

    Sub ClearTaxAuthorityTable()
        Dim dta As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TaxAuthoritiesTableAdapter = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TaxAuthoritiesTableAdapter
        ' The connection string must be set before the adapter runs any command.
        dta.Connection.ConnectionString = DataMirrorForPt_Demo.Globals.SqlConnectionString

        StatusReporter.SubStatus2("TaxAuthorities")
        clearTaxAuthoritiesFailed = False

        Try
            ' A failure is logged and not rethrown; the full reload checks the flag and stops.
            dta.ClearTaxAuthorities()
        Catch ex As Exception
            clearTaxAuthoritiesFailed = True
            DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: clearing: " & ex.Message)
        End Try
        dta.Connection.Close()
        dta = Nothing

        StatusReporter.SubStatus2(String.Empty)
    End Sub

    ''' <summary>
    ''' Passing PICK_FIRST_ALWAYS selects the full reload; any other value is treated as one
    ''' record's ID.
    ''' </summary>
    Sub SyncTaxAuthority(ByVal TaxAuthorityID As String)
        Dim dta As DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TaxAuthoritiesTableAdapter = New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.TaxAuthoritiesTableAdapter
        dta.Connection.ConnectionString = DataMirrorForPt_Demo.Globals.SqlConnectionString

        Dim bts As New DataMirrorForPt_Demo.Btrieve
        Dim re As New DataMirrorForPt_Demo.TaxAuthority
        Dim MiscFuncs As New DataMirrorForPt_Demo.PublicDefinitions.BtrieveStatus

        Dim iStatus As Short = 0
        Dim FirstOne As Boolean
        Dim FullPath As String = String.Empty
        Dim Rows As Integer = 0
        Dim FileName As String = "TaxAuth.dat"

        ' When UpdateMirroredFile returns False, the sync returns at once without logging or
        ' touching SQL.
        If Not DataMirrorForPt_Demo.AppFunctions.UpdateMirroredFile(FileName) Then
            Exit Sub
        End If

        If DataMirrorForPt_Demo.Globals.UseTestPath Then  ' If TEST File Read, overRide the Read Path
            ' if the test path is not specified Then the Path/Name of the File comes from the Data in the Control File
            FullPath = DataMirrorForPt_Demo.Globals.TestDataPath & PATH_SEPARATOR & FileName
        Else
            FullPath = DataMirrorForPt_Demo.Globals.DataPath & PATH_SEPARATOR & FileName
        End If

        ' A non-OK open status logs the numeric error and returns before any SQL work.
        iStatus = bts.btOpen(FullPath, -2)
        If iStatus <> MiscFuncs.OK Then
            bts = Nothing
            DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: Error opening CHART of Accounts File " & FileName & ", Error = " & CInt(iStatus))
            Exit Sub
        End If

        ' re is set up with this open file's ThreadIndex before any read; its properties are
        ' copied into the row after each positioning call.
        re.Initialize(bts.ThreadIndex)

        Dim tbl As New DataMirrorForPt_Demo.MirroredDataDataSet.TaxAuthoritiesDataTable
        Dim r1 As DataMirrorForPt_Demo.MirroredDataDataSet.TaxAuthoritiesRow = tbl.NewTaxAuthoritiesRow
        ' After creating a new Row, we should Add it to the Table
        ' ONLY when we KNOW for sure that it is a "completely new thing" and NOT just MORE data to add to an "old datarow".
        ' We will use this FirstOne variable to keep track of if we should ADD it to the table or not

        Dim conn As SqlConnection
        Dim ColumnName As String

        If TaxAuthorityID = PICK_FIRST_ALWAYS Then
            ' The first record is read before anything is cleared. An empty file therefore returns
            ' early and leaves the SQL table as it was.
            iStatus = bts.btStepFirst(0)
            If iStatus = MiscFuncs.EndOfFile Then
                iStatus = bts.btClose()
                bts = Nothing
                re = Nothing
                dta.Connection.Close()
                Exit Sub
            End If

            ClearTaxAuthorityTable()
            If clearTaxAuthoritiesFailed Then
                iStatus = bts.btClose()
                bts = Nothing
                re = Nothing
                dta.Connection.Close()
                Exit Sub
            End If

            StatusReporter.SubStatus2("TaxAuthorities: " & bts.NumberOfRecords & " to process.")
            DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: " & bts.NumberOfRecords & " to process.")
            dta.FillTaxAuthorities(tbl)
            FirstOne = True
            ' The progress value is set to Rows - 1 after each record. For example, 50 records
            ' give a maximum of 49, and the last record sets the value to 49.
            StatusReporter.SetProgressBarMaximum(bts.NumberOfRecords - 1)
        Else
            ' The key is the ID followed by PICK_LITERAL_NUMERIC_MATCH_ENTRY, with a length of the
            ' ID's length plus one. For example, "TX5" gives a key length of 4.
            bts.SetKeyString(TaxAuthorityID & PICK_LITERAL_NUMERIC_MATCH_ENTRY, CShort(Len(TaxAuthorityID) + 1), 0)
            iStatus = bts.btGetEqual(0, 0)
            If iStatus <> MiscFuncs.OK Then
                bts.btClose()
                bts = Nothing
                re = Nothing
                dta.Connection.Close()
                DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: Tax Authority " & TaxAuthorityID & " NOT FOUND. EXITING. ")
                Exit Sub
            End If

            StatusReporter.SubStatus2("TaxAuthorities: Record Is: " & TaxAuthorityID)
            DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: Record Is: " & TaxAuthorityID)
            FirstOne = True

            Try
                ' If SQL already holds this ID, the first returned row is reused and FirstOne
                ' becomes False, so Update changes that row instead of adding a duplicate. If no
                ' row comes back, or the query throws, FirstOne stays True and a new row is added.
                tbl = dta.GetTaxAuthorityByID(TaxAuthorityID)
                For Each testrow As DataMirrorForPt_Demo.MirroredDataDataSet.TaxAuthoritiesRow In tbl
                    r1 = testrow
                    FirstOne = False
                    Exit For
                Next
            Catch ex As Exception
                FirstOne = True
                DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: EXCEPTION on GET of ID " & TaxAuthorityID & " :" & ex.Message)
            End Try

        End If

        If iStatus = MiscFuncs.OK Then
            While iStatus = MiscFuncs.OK
                If FirstOne Then
                    r1 = tbl.NewTaxAuthoritiesRow
                End If

                With re
                    r1.TaxAuthorityID = .ID
                    r1.Name = .Name
                    r1.Rate = .Rate
                    r1.rate2 = .Rate2
                    r1.TaxUsesFormula = .TaxUsesFormula
                    r1.TaxChangeAt = .TaxChangeAt
                    r1.TaxBasis = .TaxBasis
                    r1.AccountIndex = .AccountIndex
                    r1.VendorIndex = .VendorIndex
                    r1.GUID = .GUID
                    r1.LastUpdateCounter = .LastUpdateCounter
                    r1.LastModified = .LastModified
                End With

                If FirstOne Then
                    tbl.Rows.Add(r1)
                End If

                Rows += 1

                ' Now, Go To The Next Record in the Btrieve file
                If TaxAuthorityID = PICK_FIRST_ALWAYS Then
                    StatusReporter.SetProgressBarValue(Rows - 1)
                    iStatus = bts.btStepNext(0)
                Else
                    iStatus = MiscFuncs.EndOfFile
                End If
            End While

            ' Any status other than EndOfFile means a read error, so the method returns without
            ' writing anything to SQL.
            If iStatus <> MiscFuncs.EndOfFile Then
                StatusReporter.ResetProgressBar()
                DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: Error reading file, Error = " & iStatus.ToString())
                bts.btClose()
                dta.Connection.Close()
                Exit Sub
            End If
        Else
            StatusReporter.ResetProgressBar()
            DataMirrorForPt_Demo.AppFunctions.AddLineToLog("TaxAuthorities: Error reading first record, Error = " & iStatus.ToString())
            bts.btClose()
            dta.Connection.Close()
            Exit Sub
        End If

        If TaxAuthorityID = PICK_FIRST_ALWAYS Then
            StatusReporter.ResetProgressBar()
            StatusReporter.SubStatus2("TaxAuthorities: writing to SQL Server.")
        End If

        If TaxAuthorityID = PICK_FIRST_ALWAYS Then
            conn = New SqlConnection(DataMirrorForPt_Demo.Globals.SqlConnectionString)
            Try
                conn.Open()
                ' Mapping each column by name means the DataTable's column order does not have to
                ' match the server table.
                Using bulkCopy As SqlBulkCopy = New SqlBulkCopy(conn)
                    bulkCopy.DestinationTableName = "TaxAuthorities"
                    For Each col As DataColumn In tbl.Columns
                        ColumnName = col.ColumnName
                        bulkCopy.ColumnMappings.Add(ColumnName, ColumnName)
                    Next
                    bulkCopy.WriteToServer(tbl)
                    If iStatus <> MiscFuncs.EndOfFile Then
                        tbl.Clear()
                    End If
                    bulkCopy.Close()
                End Using
            Catch ex As Exception
                bts.btClose()
                dta.Connection.Close()
                ' The Btrieve file and the adapter connection are closed before rethrowing, and
                ' Finally still closes conn.
                Throw
            Finally
                conn.Close()
            End Try
        Else
            ' Update inserts rows in the Added state and updates the reused row in the Modified
            ' state.
            dta.Update(tbl)
        End If

        iStatus = bts.btClose()
        bts = Nothing
        re = Nothing
        dta.Connection.Close()

        StatusReporter.SubStatus2(String.Empty)
        ' This is reached only after a successful write, so every early exit leaves the last
        ' update time unchanged.
        DataMirrorForPt_Demo.AppFunctions.SetLastUpdateTime(FileName)
    End Sub

End Module
