Imports System.Data.Sql
Imports System.Data.SqlClient

Module TicketRegisterImporter

    Private blnTicketRegisterCleared As Boolean

    '============================================================================================================================
    Public Sub ClearTicketRegister()

        '========================================================================================================================
        ' Delete all data from the Ticket_Register table.
        '========================================================================================================================


        Dim daTicketRegister As New MirroredDataDataSetTableAdapters.TicketRegisterTableAdapter

        daTicketRegister.Connection.ConnectionString = DBConnectionString

        Dim intRetryCount As Integer = 0

        StatusReporter.SetStatus("Deleting data from the Ticket Register table...")

        blnTicketRegisterCleared = False

Retry:
        Try

            daTicketRegister.ClearTicketRegister()
            blnTicketRegisterCleared = True

        Catch ex As Exception

            intRetryCount += 1
            ' Allows five attempts in all. The counter reaches 5 on the fifth failure, which is
            ' logged and not rethrown. Earlier failures retry at once, with no pause between
            ' attempts.
            If intRetryCount > 4 Then
                AddLineToLog("    Error deleting records in Ticket_Register: " & ex.Message)
            Else
                StatusReporter.SetStatus("Deletions are blocked - Retry # " & intRetryCount)
                GoTo Retry
            End If

        End Try

        daTicketRegister.Connection.Close()
        daTicketRegister = Nothing

        StatusReporter.SetStatus(String.Empty)
    End Sub

    '============================================================================================================================
    Public Sub ImportTicketRegister(ByVal strInd As String)

        '========================================================================================================================
        ' Fill the PT Ticket_Register table in the database with 1) the specific Ticket_Register record specified in the FileName 
        ' parameter (sent to this subroutine when the FileSystemWatcher finds it has changed) OR 2) the entire PT Ticket_Register 
        ' data file (sent to this subroutine when the mirror database is to be rebuilt, so the user clicked BulkCopy2MirroredDataButton).
        '========================================================================================================================


        Dim daTicketRegister As New MirroredDataDataSetTableAdapters.TicketRegisterTableAdapter

        daTicketRegister.Connection.ConnectionString = DBConnectionString

        Dim pvData As New Btrieve

        Dim ptTicket As New Ticket

        Dim bts As New PublicDefinitions.BtrieveStatus

        Dim ReturnFromPvdata As Short = 0

        'Create a string to hold the full path to the file.

        Dim strPath As String = String.Empty

        Dim strDataFile As String

        Dim TicketRegisterDataTable As MirroredDataDataSet.TicketRegisterDataTable

        Dim TicketRegisterRecord As MirroredDataDataSet.TicketRegisterRow

        Dim blnNewRecord As Boolean

        Dim intCount As Integer = 0

        strDataFile = "Ticket_Register"

        ' Returns before the Btrieve file is opened.
        If Not UpdateMirroredFile(strDataFile) Then

            'Unable to replace this mirrored file. 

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

        ' With status 51 the sub neither logs nor exits here. The Else block below is still
        ' skipped, so the sub ends without touching SQL or setting the last update time.
        If Not ReturnFromPvdata = bts.OK Then

            pvData = Nothing

            'This is most likely caused by a file name mismatch between Pervasive file name and file name
            'referenced in this application.

            If Not ReturnFromPvdata = 51 Then   ' error 51 when file is empty - proceed

                AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

                Exit Sub

            End If

        Else ' file was found

            'Initialize the PT Ticket_Register structure now that the Ticket_Register file is open.

            ptTicket.Initialize(pvData.ThreadIndex)

            'Create blank TicketRegisterData Table and Row

            Try
                ' If the table cannot be created, the failure is logged and the import ends before
                ' any record is read.
                TicketRegisterDataTable = New MirroredDataDataSet.TicketRegisterDataTable
                TicketRegisterRecord = TicketRegisterDataTable.NewTicketRegisterRow
            Catch ex As Exception
                AddLineToLog("Failed to clear and add an empty Ticket Register record: ")
                Exit Sub
            End Try

            '==========================================================================================================================
            '==========================================================================================================================

            Dim Connection As SqlClient.SqlConnection

            Dim theBulkCopy As SqlClient.SqlBulkCopy

            Dim colName As String

            Dim Column As DataColumn

            '==========================================================================================================================
            '==========================================================================================================================

            If strInd = "All" Then

                'GET FIRST RECORD IN BTRIEVE FILE

                ReturnFromPvdata = pvData.btStepFirst(0)

                If Not ReturnFromPvdata = bts.OK Then

                    'The data file is empty or unreadable. Close the Ticket_Register file, set Btrieve structure to nothing,
                    'and exit the procedure.

                    If Not ReturnFromPvdata = bts.EndOfFile Then AddLineToLog("Btrieve Error " & strDataFile & " " & ReturnFromPvdata)

                    ReturnFromPvdata = pvData.btClose()
                    pvData = Nothing
                    ptTicket = Nothing

                    daTicketRegister.Connection.Close()

                    Exit Sub

                Else

                    'The Ticket_Register file does contain data. The btStepFirst call also retrieved the first record
                    'into the Ticket Btrieve structure (ptTicket).

                    'Empty the Ticket_Register SQL table, which we will then fill with all of the data in the Ticket_Register Btrieve file.

                    Try
                        ' This Try sits inside the "All" branch. A failure in the clear, the
                        ' status calls or the fill is logged; a failed clear ends the import
                        ' before it reads or bulk copies, any other failure lets it go on.
                        ClearTicketRegister()

                        If Not blnTicketRegisterCleared Then
                            pvData.btClose()
                            pvData = Nothing
                            ptTicket = Nothing
                            daTicketRegister.Connection.Close()
                            StatusReporter.SetStatus(String.Empty)
                            Exit Sub
                        End If

                        StatusReporter.SetStatus("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")
                        AddLineToLog("Total records in the Btrieve file: " & pvData.NumberOfRecords & " ... reading data")

                        daTicketRegister.FillTicketRegister(TicketRegisterDataTable)

                    Catch ex As Exception
                        AddLineToLog("      Error clearing and filling the TicketRegister Table: " & ex.Message)
                    End Try

                    ' Steps to the first record again after the clear and fill, so ptTicket holds
                    ' record one when the loop starts.
                    ReturnFromPvdata = pvData.btStepFirst(0)

                    blnNewRecord = True

                    ' Each record reports intCount - 1, so with 250 records the bar runs 0 to 249
                    ' before IncrementProgress adds one more step.
                    StatusReporter.SetProgressMaximum(pvData.NumberOfRecords - 1)

                End If

            Else

                'GET RECORD MATCHING STRIND

                pvData.SetKeyString(strInd & "!", Len(strInd) + 1, 0)

                ''GET EQUAL RECORD BUT IGNORE THE FIRST ZERO LENGTH KEY
                ReturnFromPvdata = pvData.btGetEqual(5, 0) 'Get lessthan or equal to

                If Not ReturnFromPvdata = bts.OK Then

                    'Close the Ticket_Register data file, set btrieve structure to nothing
                    'and exit procedure.

                    pvData.btClose()

                    pvData = Nothing
                    ptTicket = Nothing

                    daTicketRegister.Connection.Close()

                    AddLineToLog("Task " & strInd & " not found. ReturnCode = " & ReturnFromPvdata)

                    Exit Sub

                Else

                    StatusReporter.SetStatus("Update Task: " & strInd)
                    AddLineToLog("Update Task: " & strInd)

                    Try

                        ' Keyed by strInd. An exception is logged and ends the import; a lookup
                        ' with no match takes the insert path below.
                        TicketRegisterDataTable = daTicketRegister.GetTicketByNumber(strInd)

                    Catch ex As Exception

                        'The lookup itself failed. Log it and end the import.

                        AddLineToLog("      Error reading Ticket " & strInd & ": " & ex.Message)
                        pvData.btClose()
                        pvData = Nothing
                        ptTicket = Nothing
                        daTicketRegister.Connection.Close()
                        StatusReporter.SetStatus(String.Empty)
                        Exit Sub

                    End Try

                    ' With no row the record is inserted. Otherwise the first row is updated in
                    ' place and any further rows are left alone.
                    If TicketRegisterDataTable.Rows.Count = 0 Then

                        blnNewRecord = True

                    Else

                        TicketRegisterRecord = TicketRegisterDataTable(0)

                        blnNewRecord = False

                    End If

                End If

            End If


            'Loop to read data and fill table.

            If ReturnFromPvdata = bts.OK Then

                ' In single mode this runs once, because EndOfFile is forced after the first pass.
                Do While ReturnFromPvdata = bts.OK

                    If blnNewRecord Then

                        TicketRegisterRecord = TicketRegisterDataTable.NewTicketRegisterRow

                    End If

                    With ptTicket

                        TicketRegisterRecord.TicketNumber = .TicketNumber

                        TicketRegisterRecord.ARUsed = .ARUsed

                        TicketRegisterRecord.BillingAmount = .BillingAmount

                        TicketRegisterRecord.BillingRate = .BillingRate

                        TicketRegisterRecord.BillingStatus = .BillingStatus

                        TicketRegisterRecord.BillingType = .BillingType

                        TicketRegisterRecord.BillingUnit = .BillingUnit

                        TicketRegisterRecord.BreakHours = .BreakHours

                        TicketRegisterRecord.BreakMinutes = .BreakMinutes

                        TicketRegisterRecord.BreakSeconds = .BreakSeconds

                        TicketRegisterRecord.CompletedForIndex = .CompletedForIndex

                        TicketRegisterRecord.CostIndex = .CostIndex

                        TicketRegisterRecord.CustJobAdmin = .CustJobAdmin

                        TicketRegisterRecord.Description = .Description

                        TicketRegisterRecord.DurationHours = .DurationHours

                        TicketRegisterRecord.DurationMinutes = .DurationMinutes

                        TicketRegisterRecord.DurationSeconds = .DurationSeconds

                        TicketRegisterRecord.GUID = .GUID

                        TicketRegisterRecord.ItemClass = .ItemClass

                        TicketRegisterRecord.ItemIndex = .ItemIndex

                        TicketRegisterRecord.JobIndex = .JobIndex

                        TicketRegisterRecord.LastUpdateCounter = .LastUpdateCounter

                        TicketRegisterRecord.Memo = .Memo

                        TicketRegisterRecord.NRecord = .NRecord

                        TicketRegisterRecord.PayLevel = .PayLevel

                        TicketRegisterRecord.Period = .Period

                        TicketRegisterRecord.PhaseIndex = .PhaseIndex

                        TicketRegisterRecord.RecordedByIndex = .RecordedByIndex

                        TicketRegisterRecord.Reimburse = .Reimburse

                        TicketRegisterRecord.StartHours = .StartHours

                        TicketRegisterRecord.StartMinutes = .StartMinutes

                        TicketRegisterRecord.StartPM = .StartPM

                        TicketRegisterRecord.StartSeconds = .StartSeconds

                        TicketRegisterRecord.StopHours = .StopHours

                        TicketRegisterRecord.StopMinutes = .StopMinutes

                        TicketRegisterRecord.StopPM = .StopPM

                        TicketRegisterRecord.StopSeconds = .StopSeconds

                        TicketRegisterRecord.TicketDate = .TicketDate

                        TicketRegisterRecord.TimedDuration = .TimedDuration

                        TicketRegisterRecord.VendorFlag = .VendorFlag

                    End With

                    If blnNewRecord Then

                        TicketRegisterDataTable.Rows.Add(TicketRegisterRecord)

                    End If

                    intCount += 1

                    If strInd = "All" Then
                        StatusReporter.SetProgressValue(intCount - 1)
                        ReturnFromPvdata = pvData.btStepNext(0)
                    Else
                        ReturnFromPvdata = bts.EndOfFile
                    End If

                Loop

                If Not ReturnFromPvdata = bts.EndOfFile Then

                    AddLineToLog("Btrieve Loop Error after reading Ticket_Register records: " & ReturnFromPvdata.ToString)
                    pvData.btClose()
                    pvData = Nothing
                    ptTicket = Nothing
                    daTicketRegister.Connection.Close()
                    StatusReporter.SetStatus(String.Empty)
                    Exit Sub

                End If

            ElseIf Not ReturnFromPvdata = bts.EndOfFile Then

                ' Reached only for a status other than OK and EndOfFile. EndOfFile at this point
                ' is not logged.
                AddLineToLog("  " & ReturnFromPvdata.ToString)

            End If

            If strInd = "All" Then

                StatusReporter.IncrementProgress()
                StatusReporter.SetStatus("Writing Data to Database...")

            End If

            If strInd = "All" Then

                Connection = New SqlConnection(DBConnectionString)
                Connection.Open()

                theBulkCopy = New SqlBulkCopy(Connection)

                Try

                    ' The destination is named here, separately from strDataFile and from the adapter.
                    ' Every column of TicketRegisterDataTable must exist under the same name in that
                    ' table.
                    theBulkCopy.DestinationTableName = "TicketRegister"

                    For Each Column In TicketRegisterDataTable.Columns

                        colName = Column.ColumnName

                        theBulkCopy.ColumnMappings.Add(colName, colName)

                    Next

                    theBulkCopy.WriteToServer(TicketRegisterDataTable)

                    If Not ReturnFromPvdata = bts.EndOfFile Then

                        TicketRegisterDataTable.Clear()

                    End If

                Finally

                    theBulkCopy.Close()
                    Connection.Close()

                End Try

            Else

                ' Added rows become inserts and a fetched row changed by the assignments becomes
                ' an update.
                daTicketRegister.Update(TicketRegisterDataTable)

            End If

            ReturnFromPvdata = pvData.btClose()

            pvData = Nothing
            ptTicket = Nothing

            daTicketRegister.Connection.Close()
            StatusReporter.SetStatus(String.Empty)

            ' Reached only after a complete pass. Every early exit, including status 51 at open,
            ' leaves the last update time unchanged.
            SetLastUpdateTime(strDataFile)

        End If

    End Sub

End Module
