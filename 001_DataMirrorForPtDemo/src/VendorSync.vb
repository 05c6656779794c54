' Mirrors the VENDORS.DAT Btrieve file into the SQL Vendors and VendorHistory tables, either as a
' full rebuild or for one vendor ID. ImportVendors opens the file. On a full rebuild it reads the
' first record, has ClearVendorTables empty both SQL tables, steps through every record, builds
' rows with CopyVendorToRow (plus 42 history rows per vendor when gFullmirror is set) and bulk
' copies them. For a single ID it finds the record with an exact key match and writes it through
' the table adapters. The module field lVendorTablesCleared passes the clear's result back to
' ImportVendors. GetVendorIdByIndex is a separate lookup from a vendor index to its ID.
Imports System.Data.SqlClient

Module VendorSync
    ''' <summary>
    ''' Holds the status constants that every Btrieve call result in this module is compared
    ''' against.
    ''' </summary>
    Private lPubDefs As New PublicDefinitions.BtrieveStatus
    ''' <summary>
    ''' Written by ClearVendorTables and read by ImportVendors immediately after calling it, so it
    ''' only reflects the most recent clear.
    ''' </summary>
    Private lVendorTablesCleared As Boolean

    ''' <summary>
    ''' Only the full rebuild path of ImportVendors calls this, and only after the first record was
    ''' read, so an empty or unreadable file never empties the mirror from here.
    ''' </summary>
    Sub ClearVendorTables()
        Dim lVendorTableAdapter As New MirroredDataDataSetTableAdapters.VendorsTableAdapter
        lVendorTableAdapter.Connection().ConnectionString = gConnectionString
        UpdateStatus("Clear Vendor")
        ' Each clear has its own Try, so a failed vendor clear still lets the history clear run.
        ' Failures are logged and leave lVendorTablesCleared False (the history clear only when
        ' history is written).
        lVendorTablesCleared = True
        Try
            lVendorTableAdapter.ClearVendors()
        Catch ex As Exception
            AddLineToLog("Exception in Vendor table clear: " & ex.Message)
            lVendorTablesCleared = False
        End Try
        lVendorTableAdapter.Connection.Close()
        lVendorTableAdapter = Nothing
        UpdateStatus("Clear Vendor History")
        Dim lVendorHistTableAdapter As New MirroredDataDataSetTableAdapters.VendorHistoryTableAdapter
        lVendorHistTableAdapter.Connection().ConnectionString = gConnectionString
        Try
            lVendorHistTableAdapter.ClearVendorHistory()
        Catch ex As Exception
            AddLineToLog("Exception in Vendor History table clear: " & ex.Message)
            If gFullMirrorHistory Then lVendorTablesCleared = False
        End Try
        lVendorHistTableAdapter.Connection.Close()
        lVendorHistTableAdapter = Nothing
        UpdateStatus("")

    End Sub
    ''' <summary>
    ''' Returns "" when the mirror file can't be updated, when the open fails, or when no record
    ''' matches the index.
    ''' </summary>
    Public Function GetVendorIdByIndex(pVendorIndex As Integer) As String
        Dim lTable As New Btrieve
        Dim lStatus As Short
        Dim lVendor As New Vendors

        Dim lVID As String = ""

        lStatus = 0

        Dim lFullFileName As String
        lFullFileName = ""
        Dim lFileName As String

        lFileName = "VENDORS.DAT"

        If UpdateMirroredFile(lFileName) = False Then
            Return ""
        End If

        lFullFileName = BuildFullFilename(lFileName)

        lStatus = lTable.btOpen(lFullFileName, -2)
        If lStatus = lPubDefs.OK Then
            ' Binds lVendor to this table's thread index, so after a successful match VendorID
            ' reflects the fetched record.
            lVendor.Initialize(lTable.ThreadIndex)

            lTable.SetKeyInt32(pVendorIndex, 0)
            lStatus = lTable.btGetEqual(5, 0)
            If lStatus = lPubDefs.OK Then
                lVID = lVendor.VendorID
            End If
        End If

        lStatus = lTable.btClose
        lTable = Nothing
        lVendor = Nothing
        Return lVID

    End Function
    ''' <summary>
    ''' pAction is either UPDATE_ALL_VENDORS, which rebuilds all vendors in bulk, or a single vendor ID, which
    ''' updates that vendor through the table adapters.
    ''' </summary>
    Sub ImportVendors(pAction As String)
        Dim lTable As New Btrieve
        Dim lStatus As Short
        Dim lVendor As New Vendors
        Dim lVendorTableRow As MirroredDataDataSet.VendorsRow
        Dim lVendorHistoryRow As MirroredDataDataSet.VendorHistoryRow
        Dim lVendorTableAdapter As New MirroredDataDataSetTableAdapters.VendorsTableAdapter
        lVendorTableAdapter.Connection().ConnectionString = gConnectionString

        Dim lVendorHistTableAdapter As New MirroredDataDataSetTableAdapters.VendorHistoryTableAdapter
        lVendorHistTableAdapter.Connection().ConnectionString = gConnectionString
        Dim lVendorHistoryDT As New MirroredDataDataSet.VendorHistoryDataTable

        lStatus = 0

        Dim lFullFileName As String = ""
        Dim lRecordCount As Integer = 0
        Dim lRowCount As Integer = 0

        Dim lFileName As String

        lFileName = "VENDORS.DAT"

        ' True means a new row is created for each record and added to lVendorDT, which inserts
        ' it. False means an existing mirror row was found and is changed in place, which updates
        ' it.
        Dim lSpeedHack As Boolean 'used in single vendor updates

        Dim lVendorDT As MirroredDataDataSet.VendorsDataTable
        lVendorDT = New MirroredDataDataSet.VendorsDataTable

        lVendorTableRow = lVendorDT.NewVendorsRow

        If UpdateMirroredFile(lFileName) = False Then
            Exit Sub
        End If

        lFullFileName = BuildFullFilename(lFileName)

        lStatus = lTable.btOpen(lFullFileName, -2)
        If lStatus <> lPubDefs.OK Then
            lTable = Nothing
            AddLineToLog("Error opening " & lFileName & ": " & CStr(lStatus))
            Exit Sub
        End If

        lVendor.Initialize(lTable.ThreadIndex)

        ' Full rebuild path: every record is read and the SQL tables are replaced by bulk copy.
        If pAction = UPDATE_ALL_VENDORS Then
            lStatus = lTable.btStepFirst(0)
            ' An empty file or a failed first step exits before any clear, so the mirror keeps its
            ' previous contents.
            If lStatus <> lPubDefs.OK Then
                If lStatus <> lPubDefs.EndOfFile Then
                    AddLineToLog("Vendors btStepFirst failed: " & CStr(lStatus))
                End If

                lVendorTableAdapter.Connection.Close()
                lStatus = lTable.btClose
                lTable = Nothing
                lVendor = Nothing
                Exit Sub
            End If

            ClearVendorTables()
            ' The flag comes from ClearVendorTables. Stopping here keeps the bulk insert from
            ' appending onto rows that were not removed.
            If Not lVendorTablesCleared Then
                lVendorTableAdapter.Connection.Close()
                lStatus = lTable.btClose
                lTable = Nothing
                lVendor = Nothing
                Exit Sub
            End If
            lSpeedHack = True

            UpdateStatus("Vendors Table - " & lTable.NumberOfRecords & " records")
            AddLineToLog("Vendors Table - " & lTable.NumberOfRecords & " records")
            ' The count is passed zero-based to match reportProgressRecord(lRecordCount - 1)
            ' below. For example, 250 records report 249 here, and the records report 0 through
            ' 249.
            reportProgressFileBuffer(lTable.NumberOfRecords - 1)
        Else
            'pAction is a vendor ID string

            lTable.SetKeyString(pAction & "".PadRight(30), pAction.Length + 1, 0)
            ' The key set above is the ID followed by 30 spaces, with a length one more than the
            ' ID (for example, "ACME" gives length 5). Only an exact match goes on to the import.
            lStatus = lTable.btGetEqual(0, 0)
            If lStatus <> lPubDefs.OK Then
                lTable.btClose()
                lTable = Nothing
                lVendor = Nothing
                AddLineToLog("Vendor " & pAction & " not found in Vendors file")
                Exit Sub
            End If

            UpdateStatus("Vendor " & pAction)
            AddLineToLog("Vendor " & pAction)
            lSpeedHack = True

            Try
                ' The mirror is searched by the file's VendorIndex. If a row exists, lVendorDT
                ' becomes the adapter's table and that row is edited in place, so Update sends a
                ' modification. If none exists, the returned table is empty, and the new row added
                ' to it is inserted.
                lVendorDT = lVendorTableAdapter.GetVendorByIDX(lVendor.VendorIndex)
                For Each lDR As MirroredDataDataSet.VendorsRow In lVendorDT
                    lVendorTableRow = lDR
                    lSpeedHack = False
                    Exit For
                Next
            Catch ex As Exception
                AddLineToLog("Exception accessing mirror file for " & pAction & ": " & ex.Message)
                ' If the mirror lookup fails, the import ends here rather than insert the vendor again.
                lTable.btClose()
                lTable = Nothing
                lVendor = Nothing
                UpdateStatus("")
                Exit Sub
            End Try
        End If

        ' On the single vendor path the status is forced to EndOfFile after one pass, so the body
        ' runs exactly once.
        Do While lStatus = lPubDefs.OK

            Try

                If lSpeedHack Then lVendorTableRow = lVendorDT.NewVendorsRow
                CopyVendorToRow(lVendorTableRow, lVendor)
                If lSpeedHack = True Then
                    lVendorDT.Rows.Add(lVendorTableRow)
                End If

                If gFullmirror Then
                    With lVendor


                        If pAction <> UPDATE_ALL_VENDORS Then

                            ' For a single vendor, the old history is deleted in SQL and then
                            ' fetched again, now empty for that index, so the 42 new rows go in as
                            ' inserts. On a full rebuild, lVendorHistoryDT accumulates every
                            ' vendor's rows; 100 vendors give 4200 rows.
                            lVendorHistTableAdapter.DeleteVendorHistoryByIndex(.VendorIndex)
                            lVendorHistoryDT = lVendorHistTableAdapter.GetVendorHistoryByVendorIndex(.VendorIndex)

                        End If

                        Dim lPeriod As Short
                        For lPeriod = 0 To 41

                            lVendorHistoryRow = lVendorHistoryDT.NewVendorHistoryRow
                            lVendorHistoryRow.VendorIndex = .VendorIndex
                            lVendorHistoryRow.Period = CInt(lPeriod)
                            lVendorHistoryRow.Purchases = .Purchases(lPeriod)
                            lVendorHistoryRow.Payments = .Payments(lPeriod)

                            lVendorHistoryDT.Rows.Add(lVendorHistoryRow)
                            lRowCount = lRowCount + 1
                        Next

                    End With
                End If

                lRecordCount = lRecordCount + 1

                If pAction = UPDATE_ALL_VENDORS Then
                    reportProgressRecord(lRecordCount - 1)
                    lStatus = lTable.btStepNext(0)
                Else
                    lStatus = lPubDefs.EndOfFile
                End If
            Catch ex As Exception
                AddLineToLog("Exception in Vendor prep: " & ex.Message)
                If pAction = UPDATE_ALL_VENDORS Then
                    lStatus = lTable.btStepNext(0)
                Else
                    lStatus = lPubDefs.EndOfFile
                End If
            End Try
        Loop

        ' Any stop other than end of file abandons the write. After a full rebuild the SQL tables
        ' stay empty, and the last update time is not set.
        If lStatus <> lPubDefs.EndOfFile Then
            AddLineToLog("Status <> expected value: " & lStatus.ToString)
            lVendorTableAdapter.Connection.Close()
            lStatus = lTable.btClose
            lTable = Nothing
            lVendor = Nothing
            UpdateStatus("")
            Exit Sub
        End If
        UpdateStatus("SQL table update")

        If pAction = UPDATE_ALL_VENDORS Then
            reportProgressRecordCount()

            ' Columns are mapped by identical name, so each DataTable column name must also exist
            ' in the destination SQL table.
            Dim lDestinationConnection = New SqlConnection(gConnectionString)
            Dim lBulkCopy As SqlBulkCopy = Nothing
            Try
            lDestinationConnection.Open()

            lBulkCopy = New SqlBulkCopy(lDestinationConnection)
            lBulkCopy.DestinationTableName = "dbo.Vendors"
            Dim lColumn As DataColumn
            For Each lColumn In lVendorDT.Columns
                Dim column As String = lColumn.ColumnName
                lBulkCopy.ColumnMappings.Add(column, column)
            Next

            lBulkCopy.WriteToServer(lVendorDT)

            If lStatus <> lPubDefs.EndOfFile Then
                lVendorDT.Clear()
            End If
            ' History rows are built under gFullmirror, but the bulk write of history depends on
            ' gFullMirrorHistory.
            If gFullMirrorHistory Then
                Dim lCol As DataColumn
                lBulkCopy.ColumnMappings.Clear()

                lBulkCopy.DestinationTableName = "dbo.VendorHistory"
                For Each lCol In lVendorHistoryDT.Columns
                    Dim column As String = lCol.ColumnName
                    lBulkCopy.ColumnMappings.Add(column, column)
                Next

                lBulkCopy.WriteToServer(lVendorHistoryDT)
                If lStatus <> lPubDefs.EndOfFile Then
                    lVendorHistoryDT.Clear()
                End If
            End If
            Catch
                ' Closes the Btrieve file before rethrowing, because the normal cleanup and
                ' SetLastUpdateTime below are skipped. Finally still closes the bulk copy and the
                ' connection.
                lTable.btClose()
                Throw
            Finally
                If lBulkCopy IsNot Nothing Then lBulkCopy.Close()
                lDestinationConnection.Close()
            End Try
        Else
            'single record update
            Try
                ' The adapter inserts added rows and updates modified ones. A failure is only
                ' logged, and the flow still reaches SetLastUpdateTime.
                lVendorTableAdapter.Update(lVendorDT)
            Catch ex As Exception
                AddLineToLog("Exception in Vendor table update: " & ex.Message)
            End Try
            If gFullmirror Then
                Try
                    lVendorHistTableAdapter.Update(lVendorHistoryDT)
                Catch ex As Exception
                    AddLineToLog("Exception in Vendor History table update: " & ex.Message)
                End Try
            End If
        End If

        lStatus = lTable.btClose
        lTable = Nothing
        lVendor = Nothing
        lVendorTableAdapter.Connection.Close()
        lVendorTableAdapter = Nothing
        lVendorHistTableAdapter.Connection.Close()
        lVendorHistTableAdapter = Nothing
        UpdateStatus("")
        ' Reached on both paths, only after reading ended at end of file.
        SetLastUpdateTime(lFileName)

    End Sub
    ''' <summary>
    ''' Copies the file buffer into the row field by field. The columns gated by gPtversion are
    ''' written only for file layouts at or above those versions. Below them, those columns keep
    ''' whatever the row already held.
    ''' </summary>
    Sub CopyVendorToRow(ByVal pTableRow As MirroredDataDataSet.VendorsRow, ByVal pTableBuffer As Vendors)
        With pTableBuffer 'put the file data into the table row

            pTableRow.VendorIndex = .VendorIndex
            pTableRow.AccountNumber = .AccountNumber
            pTableRow.CODTerms = .CODTerms
            pTableRow.Contact = .Contact
            pTableRow.CreditLimit = .CreditLimit
            pTableRow.CurrentBalance = .CurrentBalance
            ' CustomField is indexed from 1 to 5 here, one index per SQL column.
            pTableRow.CustomField1 = .CustomField(1)
            pTableRow.CustomField2 = .CustomField(2)
            pTableRow.CustomField3 = .CustomField(3)
            pTableRow.CustomField4 = .CustomField(4)
            pTableRow.CustomField5 = .CustomField(5)
            pTableRow.DiscountDays = .DiscountDays
            pTableRow.DiscountPercent = .DiscountPercent
            pTableRow.DueAtEndOfMonth = .DueAtEndOfMonth
            pTableRow.DueOnDayOfNextMonth = .DueOnDayOfNextMonth
            pTableRow.Email = .Email
            pTableRow.EmployeeIndex = .EmployeeIndex
            pTableRow.Fax = .Fax
            pTableRow.FormsDeliveryFlags = .FormsDeliveryFlags
            pTableRow.FormsDeliveryFlags2 = .FormsDeliveryFlags2
            pTableRow.GUID = .GUID
            pTableRow.Inactive = .Inactive
            pTableRow.LastInvoiceDate = .LastInvoiceDate
            pTableRow.LastInvoiceAmount = .LastInvoiceAmount
            pTableRow.LastPaymentDate = .LastPaymentDate
            pTableRow.LastPaymentAmount = .LastPaymentAmount
            pTableRow.LastUpdateCounter = .LastUpdateCounter
            pTableRow.NetDueDays = .NetDueDays
            pTableRow.PaymentAddrType = .PaymentAddrType
            pTableRow.POAddrType = .POAddrType
            pTableRow.PrepaidTerms = .PrepaidTerms
            pTableRow.PurchaseAccount = .PurchaseAccount
            pTableRow.PurchaseAccountIndex = .PurchaseAccountIndex
            pTableRow.ShipmentsAddrType = .ShipmentsAddrType
            pTableRow.ShipVia = .ShipVia
            pTableRow.ShipViaIndex = .ShipViaIndex
            pTableRow.TaxIDNumber = .TaxIDNumber
            pTableRow.Telephone1 = .Telephone1
            pTableRow.Telephone2 = .Telephone2
            pTableRow.Type1099 = .Type1099
            pTableRow.UseStandardTerms = .UseStandardTerms
            pTableRow.VendorID = .VendorID
            pTableRow.VendorName = .VendorName
            pTableRow.VendorType = .VendorType
            pTableRow.VendorUseBillPay = .VendorUseBillPay
            pTableRow.Web = .Web
            If gPtversion >= 21 Then
                pTableRow.DefaultPaymentMethod = .DefaultPaymentMethod
                pTableRow.DefCashAcct_RecNum = .DefaultCashAcctRecNum
                pTableRow.UsePaymentDefaults = .UsePaymentDefaults
            End If
            If gPtversion >= 24.2 Then
                ' The exact text "12:00:00.000 AM" is removed wherever it appears, so a value with
                ' a midnight time keeps only its date part.
                pTableRow.LastSavedAt = Replace(.LastSavedAt, "12:00:00.000 AM", "")
            End If
            If gPtversion >= 26 Then
                pTableRow.Notes = .Notes
            End If

        End With
    End Sub
End Module
