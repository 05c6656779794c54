' Mirrors work tickets from a Btrieve data file into SQL Server tables of ticket headers and
' per-component detail rows. ImportWorkTickets opens the mirrored copy of the file and runs in one
' of two modes. With "All" it empties both tables through ClearWorkTicketTables, reads every
' record into in-memory header and detail tables, and bulk copies them at the end. With any other
' value it treats the value as one ticket number, finds that record by key, and updates its header
' and detail rows through the table adapters. The module-level flag carries the outcome of the
' clear into the import, which stops if the clear failed.
Option Strict Off

Imports System.Data.SqlClient

Module WorkTicketImporter
    ''' <summary>
    ''' Set only by ClearWorkTicketTables and read by ImportWorkTickets right after it calls that
    ''' method; False means the all-tickets rebuild must not go on.
    ''' </summary>
    Private bWorkTicketsCleared As Boolean

    ''' <summary>
    ''' The header table is cleared before the detail table in each attempt, so if the detail clear
    ''' throws, the next attempt clears the header again before retrying the detail.
    ''' </summary>
    Public Sub ClearWorkTicketTables()
        Dim wth As New MirroredDataDataSetTableAdapters.Work_Ticket_HeaderTableAdapter
        wth.Connection.ConnectionString = Globals.MirroredDBConnectionString
        Dim wtd As New MirroredDataDataSetTableAdapters.Work_Ticket_DetailTableAdapter
        wtd.Connection.ConnectionString = Globals.MirroredDBConnectionString
        Dim tries As Integer = 0
        StatusReporter.Status_Update(StringLookup.GetString(676683866))
        ' Up to five attempts are made (tries 0 to 4). Only the fifth failure is logged, and it
        ' leaves bWorkTicketsCleared False.
        bWorkTicketsCleared = False
        Do While tries <= 4
            Try
                wth.ClearWorkTicketHeader()
                wtd.ClearWorkTicketDetail()
                bWorkTicketsCleared = True
                Exit Do
            Catch ex As Exception
                tries += 1
                If tries > 4 Then
                    AddLineToLog("Error clearing Work Ticket data, " & ex.Message)
                Else
                    StatusReporter.Status_Update("Error clearing Work Ticket data attempt # " & tries)
                End If
            End Try
        Loop
        ' Both connections are closed after the loop, whether the clear succeeded or failed.
        wth.Connection.Close()
        wtd.Connection.Close()

        wth = Nothing
        wtd = Nothing

        StatusReporter.Status_Update(String.Empty)

    End Sub

    Public Sub ImportWorkTickets(ByVal Type As String)

        Dim wth As New MirroredDataDataSetTableAdapters.Work_Ticket_HeaderTableAdapter
        wth.Connection.ConnectionString = Globals.MirroredDBConnectionString
        Dim wtd As New MirroredDataDataSetTableAdapters.Work_Ticket_DetailTableAdapter
        wtd.Connection.ConnectionString = Globals.MirroredDBConnectionString
        Dim bx As New Btrieve
        Dim dtwtd As MirroredDataDataSet.Work_Ticket_DetailDataTable
        Dim bkey As Boolean
        Dim dtFile As String
        Dim wt As New WorkTicket
        Dim btrStatus As New PublicDefinitions.BtrieveStatus
        Dim status As Short = 0
        Dim s As WorkTicket
        Dim strColumn As String
        Dim p As String = String.Empty
        Dim wthc As Integer
        Dim wtd_ctr As Integer = 0
        Dim dtwth As MirroredDataDataSet.Work_Ticket_HeaderDataTable
        Dim rowwth As MirroredDataDataSet.Work_Ticket_HeaderRow

        wthc = 0
        dtFile = "wtdat.Dat"
        ' A False result from UpdateMirroredFile ends the import before the data file is opened or
        ' any table is touched.
        If Not UpdateMirroredFile(dtFile) Then Exit Sub
        If Globals.UseRemoteCopyDirectory Then
            p = Globals.CopyDirectoryRemote & "\" & dtFile
        Else
            p = Globals.CopyDirectoryBase & "\" & dtFile
        End If

        status = bx.btOpen(p, -2)
        If status <> btrStatus.OK Then
            bx = Nothing
            ' Status 51 ends the import without a log entry; any other open failure is logged with
            ' its status code.
            If status = 51 Then Exit Sub
            AddLineToLog("Error opening work ticket file " & dtFile & " - " & status)
            Exit Sub
        End If

        ' wt is initialized with the open file's ThreadIndex before any record is read, and the
        ' loop below takes each ticket's fields from it after each positioning call.
        wt.Initialize(bx.ThreadIndex)

        dtwth = New MirroredDataDataSet.Work_Ticket_HeaderDataTable
        Dim work_Ticket_HeaderRow As MirroredDataDataSet.Work_Ticket_HeaderRow
        ' A row is created up front so work_Ticket_HeaderRow is never Nothing; it is replaced by a
        ' new row on each pass in all-tickets mode, or by the existing row when one ticket is
        ' refreshed.
        work_Ticket_HeaderRow = dtwth.NewWork_Ticket_HeaderRow
        ' This detail table is the one that all-tickets mode appends every component row to before
        ' the single bulk copy.
        dtwtd = wtd.GetWorkTicketDetailByRecordNumber(0)
        If Type = "All" Then
            status = bx.btStepFirst(0)
            If (status <> btrStatus.OK) Then
                If (status <> btrStatus.EndOfFile) Then AddLineToLog("Start record: " & status.ToString)
                status = bx.btClose
                bx = Nothing
                wt = Nothing
                wth.Connection.Close()
                wtd.Connection.Close()
                Exit Sub
            End If
            ' The tables are cleared only after the first record has been read, so an empty or
            ' unreadable file leaves the existing mirrored data in place.
            ClearWorkTicketTables()
            If Not bWorkTicketsCleared Then
                status = bx.btClose
                bx = Nothing
                wt = Nothing
                wth.Connection.Close()
                wtd.Connection.Close()
                Exit Sub
            End If
            StatusReporter.Status_Update("There are " & bx.NumberOfRecords & " Work Ticket records to Mirror.")
            AddLineToLog("There are " & bx.NumberOfRecords & " Work Ticket records to Mirror.")

            Try
                ' A fill failure is only logged, and the import goes on with the header table
                ' created above.
                wth.FillWorkTicketHeader(dtwth)

            Catch ex As Exception
                AddLineToLog("Error filling wth " & ex.Message)
            End Try

            bkey = True
            ' The trackbar maximum matches ProgressBar_Update(wthc - 1) below: with 200 records
            ' the first update passes 0 and the last passes 199.
            StatusReporter.StartTrackbar(bx.NumberOfRecords - 1)
        Else

            ' The key is the ticket number followed by a null character, with the length counting
            ' that character; for "1234" the key length is 5.
            bx.SetKeyString(Type & vbNullChar, CShort(Len(Type) + 1), 0)
            status = bx.btGetEqual(1, 0)
            If status <> btrStatus.OK Then
                bx.btClose()
                bx = Nothing
                wt = Nothing
                wth.Connection.Close()
                wtd.Connection.Close()
                AddLineToLog("Order Number " & Type & " not in the raw data file")
                Exit Sub
            End If
            StatusReporter.Status_Update("Mirroring Work Ticket number " & Type)
            AddLineToLog("Mirroring Work Ticket number " & Type)
            bkey = True
            Try
                ' If a header row for this ticket already exists, bkey becomes False and that row
                ' is overwritten in place. If there is no row, a new row is added instead; if the
                ' read fails, the import ends.
                dtwth = wth.GetWorkTicketByNumber(Type)
                For Each rowwth In dtwth
                    work_Ticket_HeaderRow = rowwth
                    bkey = False
                    Exit For
                Next
            Catch ex As Exception
                AddLineToLog("Error Reading and filling Work Ticket Number " & Type & ", " & ex.Message)
                bx.btClose()
                bx = Nothing
                wt = Nothing
                wth.Connection.Close()
                wtd.Connection.Close()
                StatusReporter.Status_Update(String.Empty)
                Exit Sub
            End Try
        End If

        If status = btrStatus.OK Then
            Do While status = btrStatus.OK
                s = wt
                ' When bkey is True each record gets a fresh row that is added below; when False
                ' the existing row is overwritten and left in its table.
                If bkey Then
                    work_Ticket_HeaderRow = dtwth.NewWork_Ticket_HeaderRow
                End If
                work_Ticket_HeaderRow.AssemblyRevNo = s.AssemblyRevNo
                work_Ticket_HeaderRow.Closed = s.Closed
                work_Ticket_HeaderRow.DateComplete = s.DateComplete
                work_Ticket_HeaderRow.DateNeededBy = s.DateNeededBy
                work_Ticket_HeaderRow.DateStarted = s.DateStarted
                work_Ticket_HeaderRow.EmployeeIndex = s.EmployeeIndex
                work_Ticket_HeaderRow.GUID = s.GUID
                work_Ticket_HeaderRow.Internal1 = s.Internal1
                work_Ticket_HeaderRow.Internal2 = s.Internal2
                work_Ticket_HeaderRow.Internal3 = s.Internal3
                work_Ticket_HeaderRow.ItemIndex = s.ItemIndex
                work_Ticket_HeaderRow.LastUpdateCounter = s.LastUpdateCounter
                work_Ticket_HeaderRow.Note = s.Note
                work_Ticket_HeaderRow.NComponents = s.NComponents
                work_Ticket_HeaderRow.NRecord = s.NRecord
                work_Ticket_HeaderRow.Number = s.Number
                work_Ticket_HeaderRow.QtyToBuild = s.QtyToBuild
                work_Ticket_HeaderRow.RecordNumber = s.RecordNumber
                work_Ticket_HeaderRow.TotalEstHours = s.TotalEstHours
                work_Ticket_HeaderRow.TrxDate = s.TrxDate

                If bkey Then
                    Try
                        ' A failed add is only logged, and the ticket's detail rows are still
                        ' built.
                        dtwth.Rows.Add(work_Ticket_HeaderRow)
                    Catch ex As Exception
                        AddLineToLog("Error adding header record " & s.RecordNumber & ", " & ex.Message)
                    End Try
                End If

                Dim ws As Short

                ' When a single refreshed ticket now has no components, its old detail rows are
                ' deleted so stale components do not remain; in all-tickets mode the table was
                ' already emptied.
                If s.NComponents <= 0 AndAlso Type <> "All" Then
                    Try
                        wtd.DeleteWorkTicketDetailByRecordNumber(s.RecordNumber)
                    Catch ex As Exception
                        AddLineToLog("Error clearing work tickets detail " & s.RecordNumber & ", " & ex.Message)
                    End Try
                End If

                If s.NComponents > 0 Then
                    ' components, write all of the components
                    ' for a specific ticket
                    If (Type <> "All") Then
                        Try
                            wtd.DeleteWorkTicketDetailByRecordNumber(s.RecordNumber)
                            ' Re-reading after the delete leaves dtwtd holding this ticket's
                            ' current database rows, so the Update below writes the rebuilt
                            ' component rows in place of the deleted ones.
                            dtwtd = wtd.GetWorkTicketDetailByRecordNumber(s.RecordNumber)
                        Catch ex As Exception
                            AddLineToLog("Error clearing work tickets detail " & s.RecordNumber & ", " & ex.Message)
                        End Try
                    End If

                    Dim rowwtd1 As MirroredDataDataSet.Work_Ticket_DetailRow

                    ' Components are numbered from 1, so a ticket with NComponents = 3 yields
                    ' detail rows with ComponentNumber 1, 2 and 3.
                    For ws = 1 To s.NComponents
                        rowwtd1 = dtwtd.NewWork_Ticket_DetailRow
                        rowwtd1.RecordNumber = s.RecordNumber
                        rowwtd1.ComponentNumber = ws
                        rowwtd1.ComponentIndex = s.ComponentIndex(ws)
                        rowwtd1.ActualHours = s.ComponentActualHours(ws)
                        rowwtd1.Finished = s.ComponentFinished(ws)
                        rowwtd1.POCreated = s.ComponentPOCreated(ws)
                        rowwtd1.QuantityRequired = s.ComponentQuantityRequired(ws)
                        Try
                            dtwtd.Rows.Add(rowwtd1)
                        Catch ex As Exception
                            AddLineToLog("Error adding work ticket detail record " & s.RecordNumber & ", " & ws & ", " & s.ComponentIndex(ws) & ", " & ex.Message)
                        End Try
                        wtd_ctr += 1
                    Next
                    If (Type <> "All") Then
                        Try
                            ' In single-ticket mode the detail rows are saved here, before the
                            ' header row is saved after the loop.
                            wtd.Update(dtwtd)
                        Catch ex As Exception
                            AddLineToLog("Error updating work tickets detail record " & s.RecordNumber & ", " & ex.Message)
                        End Try
                    End If
                End If
                s = Nothing
                wthc += 1
                If Type = "All" Then
                    StatusReporter.ProgressBar_Update(wthc - 1)
                    status = bx.btStepNext(0)
                Else
                    ' Single-ticket mode handles exactly one record, so status is forced to
                    ' EndOfFile to end the loop after one pass and to pass the check below.
                    status = btrStatus.EndOfFile
                End If

            Loop
            ' Any status other than EndOfFile means the file walk stopped early. The import then
            ' ends without copying the rows gathered so far.
            If (status <> btrStatus.EndOfFile) Then
                AddLineToLog("end of file" & status.ToString)
                status = bx.btClose
                bx = Nothing
                wt = Nothing
                wth.Connection.Close()
                wtd.Connection.Close()
                StatusReporter.Status_Update(String.Empty)
                Exit Sub
            End If
        Else
            AddLineToLog("Start record: " & status.ToString)
        End If
        If Type = "All" Then
            StatusReporter.ProgressBar_End()
            StatusReporter.Status_Update("Copying records to the database")
        End If

        Try
        ' All-tickets mode writes nothing until the whole file has been read, then sends one bulk
        ' copy per table, headers first and details second.
        If Type = "All" Then
            ' The bulk copy uses its own connection rather than the adapters' connections; the
            ' inner Finally closes both the bulk copy and this connection even if WriteToServer
            ' throws.
            Dim myConnection As New SqlConnection(Globals.MirroredDBConnectionString)
            Dim myBulkCopy As SqlBulkCopy = Nothing
            Try
            myConnection.Open()
            ' This SqlBulkCopy runs on myConnection, which is already open.
            myBulkCopy = New SqlBulkCopy(myConnection)
            myBulkCopy.DestinationTableName = "Work_Ticket"

            ' Each column is mapped to a destination column of the same name, so the SQL table's
            ' column names must match the DataTable's column names.
            For Each col As System.Data.DataColumn In dtwth.Columns
                strColumn = col.ColumnName
                myBulkCopy.ColumnMappings.Add(strColumn, strColumn)
            Next
            myBulkCopy.WriteToServer(dtwth)
            If status <> btrStatus.EndOfFile Then dtwth.Clear()
            myBulkCopy.ColumnMappings.Clear()
            myBulkCopy.DestinationTableName = "Work_Ticket_Detail"

            For Each col As System.Data.DataColumn In dtwtd.Columns
                strColumn = col.ColumnName
                myBulkCopy.ColumnMappings.Add(strColumn, strColumn)
            Next
            myBulkCopy.WriteToServer(dtwtd)
            If status <> btrStatus.EndOfFile Then dtwtd.Clear()
            Finally
                If myBulkCopy IsNot Nothing Then myBulkCopy.Close()
                myConnection.Close()
            End Try
        Else
            ' This Update inserts the newly added header row, or writes the changes to the
            ' existing row found earlier; the detail rows were already saved inside the loop.
            wth.Update(dtwth)
        End If
        Finally
        ' The Btrieve file and both adapter connections are closed whether the write succeeds or
        ' throws; if it throws, the exception still propagates, so the status reset and
        ' SetLastUpdateTime below run only after a successful write.
        status = bx.btClose
        bx = Nothing
        wt = Nothing
        wth.Connection.Close()
        wtd.Connection.Close()
        End Try
        StatusReporter.Status_Update(String.Empty)
        SetLastUpdateTime(dtFile)

    End Sub

End Module
