''' <summary>
''' Handles one change notification by choosing a mirror routine for it and writing a line to the
''' log. ProcessDataChange trims the table name and tests it against a long chain of looked-up
''' strings. Most branches first pass a looked-up key to the private bNow gate, which reads the
''' Mirror flag of the matching DataToMirror row, and the whole call ends quietly when that flag is
''' false. In most branches transaction type 0 deletes mirrored rows through table adapters, while
''' other types copy the key's file first if Globals.gbCopyToMirror is set and then re-import.
''' ReloadJournalEntries walks the rows of one journal record and re-imports each entity they
''' reference, using keyed collections so that each account, item or linked record is handled once.
''' </summary>
Module MirrorOperations
    ''' <summary>
    ''' Returns the Mirror column of the first DataToMirror row that GetFileToMirrorByFileName
    ''' returns for zFileName. Any later rows with the same name are ignored. When no row matches,
    ''' Rows(0) throws. That exception and any adapter failure are caught here and logged through
    ''' WriteLogAndNotify, with the file name appended to the detail text, so the caller just gets
    ''' False.
    ''' </summary>
    Private Function bNow(ByVal zFileName As String) As Boolean
        Dim mySource As String = StringLookup.GetString(676592876)
        ' The result is set before the Try so that every failure path returns False, and callers
        ' then exit without mirroring anything.
        bNow = False
        Try
            Dim taMDD As New MirroredDataDataSetTableAdapters.DataToMirrorTableAdapter
            ' Each adapter gets the shared connection string before it is used, here and in every
            ' adapter created below.
            taMDD.Connection.ConnectionString = Globals.gConnectionString

            Dim drV As MirroredDataDataSet.DataToMirrorRow
            Dim dtV As MirroredDataDataSet.DataToMirrorDataTable

            dtV = taMDD.GetFileToMirrorByFileName(zFileName)
            drV = dtV.Rows(0)
            bNow = drV.Mirror
        Catch ex As Exception
            LogWriter.WriteLogAndNotify(mySource, ex.Message, SettingsAccess.AppSettings.bDisplayMessages, StringLookup.GetString(676592783) + zFileName, ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Dispatches one change. zTable picks the branch and nTrxType picks delete (0) or re-import
    ''' (other values) in most branches. zParentID is the key used by most imports and deletes. zID
    ''' is used by the ticket, work-ticket and change-order branches, and nJrnlIndex by the journal
    ''' branches. zInfo is appended to the logged text. An exception that no inner Try handles is
    ''' reported once at the bottom with sDetails.
    ''' </summary>
    Public Sub ProcessDataChange(ByVal zTable As String, ByVal nTrxType As Integer,
                                 ByVal nJrnlIndex As Integer, ByVal zParentID As String,
                                 ByVal zID As String, ByVal zInfo As String)
        Dim mySource As String = StringLookup.GetString(676592817)
        ' sSource holds only a looked-up string. It is used as the detail argument when the
        ' line-item branch reports failures through WriteLogAndNotify.
        Dim sSource As New Text.StringBuilder(StringLookup.GetString(676592973))
        ' Dim strParms(9) makes ten slots, 0 through 9, filled as five label/value pairs. sDetails
        ' joins them into one string for the outer error report. zInfo is not part of it.
        Dim strParms(9) As String
        strParms(0) = StringLookup.GetString(676593008)
        strParms(1) = zTable
        strParms(2) = StringLookup.GetString(676592997)
        strParms(3) = CStr(nTrxType)
        strParms(4) = StringLookup.GetString(676592907)
        strParms(5) = CStr(nJrnlIndex)
        strParms(6) = StringLookup.GetString(676592958)
        strParms(7) = zParentID
        strParms(8) = StringLookup.GetString(676592935)
        strParms(9) = zID
        Dim sDetails As String = String.Concat(strParms)
        Try
            Dim sHistory As String = String.Empty
            Dim zRecordHeader As String = String.Empty
            Dim zOperation As String = String.Empty
            Dim nCustomerIndex As Integer
            Dim nEmployeeIndex As Integer
            Dim nVendorIndex As Integer
            Dim zLogLine As String
            ' Turns the transaction type into a base operation label: 0, 1 and any other value
            ' each get their own looked-up string. These three bare labels are the values that the
            ' final Select Case leaves unlogged.
            Select Case nTrxType
                Case 0
                    zOperation = StringLookup.GetString(676593095)
                Case 1
                    zOperation = StringLookup.GetString(676593141)
                Case Else
                    zOperation = StringLookup.GetString(676593121)
            End Select
            ' Trimming makes padded table names match the comparisons below, and a blank name
            ' reach the empty-string branch. zID and zParentID are compared untrimmed.
            zTable = Trim(zTable)
            sHistory = String.Empty
            ' zID is tested before any table name, so these two looked-up IDs win over every table
            ' branch. They only replace the operation text and start no mirroring.
            If zID = StringLookup.GetString(676593055) Then
                zOperation = StringLookup.GetString(676593027)
            ElseIf zID = StringLookup.GetString(676593064) Then
                zOperation = StringLookup.GetString(676593245)
            ElseIf zTable = StringLookup.GetString(676593219) Or zTable = StringLookup.GetString(676593250) Then
                sHistory = StringLookup.GetString(676593162)
                ' Exit Sub here and in the other bNow checks skips the closing log step, so a
                ' change that is not mirrored leaves no log line.
                If bNow(sHistory) = False Then Exit Sub
                If Globals.gbCopyToMirror = True Then
                    AppFunctions.CopyFileToMirror(StringLookup.GetString(676593162))
                End If
                ChartExporter.ExportCharts(zParentID)
                ' For example, with nTrxType 1 and zParentID "1000" the text becomes the branch
                ' prefix, then "1000", then the separator, then the type-1 label.
                zOperation = String.Concat(StringLookup.GetString(676593210), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676593187) Then
                sHistory = StringLookup.GetString(676593358)
                If bNow(sHistory) = False Then Exit Sub
                If Globals.gbCopyToMirror = True Then
                    AppFunctions.CopyFileToMirror(StringLookup.GetString(676593358))
                End If
                Routines_for_Customers.ReadCustomerData(zParentID)
                zOperation = String.Concat(StringLookup.GetString(676593393), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676593378) Or zTable = StringLookup.GetString(676593293) Then
                sHistory = StringLookup.GetString(676593334)
                If bNow(sHistory) = False Then Exit Sub
                If Globals.gbCopyToMirror = True Then
                    AppFunctions.CopyFileToMirror(StringLookup.GetString(676593334))
                End If
                EmployeeMirror.ImportEmployee(zParentID)
                zOperation = String.Concat(StringLookup.GetString(676593497), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676593482) Or zTable = StringLookup.GetString(676593523) Then
                sHistory = StringLookup.GetString(676593434)
                If bNow(sHistory) = False Then Exit Sub
                If Globals.gbCopyToMirror = True Then
                    AppFunctions.CopyFileToMirror(StringLookup.GetString(676593434))
                End If
                VendorSync.ImportVendors(zParentID)
                zOperation = String.Concat(StringLookup.GetString(676593419), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676593466) Then
                sHistory = StringLookup.GetString(676593162)
                If bNow(sHistory) = False Then Exit Sub
                ChartExporter.ExportCharts(StringLookup.GetString(676564958))
                zOperation = StringLookup.GetString(676593441)
            ElseIf zTable = StringLookup.GetString(676593622) Then
                sHistory = StringLookup.GetString(676593162)
                If bNow(sHistory) = False Then Exit Sub
                ' The delete path reads the account index before DeleteChartByID, because the
                ' history and purge rows are deleted by that index and not by the ID. A failure at
                ' any step stops the remaining steps, is logged by the local Catch, and the
                ' operation text is still built below.
                If nTrxType = 0 Then
                    Try
                        Dim taChart As New MirroredDataDataSetTableAdapters.ChartTableAdapter
                        taChart.Connection.ConnectionString = Globals.gConnectionString
                        Dim nAccountIndex As Integer = CInt(taChart.GetIndexForAccountID(zParentID))
                        taChart.DeleteChartByID(zParentID)

                        Dim taChartHistory As New MirroredDataDataSetTableAdapters.ChartHistoryTableAdapter
                        taChartHistory.Connection.ConnectionString = Globals.gConnectionString
                        taChartHistory.DeleteChartHistoryByIndex(nAccountIndex)

                        Dim taChartPurgeData As New MirroredDataDataSetTableAdapters.ChartPurgeDataTableAdapter
                        taChartPurgeData.Connection.ConnectionString = Globals.gConnectionString
                        taChartPurgeData.DeleteChartPurgeDataByIndex(nAccountIndex)
                    Catch exDeleteChart As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676593655) + exDeleteChart.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676593162))
                    End If
                    ChartExporter.ExportCharts(zParentID)
                End If
                zOperation = String.Concat(StringLookup.GetString(676593210), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676593591) Then
                sHistory = StringLookup.GetString(676589662)
                If bNow(sHistory) = False Then Exit Sub
                ' CompanyExporter takes no ID, so this branch ignores zParentID and the
                ' transaction type.
                CompanyExporter.ExportCompanyInformation()
                zOperation = StringLookup.GetString(676589632)
            ElseIf zTable = StringLookup.GetString(676589666) Or zTable = StringLookup.GetString(676589573) Then
                sHistory = StringLookup.GetString(676593358)
                If bNow(sHistory) = False Then Exit Sub
                Dim taCustomers As New MirroredDataDataSetTableAdapters.CustomersTableAdapter
                taCustomers.Connection.ConnectionString = Globals.gConnectionString
                ' The customer index is read outside any local Try. If that lookup throws, control
                ' goes to the outer Catch and none of the deletes below run.
                If nTrxType = 0 Then
                    nCustomerIndex = CInt(taCustomers.GetIndexForCustomerID(zParentID))
                    Try
                        taCustomers.DeleteCustomerByID(zParentID)

                        Dim taCustomerHistory As New MirroredDataDataSetTableAdapters.CustomerHistoryTableAdapter
                        taCustomerHistory.Connection.ConnectionString = Globals.gConnectionString
                        taCustomerHistory.DeleteCustomerHistoryByIndex(nCustomerIndex)
                    Catch exDeleteCustomer As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676589614) + exDeleteCustomer.Message)
                    End Try
                    ' Addresses and phones are removed in separate Try blocks so that one failure
                    ' does not stop the other. Both run even if the customer delete above failed,
                    ' because they use the index read before it.
                    Try
                        AddressSync.DeleteCustomerAddresses(nCustomerIndex)
                    Catch exReadAddress As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadAddress.Message)
                    End Try
                    Try
                        AccountRoutines.DeleteAllCustomerPhonesForCustomer(nCustomerIndex)
                    Catch exReadPhone As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadPhone.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676593358))
                    End If
                    ' ReadCustomerData runs before the index lookup. Then addresses and phones are
                    ' deleted and synced again for that index, so entries no longer present at the
                    ' source do not remain.
                    Routines_for_Customers.ReadCustomerData(zParentID)
                    nCustomerIndex = CInt(taCustomers.GetIndexForCustomerID(zParentID))
                    Try
                        AddressSync.DeleteCustomerAddresses(nCustomerIndex)
                        AddressSync.SyncCustomerAddresses(nCustomerIndex, zParentID)
                    Catch exReadAddress As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadAddress.Message)
                    End Try
                    Try
                        AccountRoutines.DeleteAllCustomerPhonesForCustomer(nCustomerIndex)
                        AccountRoutines.ReadCustomerPhoneForCustomerID(nCustomerIndex, zParentID)
                    Catch exReadPhone As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadPhone.Message)
                    End Try
                End If
                zOperation = String.Concat(StringLookup.GetString(676593393), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676589793) Then
                sHistory = StringLookup.GetString(676593334)
                If bNow(sHistory) = False Then Exit Sub
                ' All employee deletes share one Try, in order. The index is read before
                ' DeleteEmployeeByID because the five detail tables are deleted by index, and a
                ' failure at any step skips the steps after it.
                If nTrxType = 0 Then
                    Try
                        Dim taEmployees As New MirroredDataDataSetTableAdapters.EmployeesTableAdapter
                        taEmployees.Connection.ConnectionString = Globals.gConnectionString
                        nEmployeeIndex = CInt(taEmployees.GetIndexForEmployeeID(zParentID))
                        taEmployees.DeleteEmployeeByID(zParentID)

                        Dim taEmployeeDirectDepositData As New MirroredDataDataSetTableAdapters.EmployeeDirectDepositDataTableAdapter
                        taEmployeeDirectDepositData.Connection.ConnectionString = Globals.gConnectionString
                        taEmployeeDirectDepositData.DeleteEmployeeDirectDepositDataByIndex(nEmployeeIndex)

                        Dim taEmployeeEEDetail As New MirroredDataDataSetTableAdapters.EmployeeEEDetailTableAdapter
                        taEmployeeEEDetail.Connection.ConnectionString = Globals.gConnectionString
                        taEmployeeEEDetail.DeleteEmployeeEEDetailByIndex(nEmployeeIndex)

                        Dim taEmployeeERDetail As New MirroredDataDataSetTableAdapters.EmployeeERDetailTableAdapter
                        taEmployeeERDetail.Connection.ConnectionString = Globals.gConnectionString
                        taEmployeeERDetail.DeleteEmployeeERDetailByIndex(nEmployeeIndex)

                        Dim taEmployeePayrollDetail As New MirroredDataDataSetTableAdapters.EmployeePayrollDetailTableAdapter
                        taEmployeePayrollDetail.Connection.ConnectionString = Globals.gConnectionString
                        taEmployeePayrollDetail.DeleteEmployeePayrollDetailByIndex(nEmployeeIndex)

                        Dim taEmployeePayInfo As New MirroredDataDataSetTableAdapters.EmployeePayInfoTableAdapter
                        taEmployeePayInfo.Connection.ConnectionString = Globals.gConnectionString
                        taEmployeePayInfo.DeleteEmployeePayInfoByIndex(nEmployeeIndex)
                    Catch exDeleteEmployee As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676589703) + exDeleteEmployee.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676593334))
                    End If
                    EmployeeMirror.ImportEmployee(zParentID)
                End If
                zOperation = String.Concat(StringLookup.GetString(676593497), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676589891) Or zTable = StringLookup.GetString(676589922) Or zTable = StringLookup.GetString(676589827) Then
                sHistory = StringLookup.GetString(676589864)
                If bNow(sHistory) = False Then Exit Sub
                ' On delete, the row is fetched first. An empty result makes Rows(0) throw into
                ' the local Catch, which logs the failure twice (once to the log, once through
                ' WriteLogAndNotify with display off). ItemClass 3 triggers a BOM history import
                ' and a BOM items export, clearing two Globals flags, before the index is read and
                ' the rows are deleted.
                If nTrxType = 0 Then
                    Try
                        Dim taLineItems As New MirroredDataDataSetTableAdapters.LineItemsTableAdapter
                        taLineItems.Connection.ConnectionString = Globals.gConnectionString
                        Dim drDelLineItem As MirroredDataDataSet.LineItemsRow
                        Dim dtDelLineItem As MirroredDataDataSet.LineItemsDataTable
                        dtDelLineItem = taLineItems.GetLineItemByID(zParentID)
                        drDelLineItem = dtDelLineItem.Rows(0)
                        If drDelLineItem.ItemClass = 3 Then
                            BomHistorySync.ImportBomHistory()
                            Globals.gbBomHistoryExists = False
                            BomItemsExporter.ExportBomItems()
                            Globals.gbBomItemsExists = False
                        End If
                        Dim nItemIndex As Integer = CInt(taLineItems.SelectIndexForLineItemID(zParentID))
                        taLineItems.DeleteLineItemByID(zParentID)

                        Dim taLineItemHistory As New MirroredDataDataSetTableAdapters.LineItemHistoryTableAdapter
                        taLineItemHistory.Connection.ConnectionString = Globals.gConnectionString
                        taLineItemHistory.DeleteLineItemHistoryByIndex(nItemIndex)
                    Catch exDeleteLineItem As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590043) + exDeleteLineItem.Message)
                        LogWriter.WriteLogAndNotify(StringLookup.GetString(676592817), exDeleteLineItem.Message, False, sSource.ToString, exDeleteLineItem.ToString)
                    End Try
                Else
                    Try
                        If Globals.gbCopyToMirror = True Then
                            AppFunctions.CopyFileToMirror(StringLookup.GetString(676589864))
                        End If
                        Dim taLineItems As New MirroredDataDataSetTableAdapters.LineItemsTableAdapter
                        taLineItems.Connection.ConnectionString = Globals.gConnectionString
                        Dim dtLineItem As MirroredDataDataSet.LineItemsDataTable
                        dtLineItem = taLineItems.GetLineItemByID(zParentID)
                        ' Checking for exactly one row guards Rows(0). With zero rows or several
                        ' rows the BOM refresh is skipped, but ReadLineItemData still runs for
                        ' zParentID.
                        If dtLineItem.Rows.Count = 1 Then
                            Dim drLineItem As MirroredDataDataSet.LineItemsRow
                            drLineItem = dtLineItem.Rows(0)
                            If drLineItem.ItemClass = 3 Then
                                BomHistorySync.ImportBomHistory()
                                Globals.gbBomHistoryExists = False
                                BomItemsExporter.ExportBomItems()
                                Globals.gbBomItemsExists = False
                            End If
                        End If
                        Routines_for_LineItems.ReadLineItemData(zParentID)
                    Catch exReadLineItem As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676589981) + exReadLineItem.Message)
                        LogWriter.WriteLogAndNotify(StringLookup.GetString(676592817), exReadLineItem.Message, False, sSource.ToString, exReadLineItem.ToString)
                    End Try
                End If
                zOperation = String.Concat(StringLookup.GetString(676590164), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676590149) Or zTable = StringLookup.GetString(676590187) Or zTable = StringLookup.GetString(676590111) Then
                sHistory = StringLookup.GetString(676590083)
                If bNow(sHistory) = False Then Exit Sub
                ' A job delete removes dependent rows before the job itself: change-order details,
                ' then change-order headers, then estimates, then JobData. All of it sits in one
                ' Try, so the first failure stops the rest.
                If nTrxType = 0 Then
                    Try
                        Dim adActions As New ChangeOrderLookup
                        Dim nJobIndex As Integer = adActions.GetIndexForJobID(zParentID)
                        adActions = Nothing
                        Dim taChangeOrders As New Ds_ChangeOrdersTableAdapters.Change_OrderTableAdapter
                        taChangeOrders.Connection.ConnectionString = Globals.gConnectionString

                        Dim dtChangeOrders As New Ds_ChangeOrders.Change_OrderDataTable

                        ' FillChangeOrders loads every change order, and Select then filters them
                        ' in memory with a looked-up expression that ends with the job index. For
                        ' index 42 the filter ends in "42".
                        taChangeOrders.FillChangeOrders(dtChangeOrders)

                        Dim drChangeOrders() As System.Data.DataRow
                        drChangeOrders = dtChangeOrders.Select(StringLookup.GetString(676590133) + CStr(nJobIndex))
                        ' An empty result array has upper bound -1, so the count is 0 and nothing
                        ' is deleted or logged. With three matches the upper bound is 2 and the
                        ' count is 3.
                        Dim nCountChangeOrders As Integer = drChangeOrders.GetUpperBound(0) + 1
                        If nCountChangeOrders > 0 Then
                            For Each rowCR As Ds_ChangeOrders.Change_OrderRow In drChangeOrders
                                Dim nChangeOrderIndex As Integer = rowCR.RecordNumber
                                Dim taChangeOrdersDTL As New Ds_ChangeOrdersTableAdapters.Change_Order_DetailTableAdapter
                                taChangeOrdersDTL.Connection.ConnectionString = Globals.gConnectionString
                                ' Details are deleted per change-order RecordNumber before
                                ' DeleteChangeOrderByJobIdx removes the headers, so no detail row
                                ' is left pointing at a deleted header.
                                taChangeOrdersDTL.DeleteChangeOrderDTLByCORecNo(nChangeOrderIndex)
                            Next
                            taChangeOrders.DeleteChangeOrderByJobIdx(nJobIndex)
                            AppFunctions.AddLineToLog(StringLookup.GetString(676590302) + CStr(nCountChangeOrders) + StringLookup.GetString(676590286) + zParentID)
                            StatusReporter.AddToServiceLog(StringLookup.GetString(676590302) + CStr(nCountChangeOrders) + StringLookup.GetString(676590286) + zParentID)
                        End If

                        Dim taJobEstimates As New ds_JobEstimatesTableAdapters.JobEstimateTableAdapter
                        taJobEstimates.Connection.ConnectionString = Globals.gConnectionString

                        AppFunctions.AddLineToLog(StringLookup.GetString(676590235) + zParentID)
                        StatusReporter.AddToServiceLog(StringLookup.GetString(676590257) + zParentID)
                        taJobEstimates.DeleteJobEstimatesByID(zParentID)

                        Dim taJob As New MirroredDataDataSetTableAdapters.JobDataTableAdapter
                        taJob.Connection.ConnectionString = Globals.gConnectionString
                        taJob.DeleteJobDataByID(zParentID)
                    Catch exDeleteJob As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590419) + exDeleteJob.Message)
                    End Try
                Else
                    ' A job update copies four looked-up files, syncs the job data, then runs
                    ' ValidateCOFields_ByJob for the same job ID.
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676590083))
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676561137))
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676561081))
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676561219))
                    End If
                    JobDataSync.SyncJobData(zParentID)

                    Dim cls_CO_Functions As New ChangeOrderLookup
                    cls_CO_Functions.ValidateCOFields_ByJob(zParentID)
                    cls_CO_Functions = Nothing
                End If
                ' Globals.gbDataExistsChgOrder is cleared on both the delete path and the update
                ' path. The phase, cost, tax-table and ticket branches clear their own flags the
                ' same way.
                Globals.gbDataExistsChgOrder = False
                zOperation = String.Concat(StringLookup.GetString(676590362), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676590358) Or zTable = StringLookup.GetString(676590398) Or zTable = StringLookup.GetString(676590372) Then
                sHistory = StringLookup.GetString(676590538)
                If bNow(sHistory) = False Then Exit Sub
                If nTrxType = 0 Then
                    Try
                        Dim taPhase As New MirroredDataDataSetTableAdapters.PhaseTableAdapter
                        taPhase.Connection.ConnectionString = Globals.gConnectionString
                        taPhase.DeletePhaseByID(zParentID)
                    Catch exDeletePhase As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590586) + exDeletePhase.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676590538))
                    End If
                    PhaseMirrorModule.ImportPhases(zParentID)
                End If
                Globals.gbDataExistsPhase = False
                zOperation = String.Concat(StringLookup.GetString(676590467), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676590513) Or zTable = StringLookup.GetString(676590685) Or zTable = StringLookup.GetString(676590663) Then
                sHistory = StringLookup.GetString(676590689)
                If bNow(sHistory) = False Then Exit Sub
                If nTrxType = 0 Then
                    Try
                        Dim taCost As New MirroredDataDataSetTableAdapters.CostTableAdapter
                        taCost.Connection.ConnectionString = Globals.gConnectionString
                        taCost.DeleteCostByID(zParentID)
                    Catch exDeleteCost As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590608) + exDeleteCost.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676590689))
                    End If
                    ' The cost import has its own Try, so a failure is logged here and the flag
                    ' reset and operation text below still happen.
                    Try
                        CostImporter.ImportCosts(zParentID)
                    Catch exReadCost As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590813) + exReadCost.Message)
                    End Try
                End If
                Globals.gbCostDataExists = False
                zOperation = String.Concat(StringLookup.GetString(676590824), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676590821) Then
                sHistory = StringLookup.GetString(676593434)
                If bNow(sHistory) = False Then Exit Sub
                Dim taVendors As New MirroredDataDataSetTableAdapters.VendorsTableAdapter
                taVendors.Connection.ConnectionString = Globals.gConnectionString
                ' Vendors work like the customer branch without phones. The index is read before
                ' the delete because DeleteVendorByID removes the row that GetIndexForVendorID
                ' needs, and addresses are removed in a separate Try.
                If nTrxType = 0 Then
                    nVendorIndex = CInt(taVendors.GetIndexForVendorID(zParentID))
                    Try
                        taVendors.DeleteVendorByID(zParentID)

                        Dim taVendorHistory As New MirroredDataDataSetTableAdapters.VendorHistoryTableAdapter
                        taVendorHistory.Connection.ConnectionString = Globals.gConnectionString
                        taVendorHistory.DeleteVendorHistoryByIndex(nVendorIndex)
                    Catch exDeleteVendor As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676590732) + exDeleteVendor.Message)
                    End Try
                    Try
                        AddressSync.DeleteVendorAddresses(nVendorIndex)
                    Catch exReadAddress As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadAddress.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676593434))
                    End If
                    ' The import runs first, then the index is read again and the vendor's
                    ' addresses are deleted and synced for that index.
                    VendorSync.ImportVendors(zParentID)
                    nVendorIndex = CInt(taVendors.GetIndexForVendorID(zParentID))
                    Try
                        AddressSync.DeleteVendorAddresses(nVendorIndex)
                        AddressSync.SyncVendorAddresses(nVendorIndex, zParentID)
                    Catch exReadAddress As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676563201) + exReadAddress.Message)
                    End Try
                End If
                zOperation = String.Concat(StringLookup.GetString(676593419), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676590934) Then
                ' No bNow gate guards this branch. Both tax routines get a fixed looked-up
                ' argument and not zParentID, and each clears its Globals flag.
                TaxCodeSync.ImportTaxCodes(StringLookup.GetString(676564958))
                Globals.gbTaxCodeDataExists = False
                TaxAuthoritySync.SyncTaxAuthority(StringLookup.GetString(676564958))
                Globals.gbTaxAuthorityDataExists = False
                zOperation = StringLookup.GetString(676590963)
            ElseIf zTable = StringLookup.GetString(676590864) Or zTable = StringLookup.GetString(676590894) Then
                sHistory = StringLookup.GetString(676591045)
                If bNow(sHistory) = False Then Exit Sub
                If nTrxType = 0 Then
                    Try
                        Dim taTax As New MirroredDataDataSetTableAdapters.TaxTableTableAdapter
                        taTax.Connection.ConnectionString = Globals.gConnectionString
                        taTax.DeleteTaxTableByID(zParentID)
                    Catch exDeleteTax As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676591080) + exDeleteTax.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676591045))
                    End If
                    TaxTableImporter.ImportTaxTables(zParentID)
                End If
                Globals.gbTaxTableExists = False
                zOperation = String.Concat(StringLookup.GetString(676591020), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676591198) Or zTable = StringLookup.GetString(676591169) Then
                sHistory = StringLookup.GetString(676591223)
                If bNow(sHistory) = False Then Exit Sub
                ' Ticket deletes and imports use zID, not zParentID, and the logged text carries
                ' zID as well.
                If nTrxType = 0 Then
                    Try
                        Dim taTicketRegister As New MirroredDataDataSetTableAdapters.TicketRegisterTableAdapter
                        taTicketRegister.Connection.ConnectionString = Globals.gConnectionString
                        taTicketRegister.DeleteTicketByNumber(zID)
                    Catch exDeleteTicket As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676591128) + exDeleteTicket.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676591223))
                    End If
                    TicketRegisterImporter.ImportTicketRegister(zID)
                End If
                Globals.gbDataExistsTermRegister = False
                zOperation = String.Concat(StringLookup.GetString(676591138), zID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676591313) Then
                sHistory = StringLookup.GetString(676591300)
                If bNow(sHistory) = False Then Exit Sub
                If nTrxType = 0 Then
                    Try
                        Dim taWorkTicketHeader As New MirroredDataDataSetTableAdapters.Work_Ticket_HeaderTableAdapter
                        taWorkTicketHeader.Connection.ConnectionString = Globals.gConnectionString

                        ' The header record number is read before the header is deleted, because
                        ' the detail rows are removed by that number afterward. Delete uses
                        ' zParentID, while the import path below uses zID.
                        Dim nRecNumHdr As Integer = CInt(taWorkTicketHeader.GetWorkTicketRecordNumberForNumber(zParentID))

                        taWorkTicketHeader.DeleteWorkTicketByNumber(zParentID)

                        Dim taWorkTicketDetail As New MirroredDataDataSetTableAdapters.Work_Ticket_DetailTableAdapter
                        taWorkTicketDetail.Connection.ConnectionString = Globals.gConnectionString

                        taWorkTicketDetail.DeleteWorkTicketDetailByRecordNumber(nRecNumHdr)
                    Catch exDeleteWT As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676591350) + exDeleteWT.Message)
                    End Try
                Else
                    If Globals.gbCopyToMirror = True Then
                        AppFunctions.CopyFileToMirror(StringLookup.GetString(676591300))
                    End If
                    WorkTicketImporter.ImportWorkTickets(zID)
                End If
                Globals.gbDataExistsWT_Hdr = False
                zOperation = String.Concat(StringLookup.GetString(676591285), zID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676591449) Or zTable = StringLookup.GetString(676591435) Or
                   zTable = StringLookup.GetString(676591485) Or zTable = StringLookup.GetString(676591471) Or
                   zTable = StringLookup.GetString(676591370) Or zTable = StringLookup.GetString(676591401) Or
                   zTable = StringLookup.GetString(676591580) Or zTable = StringLookup.GetString(676591608) Or
                   zTable = StringLookup.GetString(676591588) Or zTable = StringLookup.GetString(676591495) Or
                   zTable = StringLookup.GetString(676591524) Or zTable = StringLookup.GetString(676587601) Or
                   zTable = StringLookup.GetString(676587584) Or zTable = StringLookup.GetString(676587617) Or
                   zTable = StringLookup.GetString(676587541) Or zTable = StringLookup.GetString(676587580) Or
                   zTable = StringLookup.GetString(676587564) Or zTable = StringLookup.GetString(676587730) Or
                   zTable = StringLookup.GetString(676587764) Or zTable = StringLookup.GetString(676587747) Or
                   zTable = StringLookup.GetString(676587671) Or zTable = StringLookup.GetString(676587709) Or
                   zTable = StringLookup.GetString(676587680) Or zTable = StringLookup.GetString(676587854) Or
                   zTable = StringLookup.GetString(676587895) Or zTable = StringLookup.GetString(676587778) Or
                   zTable = StringLookup.GetString(676587994) Or zTable = StringLookup.GetString(676588029) Or
                   zTable = StringLookup.GetString(676587927) Or zTable = StringLookup.GetString(676587956) Or
                   zTable = StringLookup.GetString(676588110) Or zTable = StringLookup.GetString(676588139) Or
                   zTable = StringLookup.GetString(676588041) Or zTable = StringLookup.GetString(676588084) Or
                   zTable = StringLookup.GetString(676588245) Or zTable = StringLookup.GetString(676588269) Or
                   zTable = StringLookup.GetString(676588183) Or zTable = StringLookup.GetString(676588210) Then
                ' Every table name in this long match shares one bNow key. The changes are handled
                ' by journal record index (nJrnlIndex) and not by zParentID.
                sHistory = StringLookup.GetString(676588197)
                If bNow(sHistory) = False Then Exit Sub
                If zTable = StringLookup.GetString(676591495) And nTrxType = 1 Then
                    nTrxType = 2
                End If
                If nTrxType = 0 Then
                    ' A delete with a nonzero index removes that record. With index 0, ReadJrnlHdr
                    ' is called with -2 and True, and the method exits before any operation text
                    ' is logged.
                    If nJrnlIndex <> 0 Then
                        Routines_for_JrnlHdr.DeleteJrnlByNRecord(nJrnlIndex)
                        zOperation = String.Concat(StringLookup.GetString(676588375), CStr(nJrnlIndex), StringLookup.GetString(676593194), zOperation)
                    Else
                        Routines_for_JrnlHdr.ReadJrnlHdr(-2, True)
                        Exit Sub
                    End If
                Else
                    Try
                        ' On the update path, index 0 exits at once, so nothing is mirrored or
                        ' logged.
                        If nJrnlIndex = 0 Then
                            Exit Sub
                        End If
                        ' When ReadJrnlHdr returns False, only a looked-up header marker goes into
                        ' the text. When it returns True, the journal is mirrored and then its
                        ' rows are reloaded. A reload failure is logged, but the operation text is
                        ' still built.
                        If Routines_for_JrnlHdr.ReadJrnlHdr(nJrnlIndex, False) = False Then
                            zRecordHeader = StringLookup.GetString(676588415)
                        Else
                            zRecordHeader = String.Empty
                            JournalMirror.MirrorJournal(nJrnlIndex)
                            Try
                                ReloadJournalEntries(nJrnlIndex)
                            Catch exReadJrnlRow As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676588394) + CStr(nJrnlIndex) + StringLookup.GetString(676588350) + exReadJrnlRow.Message)
                            End Try
                        End If
                        ' For index 57 the text is the prefix, "57", the separator, the header
                        ' marker (empty when the read succeeded), then the base label.
                        zOperation = String.Concat(StringLookup.GetString(676588375), CStr(nJrnlIndex), StringLookup.GetString(676593194), zRecordHeader, zOperation)
                    Catch exReadJrnl As Exception
                        AppFunctions.AddLineToLog(StringLookup.GetString(676588321) + exReadJrnl.Message)
                        ' A failure here has already been logged, so the method exits instead of
                        ' also writing the operation line.
                        Exit Sub
                    End Try
                End If
            ElseIf zTable = StringLookup.GetString(676588492) Then
                ' This branch has no bNow gate and leaves zOperation as the bare label. So nothing
                ' is logged at the end unless zInfo adds text.
                ChartExporter.ExportCharts(StringLookup.GetString(676564958))
                Routines_for_JrnlHdr.ReadJrnlHdr(nJrnlIndex, False)
                JournalMirror.MirrorJournal(nJrnlIndex)
            ElseIf zTable = StringLookup.GetString(676588521) Or zTable = StringLookup.GetString(676588437) Or zTable = StringLookup.GetString(676588469) Then
                ' Both looked-up keys must be mirrored. If either bNow check is false, the BOM
                ' refresh and the line-item read are skipped.
                sHistory = StringLookup.GetString(676588453)
                If bNow(sHistory) = False Then Exit Sub
                sHistory = StringLookup.GetString(676588631)
                If bNow(sHistory) = False Then Exit Sub
                BomHistorySync.ImportBomHistory()
                Globals.gbBomHistoryExists = False
                BomItemsExporter.ExportBomItems()
                Globals.gbBomItemsExists = False
                Routines_for_LineItems.ReadLineItemData(zParentID)
                zOperation = String.Concat(StringLookup.GetString(676588666), zParentID, StringLookup.GetString(676593194), zOperation)
            ElseIf zTable = StringLookup.GetString(676588644) Then
                sHistory = StringLookup.GetString(676561270)
                If bNow(sHistory) = False Then Exit Sub
                ' The import takes no argument, so zParentID only shows up in the operation text.
                MirrorSync.ImportEmployeeData()
                Globals.gbMirrorDataExists = False
                zOperation = StringLookup.GetString(676588559)
            ElseIf zTable = StringLookup.GetString(676588578) Then
                sHistory = StringLookup.GetString(676561270)
                If bNow(sHistory) = False Then Exit Sub
                MirrorSync.RefreshAllTables()
                Globals.gbMirrorDataExists = False
                ' The operation text becomes zParentID itself, so the logged line is whatever text
                ' the caller passed there, plus zInfo if it is appended.
                zOperation = zParentID
            ElseIf zTable = StringLookup.GetString(676588749) Or zTable = StringLookup.GetString(676588789) Or
                   zTable = StringLookup.GetString(676588702) Or zTable = StringLookup.GetString(676588729) Or
                   Right(zTable, 21) = StringLookup.GetString(676588705) Or zTable = StringLookup.GetString(676588877) Or
                   zTable = StringLookup.GetString(676588920) Then
                ' Matches some exact names and any name whose last 21 characters equal a looked-up
                ' string (Right returns the whole string when it is shorter). No bNow gate applies
                ' before the mirrored-file sync.
                MirrorSyncModule.SyncMirroredFiles()
                zOperation = StringLookup.GetString(676588917)
            ElseIf zTable = StringLookup.GetString(676588830) Then
                sHistory = StringLookup.GetString(676590083)
                If bNow(sHistory) = False Then Exit Sub
                ' The change-order delete runs only when the job index lookup gives a nonzero
                ' value. Otherwise zOperation stays the bare label and is not logged.
                If nTrxType = 0 Then
                    Dim cls_coFunc As New ChangeOrderLookup
                    Dim jobIndex As Integer = cls_coFunc.GetIndexForJobID(zParentID)
                    cls_coFunc = Nothing
                    If jobIndex <> 0 Then
                        Dim clsCO As New ChangeOrderSynchronizer
                        clsCO.DeleteChangeOrder(zParentID, zID)
                        clsCO = Nothing
                        zOperation = String.Concat(StringLookup.GetString(676588801), zID, StringLookup.GetString(676593194), zOperation)
                    End If
                Else
                    ' Any nonzero transaction type syncs the change order with both the job ID and
                    ' the change-order ID.
                    Dim clsCO As New ChangeOrderSynchronizer
                    clsCO.SyncChangeOrders(zParentID, zID)
                    clsCO = Nothing
                    zOperation = String.Concat(StringLookup.GetString(676588801), zID, StringLookup.GetString(676593194), zOperation)
                End If
            ElseIf zTable = StringLookup.GetString(676588854) Or zTable = StringLookup.GetString(676589015) Or
                   zTable = StringLookup.GetString(676589047) Or Right(zTable, 6) = StringLookup.GetString(676588946) Then
                ' Changes to these names, or to any name ending in the looked-up six-character
                ' suffix, are dropped without mirroring or logging.
                Exit Sub
            ElseIf zTable = String.Empty Then
                ' A blank table name (empty or all spaces after Trim) runs MirrorModifiedFiles
                ' between log lines that record the parent ID and the start and end, then exits
                ' before the generic logging.
                zLogLine = StringLookup.GetString(676588943) + zParentID
                AppFunctions.AddLineToLog(zLogLine)
                zLogLine = StringLookup.GetString(676589141)
                AppFunctions.AddLineToLog(zLogLine)
                MirrorSyncModule.MirrorModifiedFiles()
                zLogLine = StringLookup.GetString(676589158)
                AppFunctions.AddLineToLog(zLogLine)
                Exit Sub
            ElseIf zTable <> String.Empty Then
                ' Any other table name is not mirrored. Only a looked-up prefix plus the name is
                ' logged, so unknown tables still show up in the log.
                zOperation = StringLookup.GetString(676589109) + zTable
            End If
            ' zInfo is appended after a separator unless it equals a looked-up string. This also
            ' lets a branch that kept the bare label be logged.
            If zInfo <> StringLookup.GetString(676589262) Then
                zOperation = String.Concat(zOperation, StringLookup.GetString(676589298), zInfo)
            End If
            ' A bare label or an empty text means no branch added detail, so no line is written.
            ' Every other text goes to the log.
            Select Case zOperation
                Case StringLookup.GetString(676593095), StringLookup.GetString(676593141), StringLookup.GetString(676593121), String.Empty
                Case Else
                    AppFunctions.AddLineToLog(zOperation)
            End Select
        Catch exLTran As Exception
            ' The outer handler receives anything that inner blocks did not catch, including the
            ' index lookups in the customer and vendor branches. It reports sDetails and honours
            ' the display-messages setting.
            LogWriter.WriteLogAndNotify(mySource, exLTran.Message, SettingsAccess.AppSettings.bDisplayMessages, sDetails, exLTran.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Re-imports everything that the rows of one journal record reference. Only rows with TrxType
    ''' 0, 3, 4, 5 or 6 are used. Customer, employee and vendor come from the first such row only.
    ''' Accounts, items and linked records are handled once per distinct index. Each
    ''' lookup-and-import step has its own Try, so one bad reference does not stop the loop.
    ''' </summary>
    Public Sub ReloadJournalEntries(ByVal nParentIndex As Integer)
        'now read the rows to get the indexes and then read the table that is being referenced
        Dim bCustomerRead As Boolean = True
        Dim taBatch As New JrnlDataSetTableAdapters.JrnlRowTableAdapter
        taBatch.Connection.ConnectionString = Globals.gConnectionString

        Dim dtBatch As New JrnlDataSet.JrnlRowDataTable
        ' The three collections hold the index text as both item and key, so Contains(key) tells
        ' whether an index has already been handled during this call.
        Dim colAccounts As New Collection
        Dim colItems As New Collection
        Dim colOthers As New Collection
        Try
            ' If loading the rows fails, the failure is logged and an empty table is used instead,
            ' so the loop below does nothing and the method returns normally.
            dtBatch = taBatch.GetJrnlRowByNRecord(nParentIndex)
        Catch
            AppFunctions.AddLineToLog(StringLookup.GetString(676589293) + CStr(nParentIndex) + StringLookup.GetString(676564884))
            dtBatch = New JrnlDataSet.JrnlRowDataTable
        End Try

        Dim nCount As Integer
        For Each drBatch As JrnlDataSet.JrnlRowRow In dtBatch 'get the rows for this journal
            Select Case drBatch.TrxType
                Case 0, 3, 4, 5, 6
                    ' bCustomerRead becomes False on the first qualifying row, so customer,
                    ' employee and vendor indexes on later rows are ignored even if they differ.
                    If bCustomerRead = True Then
                        bCustomerRead = False
                        ' An index of 0 means no reference, so the empty Then branch skips the
                        ' import. The same holds for the other indexes below.
                        If drBatch.CustomerIndex = 0 Then
                        Else
                            Dim zCustomerID As String = String.Empty
                            Try
                                ' The ID is found from the index, then that customer is re-read.
                                ' If the lookup fails, the log line shows the still-empty ID.
                                zCustomerID = Routines_for_Customers.GetCustomerIDForIndex(drBatch.CustomerIndex)
                                Routines_for_Customers.ReadCustomerData(zCustomerID)
                            Catch exReadCustomer As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676589232) + zCustomerID + StringLookup.GetString(676589378) + exReadCustomer.Message)
                            End Try
                        End If
                        If drBatch.EmployeeIndex = 0 Then
                        Else
                            Dim zEmployeeID As String = String.Empty
                            Try
                                zEmployeeID = EmployeeMirror.LookupEmployeeId(drBatch.EmployeeIndex)
                                EmployeeMirror.ImportEmployee(zEmployeeID)
                            Catch exReadEmployee As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676589428) + zEmployeeID + StringLookup.GetString(676589378) + exReadEmployee.Message)
                            End Try
                        End If
                        If drBatch.VendorIndex = 0 Then
                        Else
                            Dim zVendorID As String = String.Empty
                            Try
                                zVendorID = VendorSync.GetVendorIdByIndex(drBatch.VendorIndex)
                                VendorSync.ImportVendors(zVendorID)
                            Catch exReadVendor As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676589318) + zVendorID + StringLookup.GetString(676589378) + exReadVendor.Message)
                            End Try
                        End If
                    End If
                    If drBatch.AccountIndex = 0 Then
                    Else
                        nCount = drBatch.AccountIndex
                        Dim saR As String = nCount.ToString
                        ' A repeated account index is not exported again and gets its own log
                        ' line. For example, rows with account indexes 12 and 12 export once, then
                        ' log 12. Repeated items and linked records are skipped without a log
                        ' line.
                        If colAccounts.Contains(saR) = False Then
                            colAccounts.Add(saR, saR)
                            Dim sAccountID As String = String.Empty
                            Try
                                sAccountID = ChartExporter.LookupAccountId(drBatch.AccountIndex)
                                ChartExporter.ExportCharts(sAccountID)
                            Catch exReadAccount As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676589526) + sAccountID + StringLookup.GetString(676589378) + exReadAccount.Message)
                            End Try
                        Else
                            AppFunctions.AddLineToLog(StringLookup.GetString(676589541) + CStr(drBatch.AccountIndex))
                        End If
                    End If

                    If drBatch.ItemIndex = 0 Then
                    Else
                        nCount = drBatch.ItemIndex
                        Dim nI As String = nCount.ToString
                        If colItems.Contains(nI) = False Then
                            colItems.Add(nI, nI)
                            Dim zItemID As String = String.Empty
                            Try
                                ' An item is re-read by its ID, then its inventory costs are
                                ' imported by its index. Both steps share one Try, so a failed
                                ' read also skips the cost import.
                                zItemID = Routines_for_LineItems.GetItemIDForIndex(drBatch.ItemIndex)
                                Routines_for_LineItems.ReadLineItemData(zItemID)
                                InventoryCostSync.ImportInventoryCosts(drBatch.ItemIndex)
                            Catch exReadItem As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676589452) + zItemID + StringLookup.GetString(676589378) + exReadItem.Message)
                            End Try
                        End If
                    End If

                    If drBatch.OtherNRecord = 0 Then
                    Else
                        nCount = drBatch.OtherNRecord
                        Dim so As String = nCount.ToString
                        If colOthers.Contains(so) = False Then
                            colOthers.Add(so, so)
                            Try
                                ' A linked record gets its header read and is mirrored, but its
                                ' own rows are not walked, because ReloadJournalEntries is not
                                ' called again for it.
                                Routines_for_JrnlHdr.ReadJrnlHdr(drBatch.OtherNRecord, False)
                                JournalMirror.MirrorJournal(drBatch.OtherNRecord)
                            Catch exJDtl As Exception
                                AppFunctions.AddLineToLog(StringLookup.GetString(676585562) + CStr(drBatch.OtherNRecord) + StringLookup.GetString(676585579) + exJDtl.Message)
                            End Try
                        End If
                    End If
            End Select
        Next
    End Sub
End Module
