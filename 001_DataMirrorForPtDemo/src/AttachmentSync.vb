''' <summary>
''' Mirrors the ATTACH Btrieve file into the SQL Attachment table by a full replace.
''' ImportAttachments opens the file from the test or live location and confirms it has a first
''' record. It then calls ClearAttachments, which records a failure in the shared clearFailed flag
''' instead of throwing. Each record read through the Attachment reader is copied into a new row of
''' an in-memory table. The whole table is then sent in one SqlBulkCopy with columns mapped by
''' identical name. The last update time is stored only when the read loop ended at end of file.
''' </summary>
Module AttachmentSync

    ''' <summary>
    ''' Reset to False at the start of each clear, so it reflects only the most recent
    ''' ClearAttachments call.
    ''' </summary>
    Private clearFailed As Boolean

    ''' <summary>
    ''' Failures are logged and not raised; ImportAttachments checks clearFailed and stops before inserting.
    ''' </summary>
    Public Sub ClearAttachments()
        StatusReporter.PrintToMainStatusLine("Clearing Attachments table")
        clearFailed = False
        Try
            AppFunctions.ClearTable("Attachment")
        Catch ex As Exception
            clearFailed = True
            AppFunctions.AddLineToLog("Error Clearing Attachment Table: " & ex.Message)
        End Try
        StatusReporter.PrintToMainStatusLine(String.Empty)
    End Sub

    ''' <summary>
    ''' Sync Point attachments to SQL
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ImportAttachments()
        Dim tsv As New AttachmentsDataSetTableAdapters.AttachmentTableAdapter
        tsv.Connection.ConnectionString = Globals.sqlServerConnectionString
        Dim btr As New Btrieve
        Dim rv As Short
        Dim attachmentTable As AttachmentsDataSet.AttachmentDataTable
        Dim attachmentRow As AttachmentsDataSet.AttachmentRow
        Dim mc As New Attachment
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim Status As Short = 0
        Dim FullFilename As String = String.Empty
        Dim LineCount As Integer = 0
        Dim TableFilename As String = "ATTACH"
        ' When UpdateMirroredFile returns False, the file is not opened and SQL is not touched.
        If AppFunctions.UpdateMirroredFile(TableFilename) = False Then
            Exit Sub
        End If
        If Globals.isSQLTest = True Then
            FullFilename = Globals.pervasiveTestLocation & "\" & TableFilename
        Else
            FullFilename = Globals.pervasiveLocation & "\" & TableFilename
        End If
        rv = btr.btOpen(FullFilename, -2)
        If rv <> bts.OK Then
            btr = Nothing
            ' Any open status other than OK ends the import. Status 51 ends it without a log line,
            ' because all the work sits in the Else branch below.
            If rv <> 51 Then
                AppFunctions.AddLineToLog("Error opening file " & FullFilename & " - " & rv)
                Exit Sub
            End If
        Else
            ' The reader's properties are read after each step below, so it is bound to this
            ' handle's thread index before the first step.
            mc.Initialize(btr.ThreadIndex)
            attachmentTable = New AttachmentsDataSet.AttachmentDataTable
            attachmentRow = attachmentTable.NewAttachmentRow()
            ' The first record is fetched before SQL is cleared, so an empty file (end of file
            ' here) leaves the existing SQL rows in place and logs nothing.
            rv = btr.btStepFirst(0)
            If rv <> bts.OK Then
                If rv <> bts.EndOfFile Then
                    AppFunctions.AddLineToLog("Error getting first record: " & rv.ToString)
                End If
                rv = btr.btClose()
                btr = Nothing
                mc = Nothing
                tsv.Connection.Close()
                Exit Sub
            End If
            ClearAttachments()
            If clearFailed Then
                rv = btr.btClose()
                btr = Nothing
                mc = Nothing
                tsv.Connection.Close()
                Exit Sub
            End If
            StatusReporter.PrintToMainStatusLine("Adding " & btr.NumberOfRecords & " records.")
            AppFunctions.AddLineToLog("Adding " & btr.NumberOfRecords & " records.")
            tsv.FillAttachments(attachmentTable)
            Dim bb As Boolean = True

            ' Steps count from zero. For 10 records the bar gets 9 steps, and the loop advances it
            ' to 0 through 9, one per record.
            StatusReporter.SetTotalProgressBarSteps(btr.NumberOfRecords - 1)
            If rv = bts.OK Then
                While (rv = bts.OK)
                    Try
                        ' bb is True throughout, so every record gets a fresh row that is then
                        ' added to the table.
                        If bb = True Then
                            attachmentRow = attachmentTable.NewAttachmentRow()
                        End If
                        With mc
                            attachmentRow.BundleGUID = .BundleGUID
                            attachmentRow.Filename = .Filename
                            attachmentRow.GUID = .GUID
                            attachmentRow.LastModified = .LastModified
                            attachmentRow.LastUpdateCounter = .LastUpdateCounter
                            attachmentRow.OriginalSize = .OriginalSize
                        End With
                        If bb = True Then
                            attachmentTable.Rows.Add(attachmentRow)
                        End If
                    Catch ex As Exception
                        ' A record whose fields fail to copy is logged and skipped. LineCount
                        ' still advances and the next step is still issued, so one bad record does
                        ' not stop the loop.
                        AppFunctions.AddLineToLog("Error adding record: " & ex.Message)
                    End Try
                    LineCount = LineCount + 1
                    StatusReporter.AdvanceTotalProgressBar(LineCount - 1)
                    rv = btr.btStepNext(0)
                End While
                ' The loop exits only on a non-OK status. Anything other than end of file is kept
                ' in Status, which blocks SetLastUpdateTime below.
                If rv <> bts.EndOfFile Then
                    AppFunctions.AddLineToLog("Error getting record: " & rv.ToString)
                    Status = rv
                End If
            Else
                AppFunctions.AddLineToLog("Error getting first record: " & rv.ToString)
            End If
            StatusReporter.ClearTotalProgressBar()
            StatusReporter.PrintToMainStatusLine("Updating SQL...")
            Dim sourceConnection As New Data.SqlClient.SqlConnection(Globals.sqlServerConnectionString)
            Dim bulkCopy As New Data.SqlClient.SqlBulkCopy(sourceConnection.ConnectionString)
            Try
                sourceConnection.Open()
                bulkCopy.DestinationTableName = "Attachment"
                ' Each column is mapped to the SQL column of the same name, so the typed table's
                ' column names must match the Attachment table's.
                For Each cCol As Data.DataColumn In attachmentTable.Columns
                    Dim col As String = cCol.ColumnName
                    bulkCopy.ColumnMappings.Add(col, col)
                Next
                ' Exceptions from WriteToServer are not caught here, so SetLastUpdateTime would
                ' not run.
                bulkCopy.WriteToServer(attachmentTable)
                If rv <> bts.EndOfFile Then
                    attachmentTable.Clear()
                End If
            Finally
                bulkCopy.Close()
                sourceConnection.Close()

                ' The Btrieve file and adapter connection are closed here whether or not the bulk
                ' copy threw.
                rv = btr.btClose()
                btr = Nothing
                mc = Nothing
                StatusReporter.PrintToMainStatusLine(String.Empty)
                tsv.Connection.Close()
            End Try

            If Status = 0 Then
                AppFunctions.SetLastUpdateTime(TableFilename)
            End If
        End If
    End Sub

End Module
