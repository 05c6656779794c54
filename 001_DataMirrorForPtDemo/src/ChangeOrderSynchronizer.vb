''' <summary>
''' Copies change-order records from the record-manager file into SQL Server, either every record or
''' one job's single change order, and deletes a change order with its detail lines.
''' </summary>
Friend NotInheritable Class ChangeOrderSynchronizer

    Private changeOrdersTA As Ds_ChangeOrdersTableAdapters.Change_OrderTableAdapter

    ''' <summary>
    ''' Errors are logged and shown, never rethrown. If the detail delete fails, the header row is
    ''' already gone.
    ''' </summary>
    Friend Sub DeleteChangeOrder(ByVal JobNumber As String, ByVal ChangeOrderNumber As String)
        Dim LogLocation As String = StringLookup.GetString(676634463)
        Try
            Dim job As New ChangeOrderLookup
            Dim jobRecNum As Integer = job.GetJobRecordNumber(JobNumber)
            job = Nothing

            changeOrdersTA = New Ds_ChangeOrdersTableAdapters.Change_OrderTableAdapter
            changeOrdersTA.Connection.ConnectionString = ptConnectionString
            ' Read the record number before deleting the header, because detail lines are deleted
            ' by this number rather than by job and change order ID.
            Dim changeOrderRecNo As Integer = changeOrdersTA.GetChangeOrderRecNo(ChangeOrderNumber)
            changeOrdersTA.DeleteChangeOrderByID(jobRecNum, ChangeOrderNumber)
            AddLineToLog(StringLookup.GetString(676634475) & ChangeOrderNumber)
            StatusReporter.PrintToScreen(StringLookup.GetString(676634475) & ChangeOrderNumber)
            Dim changeOrdersDetailTA As New Ds_ChangeOrdersTableAdapters.Change_Order_DetailTableAdapter()
            changeOrdersDetailTA.Connection.ConnectionString = ptConnectionString
            changeOrdersDetailTA.DeleteChangeOrderDTLByCORecNo(changeOrderRecNo)
            AddLineToLog(StringLookup.GetString(676634376) & ChangeOrderNumber)
            StatusReporter.PrintToScreen(StringLookup.GetString(676634401) & ChangeOrderNumber)
        Catch ex As Exception
            AddLineToLog(StringLookup.GetString(676634619) & ex.Message)
            LogWriter.WriteLogAndNotify(LogLocation, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, StringLookup.GetString(676634513) & JobNumber & StringLookup.GetString(676634496) & ChangeOrderNumber, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' whatFirm either matches the lookup value that selects a full copy or is a job number. CO is
    ''' used only in the job-number case. Failures are logged and swallowed, so the caller never
    ''' sees an exception.
    ''' </summary>
    Friend Sub SyncChangeOrders(ByVal whatFirm As String, ByVal CO As String)
        Dim LogLocation As String = StringLookup.GetString(676634548)
        Dim importBtr As New Btrieve
        Dim changeOrder As New ChangeOrder
        Dim bts As New PublicDefinitions.BtrieveStatus
        Dim ptF As New PublicDefinitions.PeachtreeTableNames
        Dim errString As String = String.Empty
        Dim BTStatus As Int16 = 0
        Try
            changeOrdersTA = New Ds_ChangeOrdersTableAdapters.Change_OrderTableAdapter
            changeOrdersTA.Connection.ConnectionString = ptConnectionString

            Dim myTitle As String = String.Empty
            Dim recordcounter As Int32 = 0
            Dim fileToOLEDBUpload As String = ptF.ChangeOrder
            Dim messages As Integer = 0
            If UpdateMirroredFile(fileToOLEDBUpload) Then
                If GlobalPervasiveOn Then
                    myTitle = p_ptPath & StringLookup.GetString(676564225) & fileToOLEDBUpload
                Else
                    myTitle = m_ptPath & StringLookup.GetString(676564225) & fileToOLEDBUpload
                End If
                ' A non-OK open status is thrown so the Catch logs it with the status code.
                BTStatus = importBtr.btOpen(myTitle, -2)
                If BTStatus <> bts.OK Then
                    changeOrder = Nothing
                    errString = StringLookup.GetString(676676680) & fileToOLEDBUpload & StringLookup.GetString(676634085) & CStr(BTStatus)
                    Throw New Exception(errString)
                Else
                    ' The loop reads these properties after each step without reloading, so they
                    ' follow the file's current record.
                    changeOrder.Initialize(importBtr.ThreadIndex)
                    Dim changeOrdersDT As New Ds_ChangeOrders.Change_OrderDataTable()
                    If whatFirm = StringLookup.GetString(676564958) Then
                        ' An empty file exits before the clear and a failed first read skips it,
                        ' so the SQL table keeps its existing rows.
                        BTStatus = importBtr.btStepFirst(0)
                        If BTStatus = bts.EndOfFile Then
                            BTStatus = importBtr.btClose
                            Exit Try
                        End If
                        If BTStatus = bts.OK Then changeOrdersTA.ClearChangeOrders()
                        AddLineToLog(StringLookup.GetString(676529512) & CStr(importBtr.NumberOfRecords) & StringLookup.GetString(676630607))
                        StatusReporter.PrintToScreen(StringLookup.GetString(676529512) & CStr(importBtr.NumberOfRecords) & StringLookup.GetString(676630607))
                        ' The DataTable's column names become the bulk-copy mappings, so each one
                        ' must exist in the destination table.
                        changeOrdersTA.FillChangeOrders(changeOrdersDT)
                        ' The maximum is zero-based to match the recordcounter - 1 passed on each
                        ' step. For 50 records the counter runs 0 to 49.
                        StatusReporter.SetMaxCounter(importBtr.NumberOfRecords - 1)
                    Else
                        Dim pWork As New ChangeOrderLookup()
                        Dim JobRecNumber As Integer = pWork.GetJobRecordNumber(whatFirm)
                        pWork = Nothing
                        With importBtr
                            ' Key 2 is the job record number followed by the change order ID plus
                            ' one extra character. The string length is Len(CO) + 1, so "CO-12"
                            ' gives 6.
                            .SetKeyInt32(JobRecNumber, 0)
                            .SetKeyString(CO & StringLookup.GetString(676585492), CShort(Len(CO) + 1), 4)
                            BTStatus = .btGetEqual(2, 0)
                        End With
                        If BTStatus <> bts.OK Then
                            BTStatus = importBtr.btClose()
                            changeOrdersTA.Connection.Close()
                            errString = StringLookup.GetString(676630635) & whatFirm & StringLookup.GetString(676543101) & CO
                            Throw New Exception(errString)
                        Else
                            AddLineToLog(StringLookup.GetString(676630530) & whatFirm & StringLookup.GetString(676543101) & CO)
                            ' The existing SQL row is removed first so the Update at the end
                            ' inserts one fresh copy rather than a second one.
                            changeOrdersTA.DeleteChangeOrderByID(JobRecNumber, CO)
                            AddLineToLog(StringLookup.GetString(676630560) & whatFirm & StringLookup.GetString(676543101) & CO)
                            StatusReporter.PrintToScreen(StringLookup.GetString(676630560) & whatFirm & StringLookup.GetString(676543101) & CO)
                        End If
                    End If
                    ' In the full copy this status comes from the first step, and any error other
                    ' than EndOfFile aborts.
                    If BTStatus <> bts.OK Then
                        BTStatus = importBtr.btClose()
                        errString = StringLookup.GetString(676630676) & BTStatus.ToString
                        Throw New Exception(errString)
                    Else
                        Do Until BTStatus <> bts.OK
                            Dim row As Ds_ChangeOrders.Change_OrderRow
                            row = changeOrdersDT.NewChange_OrderRow
                            With changeOrder
                                row.RecordNumber = .RecordNumber
                                ' Kept so that, for a single change order, its detail lines can be
                                ' imported by record number.
                                messages = .RecordNumber
                                row.ChangeOrderID = .ChangeOrderID
                                row.JobRecordNumber = .JobRecordNumber
                                ' 1/1/1900 marks an empty date in the source, so it is stored as
                                ' NULL.
                                If .RequestDate <> #1/1/1900# Then
                                    row.RequestDate = .RequestDate
                                Else
                                    row.SetRequestDateNull()
                                End If
                                row.ChangeInSchedule = .ChangeInSchedule
                                If .ProjectedEndDate <> #1/1/1900# Then
                                    row.ProjectedEndDate = .ProjectedEndDate
                                Else
                                    row.SetProjectedEndDateNull()
                                End If
                                row.ChangeNote = .ChangeNote
                                row.ChangeDescription = .ChangeDescription
                                row.ChangeToEstExpenses = CDec(.ChangeToEstExpenses)
                                row.ChangeToEstRevenues = CDec(.ChangeToEstRevenues)
                                row.Approved = .Approved
                                If .ApprovalDate <> #1/1/1900# Then
                                    row.ApprovalDate = .ApprovalDate
                                Else
                                    row.SetApprovalDateNull()
                                End If
                                row.ApprovedBy = .ApprovedBy
                                row.AppliedToJob = .AppliedToJob
                                row.AppliedDateTime = .AppliedDateTime
                                row.AppliedToTrx = .AppliedToTrx
                                row.IsInactive = .IsInactive
                                row.GUID = .GUID
                                row.LastUpdateCounter = .LastUpdateCounter
                                changeOrdersDT.Rows.Add(row)
                            End With
                            recordcounter += 1
                            ' A full copy steps to the next record. A single change order imports
                            ' its detail lines, then forces EndOfFile so the loop ends after one
                            ' record.
                            If whatFirm = StringLookup.GetString(676564958) Then
                                StatusReporter.PrintCounterMessages(recordcounter - 1)
                                BTStatus = importBtr.btStepNext(0)
                            Else
                                Dim detailImporter As New ChangeOrderDetailImporter
                                detailImporter.ImportChangeOrderDetails(messages)
                                detailImporter = Nothing
                                BTStatus = bts.EndOfFile
                                Exit Do
                            End If
                        Loop

                        ' The loop stops on any non-OK status. Only EndOfFile counts as having
                        ' read everything.
                        If BTStatus = bts.EndOfFile Then
                            'all is well
                        Else
                            BTStatus = importBtr.btClose()
                            errString = StringLookup.GetString(676630720) & BTStatus.ToString
                            Throw New Exception(errString)
                        End If
                    End If
                    BTStatus = importBtr.btClose()
                    If whatFirm = StringLookup.GetString(676564958) Then
                        'Now bulkcopy the changeOrdersDT
                        StatusReporter.ClearCounterMessages()
                        StatusReporter.PrintToScreen(StringLookup.GetString(676630872))
                        Dim sqlConnection = New SqlClient.SqlConnection(ptConnectionString)
                        Dim bulkCopy As SqlClient.SqlBulkCopy = Nothing
                        Try
                            sqlConnection.Open()
                            bulkCopy = New SqlClient.SqlBulkCopy(sqlConnection)
                            bulkCopy.DestinationTableName = StringLookup.GetString(676630880)

                            For Each col As DataColumn In changeOrdersDT.Columns
                                Dim txt As String = col.ColumnName
                                bulkCopy.ColumnMappings.Add(txt, txt)
                            Next
                            bulkCopy.WriteToServer(changeOrdersDT)

                            If BTStatus = bts.EndOfFile Then
                                'all is well
                            Else
                                changeOrdersDT.Clear()
                            End If
                        Finally
                            If bulkCopy IsNot Nothing Then bulkCopy.Close()
                            sqlConnection.Close()
                        End Try
                    Else
                        ' Only the one row added above is new, so Update inserts just that change
                        ' order.
                        changeOrdersTA.Update(changeOrdersDT)
                    End If
                End If
            End If
        Catch ex As Exception
            AddLineToLog(StringLookup.GetString(676630805) & ex.Message)
            LogWriter.WriteLogAndNotify(LogLocation, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, String.Empty, ex.ToString)
        Finally
            ' Runs on success and failure alike. The file may already be closed by an earlier
            ' branch.
            changeOrdersTA.Connection.Close()
            BTStatus = importBtr.btClose
            importBtr = Nothing
            changeOrder = Nothing
            StatusReporter.PrintToScreen(String.Empty)
        End Try
    End Sub

End Class
