' Copies job records from a Btrieve job file into the SQL Server JobData table, either rebuilding
' the whole table or refreshing one job by key. SyncJobData opens the file, builds rows in a typed
' JobDataDataTable, and writes them with SqlBulkCopy for a full rebuild or with the table adapter
' for a single key. A full rebuild calls ClearJobData first and reads the module field clearFailed
' right after it to decide whether to go on. Each record's status name comes from
' GetJobStatusName, which opens the status code file, looks up the status GUID and closes the file
' again.
Imports System.Data.SqlClient

Module JobDataSync
    Private clearFailed As Boolean

    ''' <summary>
    ''' Empties the local JobData table through the adapter's ClearJobData query, reporting progress
    ''' in the status bar and recording the outcome in clearFailed for SyncJobData to check.
    ''' </summary>
    Public Sub ClearJobData()
        Dim e As New MirroredDataDataSetTableAdapters.JobDataTableAdapter
        e.Connection.ConnectionString = Globals.sConnectionString
        Dim max As Integer = 0
        ' Reset on every call, so a failure from an earlier sync cannot stop a later one.
        clearFailed = False
        StatusReporter.SetStatusText("Clearing local copy of Active Jobs")
        ' The clear is tried at most five times. After the fifth failure the error is logged
        ' and clearFailed is set, so the full sync does not go on as if the table were cleared.
        Do While max <= 4
            Try
                e.ClearJobData()
                Exit Do
            Catch ex As Exception
                max = max + 1
                If max > 4 Then
                    AppFunctions.AddLineToLog("Error Clearing Local Copy: " & ex.Message)
                    clearFailed = True
                Else
                    StatusReporter.SetStatusText("Retry Clear Local Copy: " & max.ToString)
                End If
            End Try
        Loop
        ' Reached after success and after the fifth failure alike, so the adapter's connection is
        ' closed on both paths.
        e.Connection.Close()
        e = Nothing

        StatusReporter.SetStatusText(String.Empty)
    End Sub


    ''' <summary>
    ''' Passing ObjectNames.BP_GetAll rebuilds the whole table; any other value is treated as a
    ''' single job key whose row is inserted or updated in place. The retry argument counts the
    ''' recursive retries made from the Catch block.
    ''' </summary>
    Public Sub SyncJobData(s As String, Optional retry As Integer = 0)
        ' iStart is advanced before each step so the caption of the error message box shows how
        ' far the method got, padded to five digits: a failure after iStart = 1420 is shown as
        ' "01420".
        Dim iStart As Integer = 10
        Dim da As New MirroredDataDataSetTableAdapters.JobDataTableAdapter
        Dim b As Btrieve = Nothing
        Try
            iStart = 20
            da.Connection.ConnectionString = Globals.sConnectionString
            iStart = 30

            Dim dt As MirroredDataDataSet.JobDataDataTable
            Dim dr As MirroredDataDataSet.JobDataRow
            Dim row As JobData
            Dim st As Short

            iStart = 40
            iStart = 50
            b = New Btrieve
            iStart = 60
            Dim JOBCOST As New JobData
            iStart = 70
            Dim bts As New PublicDefinitions.BtrieveStatus
            iStart = 80
            st = 0
            iStart = 90

            Dim bNewRow As Boolean
            Dim file As String
            Dim FullFilePath As String = String.Empty
            iStart = 100
            iStart = 110
            iStart = 120
            Dim iCount As Integer = 0
            iStart = 130
            iStart = 140

            file = ObjectNames.BP_JobFileName
            iStart = 150
            ' When UpdateMirroredFile returns False for this file, nothing is opened or written
            ' and the last update time is left as it was.
            If Not AppFunctions.UpdateMirroredFile(file) Then Return

            iStart = 160
            ' The Btrieve file is read from the file server object path or the local one,
            ' depending on Globals.IsFileServer.
            If Globals.IsFileServer Then
                iStart = 170
                FullFilePath = Globals.FileServerAppObjPath & beginfilesepchar & file
                iStart = 180
            Else
                iStart = 190
                FullFilePath = Globals.LocalAppObjPath & beginfilesepchar & file
                iStart = 200
            End If

            iStart = 210

            st = b.btOpen(FullFilePath, -2)
            iStart = 220
            ' An open failure ends the sync quietly, without a message box and without touching
            ' the SQL table.
            If st <> bts.OK Then

                iStart = 230

                JOBCOST = Nothing
                iStart = 240
                If st <> 51 Then

                    ' it will be file not found if the user just does not use entity
                    AppFunctions.AddLineToLog("Data Mirror For Point: Error Opening: " & file & " return code: " & st)
                End If
                iStart = 250
                Return

            End If
            iStart = 270
            ' JOBCOST is bound to the open handle through its ThreadIndex; after each positioning
            ' call below the code reads JOBCOST's fields as the current record.
            JOBCOST.Initialize(b.ThreadIndex)
            iStart = 280

            iStart = 290

            dt = New MirroredDataDataSet.JobDataDataTable
            iStart = 300
            ' This row is only used if the single key branch finds no existing row; the write loop
            ' makes new rows whenever bNewRow is True.
            dr = dt.NewJobDataRow
            iStart = 310
            If s = ObjectNames.BP_GetAll Then
                iStart = 320
                st = b.btStepFirst(Btrieve.LockType.NoLock)
                iStart = 330
                ' An empty job file returns before ClearJobData, so the SQL table keeps its
                ' earlier rows instead of being emptied.
                If st = bts.EndOfFile Then
                    iStart = 340
                    st = b.btClose()
                    iStart = 350
                    b = Nothing
                    iStart = 360
                    JOBCOST = Nothing
                    iStart = 370
                    da.Connection.Close()
                    iStart = 380
                    Return
                End If
                iStart = 400
                ClearJobData()
                ' clearFailed is the module field just set by ClearJobData; if all five clear
                ' attempts failed, nothing is inserted, so old rows are not mixed with a second
                ' copy.
                If clearFailed Then
                    st = b.btClose()
                    b = Nothing
                    da.Connection.Close()
                    Return
                End If
                iStart = 410
                AppFunctions.AddLineToLog("Total records to update: " & b.NumberOfRecords & " records.")
                iStart = 420
                StatusReporter.SetStatusText("Total records to update: " & b.NumberOfRecords & " records.")
                iStart = 430
                ' Fills dt from the table just cleared, so dt starts with the table's schema and
                ' any rows still in it.
                da.FillJobData(dt)
                iStart = 440
                bNewRow = True
                iStart = 450
                ' The bar runs from zero to NumberOfRecords - 1 because the loop reports iCount -
                ' 1: with 3 records the maximum is 2 and the values set are 0, 1 and 2.
                StatusReporter.SetProgressBarMaximum(b.NumberOfRecords - 1)
                iStart = 460
            Else
                iStart = 470
                ' Eight trailing spaces are appended to the key before it is set on the handle,
                ' and btGetEqual then positions on the matching record.
                b.SetKeyString(s & "        ", 21, 0)
                iStart = 480
                st = b.btGetEqual(Btrieve.LockType.NoLock, 0)
                iStart = 490
                ' A key not found in the Btrieve file ends the sync with a log line and no SQL
                ' change.
                If st <> bts.OK Then
                    iStart = 500
                    b.btClose()
                    iStart = 510
                    b = Nothing
                    iStart = 520
                    JOBCOST = Nothing

                    iStart = 530
                    da.Connection.Close()
                    iStart = 540
                    AppFunctions.AddLineToLog("Data Mirror For Point: Error Updating Data Using Key: " & s & " Return Code: ")
                    iStart = 550
                    Return
                End If
                iStart = 570
                AppFunctions.AddLineToLog("Update Local Copy with: " & s)
                iStart = 580
                StatusReporter.SetStatusText("Update Local Copy with: " & s)
                iStart = 590
                bNewRow = True
                iStart = 600


                Try
                    iStart = 610
                    ' Looks up the existing SQL row by the record's Index; only the first match is
                    ' used and marked as not new, so da.Update later writes it as a change rather
                    ' than an insert. If the lookup throws, the error is logged and the record is
                    ' added as a new row.
                    dt = da.GetJObDataByIDX(JOBCOST.Index)
                    iStart = 620
                    For Each dr1 As MirroredDataDataSet.JobDataRow In dt
                        iStart = 630
                        dr = dr1
                        iStart = 640
                        bNewRow = False
                        iStart = 650
                        Exit For
                    Next
                    iStart = 670
                Catch ex As Exception
                    iStart = 680
                    AppFunctions.AddLineToLog("Data Mirror For Point: Error Updating Data Using Key: " & s & " - " & ex.Message)
                    iStart = 690
                    bNewRow = True
                    iStart = 700
                End Try
                iStart = 710
            End If

            iStart = 720
            ' For a full rebuild the loop steps through the file until btStepNext stops returning
            ' OK; for a single key it runs once, because st is set to EndOfFile at the end of the
            ' first pass.
            If st = bts.OK Then
                iStart = 730
                Do While st = bts.OK

                    iStart = 740
                    ' In a full rebuild bNewRow is always True, so every record gets a fresh row;
                    ' a single key whose row was found reuses it.
                    If bNewRow Then dr = dt.NewJobDataRow
                    iStart = 750
                    row = JOBCOST
                    iStart = 760

                    dr.JobID = row.JobID
                    iStart = 770
                    dr.Address1 = row.Address1
                    iStart = 780
                    dr.Address2 = row.Address2
                    iStart = 790
                    dr.Billingmethod = row.BillingMethod
                    iStart = 800
                    dr.City = row.City
                    iStart = 810
                    dr.Country = row.Country
                    iStart = 820
                    dr.CustomerIndex = row.CustomerIndex

                    iStart = 830
                    dr.CustomField1 = row.CustomField(1)
                    iStart = 840
                    dr.CustomField2 = row.CustomField(2)
                    iStart = 850
                    dr.CustomField3 = row.CustomField(3)
                    iStart = 860
                    dr.CustomField4 = row.CustomField(4)
                    iStart = 870
                    dr.CustomField5 = row.CustomField(5)

                    iStart = 880
                    dr.EndDate = row.EndDate
                    iStart = 890
                    dr.GUID = row.GUID
                    iStart = 900
                    dr.Inactive = row.Inactive
                    iStart = 910
                    dr.Index = row.Index

                    iStart = 920
                    dr.JobDescription = row.JobDescription
                    iStart = 930
                    dr.JobNote = row.JobNote
                    iStart = 940
                    dr.JobType = row.JobType
                    iStart = 950

                    dr.LaborBurdenPercent = row.LaborBurdenPercent
                    iStart = 960
                    dr.LastUpdateCounter = row.LastUpdateCounter
                    iStart = 970
                    dr.PercentComplete = row.PercentComplete
                    iStart = 980
                    dr.PONumber = row.PONumber
                    iStart = 990
                    dr.RetainagePercent = row.RetainagePercent
                    iStart = 1000
                    dr.StartDate = row.StartDate
                    iStart = 1010
                    dr.State = row.State
                    iStart = 1020
                    dr.Supervisor = row.Supervisor

                    iStart = 1030
                    dr.UsePhases = row.UsePhases
                    iStart = 1040
                    dr.Zipcode = row.Zipcode

                    iStart = 1050
                    dr.ProjectedEndDate = row.ProjectedEndDate
                    iStart = 1060
                    dr.StatusGUID = row.StatusGUID
                    iStart = 1070
                    ' The status name is looked up per record, so each record opens and closes the
                    ' status code file once; an unknown GUID gives an empty name.
                    dr.JobStatus = GetJobStatusName(row.StatusGUID)
                    iStart = 1080
                    dr.ChangeOrdersApplied = row.ChangeOrdersApplied
                    iStart = 1090
                    dr.OriginalExpense = row.OriginalExpense
                    iStart = 1100
                    dr.OriginalRevenue = row.OriginalRevenue

                    iStart = 1110
                    row = Nothing

                    ' Only new rows are added to dt; a reused row already belongs to it.
                    If bNewRow Then
                        iStart = 1120
                        dt.Rows.Add(dr)
                        iStart = 1130
                    End If

                    iStart = 1140
                    iCount = iCount + 1
                    iStart = 1150
                    If s = ObjectNames.BP_GetAll Then
                        iStart = 1160
                        StatusReporter.SetProgressBarValue(iCount - 1)
                        iStart = 1170
                        st = b.btStepNext(Btrieve.LockType.NoLock)
                        iStart = 1180
                    Else
                        iStart = 1190
                        st = bts.EndOfFile
                        iStart = 1200
                    End If
                    iStart = 1210
                Loop

                iStart = 1220
                ' Ending on anything but EndOfFile means the step loop stopped on a read error;
                ' the rows read so far are still written below.
                If st <> bts.EndOfFile Then
                    iStart = 1230
                    AppFunctions.AddLineToLog("Error Reading JOBCOST Data " & st.ToString)
                    iStart = 1240
                End If
                iStart = 1250
            Else
                iStart = 1260
                AppFunctions.AddLineToLog("Error Reading JOBCOST Data " & st.ToString)
                iStart = 1270
            End If
            iStart = 1280
            If s = ObjectNames.BP_GetAll Then
                iStart = 1290
                StatusReporter.ResetProgressBar()
                iStart = 1300
                StatusReporter.SetStatusText("Updating JobData Table")
                iStart = 1310
            End If
            iStart = 1320
            ' A full rebuild inserts all rows of dt with SqlBulkCopy into JobData, mapping each
            ' DataTable column to the SQL column of the same name; a single key goes through the
            ' adapter, which inserts or updates the one row.
            If s = ObjectNames.BP_GetAll Then
                iStart = 1330
                Using cn As New SqlClient.SqlConnection(Globals.sConnectionString)
                iStart = 1340
                cn.Open()
                iStart = 1350
                Using bulkCopy As New SqlClient.SqlBulkCopy(cn)
                iStart = 1360
                bulkCopy.DestinationTableName = "JobData"
                iStart = 1370
                Dim BtrieveColumnName As String
                iStart = 1380

                For Each c As DataColumn In dt.Columns
                    iStart = 1390
                    BtrieveColumnName = c.ColumnName
                    iStart = 1400
                    bulkCopy.ColumnMappings.Add(BtrieveColumnName, BtrieveColumnName)
                    iStart = 1410
                Next
                iStart = 1420
                bulkCopy.WriteToServer(dt)
                iStart = 1430
                If st <> bts.EndOfFile Then dt.Clear()

                iStart = 1440
                bulkCopy.Close()
                End Using
                iStart = 1450
                cn.Close()
                iStart = 1460
                End Using
            Else
                iStart = 1470
                da.Update(dt)
                iStart = 1480
            End If

            iStart = 1490
            ' The normal path closes the Btrieve handle and the adapter connection before
            ' recording the update time.
            st = b.btClose()
            iStart = 1500
            b = Nothing
            iStart = 1510
            JOBCOST = Nothing
            iStart = 1520
            da.Connection.Close()
            iStart = 1530
            StatusReporter.SetStatusText(String.Empty)

            ' Only a run that gets this far records a new last update time; every early Return
            ' skips it.
            AppFunctions.SetLastUpdateTime(file)


        Catch ex As Exception
            ' The handle is closed before any retry so the recursive call can open the file
            ' afresh.
            If b IsNot Nothing Then
                b.btClose()
                b = Nothing
            End If
            ' This message causes a retry after one second with the same key, at most four times
            ' (five tries in all, as in ClearJobData); after that the message box shows the error.
            If ex.Message = "Failed to connect to a Windows NT 4.0 server. NT 4.0 servers not supported by SQL Server 7.0 and later." AndAlso retry < 4 Then
                System.Threading.Thread.Sleep(1000)
                ' The retry repeats the whole sync from the start, including ClearJobData for a
                ' full rebuild.
                SyncJobData(s, retry + 1)     ' just try again
            Else
                MessageBox.Show(ex.Message, "Error Writing Data. " & iStart.ToString("00000"))
            End If

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns the StatusName of the status code record whose GUID key equals val, or an empty
    ''' string when the key is not found, the file cannot be opened or the read fails.
    ''' </summary>
    Private Function GetJobStatusName(ByVal val As String) As String

        Dim b As Btrieve
        Dim StdGauge_info As StatusCode
        Dim btr As PublicDefinitions.BtrieveStatus
        b = New Btrieve
        StdGauge_info = New StatusCode
        btr = New PublicDefinitions.BtrieveStatus
        Dim st As Short = 0
        Const file = ObjectNames.BP_StatusCodeFileName
        Dim FullFilePath As String = String.Empty
        Dim ReturnValue As String = String.Empty

        Try
            ' The status file is always taken from the local object path, whatever
            ' Globals.IsFileServer says.
            FullFilePath = Globals.LocalAppObjPath & beginfilesepchar & file
            st = b.btOpen(FullFilePath, -2)

            If st <> btr.OK Then
                StdGauge_info = Nothing
                If st <> 51 Then
                    AppFunctions.AddLineToLog("Data Mirror For Point: Error Opening: " & file & " return code: " & st)
                End If
                ' Err.Raise(1000) sets Err.Number to 1000, so the first Catch filter takes it and
                ' no message box is shown; ReturnValue stays empty.
                Err.Raise(1000)
            Else
                StdGauge_info.Initialize(b.ThreadIndex)
            End If


            ' The GUID is set as the key for index 0, the same index btGetEqual reads.
            b.SetKeyGUID(val, 0)
            st = b.btGetEqual(Btrieve.LockType.NoLock, 0)
            ' a key that is not found is not an error, so no message box is shown for it.
            Select Case st
                Case btr.OK
                    ReturnValue = StdGauge_info.StatusName
                Case btr.KeyValueNotFound
                    ReturnValue = String.Empty
                Case Else
                    AppFunctions.AddLineToLog("Error trying to Get Status Code")
                    Err.Raise(1000)
            End Select


        Catch ex As Exception When Err.Number = 1000
            ' avoids multiple message boxes for an error which occurs due to multiple data.
        Catch ex As Exception
            ' Any other exception shows a message box and the function still returns an empty
            ' string.
            MessageBox.Show(ex.Message, "Error")
        Finally


            ' The Finally block closes the handle on every path, including the one where the open
            ' itself failed.
            b.btClose()
            b = Nothing
            StdGauge_info = Nothing

        End Try

        Return ReturnValue
    End Function


End Module
