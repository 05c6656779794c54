Imports System.Data.SqlClient

''' <summary>
''' Mirrors bmitem.dat into Mirrored.BOM_Items. The table is cleared, then every record is sent in
''' one bulk copy.
''' </summary>
Module BomItemsExporter

    Public Sub ClearBomItemsWithRetry()
        Dim BOMItemsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.BOM_ItemsTableAdapter
        BOMItemsTableAdapter.Connection.ConnectionString = MirrorConnectionString

        Dim iDeleteErrorCount As Integer = 0
        StatusReporter.SetStatusBarText(StringLookup.GetString(676682183))
        ' The clear is tried at most five times, while the count is 0 to 4. The fifth failure
        ' makes the count 5, so the error is logged and the loop ends. Exceptions are never
        ' rethrown.
        While iDeleteErrorCount <= 4
            Try
                BOMItemsTableAdapter.ClearBOMItems()
            Catch ex As Exception
                iDeleteErrorCount += 1
                If iDeleteErrorCount > 4 Then
                    AddLineToLog("Could not clear BOMItems file. " & ex.Message)
                Else
                    StatusReporter.SetStatusBarText("Clear BOMItems failed on attempt " & iDeleteErrorCount)
                End If
                Continue While
            End Try
            ' Reached only when ClearBOMItems returned without throwing.
            Exit While
        End While

        BOMItemsTableAdapter.Connection.Close()
        BOMItemsTableAdapter = Nothing
        StatusReporter.SetStatusBarText("")

    End Sub

    Public Sub ExportBomItems()
        Dim BOMItemsTableAdapter As New DataMirrorForPt_Demo.MirroredDataDataSetTableAdapters.BOM_ItemsTableAdapter
        BOMItemsTableAdapter.Connection.ConnectionString = MirrorConnectionString
        Dim BtrieveFile As New Btrieve
        Dim oBOMItem As New BOMItems
        Dim objbts As New PublicDefinitions.BtrieveStatus
        Dim iStatusCode As Short = 0
        Dim drBOMItemsRow As MirroredDataDataSet.BOM_ItemsRow
        Dim sFilename As String
        Dim sFullFilename As String = String.Empty

        sFilename = "bmitem.dat"
        ' Don't update file if indicated by the master companies file
        If UpdateMirroredFile(sFilename) = False Then Exit Sub
        If UseAlternatePath = True Then sFullFilename = AlternatePath & "\" & sFilename Else sFullFilename = CompanyPath & "\" & sFilename

        ' Open the BOM items Btrieve file
        iStatusCode = BtrieveFile.btOpen(sFullFilename, -2)

        ' Check that the file exists.
        If iStatusCode <> objbts.OK Then
            ' No file. Graceful return.
            oBOMItem = Nothing
            AddLineToLog("Failed to locate " & sFilename & ". Returned error code " & iStatusCode)
            Exit Sub
        End If
        ' assign the first sequential record
        ' Very important to define the ThreadIndex
        oBOMItem.Initialize(BtrieveFile.ThreadIndex)
        ' Returning on EndOfFile happens before ClearBOMItems, so an empty source file leaves the
        ' mirror table's existing rows in place.
        iStatusCode = BtrieveFile.btStepFirst(0)
        ' Check that they aren't just empty files.
        ' If the statuscode is EndOfFile, the file had no record. Nothing to do.
        If iStatusCode = objbts.EndOfFile Then
            iStatusCode = BtrieveFile.btClose
            BtrieveFile = Nothing
            oBOMItem = Nothing
            Exit Sub
        End If
        If iStatusCode <> objbts.OK Then
            AddLineToLog("Retrieval failure. Returned status of " & iStatusCode.ToString)
            iStatusCode = BtrieveFile.btClose
            BtrieveFile = Nothing
            oBOMItem = Nothing
            Exit Sub
        End If


        StatusReporter.SetStatusBarText("Processing " & BtrieveFile.NumberOfRecords & " BOM records...")
        AddLineToLog("Processing " & BtrieveFile.NumberOfRecords & " BOM records...")
        Dim dtBOMItems As New MirroredDataDataSet.BOM_ItemsDataTable

        Dim conDestination As SqlConnection = Nothing
        Dim copy As SqlBulkCopy = Nothing
        Try
        ' Clear the BOM items table before refilling it
        BOMItemsTableAdapter.ClearBOMItems()

        ' Whatever Fill returns stays in dtBOMItems and is bulk copied along with the new rows.
        BOMItemsTableAdapter.FillBOMItems(dtBOMItems)

        ' Step thru and process all other records
        If iStatusCode = objbts.OK Then
            ' oBOMItem is never reassigned. Each pass reads its properties after the latest
            ' btStepFirst or btStepNext.
            While iStatusCode = objbts.OK
                With oBOMItem
                    ' Update the BOM items table with current btrieve data
                    drBOMItemsRow = dtBOMItems.NewBOM_ItemsRow
                    drBOMItemsRow.AssemblyRecordNo = .AssemblyRecordNo
                    drBOMItemsRow.ComponentNumber = .ComponentNumber
                    drBOMItemsRow.ComponentRecordNo = .ComponentRecordNo
                    drBOMItemsRow.EffectiveDate = .EffectiveDate
                    drBOMItemsRow.GUID = .GUID
                    drBOMItemsRow.LastUpdateCounter = .LastUpdateCounter
                    drBOMItemsRow.QtyRequired = .QtyRequired
                    drBOMItemsRow.RecordNumber = .RecordNumber
                    drBOMItemsRow.RevisionNumber = .RevisionNumber
                    dtBOMItems.Rows.Add(drBOMItemsRow)
                End With
                ' Any status other than OK ends the loop. Only EndOfFile goes on to the bulk copy;
                ' any other status is logged and nothing is copied or stamped.
                iStatusCode = BtrieveFile.btStepNext(0)
            End While
            If iStatusCode <> objbts.EndOfFile Then
                AddLineToLog("Retrieval failure. Returned status of " & iStatusCode.ToString)
                StatusReporter.SetStatusBarText("")
                Exit Sub
            End If
        Else
            ' Not reached: a first read that returned neither OK nor EndOfFile exits above.
            AddLineToLog("Retrieval failure. Returned status of " & iStatusCode.ToString)
        End If

        ' Now bulk copy into the BOM_Items table
        conDestination = New SqlConnection(MirrorConnectionString)
        conDestination.Open()

        'Initialize Sql Bulk Copy
        copy = New SqlBulkCopy(conDestination)

        'Define Destination Table
        copy.DestinationTableName = "Mirrored.BOM_Items"

        'Set all columns with their appropriate destination.
        For Each col As DataColumn In dtBOMItems.Columns
            Dim colName As String = col.ColumnName
            copy.ColumnMappings.Add(colName, colName)
        Next

        copy.WriteToServer(dtBOMItems)

        Finally
        'Close All Things
        If copy IsNot Nothing Then copy.Close()
        If conDestination IsNot Nothing Then conDestination.Close()

        iStatusCode = BtrieveFile.btClose
        End Try
        BtrieveFile = Nothing
        oBOMItem = Nothing
        BOMItemsTableAdapter.Connection.Close()
        StatusReporter.SetStatusBarText("")
        ' Early exits skip this, so the update time is recorded only after the bulk copy.
        SetLastUpdateTime(sFilename)

    End Sub

End Module
