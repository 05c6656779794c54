Imports System.Data.SqlClient

Module BomHistorySync
    Sub ClearBomHistory()
        Dim lBOMHistoryTableAdapter As New MirroredDataDataSetTableAdapters.BOM_HistoryTableAdapter
        lBOMHistoryTableAdapter.Connection().ConnectionString = gConnectionString
        Dim lBOMHistoryComponentsTableAdapter As New MirroredDataDataSetTableAdapters.BOM_History_ComponentsTableAdapter
        lBOMHistoryComponentsTableAdapter.Connection().ConnectionString = gConnectionString

        Dim lAttemptCount As Integer = 0
        UpdateStatus("Clear BOM History")
        ' Up to five attempts are made: the first try plus four retries. After the fifth failure
        ' the error is only logged, and the method still closes the connections and returns
        ' normally.
        Do While lAttemptCount <= 4
            Try
                lBOMHistoryTableAdapter.ClearBOMHistory()
                lBOMHistoryComponentsTableAdapter.ClearBOMHistoryComponents()
            Catch ex As Exception
                lAttemptCount = lAttemptCount + 1
                If lAttemptCount > 4 Then
                    AddLineToLog("Exception clearing BOM History: " & ex.Message)
                Else
                    UpdateStatus("Exception in BOMTable Clear, attempting retry #" & lAttemptCount)
                End If
                ' A retry runs both clears again, so a failure in the components clear repeats the
                ' assembly clear as well.
                Continue Do
            End Try
            ' Reached only when both clears succeed in the same attempt.
            Exit Do
        Loop

        lBOMHistoryTableAdapter.Connection.Close()
        lBOMHistoryComponentsTableAdapter.Connection.Close()

        lBOMHistoryTableAdapter = Nothing
        lBOMHistoryComponentsTableAdapter = Nothing

        UpdateStatus("")

    End Sub
    Sub ImportBomHistory()
        Dim lBOMHistory As BOMHistory
        Dim lTable As Btrieve
        Dim lStatus As Short
        Dim lAssemblyTableRow As MirroredDataDataSet.BOM_HistoryRow
        Dim lComponentTableRow As MirroredDataDataSet.BOM_History_ComponentsRow
        Dim lBulkCopy As SqlBulkCopy

        Dim lBOMHistoryTableAdapter As New MirroredDataDataSetTableAdapters.BOM_HistoryTableAdapter
        lBOMHistoryTableAdapter.Connection().ConnectionString = gConnectionString
        Dim lBOMHistoryComponentsTableAdapter As New MirroredDataDataSetTableAdapters.BOM_History_ComponentsTableAdapter
        lBOMHistoryComponentsTableAdapter.Connection().ConnectionString = gConnectionString

        lTable = New Btrieve
        lBOMHistory = New BOMHistory
        Dim lPubDefs As New PublicDefinitions.BtrieveStatus

        lStatus = 0

        Dim lFullFileName As String
        lFullFileName = ""
        Dim lFileName As String
        lFileName = "BOMHIST.dat"

        If UpdateMirroredFile(lFileName) = False Then
            Exit Sub
        End If
        'DataMirrorForPt and DataMirrorForPt_Demo share the previously downloaded files
        'DataMirrorForPt_Demo uses mirrorforptpath1 (the primary pt file location) as the source for pt files instead of mirrorforpt path2 which the connected
        ' instance of DataMirrorForPt uses

        If gTerminalServicesCapabilities Then
            lFullFileName = gTerminalServicesRootFolder & "\" & lFileName
        Else
            lFullFileName = gMirrorForPtPath1 & "\" & lFileName
        End If

        lStatus = lTable.btOpen(lFullFileName, -2)
        If lStatus <> lPubDefs.OK Then
            lTable = Nothing
            AddLineToLog("Error opening " & lFileName & ": " & CStr(lStatus))
            Exit Sub
        End If
        ' This must follow btOpen because it uses the ThreadIndex of the open file.
        lBOMHistory.Initialize(lTable.ThreadIndex)
        lStatus = lTable.btStepFirst(0)
        ' An empty source file, or a first step that fails, returns here, before the clears below, so
        ' the SQL tables keep their previous contents.
        If lStatus <> lPubDefs.OK Then
            If lStatus <> lPubDefs.EndOfFile Then AddLineToLog("Status <> zero - Stopped by status: " & lStatus.ToString)
            lStatus = lTable.btClose
            lTable = Nothing
            Exit Sub
        End If
        UpdateStatus("BOMHistory Table - " & lTable.NumberOfRecords & " records")
        AddLineToLog("BOMHistory Table - " & lTable.NumberOfRecords & " records")

        Dim lAssemblyDT As New MirroredDataDataSet.BOM_HistoryDataTable
        Dim lComponentDT As New MirroredDataDataSet.BOM_History_ComponentsDataTable

        ' The mirror tables are emptied before the new rows are built. Only a first step that read a
        ' record reaches this point.
        lBOMHistoryTableAdapter.ClearBOMHistory()
        lBOMHistoryComponentsTableAdapter.ClearBOMHistoryComponents()
        ' Fill runs after the clears, which is why both data tables start with no rows.
        lBOMHistoryTableAdapter.FillBOMHistory(lAssemblyDT) 'Get an empty table structure
        lBOMHistoryComponentsTableAdapter.FillBOMHistoryComponents(lComponentDT) 'Get an empty components table structure

        If lStatus = lPubDefs.OK Then
            Do While lStatus = lPubDefs.OK
                With lBOMHistory
                    lAssemblyTableRow = lAssemblyDT.NewBOM_HistoryRow
                    lAssemblyTableRow.AssemblyrecordNo = .AssemblyRecordNo
                    lAssemblyTableRow.EffectiveDate = .EffectiveDate
                    lAssemblyTableRow.GUID = .GUID
                    lAssemblyTableRow.LastUpdateCounter = .LastUpdateCounter
                    Dim lNoComponents As Integer = .NoComponents
                    lAssemblyTableRow.NoComponents = lNoComponents
                    lAssemblyTableRow.RecordNumber = .RecordNumber
                    lAssemblyTableRow.RevisionNote = .RevisionNote
                    lAssemblyTableRow.RevisionNumber = .RevisionNumber
                    lAssemblyDT.Rows.Add(lAssemblyTableRow)

                    If lNoComponents > 0 Then
                        For lIndex = 0 To lNoComponents - 1
                            lComponentTableRow = lComponentDT.NewBOM_History_ComponentsRow
                            ' Component rows are tied to their assembly through RecordNumber.
                            lComponentTableRow.RecordNumber = .RecordNumber
                            ' ComponentNumber is zero-based, but the component properties are
                            ' one-based. For example, component 0 is read from index 1.
                            lComponentTableRow.ComponentNumber = lIndex
                            lComponentTableRow.ComponentRecordNumber = .ComponentRecordNumber(lIndex + 1)
                            lComponentTableRow.QtyRequired = .ComponentQtyRequired(lIndex + 1)
                            lComponentDT.Rows.Add(lComponentTableRow)
                        Next
                    End If
                End With
                ' The loop stops on any status other than OK, and the rows read so far are still
                ' bulk written; a status other than end of file is logged.
                lStatus = lTable.btStepNext(0)
            Loop
            If lStatus <> lPubDefs.EndOfFile Then AddLineToLog("Status <> zero - Stopped by status: " & lStatus.ToString)
        Else
            AddLineToLog("Status <> zero - Stopped by status: " & lStatus.ToString)
        End If

        Dim lConnection = New SqlConnection(gConnectionString)
        lBulkCopy = Nothing
        Try
            lConnection.Open()
            lBulkCopy = New SqlBulkCopy(lConnection)
            lBulkCopy.DestinationTableName = "dbo.BOM_History"

            ' Mappings are matched by name, so every data table column needs a destination column
            ' of the same name.
            For Each lColumn As DataColumn In lAssemblyDT.Columns
                Dim column As String = lColumn.ColumnName
                lBulkCopy.ColumnMappings.Add(column, column)
            Next

            lBulkCopy.WriteToServer(lAssemblyDT)


            ' The assembly mappings must be dropped before the same bulk copy is reused for the
            ' components table.
            lBulkCopy.ColumnMappings.Clear()
            lBulkCopy.DestinationTableName = "dbo.BOM_History_Components"

            For Each lColumn As DataColumn In lComponentDT.Columns
                Dim column As String = lColumn.ColumnName
                lBulkCopy.ColumnMappings.Add(column, column)
            Next
            lBulkCopy.WriteToServer(lComponentDT)
        Finally
            If lBulkCopy IsNot Nothing Then lBulkCopy.Close()

            lConnection.Close()


            lTable.btClose()
            lTable = Nothing
            lBOMHistory = Nothing

            lBOMHistoryTableAdapter.Connection.Close()

            UpdateStatus("")
        End Try

        ' Reached only after a completed import, and set only when the read reached end of file.
        ' The early exits above and a failed read leave the last update time unchanged.
        If lStatus = lPubDefs.EndOfFile Then SetLastUpdateTime(lFileName)

    End Sub
End Module
