Imports System.Data.Sql
Imports System.Data.SqlClient

Module CostImporter

    Private blnCostsCleared As Boolean

    '============================================================================================================================
    Public Sub ClearCosts()

        '========================================================================================================================
        ' Delete all data from the Cost table.
        '========================================================================================================================


        Dim daCost As New MirroredDataDataSetTableAdapters.CostTableAdapter

        daCost.Connection.ConnectionString = DBConnectionString

        StatusReporter.SetStatus("Deleting data from the Cost table...")

        blnCostsCleared = False

        Try

            daCost.ClearCost()
            blnCostsCleared = True

        Catch ex As Exception

            ' A failed delete is logged but not rethrown; ImportCosts stops on blnCostsCleared.
            AddLineToLog("    Error deleting records in Cost: " & ex.Message)

        End Try

        daCost.Connection.Close()
        daCost = Nothing

        StatusReporter.SetStatus(String.Empty)

    End Sub

    '============================================================================================================================
    Public Sub ImportCosts(ByVal strInd As String)

        '========================================================================================================================
        ' Fill the PT Cost table in the database with 1) the specific Cost record specified in the FileName parameter
        ' (sent to this subroutine when the FileSystemWatcher finds it has changed) OR 2) the entire PT Cost data file
        ' (sent to this subroutine when the mirror database is to be rebuilt, so the user clicked BulkCopy2MirroredDataButton).
        ' *************** NOTE: the Cost data FILE NAME is identical to the database TABLE name, being "Cost" ***************
        '========================================================================================================================


        Dim dbCost As New MirroredDataDataSetTableAdapters.CostTableAdapter

        dbCost.Connection.ConnectionString = DBConnectionString

        Dim pvData As New Btrieve

        Dim ptCost As New Cost

        Dim bts As New PublicDefinitions.BtrieveStatus

        Dim ReturnFromPvdata As Short = 0

        'Create a string to hold the full path to the file.

        Dim strPath As String = String.Empty

        Dim strDataFile As String

        Dim CostDataTable As MirroredDataDataSet.CostDataTable

        Dim CostRecord As MirroredDataDataSet.CostRow

        Dim Counter As Integer = 0

        Dim blnNewRecord As Boolean

        strDataFile = "Cost"

        ' When this returns False the import stops before the Btrieve file is opened, so nothing
        ' in SQL changes.
        If Not UpdateMirroredFile(strDataFile) Then

            Exit Sub

        End If

        If UseTestData Then

            strPath = TestDataFilesPath & PVFolder & _
                                   FolderDelimiter & strDataFile

        Else

            strPath = DataFilesPath & PVFolder & _
                                   FolderDelimiter & strDataFile

        End If

        ReturnFromPvdata = pvData.btOpen(strPath, -2)

        ' Status 51 ends the import without a log entry, and any other non-OK status is logged.
        ' Either way SQL is untouched and the last update time is not set.
        If Not ReturnFromPvdata = bts.OK Then

            pvData = Nothing

            If ReturnFromPvdata = 51 Then

                'This is most likely caused by a file name mismatch between Pervasive file name and file name
                'referenced in this application.

                Exit Sub

            Else

                AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

                Exit Sub

            End If

        End If

        'Initialize the PT Cost structure now that the Cost file is open.

        ptCost.Initialize(pvData.ThreadIndex)

        'Create blank CostDataTable and Row

        CostDataTable = New MirroredDataDataSet.CostDataTable
        CostRecord = CostDataTable.NewCostRow

        '==========================================================================================================================
        '==========================================================================================================================

        Dim Connection As SqlClient.SqlConnection = Nothing

        Dim theBulkCopy As SqlClient.SqlBulkCopy = Nothing

        Dim colName As String

        Dim Column As DataColumn

        '==========================================================================================================================
        '==========================================================================================================================

        If strInd = "All" Then

            'GET FIRST RECORD IN BTRIEVE FILE

            ReturnFromPvdata = pvData.btStepFirst(0)

            ' An empty Btrieve file leaves the SQL Cost table as it was. ClearCosts is only called
            ' once at least one record has been read.
            If Not ReturnFromPvdata = bts.OK Then

                'The data file is empty or unreadable. Close the Cost file, set Btrieve structure to nothing,
                'and exit the procedure.

                If Not ReturnFromPvdata = bts.EndOfFile Then AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

                ReturnFromPvdata = pvData.btClose()
                pvData = Nothing
                ptCost = Nothing
                dbCost.Connection.Close()

                Exit Sub

            Else

                'The Cost file does contain data. The btStepFirst call also retrieved the first record
                'into the Cost Btrieve structure (ptCost).

                ClearCosts()

                If Not blnCostsCleared Then
                    ReturnFromPvdata = pvData.btClose()
                    pvData = Nothing
                    ptCost = Nothing
                    dbCost.Connection.Close()
                    Exit Sub
                End If

                StatusReporter.SetStatus("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")
                AddLineToLog("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")

                'Empty the Cost SQL table, which we will then fill with all of the data in the Cost Btrieve file.


                'Fill CostDataTable

                dbCost.FillCost(CostDataTable)

                blnNewRecord = True

                ' Each record reports Counter - 1, so with 100 records the bar runs 0 to 99.
                ' IncrementProgress after the loop then adds one more step.
                StatusReporter.SetProgressMaximum(pvData.NumberOfRecords - 1)

            End If

        Else

            'GET RECORD MATCHING STRIND

            pvData.SetKeyString(strInd & "!", 21, 0)

            ''GET EQUAL RECORD
            ReturnFromPvdata = pvData.btGetEqual(0, 0)

            If Not ReturnFromPvdata = bts.OK Then

                'Unable to get a record matching the data key. Close the data file, set btrieve structure to nothing
                'and exit procedure.

                pvData.btClose()

                pvData = Nothing
                ptCost = Nothing
                dbCost.Connection.Close()

                StatusReporter.SetStatus(String.Empty)
                AddLineToLog("Cost Record " & strInd & " not found.")

                Exit Sub

            Else

                StatusReporter.SetStatus("Update Cost: " & strInd)
                AddLineToLog("Update Cost: " & strInd)

                blnNewRecord = True

                Try

                    ' The lookup uses the Index field of the Btrieve record just read, not strInd.
                    ' Only the first matching row is kept. With no match, or if the query throws,
                    ' blnNewRecord stays True and the record is inserted.
                    CostDataTable = dbCost.GetCostByIDX(ptCost.Index)

                    For Each xRecord In CostDataTable

                        CostRecord = xRecord

                        blnNewRecord = False

                        Exit For

                    Next

                Catch ex As Exception

                    AddLineToLog("  Cost " & strInd & " not found in the database - will be inserted: " & ex.Message)

                    blnNewRecord = True

                End Try

            End If

        End If


        'Loop to read data and fill table.

        If ReturnFromPvdata = bts.OK Then

            ' In single-record mode this loop runs exactly once. The Else branch below forces
            ' EndOfFile, which also passes the post-loop check without a log entry. In "All" mode
            ' it runs until btStepNext returns anything but OK.
            Do While ReturnFromPvdata = bts.OK

                If blnNewRecord Then

                    CostRecord = CostDataTable.NewCostRow

                End If

                With ptCost

                    CostRecord.CostID = .CostID

                    CostRecord.CostType = .CostType

                    CostRecord.Description = .Description

                    CostRecord.GUID = .GUID

                    CostRecord.Inactive = .Inactive

                    CostRecord.Index = .Index

                    CostRecord.LastUpdateCounter = .LastUpdateCounter

                End With

                If blnNewRecord Then

                    CostDataTable.Rows.Add(CostRecord)

                End If

                Counter += 1

                If strInd = "All" Then

                    StatusReporter.SetProgressValue(Counter - 1)

                    ReturnFromPvdata = pvData.btStepNext(0)

                Else

                    ReturnFromPvdata = bts.EndOfFile

                End If

            Loop

            If Not ReturnFromPvdata = bts.EndOfFile Then

                AddLineToLog("Btrieve Loop Error after reading Cost records: " & ReturnFromPvdata.ToString)

                pvData.btClose()
                pvData = Nothing
                ptCost = Nothing
                dbCost.Connection.Close()
                StatusReporter.SetStatus(String.Empty)

                Exit Sub

            End If

        Else

            AddLineToLog("  " & ReturnFromPvdata.ToString)

        End If

        If strInd = "All" Then
            StatusReporter.IncrementProgress()
            StatusReporter.SetStatus("Writing Data to Database...")
        End If

        Try

        If strInd = "All" Then

            Connection = New SqlConnection(DBConnectionString)
            Connection.Open()

            theBulkCopy = New SqlBulkCopy(Connection)

            theBulkCopy.DestinationTableName = "Cost"

            ' Each DataTable column is mapped to a destination column of the same name. Every
            ' column of CostDataTable must therefore exist under that name in the Cost table, in
            ' any order.
            For Each Column In CostDataTable.Columns

                colName = Column.ColumnName

                theBulkCopy.ColumnMappings.Add(colName, colName)

            Next

            theBulkCopy.WriteToServer(CostDataTable)

            If Not ReturnFromPvdata = bts.EndOfFile Then

                CostDataTable.Clear()

            End If

            theBulkCopy.Close()
            Connection.Close()

        Else

            ' A row added to the table is in the Added state and becomes an insert. The existing
            ' row fetched above is marked Modified by the assignments and becomes an update.
            dbCost.Update(CostDataTable)

        End If

        Finally

            If theBulkCopy IsNot Nothing Then theBulkCopy.Close()
            If Connection IsNot Nothing Then Connection.Close()

            ReturnFromPvdata = pvData.btClose()

        End Try

        pvData = Nothing
        ptCost = Nothing

        StatusReporter.SetStatus(String.Empty)

        dbCost.Connection.Close()

        ' Reached only after a complete pass. Every early exit above leaves the last update time
        ' unchanged.
        SetLastUpdateTime(strDataFile)

    End Sub

End Module
